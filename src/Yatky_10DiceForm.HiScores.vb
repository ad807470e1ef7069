' Keeps the ten-dice game's high-score table and its "yatky" bonus. Fill1 to Fill6 append one grid
' row (name, score, date) for each of the first one to six players. Each then sorts the grid with
' RowComparer in descending order. SaveHiScores trims the grid to seven rows and copies the first
' six rows into the statistics labels on Yatky_Form. btnReset_Click clears the grid, those labels
' and the matching My.Settings entries, after asking the user to confirm.
Partial Public Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

    Public Sub YatkyPlus()

        ' Each of the six player blocks is checked on its own, and the bonus applies only when
        ' that player's label is enabled and Joker equals 1. It is also skipped when the yatky
        ' cell is empty or "0", so only a yatky that is already scored receives the extra 100.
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

    ''' <summary>
    ''' Wipes the stored high scores only after the user confirms in Dialog1. My.Forms.Dialog1 is
    ''' the shared default instance, so the caption and prompt are rewritten each time before it is
    ''' shown.
    ''' </summary>
    Public Sub btnReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReset.Click

        Dim d1 As Dialog1 = My.Forms.Dialog1

        d1.Text = "Zrušit?"
        d1.Label1.Text = "Chceš opravdu vymazat nejvyšší skóre?"

        d1.ShowDialog()

        ' ShowDialog blocks until the dialog closes. The dialog's DialogResult is then read, and
        ' any result other than OK leaves every table, label and setting untouched.
        If d1.DialogResult = Windows.Forms.DialogResult.OK Then

            ' first clean datagridview content

            DataGridView1.Rows.Clear()

            ' set datagridview rowcount to record several positions of user - different days

            DataGridView1.RowCount = 7

            ' now clean statistic panels in Yahtzee Statistic form

            With Yatky_Form
                .Y10N1.Text = ""
                .Y10S1.Text = ""
                .Y10D1.Text = ""

                .Y10N2.Text = ""
                .Y10S2.Text = ""
                .Y10D2.Text = ""

                .Y10N3.Text = ""
                .Y10S3.Text = ""
                .Y10D3.Text = ""

                .Y10N4.Text = ""
                .Y10S4.Text = ""
                .Y10D4.Text = ""

                .Y10N5.Text = ""
                .Y10S5.Text = ""
                .Y10D5.Text = ""

                .Y10N6.Text = ""
                .Y10S6.Text = ""
                .Y10D6.Text = ""

            End With

            ' nakonec prepisu vsechny hodnoty one default values in settings file

            With My.Settings
                ' These are the same eighteen name/score/date keys that the statistics labels
                ' show. Clearing them here keeps the persisted table consistent with the cleared
                ' labels.
                .Y10N1 = ""
                .Y10S1 = ""
                .Y10D1 = ""

                .Y10N2 = ""
                .Y10S2 = ""
                .Y10D2 = ""

                .Y10N3 = ""
                .Y10S3 = ""
                .Y10D3 = ""

                .Y10N4 = ""
                .Y10S4 = ""
                .Y10D4 = ""

                .Y10N5 = ""
                .Y10S5 = ""
                .Y10D5 = ""

                .Y10N6 = ""
                .Y10S6 = ""
                .Y10D6 = ""

            End With

            ' Without Save, the cleared values would live only in memory and the old scores would
            ' reappear at the next start.
            My.Settings.Save()

        End If

    End Sub

    ''' <summary>
    ''' Appends six blank three-column rows, the same shape that the Fill methods and SaveHiScores
    ''' use for name, score and date.
    ''' </summary>
    Public Sub EnterHiScore()

        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})

    End Sub

    ''' <summary>
    ''' Fill1 through Fill6 differ only in how many players they append, from one to six. Every row
    ''' in a call gets the same GameDate. Sorting straight after appending ranks the new results
    ''' among the rows already in the grid.
    ''' </summary>
    Public Sub Fill1()

        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        Sort()

    End Sub

    Public Sub Fill2()

        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        DataGridView1.Rows.Add(New String() {Hname2, Hand2, GameDate})
        Sort()

    End Sub

    Public Sub Fill3()

        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        DataGridView1.Rows.Add(New String() {Hname2, Hand2, GameDate})
        DataGridView1.Rows.Add(New String() {Hname3, Hand3, GameDate})
        Sort()

    End Sub

    Public Sub Fill4()

        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        DataGridView1.Rows.Add(New String() {Hname2, Hand2, GameDate})
        DataGridView1.Rows.Add(New String() {Hname3, Hand3, GameDate})
        DataGridView1.Rows.Add(New String() {Hname4, Hand4, GameDate})
        Sort()

    End Sub

    Public Sub Fill5()

        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        DataGridView1.Rows.Add(New String() {Hname2, Hand2, GameDate})
        DataGridView1.Rows.Add(New String() {Hname3, Hand3, GameDate})
        DataGridView1.Rows.Add(New String() {Hname4, Hand4, GameDate})
        DataGridView1.Rows.Add(New String() {Hname5, Hand5, GameDate})
        Sort()

    End Sub

    Public Sub Fill6()

        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        DataGridView1.Rows.Add(New String() {Hname2, Hand2, GameDate})
        DataGridView1.Rows.Add(New String() {Hname3, Hand3, GameDate})
        DataGridView1.Rows.Add(New String() {Hname4, Hand4, GameDate})
        DataGridView1.Rows.Add(New String() {Hname5, Hand5, GameDate})
        DataGridView1.Rows.Add(New String() {Hname6, Hand6, GameDate})
        Sort()

    End Sub

    ''' <summary>
    ''' Meant to run after a Fill method, because it takes the grid's current order as the ranking.
    ''' For example, after sorting, row 0 fills the Y10N1/Y10S1/Y10D1 labels and row 5 fills
    ''' Y10N6/Y10S6/Y10D6.
    ''' </summary>
    Public Sub SaveHiScores()


        ' set datagridview rowcount to record several positions of user - different days

        DataGridView1.RowCount = 7


        ' nyní naplníme statistické panely hodnotami z datagridview

        With Yatky_Form
            ' Cells added as empty strings or left unset convert to empty or Nothing text, so
            ' unused places show blank labels.
            .Y10N1.Text = CType(DataGridView1.Rows(0).Cells(0).Value, String)
            .Y10S1.Text = CType(DataGridView1.Rows(0).Cells(1).Value, String)
            .Y10D1.Text = CType(DataGridView1.Rows(0).Cells(2).Value, String)

            .Y10N2.Text = CType(DataGridView1.Rows(1).Cells(0).Value, String)
            .Y10S2.Text = CType(DataGridView1.Rows(1).Cells(1).Value, String)
            .Y10D2.Text = CType(DataGridView1.Rows(1).Cells(2).Value, String)

            .Y10N3.Text = CType(DataGridView1.Rows(2).Cells(0).Value, String)
            .Y10S3.Text = CType(DataGridView1.Rows(2).Cells(1).Value, String)
            .Y10D3.Text = CType(DataGridView1.Rows(2).Cells(2).Value, String)

            .Y10N4.Text = CType(DataGridView1.Rows(3).Cells(0).Value, String)
            .Y10S4.Text = CType(DataGridView1.Rows(3).Cells(1).Value, String)
            .Y10D4.Text = CType(DataGridView1.Rows(3).Cells(2).Value, String)

            .Y10N5.Text = CType(DataGridView1.Rows(4).Cells(0).Value, String)
            .Y10S5.Text = CType(DataGridView1.Rows(4).Cells(1).Value, String)
            .Y10D5.Text = CType(DataGridView1.Rows(4).Cells(2).Value, String)

            .Y10N6.Text = CType(DataGridView1.Rows(5).Cells(0).Value, String)
            .Y10S6.Text = CType(DataGridView1.Rows(5).Cells(1).Value, String)
            .Y10D6.Text = CType(DataGridView1.Rows(5).Cells(2).Value, String)

        End With


    End Sub

    ''' <summary>
    ''' The DataGridView.Sort overload that takes an IComparer reorders whole rows using the
    ''' RowComparer instance. That comparer is created with SortOrder.Descending, and it decides
    ''' which column and what ordering rank the rows.
    ''' </summary>
    Public Sub Sort()

        DataGridView1.Sort(New RowComparer(System.Windows.Forms.SortOrder.Descending))

    End Sub

End Class
