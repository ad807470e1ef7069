Partial Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbl2_5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtName6 As System.Windows.Forms.TextBox
    Friend WithEvents txtName5 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtName4 As System.Windows.Forms.TextBox
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents pbYatky As System.Windows.Forms.PictureBox
    Friend WithEvents DG2Help As System.Windows.Forms.HelpProvider
    Friend WithEvents imgDice5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblP1 As System.Windows.Forms.Label
    Friend WithEvents imgDice4 As System.Windows.Forms.PictureBox
    Friend WithEvents txtName1 As System.Windows.Forms.TextBox
    Friend WithEvents imgDice3 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl1_5 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents lbl6_4 As System.Windows.Forms.Label
    Friend WithEvents lbl5_4 As System.Windows.Forms.Label
    Friend WithEvents lbl4_4 As System.Windows.Forms.Label
    Friend WithEvents lbl3_4 As System.Windows.Forms.Label
    Friend WithEvents lbl2_4 As System.Windows.Forms.Label
    Friend WithEvents lbl1_4 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents lbl6_3 As System.Windows.Forms.Label
    Friend WithEvents lbl5_3 As System.Windows.Forms.Label
    Friend WithEvents lbl4_3 As System.Windows.Forms.Label
    Friend WithEvents lbl3_3 As System.Windows.Forms.Label
    Friend WithEvents txtName2 As System.Windows.Forms.TextBox
    Friend WithEvents imgDice2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl2_3 As System.Windows.Forms.Label
    Friend WithEvents txtName3 As System.Windows.Forms.TextBox
    Friend WithEvents lbl1_3 As System.Windows.Forms.Label
    Friend WithEvents lblP6 As System.Windows.Forms.Label
    Friend WithEvents lblP2 As System.Windows.Forms.Label
    Friend WithEvents lblP5 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents lblP3 As System.Windows.Forms.Label
    Friend WithEvents lblP4 As System.Windows.Forms.Label
    Friend WithEvents lbl6_2 As System.Windows.Forms.Label
    Friend WithEvents lbl5_2 As System.Windows.Forms.Label
    Friend WithEvents lbl4_2 As System.Windows.Forms.Label
    Friend WithEvents lbl3_2 As System.Windows.Forms.Label
    Friend WithEvents lbl2_2 As System.Windows.Forms.Label
    Friend WithEvents lbl1_2 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents lbl6_1 As System.Windows.Forms.Label
    Friend WithEvents lbl5_1 As System.Windows.Forms.Label
    Friend WithEvents lbl4_1 As System.Windows.Forms.Label
    Friend WithEvents lbl3_1 As System.Windows.Forms.Label
    Friend WithEvents lbl2_1 As System.Windows.Forms.Label
    Friend WithEvents lbl1_1 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents lbl6_yatky As System.Windows.Forms.Label
    Friend WithEvents lbl5_yatky As System.Windows.Forms.Label
    Friend WithEvents lbl4_yatky As System.Windows.Forms.Label
    Friend WithEvents lbl3_chance As System.Windows.Forms.Label
    Friend WithEvents lbl2_chance As System.Windows.Forms.Label
    Friend WithEvents lbl1_chance As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents lbl6_straight As System.Windows.Forms.Label
    Friend WithEvents lbl5_straight As System.Windows.Forms.Label
    Friend WithEvents lbl4_straight As System.Windows.Forms.Label
    Friend WithEvents lbl3_straight As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents lbl3_yatky As System.Windows.Forms.Label
    Friend WithEvents lbl2_yatky As System.Windows.Forms.Label
    Friend WithEvents lbl1_yatky As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents lbl6_chance As System.Windows.Forms.Label
    Friend WithEvents lbl5_chance As System.Windows.Forms.Label
    Friend WithEvents lbl4_chance As System.Windows.Forms.Label
    Friend WithEvents lbl2_straight As System.Windows.Forms.Label

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The Windows Forms Designer maintains these fields, and hand edits inside this region can be
    ''' overwritten the next time the form is saved in the designer. WithEvents lets Handles clauses
    ''' bind to each control. Assigning a different control to one of these fields moves those
    ''' handlers onto it.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents GameMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewGameMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenu As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' There are six player-count items, One through Six, and the score-sheet labels below also
    ''' come in six numbered sets, lbl1 to lbl6.
    ''' </summary>
    Friend WithEvents PlayersMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OneMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwoMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThreeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FourMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FiveMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SixMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoundMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CashMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThousandMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HundredMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    ''' <summary>
    ''' Score-sheet label names follow the pattern lbl&lt;n&gt;_&lt;field&gt;, with n from 1 to 6
    ''' and the field being score1, score2, bonus, total or a digit. Renaming one breaks any Handles
    ''' clause or code that refers to it by name, and breaks any lookup that builds these names as
    ''' strings.
    ''' </summary>
    Friend WithEvents lbl6_total As System.Windows.Forms.Label
    Friend WithEvents lbl6_score2 As System.Windows.Forms.Label
    Friend WithEvents lbl5_total As System.Windows.Forms.Label
    Friend WithEvents lbl5_score2 As System.Windows.Forms.Label
    Friend WithEvents lbl4_total As System.Windows.Forms.Label
    Friend WithEvents lbl4_score2 As System.Windows.Forms.Label
    Friend WithEvents lbl3_total As System.Windows.Forms.Label
    Friend WithEvents lbl3_score2 As System.Windows.Forms.Label
    Friend WithEvents lbl2_total As System.Windows.Forms.Label
    Friend WithEvents lbl2_score2 As System.Windows.Forms.Label
    Friend WithEvents lbl1_total As System.Windows.Forms.Label
    Friend WithEvents lbl1_score2 As System.Windows.Forms.Label
    Friend WithEvents lbl6_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl6_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl5_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl5_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl4_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl4_score1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaration order here does not have to follow player or row order.
    ''' </summary>
    Friend WithEvents lbl3_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl2_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl3_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl2_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl1_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl1_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl6_6 As System.Windows.Forms.Label
    Friend WithEvents lbl5_6 As System.Windows.Forms.Label
    Friend WithEvents lbl4_6 As System.Windows.Forms.Label
    Friend WithEvents lbl3_6 As System.Windows.Forms.Label
    Friend WithEvents lbl2_6 As System.Windows.Forms.Label
    Friend WithEvents lbl1_6 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents lbl6_5 As System.Windows.Forms.Label
    Friend WithEvents lbl5_5 As System.Windows.Forms.Label
    Friend WithEvents lbl4_5 As System.Windows.Forms.Label
    Friend WithEvents lbl3_5 As System.Windows.Forms.Label
