''' <summary>
''' Orders hi-score grid rows by their score, Cells(1), as numbers; a blank score ranks below
''' every other.
''' </summary>
Public Class RowComparer
    Implements System.Collections.IComparer

    Private sortOrderModifier As Integer = 1

    Public Sub New(ByVal sortOrder As SortOrder)
        If sortOrder = SortOrder.Descending Then
            sortOrderModifier = -1
        End If
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
        Return Score(CType(x, DataGridViewRow)).CompareTo(Score(CType(y, DataGridViewRow))) * sortOrderModifier
    End Function

    Private Shared Function Score(ByVal row As DataGridViewRow) As Double
        Dim value As Object = row.Cells(1).Value
        If value Is Nothing OrElse value.ToString() = "" Then Return Double.NegativeInfinity
        Return CDbl(value)
    End Function

End Class
