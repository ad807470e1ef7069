''' <summary>
''' Declares the class; this declaration adds no fields, methods or controls.
''' </summary>
Public Class Yatky_Form

End Class
