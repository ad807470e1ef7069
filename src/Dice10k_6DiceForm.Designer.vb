<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dice10k_6DiceForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblPlayersTurn As System.Windows.Forms.Label
    Friend WithEvents lblGuide As System.Windows.Forms.Label
    Friend WithEvents chkKeep5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeep4 As System.Windows.Forms.CheckBox
    Friend WithEvents lblCash3 As System.Windows.Forms.Label
    Friend WithEvents chkKeep3 As System.Windows.Forms.CheckBox
    Friend WithEvents lblCash1 As System.Windows.Forms.Label
    Friend WithEvents lblW6 As System.Windows.Forms.Label
    Friend WithEvents lblCash2 As System.Windows.Forms.Label
    Friend WithEvents chkKeep2 As System.Windows.Forms.CheckBox
    Friend WithEvents lblW5 As System.Windows.Forms.Label
    Friend WithEvents lblW4 As System.Windows.Forms.Label
    Friend WithEvents lblW3 As System.Windows.Forms.Label
    Friend WithEvents lblW2 As System.Windows.Forms.Label
    Friend WithEvents chkKeep1 As System.Windows.Forms.CheckBox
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
    Friend WithEvents imgDice5 As System.Windows.Forms.PictureBox
    Friend WithEvents imgDice4 As System.Windows.Forms.PictureBox
    Friend WithEvents imgDice3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgDice2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents imgDice1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblGame As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblMatchDice As System.Windows.Forms.Label
    Friend WithEvents lblTotalScore As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents lblLostAmount As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents lblCash4 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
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
    Friend WithEvents txtName6 As System.Windows.Forms.TextBox
    Friend WithEvents txtName1 As System.Windows.Forms.TextBox
    Friend WithEvents txtName5 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtName4 As System.Windows.Forms.TextBox
    Friend WithEvents txtName2 As System.Windows.Forms.TextBox
    Friend WithEvents txtName3 As System.Windows.Forms.TextBox
    Friend WithEvents lblP1 As System.Windows.Forms.Label
    Friend WithEvents lblP6 As System.Windows.Forms.Label
    Friend WithEvents lblP2 As System.Windows.Forms.Label
    Friend WithEvents lblP5 As System.Windows.Forms.Label
    Friend WithEvents lblP3 As System.Windows.Forms.Label
    Friend WithEvents lblP4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnKeep As System.Windows.Forms.Button
    Friend WithEvents btnPass As System.Windows.Forms.Button
    Friend WithEvents btnRoll As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCash6 As System.Windows.Forms.Label
    Friend WithEvents lblCash5 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents chkKeep6 As System.Windows.Forms.CheckBox
    Friend WithEvents imgDice6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents lblWinner As System.Windows.Forms.Label
    Friend WithEvents GameMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewGameMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenu As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DG2Help As System.Windows.Forms.HelpProvider

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblPlayersTurn = New System.Windows.Forms.Label()
        Me.lblGuide = New System.Windows.Forms.Label()
        Me.chkKeep5 = New System.Windows.Forms.CheckBox()
        Me.chkKeep4 = New System.Windows.Forms.CheckBox()
        Me.chkKeep3 = New System.Windows.Forms.CheckBox()
        Me.chkKeep2 = New System.Windows.Forms.CheckBox()
        Me.chkKeep1 = New System.Windows.Forms.CheckBox()
        Me.lblW1 = New System.Windows.Forms.Label()
        Me.lblRank1 = New System.Windows.Forms.Label()
        Me.lblScore1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblGame = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblMatchDice = New System.Windows.Forms.Label()
        Me.lblTotalScore = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.lblLostAmount = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.txtName6 = New System.Windows.Forms.TextBox()
        Me.txtName1 = New System.Windows.Forms.TextBox()
        Me.txtName5 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtName4 = New System.Windows.Forms.TextBox()
        Me.txtName2 = New System.Windows.Forms.TextBox()
        Me.txtName3 = New System.Windows.Forms.TextBox()
        Me.lblP1 = New System.Windows.Forms.Label()
        Me.lblP6 = New System.Windows.Forms.Label()
        Me.lblP2 = New System.Windows.Forms.Label()
        Me.lblP5 = New System.Windows.Forms.Label()
        Me.lblP3 = New System.Windows.Forms.Label()
        Me.lblP4 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblWinner = New System.Windows.Forms.Label()
        Me.chkKeep6 = New System.Windows.Forms.CheckBox()
        Me.imgDice6 = New System.Windows.Forms.PictureBox()
        Me.imgDice5 = New System.Windows.Forms.PictureBox()
        Me.imgDice4 = New System.Windows.Forms.PictureBox()
        Me.imgDice3 = New System.Windows.Forms.PictureBox()
        Me.imgDice2 = New System.Windows.Forms.PictureBox()
        Me.imgDice1 = New System.Windows.Forms.PictureBox()
        Me.btnKeep = New System.Windows.Forms.Button()
        Me.btnPass = New System.Windows.Forms.Button()
        Me.btnRoll = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblCash6 = New System.Windows.Forms.Label()
        Me.lblCash5 = New System.Windows.Forms.Label()
        Me.lblCash4 = New System.Windows.Forms.Label()
        Me.lblCash3 = New System.Windows.Forms.Label()
        Me.lblCash2 = New System.Windows.Forms.Label()
        Me.lblCash1 = New System.Windows.Forms.Label()
        Me.lblW6 = New System.Windows.Forms.Label()
        Me.lblW5 = New System.Windows.Forms.Label()
        Me.lblW4 = New System.Windows.Forms.Label()
        Me.lblW3 = New System.Windows.Forms.Label()
        Me.lblW2 = New System.Windows.Forms.Label()
        Me.lblRank6 = New System.Windows.Forms.Label()
        Me.lblRank5 = New System.Windows.Forms.Label()
        Me.lblRank4 = New System.Windows.Forms.Label()
        Me.lblRank3 = New System.Windows.Forms.Label()
        Me.lblRank2 = New System.Windows.Forms.Label()
        Me.lblScore6 = New System.Windows.Forms.Label()
        Me.lblScore5 = New System.Windows.Forms.Label()
        Me.lblScore4 = New System.Windows.Forms.Label()
        Me.lblScore3 = New System.Windows.Forms.Label()
        Me.lblScore2 = New System.Windows.Forms.Label()
        Me.lblPlayer6 = New System.Windows.Forms.Label()
        Me.lblPlayer5 = New System.Windows.Forms.Label()
        Me.lblPlayer4 = New System.Windows.Forms.Label()
        Me.lblPlayer3 = New System.Windows.Forms.Label()
        Me.lblPlayer2 = New System.Windows.Forms.Label()
        Me.lblPlayer1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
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
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DG2Help = New System.Windows.Forms.HelpProvider()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.imgDice6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPlayersTurn
        '
        Me.lblPlayersTurn.AutoSize = True
        Me.lblPlayersTurn.BackColor = System.Drawing.Color.White
        Me.lblPlayersTurn.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPlayersTurn.Location = New System.Drawing.Point(88, 248)
        Me.lblPlayersTurn.MaximumSize = New System.Drawing.Size(510, 26)
        Me.lblPlayersTurn.MinimumSize = New System.Drawing.Size(510, 26)
        Me.lblPlayersTurn.Name = "lblPlayersTurn"
        Me.lblPlayersTurn.Size = New System.Drawing.Size(510, 26)
        Me.lblPlayersTurn.TabIndex = 16
        Me.lblPlayersTurn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGuide
        '
        Me.lblGuide.BackColor = System.Drawing.Color.OliveDrab
        Me.lblGuide.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGuide.Location = New System.Drawing.Point(192, 176)
        Me.lblGuide.Name = "lblGuide"
        Me.lblGuide.Size = New System.Drawing.Size(300, 26)
        Me.lblGuide.TabIndex = 15
        Me.lblGuide.Text = "Klikni na výběrový čtverec:"
        Me.lblGuide.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkKeep5
        '
        Me.chkKeep5.AutoSize = True
        Me.chkKeep5.Enabled = False
        Me.chkKeep5.Location = New System.Drawing.Point(512, 144)
        Me.chkKeep5.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep5.Name = "chkKeep5"
        Me.chkKeep5.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep5.TabIndex = 14
        Me.chkKeep5.UseVisualStyleBackColor = True
        '
        'chkKeep4
        '
        Me.chkKeep4.AutoSize = True
        Me.chkKeep4.Enabled = False
        Me.chkKeep4.Location = New System.Drawing.Point(400, 144)
        Me.chkKeep4.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep4.Name = "chkKeep4"
        Me.chkKeep4.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep4.TabIndex = 13
        Me.chkKeep4.UseVisualStyleBackColor = True
        '
        'chkKeep3
        '
        Me.chkKeep3.AutoSize = True
        Me.chkKeep3.Enabled = False
        Me.chkKeep3.Location = New System.Drawing.Point(288, 144)
        Me.chkKeep3.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep3.Name = "chkKeep3"
        Me.chkKeep3.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep3.TabIndex = 12
        Me.chkKeep3.UseVisualStyleBackColor = True
        '
        'chkKeep2
        '
        Me.chkKeep2.AutoSize = True
        Me.chkKeep2.Enabled = False
        Me.chkKeep2.Location = New System.Drawing.Point(176, 144)
        Me.chkKeep2.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep2.Name = "chkKeep2"
        Me.chkKeep2.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep2.TabIndex = 11
        Me.chkKeep2.UseVisualStyleBackColor = True
        '
        'chkKeep1
        '
        Me.chkKeep1.AutoSize = True
        Me.chkKeep1.Enabled = False
        Me.chkKeep1.Location = New System.Drawing.Point(64, 144)
        Me.chkKeep1.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep1.Name = "chkKeep1"
        Me.chkKeep1.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep1.TabIndex = 10
        Me.chkKeep1.UseVisualStyleBackColor = True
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
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(392, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 21)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Kč"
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
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(160, 24)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(352, 33)
        Me.Label71.TabIndex = 4
        Me.Label71.Text = "DICE 10K - 6 DICE GAME"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.OliveDrab
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(256, 184)
        Me.Label36.MaximumSize = New System.Drawing.Size(50, 23)
        Me.Label36.MinimumSize = New System.Drawing.Size(50, 23)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(50, 23)
        Me.Label36.TabIndex = 21
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.OliveDrab
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(256, 152)
        Me.Label37.MaximumSize = New System.Drawing.Size(50, 23)
        Me.Label37.MinimumSize = New System.Drawing.Size(50, 23)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(50, 23)
        Me.Label37.TabIndex = 20
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.OliveDrab
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(256, 216)
        Me.Label35.MaximumSize = New System.Drawing.Size(50, 23)
        Me.Label35.MinimumSize = New System.Drawing.Size(50, 23)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(50, 23)
        Me.Label35.TabIndex = 22
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.OliveDrab
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(256, 120)
        Me.Label38.MaximumSize = New System.Drawing.Size(50, 23)
        Me.Label38.MinimumSize = New System.Drawing.Size(50, 23)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(50, 23)
        Me.Label38.TabIndex = 19
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.OliveDrab
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(256, 88)
        Me.Label39.MaximumSize = New System.Drawing.Size(50, 23)
        Me.Label39.MinimumSize = New System.Drawing.Size(50, 23)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(50, 23)
        Me.Label39.TabIndex = 18
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.Label52)
        Me.GroupBox4.Controls.Add(Me.Label53)
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Location = New System.Drawing.Point(232, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(464, 256)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.OliveDrab
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(256, 56)
        Me.Label40.MaximumSize = New System.Drawing.Size(50, 23)
        Me.Label40.MinimumSize = New System.Drawing.Size(50, 23)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(50, 23)
        Me.Label40.TabIndex = 17
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Location = New System.Drawing.Point(160, 216)
        Me.Label34.MaximumSize = New System.Drawing.Size(80, 23)
        Me.Label34.MinimumSize = New System.Drawing.Size(80, 23)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 23)
        Me.Label34.TabIndex = 16
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(160, 184)
        Me.Label41.MaximumSize = New System.Drawing.Size(80, 23)
        Me.Label41.MinimumSize = New System.Drawing.Size(80, 23)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(80, 23)
        Me.Label41.TabIndex = 15
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(160, 152)
        Me.Label42.MaximumSize = New System.Drawing.Size(80, 23)
        Me.Label42.MinimumSize = New System.Drawing.Size(80, 23)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(80, 23)
        Me.Label42.TabIndex = 14
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(160, 120)
        Me.Label43.MaximumSize = New System.Drawing.Size(80, 23)
        Me.Label43.MinimumSize = New System.Drawing.Size(80, 23)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(80, 23)
        Me.Label43.TabIndex = 13
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(160, 88)
        Me.Label44.MaximumSize = New System.Drawing.Size(80, 23)
        Me.Label44.MinimumSize = New System.Drawing.Size(80, 23)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(80, 23)
        Me.Label44.TabIndex = 12
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(160, 56)
        Me.Label45.MaximumSize = New System.Drawing.Size(80, 23)
        Me.Label45.MinimumSize = New System.Drawing.Size(80, 23)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(80, 23)
        Me.Label45.TabIndex = 11
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(32, 216)
        Me.Label46.MaximumSize = New System.Drawing.Size(120, 23)
        Me.Label46.MinimumSize = New System.Drawing.Size(120, 23)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(120, 23)
        Me.Label46.TabIndex = 10
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Location = New System.Drawing.Point(32, 184)
        Me.Label47.MaximumSize = New System.Drawing.Size(120, 23)
        Me.Label47.MinimumSize = New System.Drawing.Size(120, 23)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(120, 23)
        Me.Label47.TabIndex = 9
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Location = New System.Drawing.Point(32, 152)
        Me.Label48.MaximumSize = New System.Drawing.Size(120, 23)
        Me.Label48.MinimumSize = New System.Drawing.Size(120, 23)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(120, 23)
        Me.Label48.TabIndex = 8
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Location = New System.Drawing.Point(32, 120)
        Me.Label49.MaximumSize = New System.Drawing.Size(120, 23)
        Me.Label49.MinimumSize = New System.Drawing.Size(120, 23)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(120, 23)
        Me.Label49.TabIndex = 7
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Location = New System.Drawing.Point(32, 88)
        Me.Label50.MaximumSize = New System.Drawing.Size(120, 23)
        Me.Label50.MinimumSize = New System.Drawing.Size(120, 23)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(120, 23)
        Me.Label50.TabIndex = 6
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Location = New System.Drawing.Point(32, 56)
        Me.Label51.MaximumSize = New System.Drawing.Size(120, 23)
        Me.Label51.MinimumSize = New System.Drawing.Size(120, 23)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(120, 23)
        Me.Label51.TabIndex = 5
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(408, 24)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(31, 21)
        Me.Label52.TabIndex = 4
        Me.Label52.Text = "Kč"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(328, 24)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(51, 21)
        Me.Label53.TabIndex = 3
        Me.Label53.Text = "+ / -"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(248, 24)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(65, 21)
        Me.Label54.TabIndex = 2
        Me.Label54.Text = "Pořadí"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(168, 24)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(59, 21)
        Me.Label55.TabIndex = 1
        Me.Label55.Text = "Skore"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(72, 24)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(49, 21)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "Hráč"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(16, 16)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(178, 21)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "Skóre v tomto kole:"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(32, 80)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(147, 21)
        Me.Label73.TabIndex = 1
        Me.Label73.Text = "Skóre za stejné:"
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblGame)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(208, 56)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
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
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(40, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 21)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Hra č."
        '
        'lblMatchDice
        '
        Me.lblMatchDice.BackColor = System.Drawing.Color.White
        Me.lblMatchDice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMatchDice.Location = New System.Drawing.Point(64, 104)
        Me.lblMatchDice.Name = "lblMatchDice"
        Me.lblMatchDice.Size = New System.Drawing.Size(80, 23)
        Me.lblMatchDice.TabIndex = 13
        Me.lblMatchDice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalScore
        '
        Me.lblTotalScore.AutoSize = True
        Me.lblTotalScore.BackColor = System.Drawing.Color.White
        Me.lblTotalScore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalScore.Location = New System.Drawing.Point(64, 40)
        Me.lblTotalScore.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblTotalScore.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblTotalScore.Name = "lblTotalScore"
        Me.lblTotalScore.Size = New System.Drawing.Size(80, 23)
        Me.lblTotalScore.TabIndex = 12
        Me.lblTotalScore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(72, 144)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(68, 21)
        Me.Label74.TabIndex = 2
        Me.Label74.Text = "Ztráta:"
        '
        'lblLostAmount
        '
        Me.lblLostAmount.AutoSize = True
        Me.lblLostAmount.BackColor = System.Drawing.Color.White
        Me.lblLostAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLostAmount.ForeColor = System.Drawing.Color.Red
        Me.lblLostAmount.Location = New System.Drawing.Point(64, 168)
        Me.lblLostAmount.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblLostAmount.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblLostAmount.Name = "lblLostAmount"
        Me.lblLostAmount.Size = New System.Drawing.Size(80, 23)
        Me.lblLostAmount.TabIndex = 14
        Me.lblLostAmount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblLostAmount)
        Me.GroupBox2.Controls.Add(Me.lblMatchDice)
        Me.GroupBox2.Controls.Add(Me.lblTotalScore)
        Me.GroupBox2.Controls.Add(Me.Label74)
        Me.GroupBox2.Controls.Add(Me.Label73)
        Me.GroupBox2.Controls.Add(Me.Label72)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(208, 208)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(16, 56)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(208, 208)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label103.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label103.Location = New System.Drawing.Point(0, 608)
        Me.Label103.MaximumSize = New System.Drawing.Size(360, 26)
        Me.Label103.MinimumSize = New System.Drawing.Size(360, 26)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(360, 26)
        Me.Label103.TabIndex = 41
        Me.Label103.Text = "Hráč se skórem 10000 vyhrává."
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 29)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label110)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label109)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label108)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label107)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label106)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label105)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label104)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label83)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label103)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label100)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label101)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label102)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label97)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label98)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label99)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label94)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label95)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label96)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label91)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label92)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label93)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label88)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label89)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label90)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label85)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label86)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label87)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label84)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label81)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label82)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Panel1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox6)
        Me.SplitContainer1.Panel2.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SplitContainer1.Panel2.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SplitContainer1.Size = New System.Drawing.Size(1072, 646)
        Me.SplitContainer1.SplitterDistance = 356
        Me.SplitContainer1.TabIndex = 12
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.White
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label110.Location = New System.Drawing.Point(264, 536)
        Me.Label110.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label110.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(90, 23)
        Me.Label110.TabIndex = 49
        Me.Label110.Text = "6 x 1 =8000"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.White
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label109.Location = New System.Drawing.Point(264, 504)
        Me.Label109.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label109.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(90, 23)
        Me.Label109.TabIndex = 48
        Me.Label109.Text = "6 x 6 =4800"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.White
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label108.Location = New System.Drawing.Point(264, 472)
        Me.Label108.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label108.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(90, 23)
        Me.Label108.TabIndex = 47
        Me.Label108.Text = "6 x 5 =4000"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.White
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label107.Location = New System.Drawing.Point(264, 440)
        Me.Label107.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label107.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(90, 23)
        Me.Label107.TabIndex = 46
        Me.Label107.Text = "6 x 4 =3200"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.White
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label106.Location = New System.Drawing.Point(264, 408)
        Me.Label106.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label106.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(90, 23)
        Me.Label106.TabIndex = 45
        Me.Label106.Text = "6 x 3 =2400"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.White
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label105.Location = New System.Drawing.Point(176, 568)
        Me.Label105.MaximumSize = New System.Drawing.Size(180, 23)
        Me.Label105.MinimumSize = New System.Drawing.Size(180, 23)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(180, 23)
        Me.Label105.TabIndex = 44
        Me.Label105.Text = "1 2 3 4 5 6 = 1500"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.White
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label104.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label104.Location = New System.Drawing.Point(0, 568)
        Me.Label104.MaximumSize = New System.Drawing.Size(180, 23)
        Me.Label104.MinimumSize = New System.Drawing.Size(180, 23)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(180, 23)
        Me.Label104.TabIndex = 43
        Me.Label104.Text = "3 páry = 1000"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.White
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label83.Location = New System.Drawing.Point(264, 376)
        Me.Label83.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label83.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(90, 23)
        Me.Label83.TabIndex = 42
        Me.Label83.Text = "6 x 2 =1600"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.White
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label100.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label100.Location = New System.Drawing.Point(176, 536)
        Me.Label100.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label100.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(90, 23)
        Me.Label100.TabIndex = 40
        Me.Label100.Text = "5 x 1 =4000"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.White
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label101.Location = New System.Drawing.Point(88, 536)
        Me.Label101.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label101.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(90, 23)
        Me.Label101.TabIndex = 39
        Me.Label101.Text = "4 x 1 =2000"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.White
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label102.Location = New System.Drawing.Point(0, 536)
        Me.Label102.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label102.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(90, 23)
        Me.Label102.TabIndex = 38
        Me.Label102.Text = "3 x 1 =1000"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.White
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label97.Location = New System.Drawing.Point(176, 504)
        Me.Label97.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label97.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(90, 23)
        Me.Label97.TabIndex = 37
        Me.Label97.Text = "5 x 6 =2400"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.White
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label98.Location = New System.Drawing.Point(88, 504)
        Me.Label98.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label98.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(90, 23)
        Me.Label98.TabIndex = 36
        Me.Label98.Text = "4 x 6 =1200"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.White
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label99.Location = New System.Drawing.Point(0, 504)
        Me.Label99.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label99.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(90, 23)
        Me.Label99.TabIndex = 35
        Me.Label99.Text = "3 x 6 =  600"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.White
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label94.Location = New System.Drawing.Point(176, 472)
        Me.Label94.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label94.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(90, 23)
        Me.Label94.TabIndex = 34
        Me.Label94.Text = "5 x 5 =2000"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.White
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label95.Location = New System.Drawing.Point(88, 472)
        Me.Label95.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label95.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(90, 23)
        Me.Label95.TabIndex = 33
        Me.Label95.Text = "4 x 5 =1000"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.White
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label96.Location = New System.Drawing.Point(0, 472)
        Me.Label96.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label96.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(90, 23)
        Me.Label96.TabIndex = 32
        Me.Label96.Text = "3 x 5 =  500"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.White
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label91.Location = New System.Drawing.Point(176, 440)
        Me.Label91.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label91.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(90, 23)
        Me.Label91.TabIndex = 31
        Me.Label91.Text = "5 x 4 =1600"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.White
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label92.Location = New System.Drawing.Point(88, 440)
        Me.Label92.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label92.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(90, 23)
        Me.Label92.TabIndex = 30
        Me.Label92.Text = "4 x 4 =  800"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.White
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label93.Location = New System.Drawing.Point(0, 440)
        Me.Label93.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label93.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(90, 23)
        Me.Label93.TabIndex = 29
        Me.Label93.Text = "3 x 4 =  400"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.White
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label88.Location = New System.Drawing.Point(176, 408)
        Me.Label88.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label88.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(90, 23)
        Me.Label88.TabIndex = 28
        Me.Label88.Text = "5 x 3 =1200"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.White
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label89.Location = New System.Drawing.Point(88, 408)
        Me.Label89.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label89.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(90, 23)
        Me.Label89.TabIndex = 27
        Me.Label89.Text = "4 x 3 =  600"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.White
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label90.Location = New System.Drawing.Point(0, 408)
        Me.Label90.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label90.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(90, 23)
        Me.Label90.TabIndex = 26
        Me.Label90.Text = "3 x 3 =  300"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.White
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label85.Location = New System.Drawing.Point(176, 376)
        Me.Label85.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label85.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(90, 23)
        Me.Label85.TabIndex = 25
        Me.Label85.Text = "5 x 2 = 800"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.White
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label86.Location = New System.Drawing.Point(88, 376)
        Me.Label86.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label86.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(90, 23)
        Me.Label86.TabIndex = 24
        Me.Label86.Text = "4 x 2  = 400"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.White
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label87.Location = New System.Drawing.Point(0, 376)
        Me.Label87.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label87.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(90, 23)
        Me.Label87.TabIndex = 23
        Me.Label87.Text = "3 x 2 =  200"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.White
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.Location = New System.Drawing.Point(264, 344)
        Me.Label84.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label84.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(90, 23)
        Me.Label84.TabIndex = 22
        Me.Label84.Text = "1 x 1 =  100"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.White
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label81.Location = New System.Drawing.Point(0, 344)
        Me.Label81.MaximumSize = New System.Drawing.Size(90, 23)
        Me.Label81.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(90, 23)
        Me.Label81.TabIndex = 20
        Me.Label81.Text = "1 x 5 =   50"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.GroupBox8.Controls.Add(Me.txtName6)
        Me.GroupBox8.Controls.Add(Me.txtName1)
        Me.GroupBox8.Controls.Add(Me.txtName5)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.txtName4)
        Me.GroupBox8.Controls.Add(Me.txtName2)
        Me.GroupBox8.Controls.Add(Me.txtName3)
        Me.GroupBox8.Controls.Add(Me.lblP1)
        Me.GroupBox8.Controls.Add(Me.lblP6)
        Me.GroupBox8.Controls.Add(Me.lblP2)
        Me.GroupBox8.Controls.Add(Me.lblP5)
        Me.GroupBox8.Controls.Add(Me.lblP3)
        Me.GroupBox8.Controls.Add(Me.lblP4)
        Me.GroupBox8.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(320, 240)
        Me.GroupBox8.TabIndex = 17
        Me.GroupBox8.TabStop = False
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.OliveDrab
        Me.Panel1.Controls.Add(Me.Label80)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Location = New System.Drawing.Point(0, 280)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(712, 368)
        Me.Panel1.TabIndex = 4
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.Color.Silver
        Me.Label80.Location = New System.Drawing.Point(200, 344)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(352, 21)
        Me.Label80.TabIndex = 1
        Me.Label80.Text = "Copyright © 2010-2011 Karel Novák"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblWinner)
        Me.GroupBox7.Controls.Add(Me.chkKeep6)
        Me.GroupBox7.Controls.Add(Me.imgDice6)
        Me.GroupBox7.Controls.Add(Me.lblPlayersTurn)
        Me.GroupBox7.Controls.Add(Me.lblGuide)
        Me.GroupBox7.Controls.Add(Me.chkKeep5)
        Me.GroupBox7.Controls.Add(Me.chkKeep4)
        Me.GroupBox7.Controls.Add(Me.chkKeep3)
        Me.GroupBox7.Controls.Add(Me.chkKeep2)
        Me.GroupBox7.Controls.Add(Me.chkKeep1)
        Me.GroupBox7.Controls.Add(Me.imgDice5)
        Me.GroupBox7.Controls.Add(Me.imgDice4)
        Me.GroupBox7.Controls.Add(Me.imgDice3)
        Me.GroupBox7.Controls.Add(Me.imgDice2)
        Me.GroupBox7.Controls.Add(Me.imgDice1)
        Me.GroupBox7.Controls.Add(Me.Label71)
        Me.GroupBox7.Controls.Add(Me.btnKeep)
        Me.GroupBox7.Controls.Add(Me.btnPass)
        Me.GroupBox7.Controls.Add(Me.btnRoll)
        Me.GroupBox7.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(680, 336)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        '
        'lblWinner
        '
        Me.lblWinner.BackColor = System.Drawing.Color.White
        Me.lblWinner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWinner.ForeColor = System.Drawing.Color.Red
        Me.lblWinner.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblWinner.Location = New System.Drawing.Point(192, 216)
        Me.lblWinner.Name = "lblWinner"
        Me.lblWinner.Size = New System.Drawing.Size(300, 26)
        Me.lblWinner.TabIndex = 19
        Me.lblWinner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblWinner.Visible = False
        '
        'chkKeep6
        '
        Me.chkKeep6.AutoSize = True
        Me.chkKeep6.Enabled = False
        Me.chkKeep6.Location = New System.Drawing.Point(616, 144)
        Me.chkKeep6.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep6.Name = "chkKeep6"
        Me.chkKeep6.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep6.TabIndex = 18
        Me.chkKeep6.UseVisualStyleBackColor = True
        '
        'imgDice6
        '
        Me.imgDice6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice6.Enabled = False
        Me.imgDice6.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice6.Location = New System.Drawing.Point(584, 64)
        Me.imgDice6.Name = "imgDice6"
        Me.imgDice6.Size = New System.Drawing.Size(70, 70)
        Me.imgDice6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice6.TabIndex = 17
        Me.imgDice6.TabStop = False
        '
        'imgDice5
        '
        Me.imgDice5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice5.Enabled = False
        Me.imgDice5.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice5.Location = New System.Drawing.Point(480, 64)
        Me.imgDice5.Name = "imgDice5"
        Me.imgDice5.Size = New System.Drawing.Size(70, 70)
        Me.imgDice5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice5.TabIndex = 9
        Me.imgDice5.TabStop = False
        '
        'imgDice4
        '
        Me.imgDice4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice4.Enabled = False
        Me.imgDice4.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice4.Location = New System.Drawing.Point(368, 64)
        Me.imgDice4.Name = "imgDice4"
        Me.imgDice4.Size = New System.Drawing.Size(70, 70)
        Me.imgDice4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice4.TabIndex = 8
        Me.imgDice4.TabStop = False
        '
        'imgDice3
        '
        Me.imgDice3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice3.Enabled = False
        Me.imgDice3.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice3.Location = New System.Drawing.Point(256, 64)
        Me.imgDice3.Name = "imgDice3"
        Me.imgDice3.Size = New System.Drawing.Size(70, 70)
        Me.imgDice3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice3.TabIndex = 7
        Me.imgDice3.TabStop = False
        '
        'imgDice2
        '
        Me.imgDice2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice2.Enabled = False
        Me.imgDice2.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice2.Location = New System.Drawing.Point(144, 64)
        Me.imgDice2.Name = "imgDice2"
        Me.imgDice2.Size = New System.Drawing.Size(70, 70)
        Me.imgDice2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice2.TabIndex = 6
        Me.imgDice2.TabStop = False
        '
        'imgDice1
        '
        Me.imgDice1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice1.Enabled = False
        Me.imgDice1.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice1.Location = New System.Drawing.Point(32, 64)
        Me.imgDice1.Name = "imgDice1"
        Me.imgDice1.Size = New System.Drawing.Size(70, 70)
        Me.imgDice1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice1.TabIndex = 5
        Me.imgDice1.TabStop = False
        '
        'btnKeep
        '
        Me.btnKeep.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKeep.Location = New System.Drawing.Point(440, 288)
        Me.btnKeep.Name = "btnKeep"
        Me.btnKeep.Size = New System.Drawing.Size(160, 32)
        Me.btnKeep.TabIndex = 3
        Me.btnKeep.Text = "BER STEJNÉ"
        Me.btnKeep.UseVisualStyleBackColor = True
        '
        'btnPass
        '
        Me.btnPass.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPass.Location = New System.Drawing.Point(264, 288)
        Me.btnPass.Name = "btnPass"
        Me.btnPass.Size = New System.Drawing.Size(160, 32)
        Me.btnPass.TabIndex = 2
        Me.btnPass.Text = "PŘEDEJ"
        Me.btnPass.UseVisualStyleBackColor = True
        '
        'btnRoll
        '
        Me.btnRoll.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnRoll.Location = New System.Drawing.Point(88, 288)
        Me.btnRoll.Name = "btnRoll"
        Me.btnRoll.Size = New System.Drawing.Size(160, 32)
        Me.btnRoll.TabIndex = 1
        Me.btnRoll.Text = "VRHNI KOSTKY"
        Me.btnRoll.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblCash6)
        Me.GroupBox3.Controls.Add(Me.lblCash5)
        Me.GroupBox3.Controls.Add(Me.lblCash4)
        Me.GroupBox3.Controls.Add(Me.lblCash3)
        Me.GroupBox3.Controls.Add(Me.lblCash2)
        Me.GroupBox3.Controls.Add(Me.lblCash1)
        Me.GroupBox3.Controls.Add(Me.lblW6)
        Me.GroupBox3.Controls.Add(Me.lblW5)
        Me.GroupBox3.Controls.Add(Me.lblW4)
        Me.GroupBox3.Controls.Add(Me.lblW3)
        Me.GroupBox3.Controls.Add(Me.lblW2)
        Me.GroupBox3.Controls.Add(Me.lblW1)
        Me.GroupBox3.Controls.Add(Me.lblRank6)
        Me.GroupBox3.Controls.Add(Me.lblRank5)
        Me.GroupBox3.Controls.Add(Me.lblRank4)
        Me.GroupBox3.Controls.Add(Me.lblRank3)
        Me.GroupBox3.Controls.Add(Me.lblRank2)
        Me.GroupBox3.Controls.Add(Me.lblRank1)
        Me.GroupBox3.Controls.Add(Me.lblScore6)
        Me.GroupBox3.Controls.Add(Me.lblScore5)
        Me.GroupBox3.Controls.Add(Me.lblScore4)
        Me.GroupBox3.Controls.Add(Me.lblScore3)
        Me.GroupBox3.Controls.Add(Me.lblScore2)
        Me.GroupBox3.Controls.Add(Me.lblScore1)
        Me.GroupBox3.Controls.Add(Me.lblPlayer6)
        Me.GroupBox3.Controls.Add(Me.lblPlayer5)
        Me.GroupBox3.Controls.Add(Me.lblPlayer4)
        Me.GroupBox3.Controls.Add(Me.lblPlayer3)
        Me.GroupBox3.Controls.Add(Me.lblPlayer2)
        Me.GroupBox3.Controls.Add(Me.lblPlayer1)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Location = New System.Drawing.Point(232, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(464, 256)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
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
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.69231!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.30769!))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(24, 280)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 49.30556!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.69444!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(312, 56)
        Me.TableLayoutPanel1.TabIndex = 13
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
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsMenu, Me.ToolStripSeparator3, Me.AboutMenu})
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
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(165, 6)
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
        Me.MenuStrip1.Size = New System.Drawing.Size(1072, 29)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DG2Help
        '
        Me.DG2Help.HelpNamespace = "..\..\CasinoDG.chm"
        '
        'Dice10k_6DiceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1072, 675)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DG2Help.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.DG2Help.SetHelpString(Me, "CasinoDG.chm")
        Me.MaximizeBox = False
        Me.Name = "Dice10k_6DiceForm"
        Me.DG2Help.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dice 10K - 6 Dice Game"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.imgDice6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
