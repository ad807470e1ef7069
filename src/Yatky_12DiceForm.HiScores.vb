' Keeps a six-place high-score table in DataGridView1, copies it onto Yatky_Form and into
' My.Settings, and adds joker bonuses to the players' yatky score labels. A game's results enter
' through one of Fill1 to Fill6. Each appends one row per player from the shared Hname, Hand and
' GameDate fields and then calls Sort. SaveHiScores then copies the first six grid rows to
' Yatky_Form, so it shows the leading entries only when it runs after a sort. btnReset_Click
' blanks the grid, the Yatky_Form fields and the matching settings together, so all three stay in
' step.
Partial Public Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

    'HiScores

    Public Sub YatkyPlus()

        ' With Joker at 2, only the first enabled player, checked in order 1 to 6, whose yatky
        ' label is neither empty nor "0" gets 200 added, and Exit Sub then skips everything below.
        ' For example, a label showing 50 becomes 250. An empty or "0" label is left alone, so the
        ' bonus lands only on a yatky that is already scored.
        If lblPlayer1.Enabled = True And Joker = 2 And lbl1_yatky.Text <> "" And lbl1_yatky.Text <> "0" Then
            LY = 200
            Y1 = lbl1_yatky.Text
            lbl1_yatky.Text = LY + Y1
            Exit Sub
        ElseIf lblPlayer2.Enabled = True And Joker = 2 And lbl2_yatky.Text <> "" And lbl2_yatky.Text <> "0" Then
            LY = 200
            Y2 = lbl2_yatky.Text
            lbl2_yatky.Text = LY + Y2
            Exit Sub
        ElseIf lblPlayer3.Enabled = True And Joker = 2 And lbl3_yatky.Text <> "" And lbl3_yatky.Text <> "0" Then
            LY = 200
            Y3 = lbl3_yatky.Text
            lbl3_yatky.Text = LY + Y3
            Exit Sub
        ElseIf lblPlayer4.Enabled = True And Joker = 2 And lbl4_yatky.Text <> "" And lbl4_yatky.Text <> "0" Then
            LY = 200
            Y4 = lbl4_yatky.Text
            lbl4_yatky.Text = LY + Y4
            Exit Sub
        ElseIf lblPlayer5.Enabled = True And Joker = 2 And lbl5_yatky.Text <> "" And lbl5_yatky.Text <> "0" Then
            LY = 200
            Y5 = lbl5_yatky.Text
            lbl5_yatky.Text = LY + Y5
            Exit Sub
        ElseIf lblPlayer6.Enabled = True And Joker = 2 And lbl6_yatky.Text <> "" And lbl6_yatky.Text <> "0" Then
            LY = 200
            Y6 = lbl6_yatky.Text
            lbl6_yatky.Text = LY + Y6
            Exit Sub
        End If

        ' These Joker = 1 checks are reached only when the block above did not exit. Each is a
        ' separate If, so every enabled player whose label qualifies gets 100 added, for example
        ' 50 becomes 150.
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

    Public Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' Dialog1 is reused as a confirmation box: its title and question are set before
        ' ShowDialog, and its DialogResult is read afterwards to decide whether anything is
        ' erased.
        With Dialog1
            .Text = "Zrušit?"
            .Label1.Text = "Chceš opravdu vymazat nejvyšší skóre?"
            .ShowDialog()
            If .DialogResult = System.Windows.Forms.DialogResult.OK Then
                ' Clearing the rows and then setting RowCount to 7 rebuilds the grid as blank
                ' rows, so rows 0 to 5 still exist when SaveHiScores reads them later.
                DataGridView1.Rows.Clear()
                DataGridView1.RowCount = 7

                ' These eighteen fields show the six table rows, three fields per row, matching
                ' the columns that SaveHiScores copies into them.
                With Yatky_Form
                    .Y12N1.Text = ""
                    .Y12S1.Text = ""
                    .Y12D1.Text = ""

                    .Y12N2.Text = ""
                    .Y12S2.Text = ""
                    .Y12D2.Text = ""

                    .Y12N3.Text = ""
                    .Y12S3.Text = ""
                    .Y12D3.Text = ""

                    .Y12N4.Text = ""
                    .Y12S4.Text = ""
                    .Y12D4.Text = ""

                    .Y12N5.Text = ""
                    .Y12S5.Text = ""
                    .Y12D5.Text = ""

                    .Y12N6.Text = ""
                    .Y12S6.Text = ""
                    .Y12D6.Text = ""
                End With

                With My.Settings
                    .Y12N1 = ""
                    .Y12S1 = ""
                    .Y12D1 = ""

                    .Y12N2 = ""
                    .Y12S2 = ""
                    .Y12D2 = ""

                    .Y12N3 = ""
                    .Y12S3 = ""
                    .Y12D3 = ""

                    .Y12N4 = ""
                    .Y12S4 = ""
                    .Y12D4 = ""

                    .Y12N5 = ""
                    .Y12S5 = ""
                    .Y12D5 = ""

                    .Y12N6 = ""
                    .Y12S6 = ""
                    .Y12D6 = ""
                End With
                ' Save writes the blanked settings out, so the reset persists rather than changing
                ' only the in-memory values.
                My.Settings.Save()
            End If
        End With
    End Sub

    Public Sub EnterHiScore()
        ' Appends six rows of three empty cells, one per high-score place. Unlike the reset,
        ' existing rows are kept, so the grid grows by six.
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
    End Sub

    Public Sub Fill1()
        ' Fill1 to Fill6 differ only in how many players they append, from Hname1 and Hand1 up to
        ' the number in the method name, all stamped with the same GameDate. Rows are added to
        ' whatever the grid already holds, so new results are sorted together with old ones.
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

    Public Sub SaveHiScores()
        ' Setting RowCount to 7 pads a short grid with blank rows or drops rows from the end of a
        ' long one. After Sort, the dropped rows are the last in the comparer's order, and rows 0
        ' to 5 are sure to exist for the reads below.
        DataGridView1.RowCount = 7

        ' Column 0 goes to the N field, column 1 to S and column 2 to D, with the row index plus
        ' one giving the place number. Blank padding rows give empty fields. Only the form fields
        ' change here; My.Settings is not written.
        With Yatky_Form
            .Y12N1.Text = DataGridView1.Rows(0).Cells(0).Value
            .Y12S1.Text = DataGridView1.Rows(0).Cells(1).Value
            .Y12D1.Text = DataGridView1.Rows(0).Cells(2).Value

            .Y12N2.Text = DataGridView1.Rows(1).Cells(0).Value
            .Y12S2.Text = DataGridView1.Rows(1).Cells(1).Value
            .Y12D2.Text = DataGridView1.Rows(1).Cells(2).Value

            .Y12N3.Text = DataGridView1.Rows(2).Cells(0).Value
            .Y12S3.Text = DataGridView1.Rows(2).Cells(1).Value
            .Y12D3.Text = DataGridView1.Rows(2).Cells(2).Value

            .Y12N4.Text = DataGridView1.Rows(3).Cells(0).Value
            .Y12S4.Text = DataGridView1.Rows(3).Cells(1).Value
            .Y12D4.Text = DataGridView1.Rows(3).Cells(2).Value

            .Y12N5.Text = DataGridView1.Rows(4).Cells(0).Value
            .Y12S5.Text = DataGridView1.Rows(4).Cells(1).Value
            .Y12D5.Text = DataGridView1.Rows(4).Cells(2).Value

            .Y12N6.Text = DataGridView1.Rows(5).Cells(0).Value
            .Y12S6.Text = DataGridView1.Rows(5).Cells(1).Value
            .Y12D6.Text = DataGridView1.Rows(5).Cells(2).Value
        End With

    End Sub
    Public Sub Sort()
        ' Row order comes from RowComparer, given SortOrder.Descending. Each Fill method calls
        ' this after appending, so the rows the comparer ranks first move to indices 0 to 5, the
        ' ones SaveHiScores copies.
        DataGridView1.Sort(New RowComparer(System.Windows.Forms.SortOrder.Descending))
    End Sub
End Class