#End Region

    Friend WithEvents lbl1_straight As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents lbl6_sstraight As System.Windows.Forms.Label
    Friend WithEvents lbl5_sstraight As System.Windows.Forms.Label
    Friend WithEvents lbl4_sstraight As System.Windows.Forms.Label
    Friend WithEvents lbl3_sstraight As System.Windows.Forms.Label
    Friend WithEvents lbl2_sstraight As System.Windows.Forms.Label
    Friend WithEvents lbl1_sstraight As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents lbl6_4kind As System.Windows.Forms.Label
    Friend WithEvents lbl5_4kind As System.Windows.Forms.Label
    Friend WithEvents lbl4_4kind As System.Windows.Forms.Label
    Friend WithEvents lbl3_4kind As System.Windows.Forms.Label
    Friend WithEvents lbl2_4kind As System.Windows.Forms.Label
    Friend WithEvents lbl1_4kind As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents lbl6_3kind As System.Windows.Forms.Label
    Friend WithEvents lbl5_3kind As System.Windows.Forms.Label
    Friend WithEvents lbl4_3kind As System.Windows.Forms.Label
    Friend WithEvents lbl3_3kind As System.Windows.Forms.Label
    Friend WithEvents lbl2_3kind As System.Windows.Forms.Label
    Friend WithEvents lbl1_3kind As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents lbl6_2pairs As System.Windows.Forms.Label
    Friend WithEvents lbl5_2pairs As System.Windows.Forms.Label
    Friend WithEvents lbl4_2pairs As System.Windows.Forms.Label
    Friend WithEvents lbl3_2pairs As System.Windows.Forms.Label
    Friend WithEvents lbl2_2pairs As System.Windows.Forms.Label
    Friend WithEvents lbl1_2pairs As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents lbl6_1pair As System.Windows.Forms.Label
    Friend WithEvents lbl5_1pair As System.Windows.Forms.Label
    Friend WithEvents lbl4_1pair As System.Windows.Forms.Label
    Friend WithEvents lbl3_1pair As System.Windows.Forms.Label
    Friend WithEvents lbl2_1pair As System.Windows.Forms.Label
    Friend WithEvents lbl1_1pair As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents lbl6_house As System.Windows.Forms.Label
    Friend WithEvents lbl5_house As System.Windows.Forms.Label
    Friend WithEvents lbl4_house As System.Windows.Forms.Label
    Friend WithEvents lbl3_house As System.Windows.Forms.Label
    Friend WithEvents lbl2_house As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents lbl1_house As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label

    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCash6 As System.Windows.Forms.Label
    Friend WithEvents lblCash5 As System.Windows.Forms.Label
    Friend WithEvents lblCash4 As System.Windows.Forms.Label
    Friend WithEvents lblCash3 As System.Windows.Forms.Label
    Friend WithEvents lblCash2 As System.Windows.Forms.Label
    Friend WithEvents lblCash1 As System.Windows.Forms.Label
    Friend WithEvents lblW6 As System.Windows.Forms.Label
    Friend WithEvents lblW5 As System.Windows.Forms.Label
    Friend WithEvents lblW4 As System.Windows.Forms.Label
    Friend WithEvents lblW3 As System.Windows.Forms.Label
    Friend WithEvents lblW2 As System.Windows.Forms.Label
    Friend WithEvents lblW1 As System.Windows.Forms.Label
    Friend WithEvents lblRank6 As System.Windows.Forms.Label
    Friend WithEvents lblRank5 As System.Windows.Forms.Label
    Friend WithEvents lblRank4 As System.Windows.Forms.Label
    Friend WithEvents lblRank3 As System.Windows.Forms.Label
    Friend WithEvents lblRank2 As System.Windows.Forms.Label
    Friend WithEvents lblRank1 As System.Windows.Forms.Label
    Friend WithEvents lblScore6 As System.Windows.Forms.Label
    Friend WithEvents lblScore5 As System.Windows.Forms.Label
    Friend WithEvents lblScore4 As System.Windows.Forms.Label
    Friend WithEvents lblScore3 As System.Windows.Forms.Label
    Friend WithEvents lblScore2 As System.Windows.Forms.Label
    Friend WithEvents lblScore1 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer6 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer5 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer4 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer3 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer2 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblGame As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblWinner As System.Windows.Forms.Label
    Friend WithEvents lblPlayersTurn As System.Windows.Forms.Label
    Friend WithEvents lblGuide As System.Windows.Forms.Label
    Friend WithEvents chkKeep5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeep4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeep3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeep2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeep1 As System.Windows.Forms.CheckBox
    Friend WithEvents imgDice1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents btnKeep As System.Windows.Forms.Button
    Friend WithEvents btnRoll As System.Windows.Forms.Button
    Friend WithEvents imgDice5Red As System.Windows.Forms.PictureBox
    Friend WithEvents imgDice4Red As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GameMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewGameMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ResetMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlayersMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OneMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwoMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThreeMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.FourMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.FiveMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SixMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoundMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OffMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThousandMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HundredMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblP1 = New System.Windows.Forms.Label()
        Me.txtName1 = New System.Windows.Forms.TextBox()
        Me.lblP2 = New System.Windows.Forms.Label()
        Me.txtName2 = New System.Windows.Forms.TextBox()
        Me.lblP3 = New System.Windows.Forms.Label()
        Me.txtName3 = New System.Windows.Forms.TextBox()
        Me.lblP4 = New System.Windows.Forms.Label()
        Me.txtName4 = New System.Windows.Forms.TextBox()
        Me.lblP5 = New System.Windows.Forms.Label()
        Me.txtName5 = New System.Windows.Forms.TextBox()
        Me.lblP6 = New System.Windows.Forms.Label()
        Me.txtName6 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblGame = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblPlayer1 = New System.Windows.Forms.Label()
        Me.lblScore1 = New System.Windows.Forms.Label()
        Me.lblRank1 = New System.Windows.Forms.Label()
        Me.lblW1 = New System.Windows.Forms.Label()
        Me.lblCash1 = New System.Windows.Forms.Label()
        Me.lblPlayer2 = New System.Windows.Forms.Label()
        Me.lblScore2 = New System.Windows.Forms.Label()
        Me.lblRank2 = New System.Windows.Forms.Label()
        Me.lblW2 = New System.Windows.Forms.Label()
        Me.lblCash2 = New System.Windows.Forms.Label()
        Me.lblPlayer3 = New System.Windows.Forms.Label()
        Me.lblScore3 = New System.Windows.Forms.Label()
        Me.lblRank3 = New System.Windows.Forms.Label()
        Me.lblW3 = New System.Windows.Forms.Label()
        Me.lblCash3 = New System.Windows.Forms.Label()
        Me.lblPlayer4 = New System.Windows.Forms.Label()
        Me.lblScore4 = New System.Windows.Forms.Label()
        Me.lblRank4 = New System.Windows.Forms.Label()
        Me.lblW4 = New System.Windows.Forms.Label()
        Me.lblCash4 = New System.Windows.Forms.Label()
        Me.lblPlayer5 = New System.Windows.Forms.Label()
        Me.lblScore5 = New System.Windows.Forms.Label()
        Me.lblRank5 = New System.Windows.Forms.Label()
        Me.lblW5 = New System.Windows.Forms.Label()
        Me.lblCash5 = New System.Windows.Forms.Label()
        Me.lblPlayer6 = New System.Windows.Forms.Label()
        Me.lblScore6 = New System.Windows.Forms.Label()
        Me.lblRank6 = New System.Windows.Forms.Label()
        Me.lblW6 = New System.Windows.Forms.Label()
        Me.lblCash6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.imgDice1 = New System.Windows.Forms.PictureBox()
        Me.imgDice1Red = New System.Windows.Forms.PictureBox()
        Me.chkKeep1 = New System.Windows.Forms.CheckBox()
        Me.imgDice2 = New System.Windows.Forms.PictureBox()
        Me.imgDice2Red = New System.Windows.Forms.PictureBox()
        Me.chkKeep2 = New System.Windows.Forms.CheckBox()
        Me.imgDice3 = New System.Windows.Forms.PictureBox()
        Me.imgDice3Red = New System.Windows.Forms.PictureBox()
        Me.chkKeep3 = New System.Windows.Forms.CheckBox()
        Me.imgDice4 = New System.Windows.Forms.PictureBox()
        Me.imgDice4Red = New System.Windows.Forms.PictureBox()
        Me.chkKeep4 = New System.Windows.Forms.CheckBox()
        Me.imgDice5 = New System.Windows.Forms.PictureBox()
        Me.imgDice5Red = New System.Windows.Forms.PictureBox()
        Me.chkKeep5 = New System.Windows.Forms.CheckBox()
        Me.lblGuide = New System.Windows.Forms.Label()
        Me.lblWinner = New System.Windows.Forms.Label()
        Me.lblPlayersTurn = New System.Windows.Forms.Label()
        Me.btnRoll = New System.Windows.Forms.Button()
        Me.btnKeep = New System.Windows.Forms.Button()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.pbYatky = New System.Windows.Forms.PictureBox()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.lbl1_1 = New System.Windows.Forms.Label()
        Me.lbl2_1 = New System.Windows.Forms.Label()
        Me.lbl3_1 = New System.Windows.Forms.Label()
        Me.lbl4_1 = New System.Windows.Forms.Label()
        Me.lbl5_1 = New System.Windows.Forms.Label()
        Me.lbl6_1 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.lbl1_2 = New System.Windows.Forms.Label()
        Me.lbl2_2 = New System.Windows.Forms.Label()
        Me.lbl3_2 = New System.Windows.Forms.Label()
        Me.lbl4_2 = New System.Windows.Forms.Label()
        Me.lbl5_2 = New System.Windows.Forms.Label()
        Me.lbl6_2 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.lbl1_3 = New System.Windows.Forms.Label()
        Me.lbl2_3 = New System.Windows.Forms.Label()
        Me.lbl3_3 = New System.Windows.Forms.Label()
        Me.lbl4_3 = New System.Windows.Forms.Label()
        Me.lbl5_3 = New System.Windows.Forms.Label()
        Me.lbl6_3 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.lbl1_4 = New System.Windows.Forms.Label()
        Me.lbl2_4 = New System.Windows.Forms.Label()
        Me.lbl3_4 = New System.Windows.Forms.Label()
        Me.lbl4_4 = New System.Windows.Forms.Label()
        Me.lbl5_4 = New System.Windows.Forms.Label()
        Me.lbl6_4 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.lbl1_5 = New System.Windows.Forms.Label()
        Me.lbl2_5 = New System.Windows.Forms.Label()
        Me.lbl3_5 = New System.Windows.Forms.Label()
        Me.lbl4_5 = New System.Windows.Forms.Label()
        Me.lbl5_5 = New System.Windows.Forms.Label()
        Me.lbl6_5 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.lbl1_6 = New System.Windows.Forms.Label()
        Me.lbl2_6 = New System.Windows.Forms.Label()
        Me.lbl3_6 = New System.Windows.Forms.Label()
        Me.lbl4_6 = New System.Windows.Forms.Label()
        Me.lbl5_6 = New System.Windows.Forms.Label()
        Me.lbl6_6 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.lbl1_score1 = New System.Windows.Forms.Label()
        Me.lbl2_score1 = New System.Windows.Forms.Label()
        Me.lbl3_score1 = New System.Windows.Forms.Label()
        Me.lbl4_score1 = New System.Windows.Forms.Label()
        Me.lbl5_score1 = New System.Windows.Forms.Label()
        Me.lbl6_score1 = New System.Windows.Forms.Label()
        Me.lbl1_bonus = New System.Windows.Forms.Label()
        Me.lbl2_bonus = New System.Windows.Forms.Label()
        Me.lbl3_bonus = New System.Windows.Forms.Label()
        Me.lbl4_bonus = New System.Windows.Forms.Label()
        Me.lbl5_bonus = New System.Windows.Forms.Label()
        Me.lbl6_bonus = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lbl1_1pair = New System.Windows.Forms.Label()
        Me.lbl2_1pair = New System.Windows.Forms.Label()
        Me.lbl3_1pair = New System.Windows.Forms.Label()
        Me.lbl4_1pair = New System.Windows.Forms.Label()
        Me.lbl5_1pair = New System.Windows.Forms.Label()
        Me.lbl6_1pair = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lbl1_2pairs = New System.Windows.Forms.Label()
        Me.lbl2_2pairs = New System.Windows.Forms.Label()
        Me.lbl3_2pairs = New System.Windows.Forms.Label()
        Me.lbl4_2pairs = New System.Windows.Forms.Label()
        Me.lbl5_2pairs = New System.Windows.Forms.Label()
        Me.lbl6_2pairs = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lbl1_3kind = New System.Windows.Forms.Label()
        Me.lbl2_3kind = New System.Windows.Forms.Label()
        Me.lbl3_3kind = New System.Windows.Forms.Label()
        Me.lbl4_3kind = New System.Windows.Forms.Label()
        Me.lbl5_3kind = New System.Windows.Forms.Label()
        Me.lbl6_3kind = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.lbl1_4kind = New System.Windows.Forms.Label()
        Me.lbl2_4kind = New System.Windows.Forms.Label()
        Me.lbl3_4kind = New System.Windows.Forms.Label()
        Me.lbl4_4kind = New System.Windows.Forms.Label()
        Me.lbl5_4kind = New System.Windows.Forms.Label()
        Me.lbl6_4kind = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.lbl1_house = New System.Windows.Forms.Label()
        Me.lbl2_house = New System.Windows.Forms.Label()
        Me.lbl3_house = New System.Windows.Forms.Label()
        Me.lbl4_house = New System.Windows.Forms.Label()
        Me.lbl5_house = New System.Windows.Forms.Label()
        Me.lbl6_house = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.lbl1_sstraight = New System.Windows.Forms.Label()
        Me.lbl2_sstraight = New System.Windows.Forms.Label()
        Me.lbl3_sstraight = New System.Windows.Forms.Label()
        Me.lbl4_sstraight = New System.Windows.Forms.Label()
        Me.lbl5_sstraight = New System.Windows.Forms.Label()
        Me.lbl6_sstraight = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.lbl1_straight = New System.Windows.Forms.Label()
        Me.lbl2_straight = New System.Windows.Forms.Label()
        Me.lbl3_straight = New System.Windows.Forms.Label()
        Me.lbl4_straight = New System.Windows.Forms.Label()
        Me.lbl5_straight = New System.Windows.Forms.Label()
        Me.lbl6_straight = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.lbl1_chance = New System.Windows.Forms.Label()
        Me.lbl2_chance = New System.Windows.Forms.Label()
        Me.lbl3_chance = New System.Windows.Forms.Label()
        Me.lbl4_chance = New System.Windows.Forms.Label()
        Me.lbl5_chance = New System.Windows.Forms.Label()
        Me.lbl6_chance = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.lbl1_yatky = New System.Windows.Forms.Label()
        Me.lbl2_yatky = New System.Windows.Forms.Label()
        Me.lbl3_yatky = New System.Windows.Forms.Label()
        Me.lbl4_yatky = New System.Windows.Forms.Label()
        Me.lbl5_yatky = New System.Windows.Forms.Label()
        Me.lbl6_yatky = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.lbl1_score2 = New System.Windows.Forms.Label()
        Me.lbl2_score2 = New System.Windows.Forms.Label()
        Me.lbl3_score2 = New System.Windows.Forms.Label()
        Me.lbl4_score2 = New System.Windows.Forms.Label()
        Me.lbl5_score2 = New System.Windows.Forms.Label()
        Me.lbl6_score2 = New System.Windows.Forms.Label()
        Me.lbl1_total = New System.Windows.Forms.Label()
        Me.lbl2_total = New System.Windows.Forms.Label()
        Me.lbl3_total = New System.Windows.Forms.Label()
        Me.lbl4_total = New System.Windows.Forms.Label()
        Me.lbl5_total = New System.Windows.Forms.Label()
        Me.lbl6_total = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.DG2Help = New System.Windows.Forms.HelpProvider()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice1Red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice2Red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice3Red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice4Red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice5Red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbYatky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 29)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Size = New System.Drawing.Size(1440, 831)
        Me.SplitContainer1.SplitterDistance = 356
        Me.SplitContainer1.TabIndex = 12
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label82)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label81)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label84)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label85)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label86)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label87)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label88)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label89)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label90)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label91)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label92)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label93)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label95)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label96)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label98)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label99)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label101)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label102)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label103)
        Me.SplitContainer1.Panel1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label231)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label230)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label229)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label228)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label227)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label204)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label111)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btn1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label118)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btn2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label125)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btn3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label132)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btn4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label139)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btn5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label146)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btn6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label73)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_score1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_score1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_score1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_score1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_score1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_score1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_bonus)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_bonus)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_bonus)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_bonus)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_bonus)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_bonus)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label153)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_1pair)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_1pair)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_1pair)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_1pair)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_1pair)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_1pair)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label160)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_2pairs)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_2pairs)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_2pairs)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_2pairs)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_2pairs)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_2pairs)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label167)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_3kind)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_3kind)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_3kind)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_3kind)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_3kind)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_3kind)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label174)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_4kind)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_4kind)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_4kind)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_4kind)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_4kind)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_4kind)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label203)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_house)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_house)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_house)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_house)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_house)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_house)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label181)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_sstraight)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_sstraight)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_sstraight)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_sstraight)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_sstraight)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_sstraight)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label188)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_straight)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_straight)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_straight)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_straight)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_straight)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_straight)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label195)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_chance)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_chance)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_chance)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_chance)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_chance)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_chance)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label202)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_yatky)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_yatky)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_yatky)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_yatky)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_yatky)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_yatky)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label232)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_score2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_score2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_score2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_score2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_score2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_score2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl1_total)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl2_total)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl3_total)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl4_total)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl5_total)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl6_total)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label10)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnReset)
        Me.SplitContainer1.Panel2.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SplitContainer1.Panel2.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        '
        'GameMenu
        '
        Me.GameMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewGameMenu, Me.ToolStripSeparator1, Me.ResetMenu, Me.SaveMenu, Me.ToolStripSeparator2, Me.ExitMenu})
        Me.GameMenu.Name = "GameMenu"
        Me.GameMenu.Size = New System.Drawing.Size(48, 25)
        Me.GameMenu.Text = "Hra"
        '
        'NewGameMenu
        '
        Me.NewGameMenu.Name = "NewGameMenu"
        Me.NewGameMenu.Size = New System.Drawing.Size(179, 26)
        Me.NewGameMenu.Text = "Nová hra"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(176, 6)
        '
        'ResetMenu
        '
        Me.ResetMenu.Name = "ResetMenu"
        Me.ResetMenu.Size = New System.Drawing.Size(179, 26)
        Me.ResetMenu.Text = "Nastav znovu"
        '
        'SaveMenu
        '
        Me.SaveMenu.Name = "SaveMenu"
        Me.SaveMenu.Size = New System.Drawing.Size(179, 26)
        Me.SaveMenu.Text = "Uložit"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(176, 6)
        '
        'ExitMenu
        '
        Me.ExitMenu.Name = "ExitMenu"
        Me.ExitMenu.Size = New System.Drawing.Size(179, 26)
        Me.ExitMenu.Text = "Konec"
        '
        'PlayersMenu
        '
        Me.PlayersMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OneMenu, Me.TwoMenu, Me.ThreeMenu, Me.FourMenu, Me.FiveMenu, Me.SixMenu})
        Me.PlayersMenu.Name = "PlayersMenu"
        Me.PlayersMenu.Size = New System.Drawing.Size(60, 25)
        Me.PlayersMenu.Text = "Hráči"
        '
        'OneMenu
        '
        Me.OneMenu.CheckOnClick = True
        Me.OneMenu.Name = "OneMenu"
        Me.OneMenu.Size = New System.Drawing.Size(123, 26)
        Me.OneMenu.Text = "Jeden"
        '
        'TwoMenu
        '
        Me.TwoMenu.CheckOnClick = True
        Me.TwoMenu.Name = "TwoMenu"
        Me.TwoMenu.Size = New System.Drawing.Size(123, 26)
        Me.TwoMenu.Text = "Dva"
        '
        'ThreeMenu
        '
        Me.ThreeMenu.CheckOnClick = True
        Me.ThreeMenu.Name = "ThreeMenu"
        Me.ThreeMenu.Size = New System.Drawing.Size(123, 26)
        Me.ThreeMenu.Text = "Tři"
        '
        'FourMenu
        '
        Me.FourMenu.CheckOnClick = True
        Me.FourMenu.Name = "FourMenu"
        Me.FourMenu.Size = New System.Drawing.Size(123, 26)
        Me.FourMenu.Text = "Čtyři"
        '
        'FiveMenu
        '
        Me.FiveMenu.CheckOnClick = True
        Me.FiveMenu.Name = "FiveMenu"
        Me.FiveMenu.Size = New System.Drawing.Size(123, 26)
        Me.FiveMenu.Text = "Pět"
        '
        'SixMenu
        '
        Me.SixMenu.Checked = True
        Me.SixMenu.CheckOnClick = True
        Me.SixMenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SixMenu.Name = "SixMenu"
        Me.SixMenu.Size = New System.Drawing.Size(123, 26)
        Me.SixMenu.Text = "Šest"
        '
        'SoundMenu
        '
        Me.SoundMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnMenu, Me.OffMenu})
        Me.SoundMenu.Name = "SoundMenu"
        Me.SoundMenu.Size = New System.Drawing.Size(57, 25)
        Me.SoundMenu.Text = "Zvuk"
        '
        'OnMenu
        '
        Me.OnMenu.Checked = True
        Me.OnMenu.CheckOnClick = True
        Me.OnMenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OnMenu.Name = "OnMenu"
        Me.OnMenu.Size = New System.Drawing.Size(109, 26)
        Me.OnMenu.Text = "Ano"
        '
        'OffMenu
        '
        Me.OffMenu.CheckOnClick = True
        Me.OffMenu.Name = "OffMenu"
        Me.OffMenu.Size = New System.Drawing.Size(109, 26)
        Me.OffMenu.Text = "Ne"
        '
        'CashMenu
        '
        Me.CashMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ThousandMenu, Me.HundredMenu})
        Me.CashMenu.Name = "CashMenu"
        Me.CashMenu.Size = New System.Drawing.Size(88, 25)
        Me.CashMenu.Text = "Hotovost"
        '
        'ThousandMenu
        '
        Me.ThousandMenu.Checked = True
        Me.ThousandMenu.CheckOnClick = True
        Me.ThousandMenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ThousandMenu.Name = "ThousandMenu"
        Me.ThousandMenu.Size = New System.Drawing.Size(114, 26)
        Me.ThousandMenu.Text = "Tisíc"
        '
        'HundredMenu
        '
        Me.HundredMenu.CheckOnClick = True
        Me.HundredMenu.Name = "HundredMenu"
        Me.HundredMenu.Size = New System.Drawing.Size(114, 26)
        Me.HundredMenu.Text = "Sto"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsMenu, Me.AboutMenu})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(95, 25)
        Me.HelpMenu.Text = "Nápověda"
        '
        'ContentsMenu
        '
        Me.ContentsMenu.Name = "ContentsMenu"
        Me.ContentsMenu.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ContentsMenu.Size = New System.Drawing.Size(168, 26)
        Me.ContentsMenu.Text = "Obsah"
        '
        'AboutMenu
        '
        Me.AboutMenu.Name = "AboutMenu"
        Me.AboutMenu.Size = New System.Drawing.Size(168, 26)
        Me.AboutMenu.Text = "O programu"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GameMenu, Me.PlayersMenu, Me.SoundMenu, Me.CashMenu, Me.HelpMenu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1440, 29)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 8)
        Me.Label1.MaximumSize = New System.Drawing.Size(300, 26)
        Me.Label1.MinimumSize = New System.Drawing.Size(300, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 26)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Zapište svá jména:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.OliveDrab
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.lblP1)
        Me.GroupBox8.Controls.Add(Me.txtName1)
        Me.GroupBox8.Controls.Add(Me.lblP2)
        Me.GroupBox8.Controls.Add(Me.txtName2)
        Me.GroupBox8.Controls.Add(Me.lblP3)
        Me.GroupBox8.Controls.Add(Me.txtName3)
        Me.GroupBox8.Controls.Add(Me.lblP4)
        Me.GroupBox8.Controls.Add(Me.txtName4)
        Me.GroupBox8.Controls.Add(Me.lblP5)
        Me.GroupBox8.Controls.Add(Me.txtName5)
        Me.GroupBox8.Controls.Add(Me.lblP6)
        Me.GroupBox8.Controls.Add(Me.txtName6)
        Me.GroupBox8.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(320, 240)
        Me.GroupBox8.TabIndex = 17
        Me.GroupBox8.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.OliveDrab
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(360, 280)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.OliveDrab
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(168, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 21)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Jméno"
        '
        'lblP1
        '
        Me.lblP1.AutoSize = True
        Me.lblP1.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP1.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP1.ForeColor = System.Drawing.Color.White
        Me.lblP1.Location = New System.Drawing.Point(48, 40)
        Me.lblP1.Name = "lblP1"
        Me.lblP1.Size = New System.Drawing.Size(65, 21)
        Me.lblP1.TabIndex = 3
        Me.lblP1.Text = "Hráč 1"
        Me.lblP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtName1
        '
        Me.txtName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtName1.Location = New System.Drawing.Point(136, 40)
        Me.txtName1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtName1.MaxLength = 15
        Me.txtName1.Name = "txtName1"
        Me.txtName1.Size = New System.Drawing.Size(130, 26)
        Me.txtName1.TabIndex = 11
        Me.txtName1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblP2
        '
        Me.lblP2.AutoSize = True
        Me.lblP2.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP2.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP2.ForeColor = System.Drawing.Color.White
        Me.lblP2.Location = New System.Drawing.Point(48, 72)
        Me.lblP2.Name = "lblP2"
        Me.lblP2.Size = New System.Drawing.Size(65, 21)
        Me.lblP2.TabIndex = 4
        Me.lblP2.Text = "Hráč 2"
        Me.lblP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtName2
        '
        Me.txtName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtName2.Location = New System.Drawing.Point(136, 72)
        Me.txtName2.MaxLength = 15
        Me.txtName2.Name = "txtName2"
        Me.txtName2.Size = New System.Drawing.Size(130, 26)
        Me.txtName2.TabIndex = 12
        Me.txtName2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblP3
        '
        Me.lblP3.AutoSize = True
        Me.lblP3.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP3.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP3.ForeColor = System.Drawing.Color.White
        Me.lblP3.Location = New System.Drawing.Point(48, 104)
        Me.lblP3.Name = "lblP3"
        Me.lblP3.Size = New System.Drawing.Size(65, 21)
        Me.lblP3.TabIndex = 5
        Me.lblP3.Text = "Hráč 3"
        Me.lblP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtName3
        '
        Me.txtName3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtName3.Location = New System.Drawing.Point(136, 104)
        Me.txtName3.MaxLength = 15
        Me.txtName3.Name = "txtName3"
        Me.txtName3.Size = New System.Drawing.Size(130, 26)
        Me.txtName3.TabIndex = 13
        Me.txtName3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblP4
        '
        Me.lblP4.AutoSize = True
        Me.lblP4.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP4.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP4.ForeColor = System.Drawing.Color.White
        Me.lblP4.Location = New System.Drawing.Point(48, 136)
        Me.lblP4.Name = "lblP4"
        Me.lblP4.Size = New System.Drawing.Size(65, 21)
        Me.lblP4.TabIndex = 6
        Me.lblP4.Text = "Hráč 4"
        Me.lblP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtName4
        '
        Me.txtName4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtName4.Location = New System.Drawing.Point(136, 136)
        Me.txtName4.MaximumSize = New System.Drawing.Size(130, 23)
        Me.txtName4.MaxLength = 15
        Me.txtName4.MinimumSize = New System.Drawing.Size(130, 23)
        Me.txtName4.Name = "txtName4"
        Me.txtName4.Size = New System.Drawing.Size(130, 26)
        Me.txtName4.TabIndex = 14
        Me.txtName4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblP5
        '
        Me.lblP5.AutoSize = True
        Me.lblP5.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP5.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP5.ForeColor = System.Drawing.Color.White
        Me.lblP5.Location = New System.Drawing.Point(48, 168)
        Me.lblP5.Name = "lblP5"
        Me.lblP5.Size = New System.Drawing.Size(65, 21)
        Me.lblP5.TabIndex = 7
        Me.lblP5.Text = "Hráč 5"
        Me.lblP5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtName5
        '
        Me.txtName5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtName5.Location = New System.Drawing.Point(136, 168)
        Me.txtName5.MaxLength = 15
        Me.txtName5.Name = "txtName5"
        Me.txtName5.Size = New System.Drawing.Size(130, 26)
        Me.txtName5.TabIndex = 15
        Me.txtName5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblP6
        '
        Me.lblP6.AutoSize = True
        Me.lblP6.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP6.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP6.ForeColor = System.Drawing.Color.White
        Me.lblP6.Location = New System.Drawing.Point(48, 200)
        Me.lblP6.Name = "lblP6"
        Me.lblP6.Size = New System.Drawing.Size(65, 21)
        Me.lblP6.TabIndex = 8
        Me.lblP6.Text = "Hráč 6"
        Me.lblP6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtName6
        '
        Me.txtName6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtName6.Location = New System.Drawing.Point(136, 200)
        Me.txtName6.MaxLength = 15
        Me.txtName6.Name = "txtName6"
        Me.txtName6.Size = New System.Drawing.Size(130, 26)
        Me.txtName6.TabIndex = 16
        Me.txtName6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label82.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label82.Location = New System.Drawing.Point(0, 296)
        Me.Label82.MaximumSize = New System.Drawing.Size(360, 26)
        Me.Label82.MinimumSize = New System.Drawing.Size(360, 26)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(360, 26)
        Me.Label82.TabIndex = 19
        Me.Label82.Text = "Počet bodů ve hře:"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.White
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label81.Location = New System.Drawing.Point(0, 330)
        Me.Label81.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label81.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(356, 23)
        Me.Label81.TabIndex = 20
        Me.Label81.Text = "Jedničky až Šestky = součet těch čísel"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.White
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.Location = New System.Drawing.Point(0, 356)
        Me.Label84.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label84.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(356, 23)
        Me.Label84.TabIndex = 21
        Me.Label84.Text = "Pár = bílá a červená kostka stejně"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.White
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label85.Location = New System.Drawing.Point(0, 382)
        Me.Label85.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label85.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(356, 23)
        Me.Label85.TabIndex = 22
        Me.Label85.Text = "2 shodné páry = součet všech kostek"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.White
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label86.Location = New System.Drawing.Point(0, 408)
        Me.Label86.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label86.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(356, 23)
        Me.Label86.TabIndex = 23
        Me.Label86.Text = "3 shodné páry = součet všech kostek"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.White
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label87.Location = New System.Drawing.Point(0, 434)
        Me.Label87.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label87.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(356, 23)
        Me.Label87.TabIndex = 24
        Me.Label87.Text = "4 shodné páry = součet všech kostek"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.White
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label88.Location = New System.Drawing.Point(0, 460)
        Me.Label88.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label88.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(356, 23)
        Me.Label88.TabIndex = 25
        Me.Label88.Text = "5 shodných párů = součet všech kostek"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.White
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label89.Location = New System.Drawing.Point(0, 486)
        Me.Label89.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label89.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(356, 23)
        Me.Label89.TabIndex = 26
        Me.Label89.Text = "2 páry stejné = součet všech kostek"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.White
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label90.Location = New System.Drawing.Point(0, 512)
        Me.Label90.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label90.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(356, 23)
        Me.Label90.TabIndex = 27
        Me.Label90.Text = "3 páry stejné = součet všech kostek"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.White
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label91.Location = New System.Drawing.Point(0, 538)
        Me.Label91.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label91.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(356, 23)
        Me.Label91.TabIndex = 28
        Me.Label91.Text = "4 páry stejné = součet všech kostek"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.White
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label92.Location = New System.Drawing.Point(0, 564)
        Me.Label92.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label92.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(356, 23)
        Me.Label92.TabIndex = 29
        Me.Label92.Text = "Šance = součet všech kostek"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.White
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label93.Location = New System.Drawing.Point(0, 590)
        Me.Label93.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label93.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(356, 23)
        Me.Label93.TabIndex = 30
        Me.Label93.Text = "Yatky = 100"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.White
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label95.Location = New System.Drawing.Point(0, 616)
        Me.Label95.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label95.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(356, 23)
        Me.Label95.TabIndex = 31
        Me.Label95.Text = "Yatky platí jako žolík."
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.White
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label96.Location = New System.Drawing.Point(0, 642)
        Me.Label96.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label96.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(356, 23)
        Me.Label96.TabIndex = 32
        Me.Label96.Text = "Nejlepší hráči jdou do tabulky skóre."
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.White
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label98.Location = New System.Drawing.Point(0, 668)
        Me.Label98.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label98.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(356, 23)
        Me.Label98.TabIndex = 33
        Me.Label98.Text = "Horní součet 63 a více = bonus 35"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.White
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label99.Location = New System.Drawing.Point(0, 694)
        Me.Label99.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label99.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(356, 23)
        Me.Label99.TabIndex = 34
        Me.Label99.Text = "Celkem = horní a dolní součet a bonus"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.White
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label101.Location = New System.Drawing.Point(0, 720)
        Me.Label101.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label101.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(356, 23)
        Me.Label101.TabIndex = 35
        Me.Label101.Text = "Kostku lze vybrat i kliknutím."
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.White
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label102.Location = New System.Drawing.Point(0, 746)
        Me.Label102.MaximumSize = New System.Drawing.Size(356, 23)
        Me.Label102.MinimumSize = New System.Drawing.Size(356, 23)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(356, 23)
        Me.Label102.TabIndex = 36
        Me.Label102.Text = "Kostky se drží zaškrtnutím."
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label103.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label103.Location = New System.Drawing.Point(0, 780)
        Me.Label103.MaximumSize = New System.Drawing.Size(360, 26)
        Me.Label103.MinimumSize = New System.Drawing.Size(360, 26)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(360, 26)
        Me.Label103.TabIndex = 41
        Me.Label103.Text = "Vyhrává hráč s nejvyšším skóre."
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.lblGame)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(208, 56)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(40, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 21)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Hra č."
        '
        'lblGame
        '
        Me.lblGame.AutoSize = True
        Me.lblGame.BackColor = System.Drawing.Color.White
        Me.lblGame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGame.Location = New System.Drawing.Point(120, 24)
        Me.lblGame.MaximumSize = New System.Drawing.Size(70, 23)
        Me.lblGame.MinimumSize = New System.Drawing.Size(70, 23)
        Me.lblGame.Name = "lblGame"
        Me.lblGame.Size = New System.Drawing.Size(70, 23)
        Me.lblGame.TabIndex = 1
        Me.lblGame.Text = "0"
        Me.lblGame.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(208, 56)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Location = New System.Drawing.Point(120, 24)
        Me.Label57.MaximumSize = New System.Drawing.Size(70, 23)
        Me.Label57.MinimumSize = New System.Drawing.Size(70, 23)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(70, 23)
        Me.Label57.TabIndex = 1
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(40, 24)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(59, 21)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "Hra č."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.lblPlayer1)
        Me.GroupBox3.Controls.Add(Me.lblScore1)
        Me.GroupBox3.Controls.Add(Me.lblRank1)
        Me.GroupBox3.Controls.Add(Me.lblW1)
        Me.GroupBox3.Controls.Add(Me.lblCash1)
        Me.GroupBox3.Controls.Add(Me.lblPlayer2)
        Me.GroupBox3.Controls.Add(Me.lblScore2)
        Me.GroupBox3.Controls.Add(Me.lblRank2)
        Me.GroupBox3.Controls.Add(Me.lblW2)
        Me.GroupBox3.Controls.Add(Me.lblCash2)
        Me.GroupBox3.Controls.Add(Me.lblPlayer3)
        Me.GroupBox3.Controls.Add(Me.lblScore3)
        Me.GroupBox3.Controls.Add(Me.lblRank3)
        Me.GroupBox3.Controls.Add(Me.lblW3)
        Me.GroupBox3.Controls.Add(Me.lblCash3)
        Me.GroupBox3.Controls.Add(Me.lblPlayer4)
        Me.GroupBox3.Controls.Add(Me.lblScore4)
        Me.GroupBox3.Controls.Add(Me.lblRank4)
        Me.GroupBox3.Controls.Add(Me.lblW4)
        Me.GroupBox3.Controls.Add(Me.lblCash4)
        Me.GroupBox3.Controls.Add(Me.lblPlayer5)
        Me.GroupBox3.Controls.Add(Me.lblScore5)
        Me.GroupBox3.Controls.Add(Me.lblRank5)
        Me.GroupBox3.Controls.Add(Me.lblW5)
        Me.GroupBox3.Controls.Add(Me.lblCash5)
        Me.GroupBox3.Controls.Add(Me.lblPlayer6)
        Me.GroupBox3.Controls.Add(Me.lblScore6)
        Me.GroupBox3.Controls.Add(Me.lblRank6)
        Me.GroupBox3.Controls.Add(Me.lblW6)
        Me.GroupBox3.Controls.Add(Me.lblCash6)
        Me.GroupBox3.Location = New System.Drawing.Point(232, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(464, 256)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(56, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 21)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Hráč"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(160, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 21)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Skóre"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(232, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 21)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Pořadí"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(312, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 21)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "+ / -"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(392, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 21)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Kč"
        '
        'lblPlayer1
        '
        Me.lblPlayer1.BackColor = System.Drawing.Color.White
        Me.lblPlayer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPlayer1.Location = New System.Drawing.Point(16, 56)
        Me.lblPlayer1.MaximumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer1.MinimumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer1.Name = "lblPlayer1"
        Me.lblPlayer1.Size = New System.Drawing.Size(130, 23)
        Me.lblPlayer1.TabIndex = 5
        Me.lblPlayer1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScore1
        '
        Me.lblScore1.AutoSize = True
        Me.lblScore1.BackColor = System.Drawing.Color.White
        Me.lblScore1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore1.Location = New System.Drawing.Point(152, 56)
        Me.lblScore1.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore1.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore1.Name = "lblScore1"
        Me.lblScore1.Size = New System.Drawing.Size(80, 23)
        Me.lblScore1.TabIndex = 11
        Me.lblScore1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRank1
        '
        Me.lblRank1.AutoSize = True
        Me.lblRank1.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank1.ForeColor = System.Drawing.Color.White
        Me.lblRank1.Location = New System.Drawing.Point(248, 56)
        Me.lblRank1.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank1.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank1.Name = "lblRank1"
        Me.lblRank1.Size = New System.Drawing.Size(40, 23)
        Me.lblRank1.TabIndex = 17
        Me.lblRank1.Text = "1"
        Me.lblRank1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW1
        '
        Me.lblW1.AutoSize = True
        Me.lblW1.BackColor = System.Drawing.Color.White
        Me.lblW1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW1.ForeColor = System.Drawing.Color.Red
        Me.lblW1.Location = New System.Drawing.Point(288, 56)
        Me.lblW1.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblW1.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW1.Name = "lblW1"
        Me.lblW1.Size = New System.Drawing.Size(80, 23)
        Me.lblW1.TabIndex = 23
        Me.lblW1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCash1
        '
        Me.lblCash1.AutoSize = True
        Me.lblCash1.BackColor = System.Drawing.Color.White
        Me.lblCash1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash1.ForeColor = System.Drawing.Color.Green
        Me.lblCash1.Location = New System.Drawing.Point(368, 56)
        Me.lblCash1.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash1.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash1.Name = "lblCash1"
        Me.lblCash1.Size = New System.Drawing.Size(80, 23)
        Me.lblCash1.TabIndex = 29
        Me.lblCash1.Text = "1000"
        Me.lblCash1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPlayer2
        '
        Me.lblPlayer2.AutoSize = True
        Me.lblPlayer2.BackColor = System.Drawing.Color.White
        Me.lblPlayer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPlayer2.Enabled = False
        Me.lblPlayer2.Location = New System.Drawing.Point(16, 88)
        Me.lblPlayer2.MaximumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer2.MinimumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer2.Name = "lblPlayer2"
        Me.lblPlayer2.Size = New System.Drawing.Size(130, 23)
        Me.lblPlayer2.TabIndex = 6
        Me.lblPlayer2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScore2
        '
        Me.lblScore2.AutoSize = True
        Me.lblScore2.BackColor = System.Drawing.Color.White
        Me.lblScore2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore2.Location = New System.Drawing.Point(152, 88)
        Me.lblScore2.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore2.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore2.Name = "lblScore2"
        Me.lblScore2.Size = New System.Drawing.Size(80, 23)
        Me.lblScore2.TabIndex = 12
        Me.lblScore2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRank2
        '
        Me.lblRank2.AutoSize = True
        Me.lblRank2.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank2.ForeColor = System.Drawing.Color.White
        Me.lblRank2.Location = New System.Drawing.Point(248, 88)
        Me.lblRank2.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank2.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank2.Name = "lblRank2"
        Me.lblRank2.Size = New System.Drawing.Size(40, 23)
        Me.lblRank2.TabIndex = 18
        Me.lblRank2.Text = "1"
        Me.lblRank2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW2
        '
        Me.lblW2.AutoSize = True
        Me.lblW2.BackColor = System.Drawing.Color.White
        Me.lblW2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW2.ForeColor = System.Drawing.Color.Red
        Me.lblW2.Location = New System.Drawing.Point(288, 88)
        Me.lblW2.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblW2.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW2.Name = "lblW2"
        Me.lblW2.Size = New System.Drawing.Size(80, 23)
        Me.lblW2.TabIndex = 24
        Me.lblW2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCash2
        '
        Me.lblCash2.AutoSize = True
        Me.lblCash2.BackColor = System.Drawing.Color.White
        Me.lblCash2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash2.ForeColor = System.Drawing.Color.Green
        Me.lblCash2.Location = New System.Drawing.Point(368, 88)
        Me.lblCash2.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash2.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash2.Name = "lblCash2"
        Me.lblCash2.Size = New System.Drawing.Size(80, 23)
        Me.lblCash2.TabIndex = 30
        Me.lblCash2.Text = "1000"
        Me.lblCash2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPlayer3
        '
        Me.lblPlayer3.AutoSize = True
        Me.lblPlayer3.BackColor = System.Drawing.Color.White
        Me.lblPlayer3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPlayer3.Enabled = False
        Me.lblPlayer3.Location = New System.Drawing.Point(16, 120)
        Me.lblPlayer3.MaximumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer3.MinimumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer3.Name = "lblPlayer3"
        Me.lblPlayer3.Size = New System.Drawing.Size(130, 23)
        Me.lblPlayer3.TabIndex = 7
        Me.lblPlayer3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScore3
        '
        Me.lblScore3.AutoSize = True
        Me.lblScore3.BackColor = System.Drawing.Color.White
        Me.lblScore3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore3.Location = New System.Drawing.Point(152, 120)
        Me.lblScore3.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore3.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore3.Name = "lblScore3"
        Me.lblScore3.Size = New System.Drawing.Size(80, 23)
        Me.lblScore3.TabIndex = 13
        Me.lblScore3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRank3
        '
        Me.lblRank3.AutoSize = True
        Me.lblRank3.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank3.ForeColor = System.Drawing.Color.White
        Me.lblRank3.Location = New System.Drawing.Point(248, 120)
        Me.lblRank3.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank3.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank3.Name = "lblRank3"
        Me.lblRank3.Size = New System.Drawing.Size(40, 23)
        Me.lblRank3.TabIndex = 19
        Me.lblRank3.Text = "1"
        Me.lblRank3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW3
        '
        Me.lblW3.AutoSize = True
        Me.lblW3.BackColor = System.Drawing.Color.White
        Me.lblW3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW3.ForeColor = System.Drawing.Color.Red
        Me.lblW3.Location = New System.Drawing.Point(288, 120)
        Me.lblW3.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblW3.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW3.Name = "lblW3"
        Me.lblW3.Size = New System.Drawing.Size(80, 23)
        Me.lblW3.TabIndex = 25
        Me.lblW3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCash3
        '
        Me.lblCash3.AutoSize = True
        Me.lblCash3.BackColor = System.Drawing.Color.White
        Me.lblCash3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash3.ForeColor = System.Drawing.Color.Green
        Me.lblCash3.Location = New System.Drawing.Point(368, 120)
        Me.lblCash3.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash3.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash3.Name = "lblCash3"
        Me.lblCash3.Size = New System.Drawing.Size(80, 23)
        Me.lblCash3.TabIndex = 31
        Me.lblCash3.Text = "1000"
        Me.lblCash3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPlayer4
        '
        Me.lblPlayer4.AutoSize = True
        Me.lblPlayer4.BackColor = System.Drawing.Color.White
        Me.lblPlayer4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPlayer4.Enabled = False
        Me.lblPlayer4.Location = New System.Drawing.Point(16, 152)
        Me.lblPlayer4.MaximumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer4.MinimumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer4.Name = "lblPlayer4"
        Me.lblPlayer4.Size = New System.Drawing.Size(130, 23)
        Me.lblPlayer4.TabIndex = 8
        Me.lblPlayer4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScore4
        '
        Me.lblScore4.AutoSize = True
        Me.lblScore4.BackColor = System.Drawing.Color.White
        Me.lblScore4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore4.Location = New System.Drawing.Point(152, 152)
        Me.lblScore4.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore4.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore4.Name = "lblScore4"
        Me.lblScore4.Size = New System.Drawing.Size(80, 23)
        Me.lblScore4.TabIndex = 14
        Me.lblScore4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRank4
        '
        Me.lblRank4.AutoSize = True
        Me.lblRank4.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank4.ForeColor = System.Drawing.Color.White
        Me.lblRank4.Location = New System.Drawing.Point(248, 152)
        Me.lblRank4.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank4.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank4.Name = "lblRank4"
        Me.lblRank4.Size = New System.Drawing.Size(40, 23)
        Me.lblRank4.TabIndex = 20
        Me.lblRank4.Text = "1"
        Me.lblRank4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW4
        '
        Me.lblW4.AutoSize = True
        Me.lblW4.BackColor = System.Drawing.Color.White
        Me.lblW4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW4.ForeColor = System.Drawing.Color.Red
        Me.lblW4.Location = New System.Drawing.Point(288, 152)
        Me.lblW4.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblW4.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW4.Name = "lblW4"
        Me.lblW4.Size = New System.Drawing.Size(80, 23)
        Me.lblW4.TabIndex = 26
        Me.lblW4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCash4
        '
        Me.lblCash4.AutoSize = True
        Me.lblCash4.BackColor = System.Drawing.Color.White
        Me.lblCash4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash4.ForeColor = System.Drawing.Color.Green
        Me.lblCash4.Location = New System.Drawing.Point(368, 152)
        Me.lblCash4.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash4.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash4.Name = "lblCash4"
        Me.lblCash4.Size = New System.Drawing.Size(80, 23)
        Me.lblCash4.TabIndex = 32
        Me.lblCash4.Text = "1000"
        Me.lblCash4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPlayer5
        '
        Me.lblPlayer5.AutoSize = True
        Me.lblPlayer5.BackColor = System.Drawing.Color.White
        Me.lblPlayer5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPlayer5.Enabled = False
        Me.lblPlayer5.Location = New System.Drawing.Point(16, 184)
        Me.lblPlayer5.MaximumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer5.MinimumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer5.Name = "lblPlayer5"
        Me.lblPlayer5.Size = New System.Drawing.Size(130, 23)
        Me.lblPlayer5.TabIndex = 9
        Me.lblPlayer5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScore5
        '
        Me.lblScore5.AutoSize = True
        Me.lblScore5.BackColor = System.Drawing.Color.White
        Me.lblScore5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore5.Location = New System.Drawing.Point(152, 184)
        Me.lblScore5.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore5.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore5.Name = "lblScore5"
        Me.lblScore5.Size = New System.Drawing.Size(80, 23)
        Me.lblScore5.TabIndex = 15
        Me.lblScore5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRank5
        '
        Me.lblRank5.AutoSize = True
        Me.lblRank5.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank5.ForeColor = System.Drawing.Color.White
        Me.lblRank5.Location = New System.Drawing.Point(248, 184)
        Me.lblRank5.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank5.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank5.Name = "lblRank5"
        Me.lblRank5.Size = New System.Drawing.Size(40, 23)
        Me.lblRank5.TabIndex = 21
        Me.lblRank5.Text = "1"
        Me.lblRank5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW5
        '
        Me.lblW5.AutoSize = True
        Me.lblW5.BackColor = System.Drawing.Color.White
        Me.lblW5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW5.ForeColor = System.Drawing.Color.Red
        Me.lblW5.Location = New System.Drawing.Point(288, 184)
        Me.lblW5.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblW5.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW5.Name = "lblW5"
        Me.lblW5.Size = New System.Drawing.Size(80, 23)
        Me.lblW5.TabIndex = 27
        Me.lblW5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCash5
        '
        Me.lblCash5.AutoSize = True
        Me.lblCash5.BackColor = System.Drawing.Color.White
        Me.lblCash5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash5.ForeColor = System.Drawing.Color.Green
        Me.lblCash5.Location = New System.Drawing.Point(368, 184)
        Me.lblCash5.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash5.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash5.Name = "lblCash5"
        Me.lblCash5.Size = New System.Drawing.Size(80, 23)
        Me.lblCash5.TabIndex = 33
        Me.lblCash5.Text = "1000"
        Me.lblCash5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPlayer6
        '
        Me.lblPlayer6.AutoSize = True
        Me.lblPlayer6.BackColor = System.Drawing.Color.White
        Me.lblPlayer6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPlayer6.Enabled = False
        Me.lblPlayer6.Location = New System.Drawing.Point(16, 216)
        Me.lblPlayer6.MaximumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer6.MinimumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer6.Name = "lblPlayer6"
        Me.lblPlayer6.Size = New System.Drawing.Size(130, 23)
        Me.lblPlayer6.TabIndex = 10
        Me.lblPlayer6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScore6
        '
        Me.lblScore6.AutoSize = True
        Me.lblScore6.BackColor = System.Drawing.Color.White
        Me.lblScore6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore6.Location = New System.Drawing.Point(152, 216)
        Me.lblScore6.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore6.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore6.Name = "lblScore6"
        Me.lblScore6.Size = New System.Drawing.Size(80, 23)
        Me.lblScore6.TabIndex = 16
        Me.lblScore6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRank6
        '
        Me.lblRank6.AutoSize = True
        Me.lblRank6.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank6.ForeColor = System.Drawing.Color.White
        Me.lblRank6.Location = New System.Drawing.Point(248, 216)
        Me.lblRank6.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank6.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank6.Name = "lblRank6"
        Me.lblRank6.Size = New System.Drawing.Size(40, 23)
        Me.lblRank6.TabIndex = 22
        Me.lblRank6.Text = "1"
        Me.lblRank6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW6
        '
        Me.lblW6.AutoSize = True
        Me.lblW6.BackColor = System.Drawing.Color.White
        Me.lblW6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW6.ForeColor = System.Drawing.Color.Red
        Me.lblW6.Location = New System.Drawing.Point(288, 216)
        Me.lblW6.MaximumSize = New System.Drawing.Size(70, 23)
        Me.lblW6.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW6.Name = "lblW6"
        Me.lblW6.Size = New System.Drawing.Size(80, 23)
        Me.lblW6.TabIndex = 28
        Me.lblW6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCash6
        '
        Me.lblCash6.AutoSize = True
        Me.lblCash6.BackColor = System.Drawing.Color.White
        Me.lblCash6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash6.ForeColor = System.Drawing.Color.Green
        Me.lblCash6.Location = New System.Drawing.Point(368, 216)
        Me.lblCash6.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash6.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash6.Name = "lblCash6"
        Me.lblCash6.Size = New System.Drawing.Size(80, 23)
        Me.lblCash6.TabIndex = 34
        Me.lblCash6.Text = "1000"
        Me.lblCash6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.OliveDrab
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.Label80)
        Me.Panel1.Location = New System.Drawing.Point(0, 280)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(712, 444)
        Me.Panel1.TabIndex = 4
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.imgDice1)
        Me.GroupBox7.Controls.Add(Me.imgDice1Red)
        Me.GroupBox7.Controls.Add(Me.chkKeep1)
        Me.GroupBox7.Controls.Add(Me.imgDice2)
        Me.GroupBox7.Controls.Add(Me.imgDice2Red)
        Me.GroupBox7.Controls.Add(Me.chkKeep2)
        Me.GroupBox7.Controls.Add(Me.imgDice3)
        Me.GroupBox7.Controls.Add(Me.imgDice3Red)
        Me.GroupBox7.Controls.Add(Me.chkKeep3)
        Me.GroupBox7.Controls.Add(Me.imgDice4)
        Me.GroupBox7.Controls.Add(Me.imgDice4Red)
        Me.GroupBox7.Controls.Add(Me.chkKeep4)
        Me.GroupBox7.Controls.Add(Me.imgDice5)
        Me.GroupBox7.Controls.Add(Me.imgDice5Red)
        Me.GroupBox7.Controls.Add(Me.chkKeep5)
        Me.GroupBox7.Controls.Add(Me.lblGuide)
        Me.GroupBox7.Controls.Add(Me.lblWinner)
        Me.GroupBox7.Controls.Add(Me.lblPlayersTurn)
        Me.GroupBox7.Controls.Add(Me.btnRoll)
        Me.GroupBox7.Controls.Add(Me.btnKeep)
        Me.GroupBox7.Controls.Add(Me.Label71)
        Me.GroupBox7.Controls.Add(Me.pbYatky)
        Me.GroupBox7.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(680, 412)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.Color.Silver
        Me.Label80.Location = New System.Drawing.Point(200, 420)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(352, 21)
        Me.Label80.TabIndex = 1
        Me.Label80.Text = "Copyright © 2010-2011 Karel Novák"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgDice1
        '
        Me.imgDice1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice1.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice1.Location = New System.Drawing.Point(32, 64)
        Me.imgDice1.Name = "imgDice1"
        Me.imgDice1.Size = New System.Drawing.Size(70, 70)
        Me.imgDice1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice1.TabIndex = 5
        Me.imgDice1.TabStop = False
        '
        'imgDice1Red
        '
        Me.imgDice1Red.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice1Red.Image = Global.ValvoRo.My.Resources.Resources.Dice0red
        Me.imgDice1Red.Location = New System.Drawing.Point(32, 140)
        Me.imgDice1Red.Name = "imgDice1Red"
        Me.imgDice1Red.Size = New System.Drawing.Size(70, 70)
        Me.imgDice1Red.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice1Red.TabIndex = 41
        Me.imgDice1Red.TabStop = False
        '
        'chkKeep1
        '
        Me.chkKeep1.AutoSize = True
        Me.chkKeep1.Enabled = False
        Me.chkKeep1.Location = New System.Drawing.Point(64, 220)
        Me.chkKeep1.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep1.Name = "chkKeep1"
        Me.chkKeep1.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep1.TabIndex = 10
        Me.chkKeep1.UseVisualStyleBackColor = True
        '
        'imgDice2
        '
        Me.imgDice2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice2.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice2.Location = New System.Drawing.Point(170, 64)
        Me.imgDice2.Name = "imgDice2"
        Me.imgDice2.Size = New System.Drawing.Size(70, 70)
        Me.imgDice2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice2.TabIndex = 6
        Me.imgDice2.TabStop = False
        '
        'imgDice2Red
        '
        Me.imgDice2Red.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice2Red.Image = Global.ValvoRo.My.Resources.Resources.Dice0red
        Me.imgDice2Red.Location = New System.Drawing.Point(170, 140)
        Me.imgDice2Red.Name = "imgDice2Red"
        Me.imgDice2Red.Size = New System.Drawing.Size(70, 70)
        Me.imgDice2Red.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice2Red.TabIndex = 42
        Me.imgDice2Red.TabStop = False
        '
        'chkKeep2
        '
        Me.chkKeep2.AutoSize = True
        Me.chkKeep2.Enabled = False
        Me.chkKeep2.Location = New System.Drawing.Point(202, 220)
        Me.chkKeep2.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep2.Name = "chkKeep2"
        Me.chkKeep2.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep2.TabIndex = 11
        Me.chkKeep2.UseVisualStyleBackColor = True
        '
        'imgDice3
        '
        Me.imgDice3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice3.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice3.Location = New System.Drawing.Point(308, 64)
        Me.imgDice3.Name = "imgDice3"
        Me.imgDice3.Size = New System.Drawing.Size(70, 70)
        Me.imgDice3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice3.TabIndex = 7
        Me.imgDice3.TabStop = False
        '
        'imgDice3Red
        '
        Me.imgDice3Red.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice3Red.Image = Global.ValvoRo.My.Resources.Resources.Dice0red
        Me.imgDice3Red.Location = New System.Drawing.Point(308, 140)
        Me.imgDice3Red.Name = "imgDice3Red"
        Me.imgDice3Red.Size = New System.Drawing.Size(70, 70)
        Me.imgDice3Red.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice3Red.TabIndex = 43
        Me.imgDice3Red.TabStop = False
        '
        'chkKeep3
        '
        Me.chkKeep3.AutoSize = True
        Me.chkKeep3.Enabled = False
        Me.chkKeep3.Location = New System.Drawing.Point(340, 220)
        Me.chkKeep3.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep3.Name = "chkKeep3"
        Me.chkKeep3.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep3.TabIndex = 12
        Me.chkKeep3.UseVisualStyleBackColor = True
        '
        'imgDice4
        '
        Me.imgDice4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice4.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice4.Location = New System.Drawing.Point(446, 64)
        Me.imgDice4.Name = "imgDice4"
        Me.imgDice4.Size = New System.Drawing.Size(70, 70)
        Me.imgDice4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice4.TabIndex = 8
        Me.imgDice4.TabStop = False
        '
        'imgDice4Red
        '
        Me.imgDice4Red.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice4Red.Image = Global.ValvoRo.My.Resources.Resources.Dice0red
        Me.imgDice4Red.Location = New System.Drawing.Point(446, 140)
        Me.imgDice4Red.Name = "imgDice4Red"
        Me.imgDice4Red.Size = New System.Drawing.Size(70, 70)
        Me.imgDice4Red.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice4Red.TabIndex = 44
        Me.imgDice4Red.TabStop = False
        '
        'chkKeep4
        '
        Me.chkKeep4.AutoSize = True
        Me.chkKeep4.Enabled = False
        Me.chkKeep4.Location = New System.Drawing.Point(478, 220)
        Me.chkKeep4.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep4.Name = "chkKeep4"
        Me.chkKeep4.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep4.TabIndex = 13
        Me.chkKeep4.UseVisualStyleBackColor = True
        '
        'imgDice5
        '
        Me.imgDice5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice5.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice5.Location = New System.Drawing.Point(584, 64)
        Me.imgDice5.Name = "imgDice5"
        Me.imgDice5.Size = New System.Drawing.Size(70, 70)
        Me.imgDice5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice5.TabIndex = 9
        Me.imgDice5.TabStop = False
        '
        'imgDice5Red
        '
        Me.imgDice5Red.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice5Red.Image = Global.ValvoRo.My.Resources.Resources.Dice0red
        Me.imgDice5Red.Location = New System.Drawing.Point(584, 140)
        Me.imgDice5Red.Name = "imgDice5Red"
        Me.imgDice5Red.Size = New System.Drawing.Size(70, 70)
        Me.imgDice5Red.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice5Red.TabIndex = 45
        Me.imgDice5Red.TabStop = False
        '
        'chkKeep5
        '
        Me.chkKeep5.AutoSize = True
        Me.chkKeep5.Enabled = False
        Me.chkKeep5.Location = New System.Drawing.Point(616, 220)
        Me.chkKeep5.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep5.Name = "chkKeep5"
        Me.chkKeep5.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep5.TabIndex = 14
        Me.chkKeep5.UseVisualStyleBackColor = True
        '
        'lblGuide
        '
        Me.lblGuide.BackColor = System.Drawing.Color.OliveDrab
        Me.lblGuide.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGuide.Location = New System.Drawing.Point(192, 252)
        Me.lblGuide.Name = "lblGuide"
        Me.lblGuide.Size = New System.Drawing.Size(300, 26)
        Me.lblGuide.TabIndex = 15
        Me.lblGuide.Text = "Klikni na výběrový čtverec:"
        Me.lblGuide.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWinner
        '
        Me.lblWinner.BackColor = System.Drawing.Color.White
        Me.lblWinner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWinner.ForeColor = System.Drawing.Color.Red
        Me.lblWinner.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblWinner.Location = New System.Drawing.Point(192, 292)
        Me.lblWinner.Name = "lblWinner"
        Me.lblWinner.Size = New System.Drawing.Size(300, 26)
        Me.lblWinner.TabIndex = 19
        Me.lblWinner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPlayersTurn
        '
        Me.lblPlayersTurn.AutoSize = True
        Me.lblPlayersTurn.BackColor = System.Drawing.Color.White
        Me.lblPlayersTurn.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPlayersTurn.Location = New System.Drawing.Point(88, 324)
        Me.lblPlayersTurn.MaximumSize = New System.Drawing.Size(510, 26)
        Me.lblPlayersTurn.MinimumSize = New System.Drawing.Size(510, 26)
        Me.lblPlayersTurn.Name = "lblPlayersTurn"
        Me.lblPlayersTurn.Size = New System.Drawing.Size(510, 26)
        Me.lblPlayersTurn.TabIndex = 16
        Me.lblPlayersTurn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRoll
        '
        Me.btnRoll.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnRoll.Location = New System.Drawing.Point(88, 364)
        Me.btnRoll.Name = "btnRoll"
        Me.btnRoll.Size = New System.Drawing.Size(160, 32)
        Me.btnRoll.TabIndex = 1
        Me.btnRoll.Text = "VRHNI KOSTKY"
        Me.btnRoll.UseVisualStyleBackColor = True
        '
        'btnKeep
        '
        Me.btnKeep.Enabled = False
        Me.btnKeep.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKeep.Location = New System.Drawing.Point(440, 364)
        Me.btnKeep.Name = "btnKeep"
        Me.btnKeep.Size = New System.Drawing.Size(160, 32)
        Me.btnKeep.TabIndex = 3
        Me.btnKeep.Text = "BER STEJNÉ"
        Me.btnKeep.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(160, 24)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(352, 33)
        Me.Label71.TabIndex = 4
        Me.Label71.Text = "YATKY - 10 DICE GAME"
        '
        'pbYatky
        '
        Me.pbYatky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbYatky.Image = Global.ValvoRo.My.Resources.Resources.Yatky
        Me.pbYatky.Location = New System.Drawing.Point(520, 8)
        Me.pbYatky.Name = "pbYatky"
        Me.pbYatky.Size = New System.Drawing.Size(140, 50)
        Me.pbYatky.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbYatky.TabIndex = 30
        Me.pbYatky.TabStop = False
        Me.pbYatky.Visible = False
        '
        'Label231
        '
        Me.Label231.BackColor = System.Drawing.Color.OliveDrab
        Me.Label231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label231.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.White
        Me.Label231.Location = New System.Drawing.Point(874, 8)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(34, 24)
        Me.Label231.TabIndex = 100
        Me.Label231.Text = "1"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.Color.OliveDrab
        Me.Label230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label230.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label230.ForeColor = System.Drawing.Color.White
        Me.Label230.Location = New System.Drawing.Point(908, 8)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(34, 24)
        Me.Label230.TabIndex = 101
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label229
        '
        Me.Label229.BackColor = System.Drawing.Color.OliveDrab
        Me.Label229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label229.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label229.ForeColor = System.Drawing.Color.White
        Me.Label229.Location = New System.Drawing.Point(942, 8)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(34, 24)
        Me.Label229.TabIndex = 102
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.Color.OliveDrab
        Me.Label228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label228.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.White
        Me.Label228.Location = New System.Drawing.Point(976, 8)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(34, 24)
        Me.Label228.TabIndex = 103
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label227
        '
        Me.Label227.BackColor = System.Drawing.Color.OliveDrab
        Me.Label227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label227.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label227.ForeColor = System.Drawing.Color.White
        Me.Label227.Location = New System.Drawing.Point(1010, 8)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(34, 24)
        Me.Label227.TabIndex = 104
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.OliveDrab
        Me.Label204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label204.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.White
        Me.Label204.Location = New System.Drawing.Point(1044, 8)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(34, 24)
        Me.Label204.TabIndex = 105
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label111.Location = New System.Drawing.Point(720, 36)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(120, 24)
        Me.Label111.TabIndex = 120
        Me.Label111.Text = "Jedničky"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn1
        '
        Me.btn1.Enabled = False
        Me.btn1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn1.Location = New System.Drawing.Point(840, 36)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(34, 24)
        Me.btn1.TabIndex = 121
        Me.btn1.Text = "1"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'lbl1_1
        '
        Me.lbl1_1.BackColor = System.Drawing.Color.White
        Me.lbl1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_1.Location = New System.Drawing.Point(874, 36)
        Me.lbl1_1.Name = "lbl1_1"
        Me.lbl1_1.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_1.TabIndex = 122
        Me.lbl1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_1
        '
        Me.lbl2_1.BackColor = System.Drawing.Color.White
        Me.lbl2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_1.Location = New System.Drawing.Point(908, 36)
        Me.lbl2_1.Name = "lbl2_1"
        Me.lbl2_1.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_1.TabIndex = 123
        Me.lbl2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_1
        '
        Me.lbl3_1.BackColor = System.Drawing.Color.White
        Me.lbl3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_1.Location = New System.Drawing.Point(942, 36)
        Me.lbl3_1.Name = "lbl3_1"
        Me.lbl3_1.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_1.TabIndex = 124
        Me.lbl3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_1
        '
        Me.lbl4_1.BackColor = System.Drawing.Color.White
        Me.lbl4_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_1.Location = New System.Drawing.Point(976, 36)
        Me.lbl4_1.Name = "lbl4_1"
        Me.lbl4_1.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_1.TabIndex = 125
        Me.lbl4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_1
        '
        Me.lbl5_1.BackColor = System.Drawing.Color.White
        Me.lbl5_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_1.Location = New System.Drawing.Point(1010, 36)
        Me.lbl5_1.Name = "lbl5_1"
        Me.lbl5_1.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_1.TabIndex = 126
        Me.lbl5_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_1
        '
        Me.lbl6_1.BackColor = System.Drawing.Color.White
        Me.lbl6_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_1.Location = New System.Drawing.Point(1044, 36)
        Me.lbl6_1.Name = "lbl6_1"
        Me.lbl6_1.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_1.TabIndex = 127
        Me.lbl6_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label118.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label118.Location = New System.Drawing.Point(720, 62)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(120, 24)
        Me.Label118.TabIndex = 128
        Me.Label118.Text = "Dvojky"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn2
        '
        Me.btn2.Enabled = False
        Me.btn2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn2.Location = New System.Drawing.Point(840, 62)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(34, 24)
        Me.btn2.TabIndex = 129
        Me.btn2.Text = "2"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'lbl1_2
        '
        Me.lbl1_2.BackColor = System.Drawing.Color.White
        Me.lbl1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_2.Location = New System.Drawing.Point(874, 62)
        Me.lbl1_2.Name = "lbl1_2"
        Me.lbl1_2.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_2.TabIndex = 130
        Me.lbl1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_2
        '
        Me.lbl2_2.BackColor = System.Drawing.Color.White
        Me.lbl2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_2.Location = New System.Drawing.Point(908, 62)
        Me.lbl2_2.Name = "lbl2_2"
        Me.lbl2_2.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_2.TabIndex = 131
        Me.lbl2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_2
        '
        Me.lbl3_2.BackColor = System.Drawing.Color.White
        Me.lbl3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_2.Location = New System.Drawing.Point(942, 62)
        Me.lbl3_2.Name = "lbl3_2"
        Me.lbl3_2.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_2.TabIndex = 132
        Me.lbl3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_2
        '
        Me.lbl4_2.BackColor = System.Drawing.Color.White
        Me.lbl4_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_2.Location = New System.Drawing.Point(976, 62)
        Me.lbl4_2.Name = "lbl4_2"
        Me.lbl4_2.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_2.TabIndex = 133
        Me.lbl4_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_2
        '
        Me.lbl5_2.BackColor = System.Drawing.Color.White
        Me.lbl5_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_2.Location = New System.Drawing.Point(1010, 62)
        Me.lbl5_2.Name = "lbl5_2"
        Me.lbl5_2.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_2.TabIndex = 134
        Me.lbl5_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_2
        '
        Me.lbl6_2.BackColor = System.Drawing.Color.White
        Me.lbl6_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_2.Location = New System.Drawing.Point(1044, 62)
        Me.lbl6_2.Name = "lbl6_2"
        Me.lbl6_2.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_2.TabIndex = 135
        Me.lbl6_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label125.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label125.Location = New System.Drawing.Point(720, 88)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(120, 24)
        Me.Label125.TabIndex = 136
        Me.Label125.Text = "Trojky"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn3
        '
        Me.btn3.Enabled = False
        Me.btn3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn3.Location = New System.Drawing.Point(840, 88)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(34, 24)
        Me.btn3.TabIndex = 137
        Me.btn3.Text = "3"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'lbl1_3
        '
        Me.lbl1_3.BackColor = System.Drawing.Color.White
        Me.lbl1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_3.Location = New System.Drawing.Point(874, 88)
        Me.lbl1_3.Name = "lbl1_3"
        Me.lbl1_3.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_3.TabIndex = 138
        Me.lbl1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_3
        '
        Me.lbl2_3.BackColor = System.Drawing.Color.White
        Me.lbl2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_3.Location = New System.Drawing.Point(908, 88)
        Me.lbl2_3.Name = "lbl2_3"
        Me.lbl2_3.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_3.TabIndex = 139
        Me.lbl2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_3
        '
        Me.lbl3_3.BackColor = System.Drawing.Color.White
        Me.lbl3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_3.Location = New System.Drawing.Point(942, 88)
        Me.lbl3_3.Name = "lbl3_3"
        Me.lbl3_3.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_3.TabIndex = 140
        Me.lbl3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_3
        '
        Me.lbl4_3.BackColor = System.Drawing.Color.White
        Me.lbl4_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_3.Location = New System.Drawing.Point(976, 88)
        Me.lbl4_3.Name = "lbl4_3"
        Me.lbl4_3.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_3.TabIndex = 141
        Me.lbl4_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_3
        '
        Me.lbl5_3.BackColor = System.Drawing.Color.White
        Me.lbl5_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_3.Location = New System.Drawing.Point(1010, 88)
        Me.lbl5_3.Name = "lbl5_3"
        Me.lbl5_3.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_3.TabIndex = 142
        Me.lbl5_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_3
        '
        Me.lbl6_3.BackColor = System.Drawing.Color.White
        Me.lbl6_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_3.Location = New System.Drawing.Point(1044, 88)
        Me.lbl6_3.Name = "lbl6_3"
        Me.lbl6_3.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_3.TabIndex = 143
        Me.lbl6_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label132.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label132.Location = New System.Drawing.Point(720, 114)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(120, 24)
        Me.Label132.TabIndex = 144
        Me.Label132.Text = "Čtyřky"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn4
        '
        Me.btn4.Enabled = False
        Me.btn4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn4.Location = New System.Drawing.Point(840, 114)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(34, 24)
        Me.btn4.TabIndex = 145
        Me.btn4.Text = "4"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'lbl1_4
        '
        Me.lbl1_4.BackColor = System.Drawing.Color.White
        Me.lbl1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_4.Location = New System.Drawing.Point(874, 114)
        Me.lbl1_4.Name = "lbl1_4"
        Me.lbl1_4.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_4.TabIndex = 146
        Me.lbl1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_4
        '
        Me.lbl2_4.BackColor = System.Drawing.Color.White
        Me.lbl2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_4.Location = New System.Drawing.Point(908, 114)
        Me.lbl2_4.Name = "lbl2_4"
        Me.lbl2_4.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_4.TabIndex = 147
        Me.lbl2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_4
        '
        Me.lbl3_4.BackColor = System.Drawing.Color.White
        Me.lbl3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_4.Location = New System.Drawing.Point(942, 114)
        Me.lbl3_4.Name = "lbl3_4"
        Me.lbl3_4.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_4.TabIndex = 148
        Me.lbl3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_4
        '
        Me.lbl4_4.BackColor = System.Drawing.Color.White
        Me.lbl4_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_4.Location = New System.Drawing.Point(976, 114)
        Me.lbl4_4.Name = "lbl4_4"
        Me.lbl4_4.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_4.TabIndex = 149
        Me.lbl4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_4
        '
        Me.lbl5_4.BackColor = System.Drawing.Color.White
        Me.lbl5_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_4.Location = New System.Drawing.Point(1010, 114)
        Me.lbl5_4.Name = "lbl5_4"
        Me.lbl5_4.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_4.TabIndex = 150
        Me.lbl5_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_4
        '
        Me.lbl6_4.BackColor = System.Drawing.Color.White
        Me.lbl6_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_4.Location = New System.Drawing.Point(1044, 114)
        Me.lbl6_4.Name = "lbl6_4"
        Me.lbl6_4.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_4.TabIndex = 151
        Me.lbl6_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label139.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label139.Location = New System.Drawing.Point(720, 140)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(120, 24)
        Me.Label139.TabIndex = 152
        Me.Label139.Text = "Pětky"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn5
        '
        Me.btn5.Enabled = False
        Me.btn5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn5.Location = New System.Drawing.Point(840, 140)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(34, 24)
        Me.btn5.TabIndex = 153
        Me.btn5.Text = "5"
        Me.btn5.UseVisualStyleBackColor = True
        '
        'lbl1_5
        '
        Me.lbl1_5.BackColor = System.Drawing.Color.White
        Me.lbl1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_5.Location = New System.Drawing.Point(874, 140)
        Me.lbl1_5.Name = "lbl1_5"
        Me.lbl1_5.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_5.TabIndex = 154
        Me.lbl1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_5
        '
        Me.lbl2_5.BackColor = System.Drawing.Color.White
        Me.lbl2_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_5.Location = New System.Drawing.Point(908, 140)
        Me.lbl2_5.Name = "lbl2_5"
        Me.lbl2_5.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_5.TabIndex = 155
        Me.lbl2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_5
        '
        Me.lbl3_5.BackColor = System.Drawing.Color.White
        Me.lbl3_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_5.Location = New System.Drawing.Point(942, 140)
        Me.lbl3_5.Name = "lbl3_5"
        Me.lbl3_5.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_5.TabIndex = 156
        Me.lbl3_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_5
        '
        Me.lbl4_5.BackColor = System.Drawing.Color.White
        Me.lbl4_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_5.Location = New System.Drawing.Point(976, 140)
        Me.lbl4_5.Name = "lbl4_5"
        Me.lbl4_5.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_5.TabIndex = 157
        Me.lbl4_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_5
        '
        Me.lbl5_5.BackColor = System.Drawing.Color.White
        Me.lbl5_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_5.Location = New System.Drawing.Point(1010, 140)
        Me.lbl5_5.Name = "lbl5_5"
        Me.lbl5_5.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_5.TabIndex = 158
        Me.lbl5_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_5
        '
        Me.lbl6_5.BackColor = System.Drawing.Color.White
        Me.lbl6_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_5.Location = New System.Drawing.Point(1044, 140)
        Me.lbl6_5.Name = "lbl6_5"
        Me.lbl6_5.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_5.TabIndex = 159
        Me.lbl6_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label146.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label146.Location = New System.Drawing.Point(720, 166)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(120, 24)
        Me.Label146.TabIndex = 160
        Me.Label146.Text = "Šestky"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn6
        '
        Me.btn6.Enabled = False
        Me.btn6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn6.Location = New System.Drawing.Point(840, 166)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(34, 24)
        Me.btn6.TabIndex = 161
        Me.btn6.Text = "6"
        Me.btn6.UseVisualStyleBackColor = True
        '
        'lbl1_6
        '
        Me.lbl1_6.BackColor = System.Drawing.Color.White
        Me.lbl1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_6.Location = New System.Drawing.Point(874, 166)
        Me.lbl1_6.Name = "lbl1_6"
        Me.lbl1_6.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_6.TabIndex = 162
        Me.lbl1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_6
        '
        Me.lbl2_6.BackColor = System.Drawing.Color.White
        Me.lbl2_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_6.Location = New System.Drawing.Point(908, 166)
        Me.lbl2_6.Name = "lbl2_6"
        Me.lbl2_6.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_6.TabIndex = 163
        Me.lbl2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_6
        '
        Me.lbl3_6.BackColor = System.Drawing.Color.White
        Me.lbl3_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_6.Location = New System.Drawing.Point(942, 166)
        Me.lbl3_6.Name = "lbl3_6"
        Me.lbl3_6.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_6.TabIndex = 164
        Me.lbl3_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_6
        '
        Me.lbl4_6.BackColor = System.Drawing.Color.White
        Me.lbl4_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_6.Location = New System.Drawing.Point(976, 166)
        Me.lbl4_6.Name = "lbl4_6"
        Me.lbl4_6.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_6.TabIndex = 165
        Me.lbl4_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_6
        '
        Me.lbl5_6.BackColor = System.Drawing.Color.White
        Me.lbl5_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_6.Location = New System.Drawing.Point(1010, 166)
        Me.lbl5_6.Name = "lbl5_6"
        Me.lbl5_6.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_6.TabIndex = 166
        Me.lbl5_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_6
        '
        Me.lbl6_6.BackColor = System.Drawing.Color.White
        Me.lbl6_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_6.Location = New System.Drawing.Point(1044, 166)
        Me.lbl6_6.Name = "lbl6_6"
        Me.lbl6_6.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_6.TabIndex = 167
        Me.lbl6_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label73.Location = New System.Drawing.Point(720, 192)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(154, 50)
        Me.Label73.TabIndex = 168
        Me.Label73.Text = "Součet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bonus"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl1_score1
        '
        Me.lbl1_score1.BackColor = System.Drawing.Color.LightYellow
        Me.lbl1_score1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_score1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_score1.Location = New System.Drawing.Point(874, 192)
        Me.lbl1_score1.Name = "lbl1_score1"
        Me.lbl1_score1.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_score1.TabIndex = 169
        Me.lbl1_score1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_score1
        '
        Me.lbl2_score1.BackColor = System.Drawing.Color.LightYellow
        Me.lbl2_score1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_score1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_score1.Location = New System.Drawing.Point(908, 192)
        Me.lbl2_score1.Name = "lbl2_score1"
        Me.lbl2_score1.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_score1.TabIndex = 170
        Me.lbl2_score1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_score1
        '
        Me.lbl3_score1.BackColor = System.Drawing.Color.LightYellow
        Me.lbl3_score1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_score1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_score1.Location = New System.Drawing.Point(942, 192)
        Me.lbl3_score1.Name = "lbl3_score1"
        Me.lbl3_score1.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_score1.TabIndex = 171
        Me.lbl3_score1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_score1
        '
        Me.lbl4_score1.BackColor = System.Drawing.Color.LightYellow
        Me.lbl4_score1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_score1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_score1.Location = New System.Drawing.Point(976, 192)
        Me.lbl4_score1.Name = "lbl4_score1"
        Me.lbl4_score1.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_score1.TabIndex = 172
        Me.lbl4_score1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_score1
        '
        Me.lbl5_score1.BackColor = System.Drawing.Color.LightYellow
        Me.lbl5_score1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_score1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_score1.Location = New System.Drawing.Point(1010, 192)
        Me.lbl5_score1.Name = "lbl5_score1"
        Me.lbl5_score1.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_score1.TabIndex = 173
        Me.lbl5_score1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_score1
        '
        Me.lbl6_score1.BackColor = System.Drawing.Color.LightYellow
        Me.lbl6_score1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_score1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_score1.Location = New System.Drawing.Point(1044, 192)
        Me.lbl6_score1.Name = "lbl6_score1"
        Me.lbl6_score1.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_score1.TabIndex = 174
        Me.lbl6_score1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_bonus
        '
        Me.lbl1_bonus.BackColor = System.Drawing.Color.LightYellow
        Me.lbl1_bonus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_bonus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_bonus.Location = New System.Drawing.Point(874, 218)
        Me.lbl1_bonus.Name = "lbl1_bonus"
        Me.lbl1_bonus.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_bonus.TabIndex = 175
        Me.lbl1_bonus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_bonus
        '
        Me.lbl2_bonus.BackColor = System.Drawing.Color.LightYellow
        Me.lbl2_bonus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_bonus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_bonus.Location = New System.Drawing.Point(908, 218)
        Me.lbl2_bonus.Name = "lbl2_bonus"
        Me.lbl2_bonus.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_bonus.TabIndex = 176
        Me.lbl2_bonus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_bonus
        '
        Me.lbl3_bonus.BackColor = System.Drawing.Color.LightYellow
        Me.lbl3_bonus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_bonus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_bonus.Location = New System.Drawing.Point(942, 218)
        Me.lbl3_bonus.Name = "lbl3_bonus"
        Me.lbl3_bonus.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_bonus.TabIndex = 177
        Me.lbl3_bonus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_bonus
        '
        Me.lbl4_bonus.BackColor = System.Drawing.Color.LightYellow
        Me.lbl4_bonus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_bonus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_bonus.Location = New System.Drawing.Point(976, 218)
        Me.lbl4_bonus.Name = "lbl4_bonus"
        Me.lbl4_bonus.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_bonus.TabIndex = 178
        Me.lbl4_bonus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_bonus
        '
        Me.lbl5_bonus.BackColor = System.Drawing.Color.LightYellow
        Me.lbl5_bonus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_bonus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_bonus.Location = New System.Drawing.Point(1010, 218)
        Me.lbl5_bonus.Name = "lbl5_bonus"
        Me.lbl5_bonus.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_bonus.TabIndex = 179
        Me.lbl5_bonus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_bonus
        '
        Me.lbl6_bonus.BackColor = System.Drawing.Color.LightYellow
        Me.lbl6_bonus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_bonus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_bonus.Location = New System.Drawing.Point(1044, 218)
        Me.lbl6_bonus.Name = "lbl6_bonus"
        Me.lbl6_bonus.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_bonus.TabIndex = 180
        Me.lbl6_bonus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label153.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label153.Location = New System.Drawing.Point(720, 244)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(120, 24)
        Me.Label153.TabIndex = 181
        Me.Label153.Text = "2 shodné páry"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(840, 244)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(34, 24)
        Me.Button1.TabIndex = 182
        Me.Button1.Text = "1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl1_1pair
        '
        Me.lbl1_1pair.BackColor = System.Drawing.Color.White
        Me.lbl1_1pair.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_1pair.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_1pair.Location = New System.Drawing.Point(874, 244)
        Me.lbl1_1pair.Name = "lbl1_1pair"
        Me.lbl1_1pair.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_1pair.TabIndex = 183
        Me.lbl1_1pair.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_1pair
        '
        Me.lbl2_1pair.BackColor = System.Drawing.Color.White
        Me.lbl2_1pair.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_1pair.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_1pair.Location = New System.Drawing.Point(908, 244)
        Me.lbl2_1pair.Name = "lbl2_1pair"
        Me.lbl2_1pair.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_1pair.TabIndex = 184
        Me.lbl2_1pair.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_1pair
        '
        Me.lbl3_1pair.BackColor = System.Drawing.Color.White
        Me.lbl3_1pair.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_1pair.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_1pair.Location = New System.Drawing.Point(942, 244)
        Me.lbl3_1pair.Name = "lbl3_1pair"
        Me.lbl3_1pair.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_1pair.TabIndex = 185
        Me.lbl3_1pair.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_1pair
        '
        Me.lbl4_1pair.BackColor = System.Drawing.Color.White
        Me.lbl4_1pair.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_1pair.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_1pair.Location = New System.Drawing.Point(976, 244)
        Me.lbl4_1pair.Name = "lbl4_1pair"
        Me.lbl4_1pair.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_1pair.TabIndex = 186
        Me.lbl4_1pair.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_1pair
        '
        Me.lbl5_1pair.BackColor = System.Drawing.Color.White
        Me.lbl5_1pair.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_1pair.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_1pair.Location = New System.Drawing.Point(1010, 244)
        Me.lbl5_1pair.Name = "lbl5_1pair"
        Me.lbl5_1pair.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_1pair.TabIndex = 187
        Me.lbl5_1pair.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_1pair
        '
        Me.lbl6_1pair.BackColor = System.Drawing.Color.White
        Me.lbl6_1pair.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_1pair.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_1pair.Location = New System.Drawing.Point(1044, 244)
        Me.lbl6_1pair.Name = "lbl6_1pair"
        Me.lbl6_1pair.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_1pair.TabIndex = 188
        Me.lbl6_1pair.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label160.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label160.Location = New System.Drawing.Point(720, 270)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(120, 24)
        Me.Label160.TabIndex = 189
        Me.Label160.Text = "3 shodné páry"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(840, 270)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(34, 24)
        Me.Button2.TabIndex = 190
        Me.Button2.Text = "2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lbl1_2pairs
        '
        Me.lbl1_2pairs.BackColor = System.Drawing.Color.White
        Me.lbl1_2pairs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_2pairs.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_2pairs.Location = New System.Drawing.Point(874, 270)
        Me.lbl1_2pairs.Name = "lbl1_2pairs"
        Me.lbl1_2pairs.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_2pairs.TabIndex = 191
        Me.lbl1_2pairs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_2pairs
        '
        Me.lbl2_2pairs.BackColor = System.Drawing.Color.White
        Me.lbl2_2pairs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_2pairs.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_2pairs.Location = New System.Drawing.Point(908, 270)
        Me.lbl2_2pairs.Name = "lbl2_2pairs"
        Me.lbl2_2pairs.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_2pairs.TabIndex = 192
        Me.lbl2_2pairs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_2pairs
        '
        Me.lbl3_2pairs.BackColor = System.Drawing.Color.White
        Me.lbl3_2pairs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_2pairs.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_2pairs.Location = New System.Drawing.Point(942, 270)
        Me.lbl3_2pairs.Name = "lbl3_2pairs"
        Me.lbl3_2pairs.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_2pairs.TabIndex = 193
        Me.lbl3_2pairs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_2pairs
        '
        Me.lbl4_2pairs.BackColor = System.Drawing.Color.White
        Me.lbl4_2pairs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_2pairs.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_2pairs.Location = New System.Drawing.Point(976, 270)
        Me.lbl4_2pairs.Name = "lbl4_2pairs"
        Me.lbl4_2pairs.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_2pairs.TabIndex = 194
        Me.lbl4_2pairs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_2pairs
        '
        Me.lbl5_2pairs.BackColor = System.Drawing.Color.White
        Me.lbl5_2pairs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_2pairs.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_2pairs.Location = New System.Drawing.Point(1010, 270)
        Me.lbl5_2pairs.Name = "lbl5_2pairs"
        Me.lbl5_2pairs.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_2pairs.TabIndex = 195
        Me.lbl5_2pairs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_2pairs
        '
        Me.lbl6_2pairs.BackColor = System.Drawing.Color.White
        Me.lbl6_2pairs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_2pairs.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_2pairs.Location = New System.Drawing.Point(1044, 270)
        Me.lbl6_2pairs.Name = "lbl6_2pairs"
        Me.lbl6_2pairs.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_2pairs.TabIndex = 196
        Me.lbl6_2pairs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label167.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label167.Location = New System.Drawing.Point(720, 296)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(120, 24)
        Me.Label167.TabIndex = 197
        Me.Label167.Text = "4 shodné páry"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button3.Location = New System.Drawing.Point(840, 296)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(34, 24)
        Me.Button3.TabIndex = 198
        Me.Button3.Text = "3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lbl1_3kind
        '
        Me.lbl1_3kind.BackColor = System.Drawing.Color.White
        Me.lbl1_3kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_3kind.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_3kind.Location = New System.Drawing.Point(874, 296)
        Me.lbl1_3kind.Name = "lbl1_3kind"
        Me.lbl1_3kind.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_3kind.TabIndex = 199
        Me.lbl1_3kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_3kind
        '
        Me.lbl2_3kind.BackColor = System.Drawing.Color.White
        Me.lbl2_3kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_3kind.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_3kind.Location = New System.Drawing.Point(908, 296)
        Me.lbl2_3kind.Name = "lbl2_3kind"
        Me.lbl2_3kind.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_3kind.TabIndex = 200
        Me.lbl2_3kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_3kind
        '
        Me.lbl3_3kind.BackColor = System.Drawing.Color.White
        Me.lbl3_3kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_3kind.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_3kind.Location = New System.Drawing.Point(942, 296)
        Me.lbl3_3kind.Name = "lbl3_3kind"
        Me.lbl3_3kind.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_3kind.TabIndex = 201
        Me.lbl3_3kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_3kind
        '
        Me.lbl4_3kind.BackColor = System.Drawing.Color.White
        Me.lbl4_3kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_3kind.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_3kind.Location = New System.Drawing.Point(976, 296)
        Me.lbl4_3kind.Name = "lbl4_3kind"
        Me.lbl4_3kind.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_3kind.TabIndex = 202
        Me.lbl4_3kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_3kind
        '
        Me.lbl5_3kind.BackColor = System.Drawing.Color.White
        Me.lbl5_3kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_3kind.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_3kind.Location = New System.Drawing.Point(1010, 296)
        Me.lbl5_3kind.Name = "lbl5_3kind"
        Me.lbl5_3kind.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_3kind.TabIndex = 203
        Me.lbl5_3kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_3kind
        '
        Me.lbl6_3kind.BackColor = System.Drawing.Color.White
        Me.lbl6_3kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_3kind.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_3kind.Location = New System.Drawing.Point(1044, 296)
        Me.lbl6_3kind.Name = "lbl6_3kind"
        Me.lbl6_3kind.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_3kind.TabIndex = 204
        Me.lbl6_3kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label174.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label174.Location = New System.Drawing.Point(720, 322)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(120, 24)
        Me.Label174.TabIndex = 205
        Me.Label174.Text = "5 shodných párů"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button4.Location = New System.Drawing.Point(840, 322)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(34, 24)
        Me.Button4.TabIndex = 206
        Me.Button4.Text = "4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'lbl1_4kind
        '
        Me.lbl1_4kind.BackColor = System.Drawing.Color.White
        Me.lbl1_4kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_4kind.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_4kind.Location = New System.Drawing.Point(874, 322)
        Me.lbl1_4kind.Name = "lbl1_4kind"
        Me.lbl1_4kind.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_4kind.TabIndex = 207
        Me.lbl1_4kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_4kind
        '
        Me.lbl2_4kind.BackColor = System.Drawing.Color.White
        Me.lbl2_4kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_4kind.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_4kind.Location = New System.Drawing.Point(908, 322)
        Me.lbl2_4kind.Name = "lbl2_4kind"
        Me.lbl2_4kind.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_4kind.TabIndex = 208
        Me.lbl2_4kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_4kind
        '
        Me.lbl3_4kind.BackColor = System.Drawing.Color.White
        Me.lbl3_4kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_4kind.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_4kind.Location = New System.Drawing.Point(942, 322)
        Me.lbl3_4kind.Name = "lbl3_4kind"
        Me.lbl3_4kind.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_4kind.TabIndex = 209
        Me.lbl3_4kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_4kind
        '
        Me.lbl4_4kind.BackColor = System.Drawing.Color.White
        Me.lbl4_4kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_4kind.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_4kind.Location = New System.Drawing.Point(976, 322)
        Me.lbl4_4kind.Name = "lbl4_4kind"
        Me.lbl4_4kind.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_4kind.TabIndex = 210
        Me.lbl4_4kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_4kind
        '
        Me.lbl5_4kind.BackColor = System.Drawing.Color.White
        Me.lbl5_4kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_4kind.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_4kind.Location = New System.Drawing.Point(1010, 322)
        Me.lbl5_4kind.Name = "lbl5_4kind"
        Me.lbl5_4kind.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_4kind.TabIndex = 211
        Me.lbl5_4kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_4kind
        '
        Me.lbl6_4kind.BackColor = System.Drawing.Color.White
        Me.lbl6_4kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_4kind.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_4kind.Location = New System.Drawing.Point(1044, 322)
        Me.lbl6_4kind.Name = "lbl6_4kind"
        Me.lbl6_4kind.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_4kind.TabIndex = 212
        Me.lbl6_4kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label203.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label203.Location = New System.Drawing.Point(720, 348)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(120, 24)
        Me.Label203.TabIndex = 213
        Me.Label203.Text = "2 páry stejné"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button5.Location = New System.Drawing.Point(840, 348)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(34, 24)
        Me.Button5.TabIndex = 214
        Me.Button5.Text = "5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'lbl1_house
        '
        Me.lbl1_house.BackColor = System.Drawing.Color.White
        Me.lbl1_house.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_house.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_house.Location = New System.Drawing.Point(874, 348)
        Me.lbl1_house.Name = "lbl1_house"
        Me.lbl1_house.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_house.TabIndex = 215
        Me.lbl1_house.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_house
        '
        Me.lbl2_house.BackColor = System.Drawing.Color.White
        Me.lbl2_house.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_house.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_house.Location = New System.Drawing.Point(908, 348)
        Me.lbl2_house.Name = "lbl2_house"
        Me.lbl2_house.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_house.TabIndex = 216
        Me.lbl2_house.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_house
        '
        Me.lbl3_house.BackColor = System.Drawing.Color.White
        Me.lbl3_house.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_house.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_house.Location = New System.Drawing.Point(942, 348)
        Me.lbl3_house.Name = "lbl3_house"
        Me.lbl3_house.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_house.TabIndex = 217
        Me.lbl3_house.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_house
        '
        Me.lbl4_house.BackColor = System.Drawing.Color.White
        Me.lbl4_house.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_house.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_house.Location = New System.Drawing.Point(976, 348)
        Me.lbl4_house.Name = "lbl4_house"
        Me.lbl4_house.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_house.TabIndex = 218
        Me.lbl4_house.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_house
        '
        Me.lbl5_house.BackColor = System.Drawing.Color.White
        Me.lbl5_house.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_house.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_house.Location = New System.Drawing.Point(1010, 348)
        Me.lbl5_house.Name = "lbl5_house"
        Me.lbl5_house.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_house.TabIndex = 219
        Me.lbl5_house.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_house
        '
        Me.lbl6_house.BackColor = System.Drawing.Color.White
        Me.lbl6_house.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_house.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_house.Location = New System.Drawing.Point(1044, 348)
        Me.lbl6_house.Name = "lbl6_house"
        Me.lbl6_house.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_house.TabIndex = 220
        Me.lbl6_house.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label181.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label181.Location = New System.Drawing.Point(720, 374)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(120, 24)
        Me.Label181.TabIndex = 221
        Me.Label181.Text = "3 páry stejné"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button6.Location = New System.Drawing.Point(840, 374)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(34, 24)
        Me.Button6.TabIndex = 222
        Me.Button6.Text = "6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'lbl1_sstraight
        '
        Me.lbl1_sstraight.BackColor = System.Drawing.Color.White
        Me.lbl1_sstraight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_sstraight.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_sstraight.Location = New System.Drawing.Point(874, 374)
        Me.lbl1_sstraight.Name = "lbl1_sstraight"
        Me.lbl1_sstraight.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_sstraight.TabIndex = 223
        Me.lbl1_sstraight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_sstraight
        '
        Me.lbl2_sstraight.BackColor = System.Drawing.Color.White
        Me.lbl2_sstraight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_sstraight.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_sstraight.Location = New System.Drawing.Point(908, 374)
        Me.lbl2_sstraight.Name = "lbl2_sstraight"
        Me.lbl2_sstraight.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_sstraight.TabIndex = 224
        Me.lbl2_sstraight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_sstraight
        '
        Me.lbl3_sstraight.BackColor = System.Drawing.Color.White
        Me.lbl3_sstraight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_sstraight.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_sstraight.Location = New System.Drawing.Point(942, 374)
        Me.lbl3_sstraight.Name = "lbl3_sstraight"
        Me.lbl3_sstraight.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_sstraight.TabIndex = 225
        Me.lbl3_sstraight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_sstraight
        '
        Me.lbl4_sstraight.BackColor = System.Drawing.Color.White
        Me.lbl4_sstraight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_sstraight.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_sstraight.Location = New System.Drawing.Point(976, 374)
        Me.lbl4_sstraight.Name = "lbl4_sstraight"
        Me.lbl4_sstraight.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_sstraight.TabIndex = 226
        Me.lbl4_sstraight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_sstraight
        '
        Me.lbl5_sstraight.BackColor = System.Drawing.Color.White
        Me.lbl5_sstraight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_sstraight.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_sstraight.Location = New System.Drawing.Point(1010, 374)
        Me.lbl5_sstraight.Name = "lbl5_sstraight"
        Me.lbl5_sstraight.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_sstraight.TabIndex = 227
        Me.lbl5_sstraight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_sstraight
        '
        Me.lbl6_sstraight.BackColor = System.Drawing.Color.White
        Me.lbl6_sstraight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_sstraight.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_sstraight.Location = New System.Drawing.Point(1044, 374)
        Me.lbl6_sstraight.Name = "lbl6_sstraight"
        Me.lbl6_sstraight.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_sstraight.TabIndex = 228
        Me.lbl6_sstraight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label188.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label188.Location = New System.Drawing.Point(720, 400)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(120, 24)
        Me.Label188.TabIndex = 229
        Me.Label188.Text = "4 páry stejné"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button7.Location = New System.Drawing.Point(840, 400)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(34, 24)
        Me.Button7.TabIndex = 230
        Me.Button7.Text = "7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'lbl1_straight
        '
        Me.lbl1_straight.BackColor = System.Drawing.Color.White
        Me.lbl1_straight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_straight.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_straight.Location = New System.Drawing.Point(874, 400)
        Me.lbl1_straight.Name = "lbl1_straight"
        Me.lbl1_straight.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_straight.TabIndex = 231
        Me.lbl1_straight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_straight
        '
        Me.lbl2_straight.BackColor = System.Drawing.Color.White
        Me.lbl2_straight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_straight.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_straight.Location = New System.Drawing.Point(908, 400)
        Me.lbl2_straight.Name = "lbl2_straight"
        Me.lbl2_straight.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_straight.TabIndex = 232
        Me.lbl2_straight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_straight
        '
        Me.lbl3_straight.BackColor = System.Drawing.Color.White
        Me.lbl3_straight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_straight.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_straight.Location = New System.Drawing.Point(942, 400)
        Me.lbl3_straight.Name = "lbl3_straight"
        Me.lbl3_straight.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_straight.TabIndex = 233
        Me.lbl3_straight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_straight
        '
        Me.lbl4_straight.BackColor = System.Drawing.Color.White
        Me.lbl4_straight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_straight.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_straight.Location = New System.Drawing.Point(976, 400)
        Me.lbl4_straight.Name = "lbl4_straight"
        Me.lbl4_straight.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_straight.TabIndex = 234
        Me.lbl4_straight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_straight
        '
        Me.lbl5_straight.BackColor = System.Drawing.Color.White
        Me.lbl5_straight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_straight.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_straight.Location = New System.Drawing.Point(1010, 400)
        Me.lbl5_straight.Name = "lbl5_straight"
        Me.lbl5_straight.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_straight.TabIndex = 235
        Me.lbl5_straight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_straight
        '
        Me.lbl6_straight.BackColor = System.Drawing.Color.White
        Me.lbl6_straight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_straight.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_straight.Location = New System.Drawing.Point(1044, 400)
        Me.lbl6_straight.Name = "lbl6_straight"
        Me.lbl6_straight.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_straight.TabIndex = 236
        Me.lbl6_straight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label195.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label195.Location = New System.Drawing.Point(720, 426)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(120, 24)
        Me.Label195.TabIndex = 237
        Me.Label195.Text = "Šance"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button8.Location = New System.Drawing.Point(840, 426)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(34, 24)
        Me.Button8.TabIndex = 238
        Me.Button8.Text = "8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'lbl1_chance
        '
        Me.lbl1_chance.BackColor = System.Drawing.Color.White
        Me.lbl1_chance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_chance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_chance.Location = New System.Drawing.Point(874, 426)
        Me.lbl1_chance.Name = "lbl1_chance"
        Me.lbl1_chance.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_chance.TabIndex = 239
        Me.lbl1_chance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_chance
        '
        Me.lbl2_chance.BackColor = System.Drawing.Color.White
        Me.lbl2_chance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_chance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_chance.Location = New System.Drawing.Point(908, 426)
        Me.lbl2_chance.Name = "lbl2_chance"
        Me.lbl2_chance.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_chance.TabIndex = 240
        Me.lbl2_chance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_chance
        '
        Me.lbl3_chance.BackColor = System.Drawing.Color.White
        Me.lbl3_chance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_chance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_chance.Location = New System.Drawing.Point(942, 426)
        Me.lbl3_chance.Name = "lbl3_chance"
        Me.lbl3_chance.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_chance.TabIndex = 241
        Me.lbl3_chance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_chance
        '
        Me.lbl4_chance.BackColor = System.Drawing.Color.White
        Me.lbl4_chance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_chance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_chance.Location = New System.Drawing.Point(976, 426)
        Me.lbl4_chance.Name = "lbl4_chance"
        Me.lbl4_chance.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_chance.TabIndex = 242
        Me.lbl4_chance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_chance
        '
        Me.lbl5_chance.BackColor = System.Drawing.Color.White
        Me.lbl5_chance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_chance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_chance.Location = New System.Drawing.Point(1010, 426)
        Me.lbl5_chance.Name = "lbl5_chance"
        Me.lbl5_chance.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_chance.TabIndex = 243
        Me.lbl5_chance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_chance
        '
        Me.lbl6_chance.BackColor = System.Drawing.Color.White
        Me.lbl6_chance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_chance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_chance.Location = New System.Drawing.Point(1044, 426)
        Me.lbl6_chance.Name = "lbl6_chance"
        Me.lbl6_chance.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_chance.TabIndex = 244
        Me.lbl6_chance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label202.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label202.Location = New System.Drawing.Point(720, 452)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(120, 24)
        Me.Label202.TabIndex = 245
        Me.Label202.Text = "Yatky"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button9.Location = New System.Drawing.Point(840, 452)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(34, 24)
        Me.Button9.TabIndex = 246
        Me.Button9.Text = "9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'lbl1_yatky
        '
        Me.lbl1_yatky.BackColor = System.Drawing.Color.White
        Me.lbl1_yatky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_yatky.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_yatky.Location = New System.Drawing.Point(874, 452)
        Me.lbl1_yatky.Name = "lbl1_yatky"
        Me.lbl1_yatky.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_yatky.TabIndex = 247
        Me.lbl1_yatky.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_yatky
        '
        Me.lbl2_yatky.BackColor = System.Drawing.Color.White
        Me.lbl2_yatky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_yatky.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_yatky.Location = New System.Drawing.Point(908, 452)
        Me.lbl2_yatky.Name = "lbl2_yatky"
        Me.lbl2_yatky.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_yatky.TabIndex = 248
        Me.lbl2_yatky.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_yatky
        '
        Me.lbl3_yatky.BackColor = System.Drawing.Color.White
        Me.lbl3_yatky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_yatky.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_yatky.Location = New System.Drawing.Point(942, 452)
        Me.lbl3_yatky.Name = "lbl3_yatky"
        Me.lbl3_yatky.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_yatky.TabIndex = 249
        Me.lbl3_yatky.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_yatky
        '
        Me.lbl4_yatky.BackColor = System.Drawing.Color.White
        Me.lbl4_yatky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_yatky.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_yatky.Location = New System.Drawing.Point(976, 452)
        Me.lbl4_yatky.Name = "lbl4_yatky"
        Me.lbl4_yatky.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_yatky.TabIndex = 250
        Me.lbl4_yatky.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_yatky
        '
        Me.lbl5_yatky.BackColor = System.Drawing.Color.White
        Me.lbl5_yatky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_yatky.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_yatky.Location = New System.Drawing.Point(1010, 452)
        Me.lbl5_yatky.Name = "lbl5_yatky"
        Me.lbl5_yatky.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_yatky.TabIndex = 251
        Me.lbl5_yatky.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_yatky
        '
        Me.lbl6_yatky.BackColor = System.Drawing.Color.White
        Me.lbl6_yatky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_yatky.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_yatky.Location = New System.Drawing.Point(1044, 452)
        Me.lbl6_yatky.Name = "lbl6_yatky"
        Me.lbl6_yatky.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_yatky.TabIndex = 252
        Me.lbl6_yatky.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label232.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label232.Location = New System.Drawing.Point(720, 478)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(154, 50)
        Me.Label232.TabIndex = 253
        Me.Label232.Text = "Součet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Celkem"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl1_score2
        '
        Me.lbl1_score2.BackColor = System.Drawing.Color.LightYellow
        Me.lbl1_score2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_score2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_score2.Location = New System.Drawing.Point(874, 478)
        Me.lbl1_score2.Name = "lbl1_score2"
        Me.lbl1_score2.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_score2.TabIndex = 254
        Me.lbl1_score2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_score2
        '
        Me.lbl2_score2.BackColor = System.Drawing.Color.LightYellow
        Me.lbl2_score2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_score2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_score2.Location = New System.Drawing.Point(908, 478)
        Me.lbl2_score2.Name = "lbl2_score2"
        Me.lbl2_score2.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_score2.TabIndex = 255
        Me.lbl2_score2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_score2
        '
        Me.lbl3_score2.BackColor = System.Drawing.Color.LightYellow
        Me.lbl3_score2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_score2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_score2.Location = New System.Drawing.Point(942, 478)
        Me.lbl3_score2.Name = "lbl3_score2"
        Me.lbl3_score2.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_score2.TabIndex = 256
        Me.lbl3_score2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_score2
        '
        Me.lbl4_score2.BackColor = System.Drawing.Color.LightYellow
        Me.lbl4_score2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_score2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_score2.Location = New System.Drawing.Point(976, 478)
        Me.lbl4_score2.Name = "lbl4_score2"
        Me.lbl4_score2.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_score2.TabIndex = 257
        Me.lbl4_score2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_score2
        '
        Me.lbl5_score2.BackColor = System.Drawing.Color.LightYellow
        Me.lbl5_score2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_score2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_score2.Location = New System.Drawing.Point(1010, 478)
        Me.lbl5_score2.Name = "lbl5_score2"
        Me.lbl5_score2.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_score2.TabIndex = 258
        Me.lbl5_score2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_score2
        '
        Me.lbl6_score2.BackColor = System.Drawing.Color.LightYellow
        Me.lbl6_score2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_score2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_score2.Location = New System.Drawing.Point(1044, 478)
        Me.lbl6_score2.Name = "lbl6_score2"
        Me.lbl6_score2.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_score2.TabIndex = 259
        Me.lbl6_score2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_total
        '
        Me.lbl1_total.BackColor = System.Drawing.Color.LightYellow
        Me.lbl1_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_total.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_total.Location = New System.Drawing.Point(874, 504)
        Me.lbl1_total.Name = "lbl1_total"
        Me.lbl1_total.Size = New System.Drawing.Size(34, 24)
        Me.lbl1_total.TabIndex = 260
        Me.lbl1_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_total
        '
        Me.lbl2_total.BackColor = System.Drawing.Color.LightYellow
        Me.lbl2_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_total.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_total.Location = New System.Drawing.Point(908, 504)
        Me.lbl2_total.Name = "lbl2_total"
        Me.lbl2_total.Size = New System.Drawing.Size(34, 24)
        Me.lbl2_total.TabIndex = 261
        Me.lbl2_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_total
        '
        Me.lbl3_total.BackColor = System.Drawing.Color.LightYellow
        Me.lbl3_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_total.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_total.Location = New System.Drawing.Point(942, 504)
        Me.lbl3_total.Name = "lbl3_total"
        Me.lbl3_total.Size = New System.Drawing.Size(34, 24)
        Me.lbl3_total.TabIndex = 262
        Me.lbl3_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_total
        '
        Me.lbl4_total.BackColor = System.Drawing.Color.LightYellow
        Me.lbl4_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_total.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_total.Location = New System.Drawing.Point(976, 504)
        Me.lbl4_total.Name = "lbl4_total"
        Me.lbl4_total.Size = New System.Drawing.Size(34, 24)
        Me.lbl4_total.TabIndex = 263
        Me.lbl4_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_total
        '
        Me.lbl5_total.BackColor = System.Drawing.Color.LightYellow
        Me.lbl5_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_total.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_total.Location = New System.Drawing.Point(1010, 504)
        Me.lbl5_total.Name = "lbl5_total"
        Me.lbl5_total.Size = New System.Drawing.Size(34, 24)
        Me.lbl5_total.TabIndex = 264
        Me.lbl5_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_total
        '
        Me.lbl6_total.BackColor = System.Drawing.Color.LightYellow
        Me.lbl6_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_total.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_total.Location = New System.Drawing.Point(1044, 504)
        Me.lbl6_total.Name = "lbl6_total"
        Me.lbl6_total.Size = New System.Drawing.Size(34, 24)
        Me.lbl6_total.TabIndex = 265
        Me.lbl6_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(720, 538)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(160, 21)
        Me.Label10.TabIndex = 266
        Me.Label10.Text = "Nejvyšší skóre:"
        '
        'Column1
        '
        Me.Column1.HeaderText = "Jméno"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 140
        '
        'Column2
        '
        Me.Column2.HeaderText = "Skóre"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 60
        '
        'Column3
        '
        Me.Column3.HeaderText = "Datum"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 100
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.DataGridView1.Location = New System.Drawing.Point(720, 562)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(340, 220)
        Me.DataGridView1.TabIndex = 267
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnReset.Location = New System.Drawing.Point(960, 534)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(120, 26)
        Me.btnReset.TabIndex = 268
        Me.btnReset.Text = "Vymazat"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'DG2Help
        '
        Me.DG2Help.HelpNamespace = "..\..\CasinoDG.chm"
        '
        'Yatky_10DiceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1440, 860)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DG2Help.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.DG2Help.SetHelpString(Me, "CasinoDG.chm")
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Yatky_10DiceForm"
        Me.DG2Help.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yatky - 10 Dice Game"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice1Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice2Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice3Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice4Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice5Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbYatky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
