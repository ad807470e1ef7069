Partial Class Dice10k_5DiceForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dice10k_5DiceForm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.txtName1 = New System.Windows.Forms.TextBox
        Me.txtName6 = New System.Windows.Forms.TextBox
        Me.txtName5 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtName4 = New System.Windows.Forms.TextBox
        Me.txtName2 = New System.Windows.Forms.TextBox
        Me.txtName3 = New System.Windows.Forms.TextBox
        Me.lblP1 = New System.Windows.Forms.Label
        Me.lblP6 = New System.Windows.Forms.Label
        Me.lblP2 = New System.Windows.Forms.Label
        Me.lblP5 = New System.Windows.Forms.Label
        Me.lblP3 = New System.Windows.Forms.Label
        Me.lblP4 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Copyright = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.lblWinner = New System.Windows.Forms.Label
        Me.lblGuide = New System.Windows.Forms.Label
        Me.lblPlayersTurn = New System.Windows.Forms.Label
        Me.chkKeep5 = New System.Windows.Forms.CheckBox
        Me.chkKeep4 = New System.Windows.Forms.CheckBox
        Me.chkKeep3 = New System.Windows.Forms.CheckBox
        Me.chkKeep2 = New System.Windows.Forms.CheckBox
        Me.chkKeep1 = New System.Windows.Forms.CheckBox
        Me.imgDice5 = New System.Windows.Forms.PictureBox
        Me.imgDice4 = New System.Windows.Forms.PictureBox
        Me.imgDice3 = New System.Windows.Forms.PictureBox
        Me.imgDice2 = New System.Windows.Forms.PictureBox
        Me.imgDice1 = New System.Windows.Forms.PictureBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.btnKeep = New System.Windows.Forms.Button
        Me.btnPass = New System.Windows.Forms.Button
        Me.btnRoll = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblCash6 = New System.Windows.Forms.Label
        Me.lblCash5 = New System.Windows.Forms.Label
        Me.lblCash4 = New System.Windows.Forms.Label
        Me.lblCash3 = New System.Windows.Forms.Label
        Me.lblCash2 = New System.Windows.Forms.Label
        Me.lblCash1 = New System.Windows.Forms.Label
        Me.lblW6 = New System.Windows.Forms.Label
        Me.lblW5 = New System.Windows.Forms.Label
        Me.lblW4 = New System.Windows.Forms.Label
        Me.lblW3 = New System.Windows.Forms.Label
        Me.lblW2 = New System.Windows.Forms.Label
        Me.lblW1 = New System.Windows.Forms.Label
        Me.lblRank6 = New System.Windows.Forms.Label
        Me.lblRank5 = New System.Windows.Forms.Label
        Me.lblRank4 = New System.Windows.Forms.Label
        Me.lblRank3 = New System.Windows.Forms.Label
        Me.lblRank2 = New System.Windows.Forms.Label
        Me.lblRank1 = New System.Windows.Forms.Label
        Me.lblScore6 = New System.Windows.Forms.Label
        Me.lblScore5 = New System.Windows.Forms.Label
        Me.lblScore4 = New System.Windows.Forms.Label
        Me.lblScore3 = New System.Windows.Forms.Label
        Me.lblScore2 = New System.Windows.Forms.Label
        Me.lblScore1 = New System.Windows.Forms.Label
        Me.lblPlayer6 = New System.Windows.Forms.Label
        Me.lblPlayer5 = New System.Windows.Forms.Label
        Me.lblPlayer4 = New System.Windows.Forms.Label
        Me.lblPlayer3 = New System.Windows.Forms.Label
        Me.lblPlayer2 = New System.Windows.Forms.Label
        Me.lblPlayer1 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblGame = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblLostAmount = New System.Windows.Forms.Label
        Me.lblMatchDice = New System.Windows.Forms.Label
        Me.lblTotalScore = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TisícToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.GameMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.NewGameMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ResetMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayersMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.OneMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.TwoMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ThreeMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.FourMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.FiveMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.SixMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.SoundMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.OnMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.OffMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.CashMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ThousandMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.HundredMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.DG2Help = New System.Windows.Forms.HelpProvider
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.imgDice5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.SystemColors.AppWorkspace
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
        resources.ApplyResources(Me.SplitContainer1.Panel1, "SplitContainer1.Panel1")
        Me.DG2Help.SetShowHelp(Me.SplitContainer1.Panel1, CType(resources.GetObject("SplitContainer1.Panel1.ShowHelp"), Boolean))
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
        resources.ApplyResources(Me.SplitContainer1.Panel2, "SplitContainer1.Panel2")
        Me.DG2Help.SetShowHelp(Me.SplitContainer1.Panel2, CType(resources.GetObject("SplitContainer1.Panel2.ShowHelp"), Boolean))
        Me.DG2Help.SetShowHelp(Me.SplitContainer1, CType(resources.GetObject("SplitContainer1.ShowHelp"), Boolean))
        '
        'Label103
        '
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label103.MaximumSize = New System.Drawing.Size(320, 26)
        Me.Label103.MinimumSize = New System.Drawing.Size(320, 26)
        Me.Label103.Name = "Label103"
        Me.DG2Help.SetShowHelp(Me.Label103, CType(resources.GetObject("Label103.ShowHelp"), Boolean))
        '
        'Label100
        '
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.BackColor = System.Drawing.Color.White
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label100.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label100.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label100.Name = "Label100"
        Me.DG2Help.SetShowHelp(Me.Label100, CType(resources.GetObject("Label100.ShowHelp"), Boolean))
        '
        'Label101
        '
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.BackColor = System.Drawing.Color.White
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label101.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label101.Name = "Label101"
        Me.DG2Help.SetShowHelp(Me.Label101, CType(resources.GetObject("Label101.ShowHelp"), Boolean))
        '
        'Label102
        '
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.BackColor = System.Drawing.Color.White
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label102.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label102.Name = "Label102"
        Me.DG2Help.SetShowHelp(Me.Label102, CType(resources.GetObject("Label102.ShowHelp"), Boolean))
        '
        'Label97
        '
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.BackColor = System.Drawing.Color.White
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label97.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label97.Name = "Label97"
        Me.DG2Help.SetShowHelp(Me.Label97, CType(resources.GetObject("Label97.ShowHelp"), Boolean))
        '
        'Label98
        '
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.BackColor = System.Drawing.Color.White
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label98.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label98.Name = "Label98"
        Me.DG2Help.SetShowHelp(Me.Label98, CType(resources.GetObject("Label98.ShowHelp"), Boolean))
        '
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.BackColor = System.Drawing.Color.White
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label99.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label99.Name = "Label99"
        Me.DG2Help.SetShowHelp(Me.Label99, CType(resources.GetObject("Label99.ShowHelp"), Boolean))
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.BackColor = System.Drawing.Color.White
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label94.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label94.Name = "Label94"
        Me.DG2Help.SetShowHelp(Me.Label94, CType(resources.GetObject("Label94.ShowHelp"), Boolean))
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.BackColor = System.Drawing.Color.White
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label95.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label95.Name = "Label95"
        Me.DG2Help.SetShowHelp(Me.Label95, CType(resources.GetObject("Label95.ShowHelp"), Boolean))
        '
        'Label96
        '
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.BackColor = System.Drawing.Color.White
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label96.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label96.Name = "Label96"
        Me.DG2Help.SetShowHelp(Me.Label96, CType(resources.GetObject("Label96.ShowHelp"), Boolean))
        '
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.BackColor = System.Drawing.Color.White
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label91.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label91.Name = "Label91"
        Me.DG2Help.SetShowHelp(Me.Label91, CType(resources.GetObject("Label91.ShowHelp"), Boolean))
        '
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.BackColor = System.Drawing.Color.White
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label92.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label92.Name = "Label92"
        Me.DG2Help.SetShowHelp(Me.Label92, CType(resources.GetObject("Label92.ShowHelp"), Boolean))
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.BackColor = System.Drawing.Color.White
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label93.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label93.Name = "Label93"
        Me.DG2Help.SetShowHelp(Me.Label93, CType(resources.GetObject("Label93.ShowHelp"), Boolean))
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.BackColor = System.Drawing.Color.White
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label88.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label88.Name = "Label88"
        Me.DG2Help.SetShowHelp(Me.Label88, CType(resources.GetObject("Label88.ShowHelp"), Boolean))
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.BackColor = System.Drawing.Color.White
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label89.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label89.Name = "Label89"
        Me.DG2Help.SetShowHelp(Me.Label89, CType(resources.GetObject("Label89.ShowHelp"), Boolean))
        '
        'Label90
        '
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.BackColor = System.Drawing.Color.White
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label90.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label90.Name = "Label90"
        Me.DG2Help.SetShowHelp(Me.Label90, CType(resources.GetObject("Label90.ShowHelp"), Boolean))
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.BackColor = System.Drawing.Color.White
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label85.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label85.Name = "Label85"
        Me.DG2Help.SetShowHelp(Me.Label85, CType(resources.GetObject("Label85.ShowHelp"), Boolean))
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.BackColor = System.Drawing.Color.White
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label86.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label86.Name = "Label86"
        Me.DG2Help.SetShowHelp(Me.Label86, CType(resources.GetObject("Label86.ShowHelp"), Boolean))
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.BackColor = System.Drawing.Color.White
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label87.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label87.Name = "Label87"
        Me.DG2Help.SetShowHelp(Me.Label87, CType(resources.GetObject("Label87.ShowHelp"), Boolean))
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.BackColor = System.Drawing.Color.White
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label84.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label84.Name = "Label84"
        Me.DG2Help.SetShowHelp(Me.Label84, CType(resources.GetObject("Label84.ShowHelp"), Boolean))
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.BackColor = System.Drawing.Color.White
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.MaximumSize = New System.Drawing.Size(100, 23)
        Me.Label81.MinimumSize = New System.Drawing.Size(100, 23)
        Me.Label81.Name = "Label81"
        Me.DG2Help.SetShowHelp(Me.Label81, CType(resources.GetObject("Label81.ShowHelp"), Boolean))
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label82.MaximumSize = New System.Drawing.Size(320, 26)
        Me.Label82.MinimumSize = New System.Drawing.Size(320, 26)
        Me.Label82.Name = "Label82"
        Me.DG2Help.SetShowHelp(Me.Label82, CType(resources.GetObject("Label82.ShowHelp"), Boolean))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label1.MaximumSize = New System.Drawing.Size(300, 26)
        Me.Label1.MinimumSize = New System.Drawing.Size(300, 26)
        Me.Label1.Name = "Label1"
        Me.DG2Help.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp"), Boolean))
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.OliveDrab
        Me.GroupBox8.Controls.Add(Me.txtName1)
        Me.GroupBox8.Controls.Add(Me.txtName6)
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
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.DG2Help.SetShowHelp(Me.GroupBox8, CType(resources.GetObject("GroupBox8.ShowHelp"), Boolean))
        Me.GroupBox8.TabStop = False
        '
        'txtName1
        '
        Me.txtName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.txtName1, "txtName1")
        Me.txtName1.Name = "txtName1"
        Me.DG2Help.SetShowHelp(Me.txtName1, CType(resources.GetObject("txtName1.ShowHelp"), Boolean))
        '
        'txtName6
        '
        Me.txtName6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.txtName6, "txtName6")
        Me.txtName6.Name = "txtName6"
        Me.DG2Help.SetShowHelp(Me.txtName6, CType(resources.GetObject("txtName6.ShowHelp"), Boolean))
        '
        'txtName5
        '
        Me.txtName5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.txtName5, "txtName5")
        Me.txtName5.Name = "txtName5"
        Me.DG2Help.SetShowHelp(Me.txtName5, CType(resources.GetObject("txtName5.ShowHelp"), Boolean))
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.Color.OliveDrab
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Name = "Label8"
        Me.DG2Help.SetShowHelp(Me.Label8, CType(resources.GetObject("Label8.ShowHelp"), Boolean))
        '
        'txtName4
        '
        Me.txtName4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.txtName4, "txtName4")
        Me.txtName4.Name = "txtName4"
        Me.DG2Help.SetShowHelp(Me.txtName4, CType(resources.GetObject("txtName4.ShowHelp"), Boolean))
        '
        'txtName2
        '
        Me.txtName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.txtName2, "txtName2")
        Me.txtName2.Name = "txtName2"
        Me.DG2Help.SetShowHelp(Me.txtName2, CType(resources.GetObject("txtName2.ShowHelp"), Boolean))
        '
        'txtName3
        '
        Me.txtName3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.txtName3, "txtName3")
        Me.txtName3.Name = "txtName3"
        Me.DG2Help.SetShowHelp(Me.txtName3, CType(resources.GetObject("txtName3.ShowHelp"), Boolean))
        '
        'lblP1
        '
        resources.ApplyResources(Me.lblP1, "lblP1")
        Me.lblP1.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP1.ForeColor = System.Drawing.Color.White
        Me.lblP1.Name = "lblP1"
        Me.DG2Help.SetShowHelp(Me.lblP1, CType(resources.GetObject("lblP1.ShowHelp"), Boolean))
        '
        'lblP6
        '
        resources.ApplyResources(Me.lblP6, "lblP6")
        Me.lblP6.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP6.ForeColor = System.Drawing.Color.White
        Me.lblP6.Name = "lblP6"
        Me.DG2Help.SetShowHelp(Me.lblP6, CType(resources.GetObject("lblP6.ShowHelp"), Boolean))
        '
        'lblP2
        '
        resources.ApplyResources(Me.lblP2, "lblP2")
        Me.lblP2.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP2.ForeColor = System.Drawing.Color.White
        Me.lblP2.Name = "lblP2"
        Me.DG2Help.SetShowHelp(Me.lblP2, CType(resources.GetObject("lblP2.ShowHelp"), Boolean))
        '
        'lblP5
        '
        resources.ApplyResources(Me.lblP5, "lblP5")
        Me.lblP5.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP5.ForeColor = System.Drawing.Color.White
        Me.lblP5.Name = "lblP5"
        Me.DG2Help.SetShowHelp(Me.lblP5, CType(resources.GetObject("lblP5.ShowHelp"), Boolean))
        '
        'lblP3
        '
        resources.ApplyResources(Me.lblP3, "lblP3")
        Me.lblP3.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP3.ForeColor = System.Drawing.Color.White
        Me.lblP3.Name = "lblP3"
        Me.DG2Help.SetShowHelp(Me.lblP3, CType(resources.GetObject("lblP3.ShowHelp"), Boolean))
        '
        'lblP4
        '
        resources.ApplyResources(Me.lblP4, "lblP4")
        Me.lblP4.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP4.ForeColor = System.Drawing.Color.White
        Me.lblP4.Name = "lblP4"
        Me.DG2Help.SetShowHelp(Me.lblP4, CType(resources.GetObject("lblP4.ShowHelp"), Boolean))
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.OliveDrab
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.DG2Help.SetShowHelp(Me.PictureBox1, CType(resources.GetObject("PictureBox1.ShowHelp"), Boolean))
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.OliveDrab
        Me.Panel1.Controls.Add(Me.Copyright)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        Me.DG2Help.SetShowHelp(Me.Panel1, CType(resources.GetObject("Panel1.ShowHelp"), Boolean))
        '
        'Copyright
        '
        resources.ApplyResources(Me.Copyright, "Copyright")
        Me.Copyright.ForeColor = System.Drawing.Color.Silver
        Me.Copyright.Name = "Copyright"
        Me.DG2Help.SetShowHelp(Me.Copyright, CType(resources.GetObject("Copyright.ShowHelp"), Boolean))
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblWinner)
        Me.GroupBox7.Controls.Add(Me.lblGuide)
        Me.GroupBox7.Controls.Add(Me.lblPlayersTurn)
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
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.DG2Help.SetShowHelp(Me.GroupBox7, CType(resources.GetObject("GroupBox7.ShowHelp"), Boolean))
        Me.GroupBox7.TabStop = False
        '
        'lblWinner
        '
        Me.lblWinner.BackColor = System.Drawing.Color.White
        Me.lblWinner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblWinner, "lblWinner")
        Me.lblWinner.ForeColor = System.Drawing.Color.Red
        Me.lblWinner.Name = "lblWinner"
        Me.DG2Help.SetShowHelp(Me.lblWinner, CType(resources.GetObject("lblWinner.ShowHelp"), Boolean))
        '
        'lblGuide
        '
        resources.ApplyResources(Me.lblGuide, "lblGuide")
        Me.lblGuide.BackColor = System.Drawing.Color.OliveDrab
        Me.lblGuide.MinimumSize = New System.Drawing.Size(300, 26)
        Me.lblGuide.Name = "lblGuide"
        Me.DG2Help.SetShowHelp(Me.lblGuide, CType(resources.GetObject("lblGuide.ShowHelp"), Boolean))
        '
        'lblPlayersTurn
        '
        Me.lblPlayersTurn.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lblPlayersTurn, "lblPlayersTurn")
        Me.lblPlayersTurn.ForeColor = System.Drawing.Color.Green
        Me.lblPlayersTurn.Name = "lblPlayersTurn"
        Me.DG2Help.SetShowHelp(Me.lblPlayersTurn, CType(resources.GetObject("lblPlayersTurn.ShowHelp"), Boolean))
        '
        'chkKeep5
        '
        resources.ApplyResources(Me.chkKeep5, "chkKeep5")
        Me.chkKeep5.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep5.Name = "chkKeep5"
        Me.DG2Help.SetShowHelp(Me.chkKeep5, CType(resources.GetObject("chkKeep5.ShowHelp"), Boolean))
        Me.chkKeep5.UseVisualStyleBackColor = True
        '
        'chkKeep4
        '
        resources.ApplyResources(Me.chkKeep4, "chkKeep4")
        Me.chkKeep4.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep4.Name = "chkKeep4"
        Me.DG2Help.SetShowHelp(Me.chkKeep4, CType(resources.GetObject("chkKeep4.ShowHelp"), Boolean))
        Me.chkKeep4.UseVisualStyleBackColor = True
        '
        'chkKeep3
        '
        resources.ApplyResources(Me.chkKeep3, "chkKeep3")
        Me.chkKeep3.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep3.Name = "chkKeep3"
        Me.DG2Help.SetShowHelp(Me.chkKeep3, CType(resources.GetObject("chkKeep3.ShowHelp"), Boolean))
        Me.chkKeep3.UseVisualStyleBackColor = True
        '
        'chkKeep2
        '
        resources.ApplyResources(Me.chkKeep2, "chkKeep2")
        Me.chkKeep2.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep2.Name = "chkKeep2"
        Me.DG2Help.SetShowHelp(Me.chkKeep2, CType(resources.GetObject("chkKeep2.ShowHelp"), Boolean))
        Me.chkKeep2.UseVisualStyleBackColor = True
        '
        'chkKeep1
        '
        resources.ApplyResources(Me.chkKeep1, "chkKeep1")
        Me.chkKeep1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkKeep1.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep1.Name = "chkKeep1"
        Me.DG2Help.SetShowHelp(Me.chkKeep1, CType(resources.GetObject("chkKeep1.ShowHelp"), Boolean))
        Me.chkKeep1.UseVisualStyleBackColor = True
        '
        'imgDice5
        '
        Me.imgDice5.BackgroundImage = My.Resources.Resources.Dice0
        resources.ApplyResources(Me.imgDice5, "imgDice5")
        Me.imgDice5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice5.Image = My.Resources.Resources.Dice0
        Me.imgDice5.Name = "imgDice5"
        Me.DG2Help.SetShowHelp(Me.imgDice5, CType(resources.GetObject("imgDice5.ShowHelp"), Boolean))
        Me.imgDice5.TabStop = False
        '
        'imgDice4
        '
        resources.ApplyResources(Me.imgDice4, "imgDice4")
        Me.imgDice4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice4.Image = My.Resources.Resources.Dice0
        Me.imgDice4.Name = "imgDice4"
        Me.DG2Help.SetShowHelp(Me.imgDice4, CType(resources.GetObject("imgDice4.ShowHelp"), Boolean))
        Me.imgDice4.TabStop = False
        '
        'imgDice3
        '
        resources.ApplyResources(Me.imgDice3, "imgDice3")
        Me.imgDice3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice3.Image = My.Resources.Resources.Dice0
        Me.imgDice3.Name = "imgDice3"
        Me.DG2Help.SetShowHelp(Me.imgDice3, CType(resources.GetObject("imgDice3.ShowHelp"), Boolean))
        Me.imgDice3.TabStop = False
        '
        'imgDice2
        '
        resources.ApplyResources(Me.imgDice2, "imgDice2")
        Me.imgDice2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice2.Image = My.Resources.Resources.Dice0
        Me.imgDice2.Name = "imgDice2"
        Me.DG2Help.SetShowHelp(Me.imgDice2, CType(resources.GetObject("imgDice2.ShowHelp"), Boolean))
        Me.imgDice2.TabStop = False
        '
        'imgDice1
        '
        Me.imgDice1.AccessibleRole = System.Windows.Forms.AccessibleRole.Graphic
        Me.imgDice1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.imgDice1, "imgDice1")
        Me.imgDice1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice1.Image = My.Resources.Resources.Dice0
        Me.imgDice1.Name = "imgDice1"
        Me.DG2Help.SetShowHelp(Me.imgDice1, CType(resources.GetObject("imgDice1.ShowHelp"), Boolean))
        Me.imgDice1.TabStop = False
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Name = "Label71"
        Me.DG2Help.SetShowHelp(Me.Label71, CType(resources.GetObject("Label71.ShowHelp"), Boolean))
        '
        'btnKeep
        '
        resources.ApplyResources(Me.btnKeep, "btnKeep")
        Me.btnKeep.Name = "btnKeep"
        Me.DG2Help.SetShowHelp(Me.btnKeep, CType(resources.GetObject("btnKeep.ShowHelp"), Boolean))
        Me.btnKeep.UseVisualStyleBackColor = True
        '
        'btnPass
        '
        resources.ApplyResources(Me.btnPass, "btnPass")
        Me.btnPass.Name = "btnPass"
        Me.DG2Help.SetShowHelp(Me.btnPass, CType(resources.GetObject("btnPass.ShowHelp"), Boolean))
        Me.btnPass.UseVisualStyleBackColor = True
        '
        'btnRoll
        '
        resources.ApplyResources(Me.btnRoll, "btnRoll")
        Me.btnRoll.Name = "btnRoll"
        Me.DG2Help.SetShowHelp(Me.btnRoll, CType(resources.GetObject("btnRoll.ShowHelp"), Boolean))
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
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.DG2Help.SetShowHelp(Me.GroupBox3, CType(resources.GetObject("GroupBox3.ShowHelp"), Boolean))
        Me.GroupBox3.TabStop = False
        '
        'lblCash6
        '
        Me.lblCash6.BackColor = System.Drawing.Color.White
        Me.lblCash6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash6.ForeColor = System.Drawing.Color.Green
        resources.ApplyResources(Me.lblCash6, "lblCash6")
        Me.lblCash6.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash6.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash6.Name = "lblCash6"
        Me.DG2Help.SetShowHelp(Me.lblCash6, CType(resources.GetObject("lblCash6.ShowHelp"), Boolean))
        '
        'lblCash5
        '
        Me.lblCash5.BackColor = System.Drawing.Color.White
        Me.lblCash5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash5.ForeColor = System.Drawing.Color.Green
        resources.ApplyResources(Me.lblCash5, "lblCash5")
        Me.lblCash5.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash5.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash5.Name = "lblCash5"
        Me.DG2Help.SetShowHelp(Me.lblCash5, CType(resources.GetObject("lblCash5.ShowHelp"), Boolean))
        '
        'lblCash4
        '
        Me.lblCash4.BackColor = System.Drawing.Color.White
        Me.lblCash4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash4.ForeColor = System.Drawing.Color.Green
        resources.ApplyResources(Me.lblCash4, "lblCash4")
        Me.lblCash4.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash4.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash4.Name = "lblCash4"
        Me.DG2Help.SetShowHelp(Me.lblCash4, CType(resources.GetObject("lblCash4.ShowHelp"), Boolean))
        '
        'lblCash3
        '
        Me.lblCash3.BackColor = System.Drawing.Color.White
        Me.lblCash3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash3.ForeColor = System.Drawing.Color.Green
        resources.ApplyResources(Me.lblCash3, "lblCash3")
        Me.lblCash3.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash3.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash3.Name = "lblCash3"
        Me.DG2Help.SetShowHelp(Me.lblCash3, CType(resources.GetObject("lblCash3.ShowHelp"), Boolean))
        '
        'lblCash2
        '
        Me.lblCash2.BackColor = System.Drawing.Color.White
        Me.lblCash2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash2.ForeColor = System.Drawing.Color.Green
        resources.ApplyResources(Me.lblCash2, "lblCash2")
        Me.lblCash2.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash2.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash2.Name = "lblCash2"
        Me.DG2Help.SetShowHelp(Me.lblCash2, CType(resources.GetObject("lblCash2.ShowHelp"), Boolean))
        '
        'lblCash1
        '
        Me.lblCash1.BackColor = System.Drawing.Color.White
        Me.lblCash1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash1.ForeColor = System.Drawing.Color.Green
        resources.ApplyResources(Me.lblCash1, "lblCash1")
        Me.lblCash1.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash1.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash1.Name = "lblCash1"
        Me.DG2Help.SetShowHelp(Me.lblCash1, CType(resources.GetObject("lblCash1.ShowHelp"), Boolean))
        '
        'lblW6
        '
        Me.lblW6.BackColor = System.Drawing.Color.White
        Me.lblW6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW6.ForeColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.lblW6, "lblW6")
        Me.lblW6.MaximumSize = New System.Drawing.Size(70, 23)
        Me.lblW6.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW6.Name = "lblW6"
        Me.DG2Help.SetShowHelp(Me.lblW6, CType(resources.GetObject("lblW6.ShowHelp"), Boolean))
        '
        'lblW5
        '
        Me.lblW5.BackColor = System.Drawing.Color.White
        Me.lblW5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW5.ForeColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.lblW5, "lblW5")
        Me.lblW5.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblW5.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW5.Name = "lblW5"
        Me.DG2Help.SetShowHelp(Me.lblW5, CType(resources.GetObject("lblW5.ShowHelp"), Boolean))
        '
        'lblW4
        '
        Me.lblW4.BackColor = System.Drawing.Color.White
        Me.lblW4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW4.ForeColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.lblW4, "lblW4")
        Me.lblW4.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblW4.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW4.Name = "lblW4"
        Me.DG2Help.SetShowHelp(Me.lblW4, CType(resources.GetObject("lblW4.ShowHelp"), Boolean))
        '
        'lblW3
        '
        Me.lblW3.BackColor = System.Drawing.Color.White
        Me.lblW3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW3.ForeColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.lblW3, "lblW3")
        Me.lblW3.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblW3.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW3.Name = "lblW3"
        Me.DG2Help.SetShowHelp(Me.lblW3, CType(resources.GetObject("lblW3.ShowHelp"), Boolean))
        '
        'lblW2
        '
        Me.lblW2.BackColor = System.Drawing.Color.White
        Me.lblW2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW2.ForeColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.lblW2, "lblW2")
        Me.lblW2.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblW2.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW2.Name = "lblW2"
        Me.DG2Help.SetShowHelp(Me.lblW2, CType(resources.GetObject("lblW2.ShowHelp"), Boolean))
        '
        'lblW1
        '
        Me.lblW1.BackColor = System.Drawing.Color.White
        Me.lblW1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW1.ForeColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.lblW1, "lblW1")
        Me.lblW1.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblW1.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW1.Name = "lblW1"
        Me.DG2Help.SetShowHelp(Me.lblW1, CType(resources.GetObject("lblW1.ShowHelp"), Boolean))
        '
        'lblRank6
        '
        Me.lblRank6.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank6.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lblRank6, "lblRank6")
        Me.lblRank6.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank6.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank6.Name = "lblRank6"
        Me.DG2Help.SetShowHelp(Me.lblRank6, CType(resources.GetObject("lblRank6.ShowHelp"), Boolean))
        '
        'lblRank5
        '
        Me.lblRank5.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank5.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lblRank5, "lblRank5")
        Me.lblRank5.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank5.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank5.Name = "lblRank5"
        Me.DG2Help.SetShowHelp(Me.lblRank5, CType(resources.GetObject("lblRank5.ShowHelp"), Boolean))
        '
        'lblRank4
        '
        Me.lblRank4.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lblRank4, "lblRank4")
        Me.lblRank4.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank4.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank4.Name = "lblRank4"
        Me.DG2Help.SetShowHelp(Me.lblRank4, CType(resources.GetObject("lblRank4.ShowHelp"), Boolean))
        '
        'lblRank3
        '
        Me.lblRank3.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lblRank3, "lblRank3")
        Me.lblRank3.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank3.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank3.Name = "lblRank3"
        Me.DG2Help.SetShowHelp(Me.lblRank3, CType(resources.GetObject("lblRank3.ShowHelp"), Boolean))
        '
        'lblRank2
        '
        Me.lblRank2.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank2.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lblRank2, "lblRank2")
        Me.lblRank2.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank2.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank2.Name = "lblRank2"
        Me.DG2Help.SetShowHelp(Me.lblRank2, CType(resources.GetObject("lblRank2.ShowHelp"), Boolean))
        '
        'lblRank1
        '
        Me.lblRank1.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank1.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lblRank1, "lblRank1")
        Me.lblRank1.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank1.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank1.Name = "lblRank1"
        Me.DG2Help.SetShowHelp(Me.lblRank1, CType(resources.GetObject("lblRank1.ShowHelp"), Boolean))
        '
        'lblScore6
        '
        Me.lblScore6.BackColor = System.Drawing.Color.White
        Me.lblScore6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblScore6, "lblScore6")
        Me.lblScore6.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore6.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore6.Name = "lblScore6"
        Me.DG2Help.SetShowHelp(Me.lblScore6, CType(resources.GetObject("lblScore6.ShowHelp"), Boolean))
        '
        'lblScore5
        '
        Me.lblScore5.BackColor = System.Drawing.Color.White
        Me.lblScore5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblScore5, "lblScore5")
        Me.lblScore5.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore5.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore5.Name = "lblScore5"
        Me.DG2Help.SetShowHelp(Me.lblScore5, CType(resources.GetObject("lblScore5.ShowHelp"), Boolean))
        '
        'lblScore4
        '
        Me.lblScore4.BackColor = System.Drawing.Color.White
        Me.lblScore4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblScore4, "lblScore4")
        Me.lblScore4.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore4.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore4.Name = "lblScore4"
        Me.DG2Help.SetShowHelp(Me.lblScore4, CType(resources.GetObject("lblScore4.ShowHelp"), Boolean))
        '
        'lblScore3
        '
        Me.lblScore3.BackColor = System.Drawing.Color.White
        Me.lblScore3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblScore3, "lblScore3")
        Me.lblScore3.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore3.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore3.Name = "lblScore3"
        Me.DG2Help.SetShowHelp(Me.lblScore3, CType(resources.GetObject("lblScore3.ShowHelp"), Boolean))
        '
        'lblScore2
        '
        Me.lblScore2.BackColor = System.Drawing.Color.White
        Me.lblScore2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblScore2, "lblScore2")
        Me.lblScore2.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore2.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore2.Name = "lblScore2"
        Me.DG2Help.SetShowHelp(Me.lblScore2, CType(resources.GetObject("lblScore2.ShowHelp"), Boolean))
        '
        'lblScore1
        '
        Me.lblScore1.BackColor = System.Drawing.Color.White
        Me.lblScore1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblScore1, "lblScore1")
        Me.lblScore1.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore1.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore1.Name = "lblScore1"
        Me.DG2Help.SetShowHelp(Me.lblScore1, CType(resources.GetObject("lblScore1.ShowHelp"), Boolean))
        '
        'lblPlayer6
        '
        Me.lblPlayer6.BackColor = System.Drawing.Color.White
        Me.lblPlayer6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblPlayer6, "lblPlayer6")
        Me.lblPlayer6.MaximumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer6.MinimumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer6.Name = "lblPlayer6"
        Me.DG2Help.SetShowHelp(Me.lblPlayer6, CType(resources.GetObject("lblPlayer6.ShowHelp"), Boolean))
        '
        'lblPlayer5
        '
        Me.lblPlayer5.BackColor = System.Drawing.Color.White
        Me.lblPlayer5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblPlayer5, "lblPlayer5")
        Me.lblPlayer5.MaximumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer5.MinimumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer5.Name = "lblPlayer5"
        Me.DG2Help.SetShowHelp(Me.lblPlayer5, CType(resources.GetObject("lblPlayer5.ShowHelp"), Boolean))
        '
        'lblPlayer4
        '
        Me.lblPlayer4.BackColor = System.Drawing.Color.White
        Me.lblPlayer4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblPlayer4, "lblPlayer4")
        Me.lblPlayer4.MaximumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer4.MinimumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer4.Name = "lblPlayer4"
        Me.DG2Help.SetShowHelp(Me.lblPlayer4, CType(resources.GetObject("lblPlayer4.ShowHelp"), Boolean))
        '
        'lblPlayer3
        '
        Me.lblPlayer3.BackColor = System.Drawing.Color.White
        Me.lblPlayer3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblPlayer3, "lblPlayer3")
        Me.lblPlayer3.MaximumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer3.MinimumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer3.Name = "lblPlayer3"
        Me.DG2Help.SetShowHelp(Me.lblPlayer3, CType(resources.GetObject("lblPlayer3.ShowHelp"), Boolean))
        '
        'lblPlayer2
        '
        Me.lblPlayer2.BackColor = System.Drawing.Color.White
        Me.lblPlayer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblPlayer2, "lblPlayer2")
        Me.lblPlayer2.MaximumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer2.MinimumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer2.Name = "lblPlayer2"
        Me.DG2Help.SetShowHelp(Me.lblPlayer2, CType(resources.GetObject("lblPlayer2.ShowHelp"), Boolean))
        '
        'lblPlayer1
        '
        Me.lblPlayer1.BackColor = System.Drawing.Color.White
        Me.lblPlayer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblPlayer1, "lblPlayer1")
        Me.lblPlayer1.MaximumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer1.MinimumSize = New System.Drawing.Size(130, 23)
        Me.lblPlayer1.Name = "lblPlayer1"
        Me.DG2Help.SetShowHelp(Me.lblPlayer1, CType(resources.GetObject("lblPlayer1.ShowHelp"), Boolean))
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        Me.DG2Help.SetShowHelp(Me.Label15, CType(resources.GetObject("Label15.ShowHelp"), Boolean))
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        Me.DG2Help.SetShowHelp(Me.Label14, CType(resources.GetObject("Label14.ShowHelp"), Boolean))
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        Me.DG2Help.SetShowHelp(Me.Label13, CType(resources.GetObject("Label13.ShowHelp"), Boolean))
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        Me.DG2Help.SetShowHelp(Me.Label12, CType(resources.GetObject("Label12.ShowHelp"), Boolean))
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        Me.DG2Help.SetShowHelp(Me.Label11, CType(resources.GetObject("Label11.ShowHelp"), Boolean))
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblGame)
        Me.GroupBox1.Controls.Add(Me.Label9)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.DG2Help.SetShowHelp(Me.GroupBox1, CType(resources.GetObject("GroupBox1.ShowHelp"), Boolean))
        Me.GroupBox1.TabStop = False
        '
        'lblGame
        '
        Me.lblGame.BackColor = System.Drawing.Color.White
        Me.lblGame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblGame, "lblGame")
        Me.lblGame.MaximumSize = New System.Drawing.Size(70, 23)
        Me.lblGame.MinimumSize = New System.Drawing.Size(70, 23)
        Me.lblGame.Name = "lblGame"
        Me.DG2Help.SetShowHelp(Me.lblGame, CType(resources.GetObject("lblGame.ShowHelp"), Boolean))
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        Me.DG2Help.SetShowHelp(Me.Label9, CType(resources.GetObject("Label9.ShowHelp"), Boolean))
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblLostAmount)
        Me.GroupBox2.Controls.Add(Me.lblMatchDice)
        Me.GroupBox2.Controls.Add(Me.lblTotalScore)
        Me.GroupBox2.Controls.Add(Me.Label74)
        Me.GroupBox2.Controls.Add(Me.Label73)
        Me.GroupBox2.Controls.Add(Me.Label72)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.DG2Help.SetShowHelp(Me.GroupBox2, CType(resources.GetObject("GroupBox2.ShowHelp"), Boolean))
        Me.GroupBox2.TabStop = False
        '
        'lblLostAmount
        '
        Me.lblLostAmount.BackColor = System.Drawing.Color.White
        Me.lblLostAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLostAmount.ForeColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.lblLostAmount, "lblLostAmount")
        Me.lblLostAmount.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblLostAmount.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblLostAmount.Name = "lblLostAmount"
        Me.DG2Help.SetShowHelp(Me.lblLostAmount, CType(resources.GetObject("lblLostAmount.ShowHelp"), Boolean))
        '
        'lblMatchDice
        '
        Me.lblMatchDice.BackColor = System.Drawing.Color.White
        Me.lblMatchDice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblMatchDice, "lblMatchDice")
        Me.lblMatchDice.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblMatchDice.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblMatchDice.Name = "lblMatchDice"
        Me.DG2Help.SetShowHelp(Me.lblMatchDice, CType(resources.GetObject("lblMatchDice.ShowHelp"), Boolean))
        '
        'lblTotalScore
        '
        Me.lblTotalScore.BackColor = System.Drawing.Color.White
        Me.lblTotalScore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblTotalScore, "lblTotalScore")
        Me.lblTotalScore.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblTotalScore.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblTotalScore.Name = "lblTotalScore"
        Me.DG2Help.SetShowHelp(Me.lblTotalScore, CType(resources.GetObject("lblTotalScore.ShowHelp"), Boolean))
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.Name = "Label74"
        Me.DG2Help.SetShowHelp(Me.Label74, CType(resources.GetObject("Label74.ShowHelp"), Boolean))
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.Name = "Label73"
        Me.DG2Help.SetShowHelp(Me.Label73, CType(resources.GetObject("Label73.ShowHelp"), Boolean))
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.Name = "Label72"
        Me.DG2Help.SetShowHelp(Me.Label72, CType(resources.GetObject("Label72.ShowHelp"), Boolean))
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
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.DG2Help.SetShowHelp(Me.GroupBox4, CType(resources.GetObject("GroupBox4.ShowHelp"), Boolean))
        Me.GroupBox4.TabStop = False
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.BackColor = System.Drawing.Color.OliveDrab
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.MaximumSize = New System.Drawing.Size(50, 23)
        Me.Label35.MinimumSize = New System.Drawing.Size(50, 23)
        Me.Label35.Name = "Label35"
        Me.DG2Help.SetShowHelp(Me.Label35, CType(resources.GetObject("Label35.ShowHelp"), Boolean))
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.BackColor = System.Drawing.Color.OliveDrab
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.MaximumSize = New System.Drawing.Size(50, 23)
        Me.Label36.MinimumSize = New System.Drawing.Size(50, 23)
        Me.Label36.Name = "Label36"
        Me.DG2Help.SetShowHelp(Me.Label36, CType(resources.GetObject("Label36.ShowHelp"), Boolean))
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.BackColor = System.Drawing.Color.OliveDrab
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.MaximumSize = New System.Drawing.Size(50, 23)
        Me.Label37.MinimumSize = New System.Drawing.Size(50, 23)
        Me.Label37.Name = "Label37"
        Me.DG2Help.SetShowHelp(Me.Label37, CType(resources.GetObject("Label37.ShowHelp"), Boolean))
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.BackColor = System.Drawing.Color.OliveDrab
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.MaximumSize = New System.Drawing.Size(50, 23)
        Me.Label38.MinimumSize = New System.Drawing.Size(50, 23)
        Me.Label38.Name = "Label38"
        Me.DG2Help.SetShowHelp(Me.Label38, CType(resources.GetObject("Label38.ShowHelp"), Boolean))
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.BackColor = System.Drawing.Color.OliveDrab
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.MaximumSize = New System.Drawing.Size(50, 23)
        Me.Label39.MinimumSize = New System.Drawing.Size(50, 23)
        Me.Label39.Name = "Label39"
        Me.DG2Help.SetShowHelp(Me.Label39, CType(resources.GetObject("Label39.ShowHelp"), Boolean))
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.BackColor = System.Drawing.Color.OliveDrab
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.MaximumSize = New System.Drawing.Size(50, 23)
        Me.Label40.MinimumSize = New System.Drawing.Size(50, 23)
        Me.Label40.Name = "Label40"
        Me.DG2Help.SetShowHelp(Me.Label40, CType(resources.GetObject("Label40.ShowHelp"), Boolean))
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.MaximumSize = New System.Drawing.Size(80, 23)
        Me.Label34.MinimumSize = New System.Drawing.Size(80, 23)
        Me.Label34.Name = "Label34"
        Me.DG2Help.SetShowHelp(Me.Label34, CType(resources.GetObject("Label34.ShowHelp"), Boolean))
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.MaximumSize = New System.Drawing.Size(80, 23)
        Me.Label41.MinimumSize = New System.Drawing.Size(80, 23)
        Me.Label41.Name = "Label41"
        Me.DG2Help.SetShowHelp(Me.Label41, CType(resources.GetObject("Label41.ShowHelp"), Boolean))
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.MaximumSize = New System.Drawing.Size(80, 23)
        Me.Label42.MinimumSize = New System.Drawing.Size(80, 23)
        Me.Label42.Name = "Label42"
        Me.DG2Help.SetShowHelp(Me.Label42, CType(resources.GetObject("Label42.ShowHelp"), Boolean))
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.MaximumSize = New System.Drawing.Size(80, 23)
        Me.Label43.MinimumSize = New System.Drawing.Size(80, 23)
        Me.Label43.Name = "Label43"
        Me.DG2Help.SetShowHelp(Me.Label43, CType(resources.GetObject("Label43.ShowHelp"), Boolean))
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.MaximumSize = New System.Drawing.Size(80, 23)
        Me.Label44.MinimumSize = New System.Drawing.Size(80, 23)
        Me.Label44.Name = "Label44"
        Me.DG2Help.SetShowHelp(Me.Label44, CType(resources.GetObject("Label44.ShowHelp"), Boolean))
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.MaximumSize = New System.Drawing.Size(80, 23)
        Me.Label45.MinimumSize = New System.Drawing.Size(80, 23)
        Me.Label45.Name = "Label45"
        Me.DG2Help.SetShowHelp(Me.Label45, CType(resources.GetObject("Label45.ShowHelp"), Boolean))
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.MaximumSize = New System.Drawing.Size(120, 23)
        Me.Label46.MinimumSize = New System.Drawing.Size(120, 23)
        Me.Label46.Name = "Label46"
        Me.DG2Help.SetShowHelp(Me.Label46, CType(resources.GetObject("Label46.ShowHelp"), Boolean))
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.MaximumSize = New System.Drawing.Size(120, 23)
        Me.Label47.MinimumSize = New System.Drawing.Size(120, 23)
        Me.Label47.Name = "Label47"
        Me.DG2Help.SetShowHelp(Me.Label47, CType(resources.GetObject("Label47.ShowHelp"), Boolean))
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.MaximumSize = New System.Drawing.Size(120, 23)
        Me.Label48.MinimumSize = New System.Drawing.Size(120, 23)
        Me.Label48.Name = "Label48"
        Me.DG2Help.SetShowHelp(Me.Label48, CType(resources.GetObject("Label48.ShowHelp"), Boolean))
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.MaximumSize = New System.Drawing.Size(120, 23)
        Me.Label49.MinimumSize = New System.Drawing.Size(120, 23)
        Me.Label49.Name = "Label49"
        Me.DG2Help.SetShowHelp(Me.Label49, CType(resources.GetObject("Label49.ShowHelp"), Boolean))
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.MaximumSize = New System.Drawing.Size(120, 23)
        Me.Label50.MinimumSize = New System.Drawing.Size(120, 23)
        Me.Label50.Name = "Label50"
        Me.DG2Help.SetShowHelp(Me.Label50, CType(resources.GetObject("Label50.ShowHelp"), Boolean))
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.MaximumSize = New System.Drawing.Size(120, 23)
        Me.Label51.MinimumSize = New System.Drawing.Size(120, 23)
        Me.Label51.Name = "Label51"
        Me.DG2Help.SetShowHelp(Me.Label51, CType(resources.GetObject("Label51.ShowHelp"), Boolean))
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.Name = "Label52"
        Me.DG2Help.SetShowHelp(Me.Label52, CType(resources.GetObject("Label52.ShowHelp"), Boolean))
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.Name = "Label53"
        Me.DG2Help.SetShowHelp(Me.Label53, CType(resources.GetObject("Label53.ShowHelp"), Boolean))
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.Name = "Label54"
        Me.DG2Help.SetShowHelp(Me.Label54, CType(resources.GetObject("Label54.ShowHelp"), Boolean))
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.Name = "Label55"
        Me.DG2Help.SetShowHelp(Me.Label55, CType(resources.GetObject("Label55.ShowHelp"), Boolean))
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Name = "Label56"
        Me.DG2Help.SetShowHelp(Me.Label56, CType(resources.GetObject("Label56.ShowHelp"), Boolean))
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.Label58)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.DG2Help.SetShowHelp(Me.GroupBox5, CType(resources.GetObject("GroupBox5.ShowHelp"), Boolean))
        Me.GroupBox5.TabStop = False
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.MaximumSize = New System.Drawing.Size(70, 23)
        Me.Label57.MinimumSize = New System.Drawing.Size(70, 23)
        Me.Label57.Name = "Label57"
        Me.DG2Help.SetShowHelp(Me.Label57, CType(resources.GetObject("Label57.ShowHelp"), Boolean))
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.Name = "Label58"
        Me.DG2Help.SetShowHelp(Me.Label58, CType(resources.GetObject("Label58.ShowHelp"), Boolean))
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.DG2Help.SetShowHelp(Me.GroupBox6, CType(resources.GetObject("GroupBox6.ShowHelp"), Boolean))
        Me.GroupBox6.TabStop = False
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.DG2Help.SetShowHelp(Me.TableLayoutPanel1, CType(resources.GetObject("TableLayoutPanel1.ShowHelp"), Boolean))
        '
        'TisícToolStripMenuItem
        '
        Me.TisícToolStripMenuItem.Checked = True
        Me.TisícToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TisícToolStripMenuItem.Name = "TisícToolStripMenuItem"
        resources.ApplyResources(Me.TisícToolStripMenuItem, "TisícToolStripMenuItem")
        '
        'StoToolStripMenuItem
        '
        Me.StoToolStripMenuItem.Name = "StoToolStripMenuItem"
        resources.ApplyResources(Me.StoToolStripMenuItem, "StoToolStripMenuItem")
        '
        'MenuStrip1
        '
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GameMenu, Me.PlayersMenu, Me.SoundMenu, Me.CashMenu, Me.HelpMenu})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.DG2Help.SetShowHelp(Me.MenuStrip1, CType(resources.GetObject("MenuStrip1.ShowHelp"), Boolean))
        '
        'GameMenu
        '
        Me.GameMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewGameMenu, Me.ToolStripSeparator1, Me.ResetMenu, Me.SaveMenu, Me.ToolStripSeparator2, Me.ExitMenu})
        resources.ApplyResources(Me.GameMenu, "GameMenu")
        Me.GameMenu.Name = "GameMenu"
        '
        'NewGameMenu
        '
        Me.NewGameMenu.Name = "NewGameMenu"
        resources.ApplyResources(Me.NewGameMenu, "NewGameMenu")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ResetMenu
        '
        Me.ResetMenu.Name = "ResetMenu"
        resources.ApplyResources(Me.ResetMenu, "ResetMenu")
        '
        'SaveMenu
        '
        Me.SaveMenu.Name = "SaveMenu"
        resources.ApplyResources(Me.SaveMenu, "SaveMenu")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ExitMenu
        '
        Me.ExitMenu.Name = "ExitMenu"
        resources.ApplyResources(Me.ExitMenu, "ExitMenu")
        '
        'PlayersMenu
        '
        Me.PlayersMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OneMenu, Me.TwoMenu, Me.ThreeMenu, Me.FourMenu, Me.FiveMenu, Me.SixMenu})
        resources.ApplyResources(Me.PlayersMenu, "PlayersMenu")
        Me.PlayersMenu.Name = "PlayersMenu"
        '
        'OneMenu
        '
        Me.OneMenu.Name = "OneMenu"
        resources.ApplyResources(Me.OneMenu, "OneMenu")
        '
        'TwoMenu
        '
        Me.TwoMenu.Name = "TwoMenu"
        resources.ApplyResources(Me.TwoMenu, "TwoMenu")
        '
        'ThreeMenu
        '
        Me.ThreeMenu.Name = "ThreeMenu"
        resources.ApplyResources(Me.ThreeMenu, "ThreeMenu")
        '
        'FourMenu
        '
        Me.FourMenu.Name = "FourMenu"
        resources.ApplyResources(Me.FourMenu, "FourMenu")
        '
        'FiveMenu
        '
        Me.FiveMenu.Name = "FiveMenu"
        resources.ApplyResources(Me.FiveMenu, "FiveMenu")
        '
        'SixMenu
        '
        Me.SixMenu.Checked = True
        Me.SixMenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SixMenu.Name = "SixMenu"
        resources.ApplyResources(Me.SixMenu, "SixMenu")
        '
        'SoundMenu
        '
        Me.SoundMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnMenu, Me.OffMenu})
        resources.ApplyResources(Me.SoundMenu, "SoundMenu")
        Me.SoundMenu.Name = "SoundMenu"
        '
        'OnMenu
        '
        Me.OnMenu.Checked = True
        Me.OnMenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OnMenu.Name = "OnMenu"
        resources.ApplyResources(Me.OnMenu, "OnMenu")
        '
        'OffMenu
        '
        Me.OffMenu.Name = "OffMenu"
        resources.ApplyResources(Me.OffMenu, "OffMenu")
        '
        'CashMenu
        '
        Me.CashMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ThousandMenu, Me.HundredMenu})
        resources.ApplyResources(Me.CashMenu, "CashMenu")
        Me.CashMenu.Name = "CashMenu"
        '
        'ThousandMenu
        '
        Me.ThousandMenu.Checked = True
        Me.ThousandMenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ThousandMenu.Name = "ThousandMenu"
        resources.ApplyResources(Me.ThousandMenu, "ThousandMenu")
        '
        'HundredMenu
        '
        Me.HundredMenu.Name = "HundredMenu"
        resources.ApplyResources(Me.HundredMenu, "HundredMenu")
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsMenu, Me.AboutMenu})
        resources.ApplyResources(Me.HelpMenu, "HelpMenu")
        Me.HelpMenu.Name = "HelpMenu"
        '
        'ContentsMenu
        '
        Me.ContentsMenu.Name = "ContentsMenu"
        resources.ApplyResources(Me.ContentsMenu, "ContentsMenu")
        '
        'AboutMenu
        '
        Me.AboutMenu.Name = "AboutMenu"
        resources.ApplyResources(Me.AboutMenu, "AboutMenu")
        '
        'DG2Help
        '
        resources.ApplyResources(Me.DG2Help, "DG2Help")
        '
        'Dice10k_5DiceForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.HelpButton = True
        Me.DG2Help.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.DG2Help.SetHelpString(Me, resources.GetString("$this.HelpString"))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Dice10k_5DiceForm"
        Me.DG2Help.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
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
        CType(Me.imgDice5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer6 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer5 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer4 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer3 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer2 As System.Windows.Forms.Label
    Friend WithEvents lblScore1 As System.Windows.Forms.Label
    Friend WithEvents lblRank1 As System.Windows.Forms.Label
    Friend WithEvents lblScore6 As System.Windows.Forms.Label
    Friend WithEvents lblScore5 As System.Windows.Forms.Label
    Friend WithEvents lblScore4 As System.Windows.Forms.Label
    Friend WithEvents lblScore3 As System.Windows.Forms.Label
    Friend WithEvents lblScore2 As System.Windows.Forms.Label
    Friend WithEvents lblRank6 As System.Windows.Forms.Label
    Friend WithEvents lblRank5 As System.Windows.Forms.Label
    Friend WithEvents lblRank4 As System.Windows.Forms.Label
    Friend WithEvents lblRank3 As System.Windows.Forms.Label
    Friend WithEvents lblRank2 As System.Windows.Forms.Label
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
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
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
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents btnRoll As System.Windows.Forms.Button
    Friend WithEvents txtName6 As System.Windows.Forms.TextBox
    Friend WithEvents txtName5 As System.Windows.Forms.TextBox
    Friend WithEvents txtName4 As System.Windows.Forms.TextBox
    Friend WithEvents txtName3 As System.Windows.Forms.TextBox
End Class
