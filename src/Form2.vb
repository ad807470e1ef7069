Imports System.ComponentModel
Imports System.Configuration
Public Class Form2
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PropertyGrid1.SelectedObject = My.Settings
        ' Limiting BrowsableAttributes to UserScopedSettingAttribute hides application-scoped
        ' settings, so the grid lists and edits only per-user settings.
        Dim attributes As New AttributeCollection(New Attribute() {New UserScopedSettingAttribute()})
        Me.PropertyGrid1.BrowsableAttributes = attributes
    End Sub
End Class
