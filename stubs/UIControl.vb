' Stand-in for the maker's TSSFL.UIControl library (not served by any registry): the list view
' the main form places and the comparer that sorts it by one column.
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
            Dim result As Integer = String.Compare(CType(x, ListViewItem).SubItems(column).Text, CType(y, ListViewItem).SubItems(column).Text)
            Return IIf(order = SortOrder.Descending, -result, result)
        End Function
    End Class

End Namespace
