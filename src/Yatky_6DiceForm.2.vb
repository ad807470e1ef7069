Partial Public Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form
#Region "Komponenty"
    ''' <summary>
    ''' Being WithEvents, assigning a new control to any of these fields moves its Handles-bound
    ''' handlers to the new instance, and assigning Nothing detaches them, so swap controls only
    ''' through the field.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents GameMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewGameMenu As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Separators are only visual dividers, so no click handler is tied to them.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlayersMenu As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' There is one item for each player count from one to six, and any other count would need its
    ''' own item.
    ''' </summary>
    Friend WithEvents OneMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwoMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThreeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FourMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FiveMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SixMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoundMenu As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' On and Off are separate items, and nothing in these declarations makes them exclusive.
    ''' </summary>
    Friend WithEvents OnMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CashMenu As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The two stake items are also separate, with nothing here tying them together.
    ''' </summary>
    Friend WithEvents ThousandMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HundredMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeparatorToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutMenu As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Friend access lets any code in the assembly read and write these labels, so renaming one can
    ''' break callers in other files.
    ''' </summary>
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    ''' <summary>
    ''' The digit after lbl is the player slot, 1 to 6, matching the six player-count items.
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
    Friend WithEvents lbl6_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl5_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl5_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl4_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl4_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl3_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl3_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl2_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl2_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl5_5 As System.Windows.Forms.Label
    Friend WithEvents lbl4_5 As System.Windows.Forms.Label
#End Region
End Class
