Partial Class Dice10k_6DiceForm
    Inherits System.Windows.Forms.Form

End Class
