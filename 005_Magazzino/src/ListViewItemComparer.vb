''' <summary>
''' Orders the rows of a ListView by the text of one column (numbers by value), ascending or
''' descending as the list's Sorting says.
''' </summary>
Public Class ListViewItemComparer
    Implements IComparer

    Private Colonna As Integer

    Public Sub New(ByVal column As Integer)
        Colonna = column
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim a As String = Testo(x), b As String = Testo(y)
        Dim risultato As Integer
        If IsNumeric(a) And IsNumeric(b) Then
            risultato = CDbl(a).CompareTo(CDbl(b))
        Else
            risultato = String.Compare(a, b)
        End If
        If CType(x, ListViewItem).ListView.Sorting = SortOrder.Descending Then Return -risultato
        Return risultato
    End Function

    Private Function Testo(ByVal voce As ListViewItem) As String
        If Colonna < voce.SubItems.Count Then Return voce.SubItems(Colonna).Text
        Return ""
    End Function
End Class
