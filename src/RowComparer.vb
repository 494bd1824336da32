''' <summary>
''' Orders the high-score rows by their score cell (Cells(1)) as numbers. A blank score sorts
''' after every number in either order.
''' </summary>
Public Class RowComparer
    Implements System.Collections.IComparer

    Private sortOrderModifier As Integer = 1

    Public Sub New(ByVal sortOrder As SortOrder)
        If sortOrder = SortOrder.Descending Then sortOrderModifier = -1
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
        Implements System.Collections.IComparer.Compare
        Dim Score1 As String = "" & CType(x, DataGridViewRow).Cells(1).Value
        Dim Score2 As String = "" & CType(y, DataGridViewRow).Cells(1).Value
        If Score1 = "" Or Score2 = "" Then Return (Score1 = "").CompareTo(Score2 = "")
        Return Val(Score1).CompareTo(Val(Score2)) * sortOrderModifier
    End Function

End Class
