' Keeps the game's yatky bonus and high-score table for up to six players. YatkyPlus adds a bonus
' to a yatky score label already on the board, and Joker sets how much is added. The Fill methods
' append one row per player with a shared GameDate, then Sort reorders the grid through
' RowComparer. SaveHiScores then cuts the grid to seven rows and copies the top six into the text
' boxes on Yatky_Form. btnReset_Click blanks the grid, those text boxes and the matching
' My.Settings entries, then saves the settings.
Partial Public Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form

    Sub YatkyPlus()
        'bodyyatky
        If lblPlayer1.Enabled = True And Joker = 2 And lbl1_yatky.Text <> "" And lbl1_yatky.Text <> "0" Then
            LY = 200
            ' The label text is read into the player's Y variable and written back combined with
            ' LY, so a bonus adds to what is already shown.
            Y1 = lbl1_yatky.Text
            lbl1_yatky.Text = LY + Y1
        ElseIf lblPlayer2.Enabled = True And Joker = 2 And lbl2_yatky.Text <> "" And lbl2_yatky.Text <> "0" Then
            LY = 200
            Y2 = lbl2_yatky.Text
            lbl2_yatky.Text = LY + Y2
        ElseIf lblPlayer3.Enabled = True And Joker = 2 And lbl3_yatky.Text <> "" And lbl3_yatky.Text <> "0" Then
            LY = 200
            Y3 = lbl3_yatky.Text
            lbl3_yatky.Text = LY + Y3
        ElseIf lblPlayer4.Enabled = True And Joker = 2 And lbl4_yatky.Text <> "" And lbl4_yatky.Text <> "0" Then
            LY = 200
            Y4 = lbl4_yatky.Text
            lbl4_yatky.Text = LY + Y4
        ElseIf lblPlayer5.Enabled = True And Joker = 2 And lbl5_yatky.Text <> "" And lbl5_yatky.Text <> "0" Then
            LY = 200
            Y5 = lbl5_yatky.Text
            lbl5_yatky.Text = LY + Y5
        ElseIf lblPlayer6.Enabled = True And Joker = 2 And lbl6_yatky.Text <> "" And lbl6_yatky.Text <> "0" Then
            LY = 200
            Y6 = lbl6_yatky.Text
            lbl6_yatky.Text = LY + Y6
        End If

        ' With Joker = 1 each player is tested separately, so every enabled player with a nonzero
        ' yatky gets 100. The Joker = 2 chain above and these tests cannot both act in one call,
        ' because Joker has only one value.
        If lblPlayer1.Enabled = True And Joker = 1 And lbl1_yatky.Text <> "" And lbl1_yatky.Text <> "0" Then
            LY = 100
            Y1 = lbl1_yatky.Text
            lbl1_yatky.Text = LY + Y1
        End If
        If lblPlayer2.Enabled = True And Joker = 1 And lbl2_yatky.Text <> "" And lbl2_yatky.Text <> "0" Then
            LY = 100
            Y2 = lbl2_yatky.Text
            lbl2_yatky.Text = LY + Y2
        End If
        If lblPlayer3.Enabled = True And Joker = 1 And lbl3_yatky.Text <> "" And lbl3_yatky.Text <> "0" Then
            LY = 100
            Y3 = lbl3_yatky.Text
            lbl3_yatky.Text = LY + Y3
        End If
        If lblPlayer4.Enabled = True And Joker = 1 And lbl4_yatky.Text <> "" And lbl4_yatky.Text <> "0" Then
            LY = 100
            Y4 = lbl4_yatky.Text
            lbl4_yatky.Text = LY + Y4
        End If
        If lblPlayer5.Enabled = True And Joker = 1 And lbl5_yatky.Text <> "" And lbl5_yatky.Text <> "0" Then
            LY = 100
            Y5 = lbl5_yatky.Text
            lbl5_yatky.Text = LY + Y5
        End If
        If lblPlayer6.Enabled = True And Joker = 1 And lbl6_yatky.Text <> "" And lbl6_yatky.Text <> "0" Then
            LY = 100
            Y6 = lbl6_yatky.Text
            lbl6_yatky.Text = LY + Y6
        End If
    End Sub

    Sub btnReset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReset.Click

        ' Dialog1 is used through its form name, so the same dialog object is shown each time with
        ' its caption and prompt text replaced.
        Dim Valsano As Dialog1
        Valsano = Dialog1
        Valsano.Text = "Zrušit?"
        Valsano.Label1.Text = "Chceš opravdu vymazat nejvyšší skóre?"
        Valsano.ShowDialog()

        ' Nothing is cleared unless the user confirms with OK. Any other way of closing the dialog
        ' leaves the scores and settings untouched.
        If Valsano.DialogResult = Windows.Forms.DialogResult.OK Then

            DataGridView1.Rows.Clear()
            ' Setting RowCount after Clear leaves seven empty rows. SaveHiScores reads rows 0 to
            ' 5, and these rows make sure they exist.
            DataGridView1.RowCount = 7

            With Yatky_Form
                .Y6N1.Text = ""
                .Y6S1.Text = ""
                .Y6D1.Text = ""

                .Y6N2.Text = ""
                .Y6S2.Text = ""
                .Y6D2.Text = ""

                .Y6N3.Text = ""
                .Y6S3.Text = ""
                .Y6D3.Text = ""

                .Y6N4.Text = ""
                .Y6S4.Text = ""
                .Y6D4.Text = ""

                .Y6N5.Text = ""
                .Y6S5.Text = ""
                .Y6D5.Text = ""

                .Y6N6.Text = ""
                .Y6S6.Text = ""
                .Y6D6.Text = ""

            End With
            ' Eighteen settings hold the saved table, a name, a score and a date for each of six
            ' places. Blanking them and calling Save makes the reset last past a restart.
            With My.Settings
                .Y6N1 = ""
                .Y6S1 = ""
                .Y6D1 = ""
                .Y6N2 = ""
                .Y6S2 = ""
                .Y6D2 = ""
                .Y6N3 = ""
                .Y6S3 = ""
                .Y6D3 = ""
                .Y6N4 = ""
                .Y6S4 = ""
                .Y6D4 = ""
                .Y6N5 = ""
                .Y6S5 = ""
                .Y6D5 = ""
                .Y6N6 = ""
                .Y6S6 = ""
                .Y6D6 = ""
            End With

            My.Settings.Save()
        End If

    End Sub

    Sub EnterHiScore()

        ' Six blank rows give the grid one placeholder line for each high-score place.
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})

    End Sub

    Sub Fill1()

        ' Every Fill method stamps its rows with the same GameDate, because all players in one
        ' game share a date. Each one then calls Sort so the new rows move into ranked order.
        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        Sort()

    End Sub

    Sub Fill2()

        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        DataGridView1.Rows.Add(New String() {Hname2, Hand2, GameDate})

        Sort()

    End Sub

    Sub Fill3()

        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        DataGridView1.Rows.Add(New String() {Hname2, Hand2, GameDate})
        DataGridView1.Rows.Add(New String() {Hname3, Hand3, GameDate})

        Sort()

    End Sub

    Sub Fill4()

        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        DataGridView1.Rows.Add(New String() {Hname2, Hand2, GameDate})
        DataGridView1.Rows.Add(New String() {Hname3, Hand3, GameDate})
        DataGridView1.Rows.Add(New String() {Hname4, Hand4, GameDate})

        Sort()

    End Sub

    Sub Fill5()

        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        DataGridView1.Rows.Add(New String() {Hname2, Hand2, GameDate})
        DataGridView1.Rows.Add(New String() {Hname3, Hand3, GameDate})
        DataGridView1.Rows.Add(New String() {Hname4, Hand4, GameDate})
        DataGridView1.Rows.Add(New String() {Hname5, Hand5, GameDate})

        Sort()

    End Sub

    Sub Fill6()

        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        DataGridView1.Rows.Add(New String() {Hname2, Hand2, GameDate})
        DataGridView1.Rows.Add(New String() {Hname3, Hand3, GameDate})
        DataGridView1.Rows.Add(New String() {Hname4, Hand4, GameDate})
        DataGridView1.Rows.Add(New String() {Hname5, Hand5, GameDate})
        DataGridView1.Rows.Add(New String() {Hname6, Hand6, GameDate})

        Sort()

    End Sub

    Sub SaveHiScores()

        ' This runs after a Fill method, so the grid is already sorted. Setting RowCount to 7
        ' drops every row past the seventh and adds blank rows if there are fewer. That way rows 0
        ' to 5 can be read without an index error, and lower-ranked entries are thrown away.
        DataGridView1.RowCount = 7

        With Yatky_Form

            ' Row 0 goes to the first place, row 5 to the sixth, and the columns are name, score
            ' and date. Only the Yatky_Form text boxes change here. My.Settings is not written in
            ' this method.
            .Y6N1.Text = DataGridView1.Rows(0).Cells(0).Value()
            .Y6S1.Text = DataGridView1.Rows(0).Cells(1).Value()
            .Y6D1.Text = DataGridView1.Rows(0).Cells(2).Value()

            .Y6N2.Text = DataGridView1.Rows(1).Cells(0).Value()
            .Y6S2.Text = DataGridView1.Rows(1).Cells(1).Value()
            .Y6D2.Text = DataGridView1.Rows(1).Cells(2).Value()

            .Y6N3.Text = DataGridView1.Rows(2).Cells(0).Value()
            .Y6S3.Text = DataGridView1.Rows(2).Cells(1).Value()
            .Y6D3.Text = DataGridView1.Rows(2).Cells(2).Value()

            .Y6N4.Text = DataGridView1.Rows(3).Cells(0).Value()
            .Y6S4.Text = DataGridView1.Rows(3).Cells(1).Value()
            .Y6D4.Text = DataGridView1.Rows(3).Cells(2).Value()

            .Y6N5.Text = DataGridView1.Rows(4).Cells(0).Value()
            .Y6S5.Text = DataGridView1.Rows(4).Cells(1).Value()
            .Y6D5.Text = DataGridView1.Rows(4).Cells(2).Value()

            .Y6N6.Text = DataGridView1.Rows(5).Cells(0).Value()
            .Y6S6.Text = DataGridView1.Rows(5).Cells(1).Value()
            .Y6D6.Text = DataGridView1.Rows(5).Cells(2).Value()
        End With

    End Sub

    Sub Sort()
        ' Sorting with a custom IComparer lets RowComparer decide the row order, and it is given
        ' SortOrder.Descending. This kind of sort only works while the grid is not data-bound, and
        ' here rows are added directly.
        Dim comparer As IComparer = New RowComparer(SortOrder.Descending)
        DataGridView1.Sort(comparer)

    End Sub


End Class
