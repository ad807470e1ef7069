Partial Public Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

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

End Class
