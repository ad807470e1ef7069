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
End Class
