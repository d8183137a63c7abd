' Stand-in for the maker's TSSFL.UIControl library (not served by any registry): the list view
' the main form places and the comparer that sorts it by one column, by date where both texts are dates.
Namespace TSSFL.UIControl

    Public Class TListView
        Inherits ListView
    End Class

    Public Class ListViewItemComparer
        Implements Collections.IComparer

        Private ReadOnly column As Integer
        Private ReadOnly order As SortOrder

        Public Sub New(ByVal column As Integer, ByVal order As SortOrder)
            Me.column = column
            Me.order = order
        End Sub

        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements Collections.IComparer.Compare
            ' Texts that both read as dates (in the culture Format wrote them in) compare as dates.
            Dim textX As String = ColumnText(x), textY As String = ColumnText(y)
            Dim dateX, dateY As Date
            Dim result As Integer
            If Date.TryParse(textX, dateX) AndAlso Date.TryParse(textY, dateY) Then
                result = Date.Compare(dateX, dateY)
            Else
                result = String.Compare(textX, textY)
            End If
            Return IIf(order = SortOrder.Descending, -result, result)
        End Function

        ' A row added to a sorted list is sorted before its later columns are added: it counts as empty text there.
        Private Function ColumnText(ByVal row As Object) As String
            Dim item As ListViewItem = CType(row, ListViewItem)
            If column < item.SubItems.Count Then Return item.SubItems(column).Text
            Return ""
        End Function
    End Class

End Namespace
