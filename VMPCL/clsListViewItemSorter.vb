''' <summary>
''' Orders a ListView's rows by the text of one column, ascending or descending.
''' </summary>
Public Class clsListViewItemSorter
    Implements IComparer

    Private ReadOnly column As Integer
    Private ReadOnly order As SortOrder

    Private Sub New(ByVal column As Integer, ByVal order As SortOrder)
        Me.column = column
        Me.order = order
    End Sub

    ''' <summary>
    ''' Sorts listView by the clicked column: ascending, or the reverse of the last order when the
    ''' same column is clicked again.
    ''' </summary>
    Public Shared Sub sortListView(ByVal listView As ListView, ByVal e As ColumnClickEventArgs)
        Dim order As SortOrder = SortOrder.Ascending
        Dim last As clsListViewItemSorter = TryCast(listView.ListViewItemSorter, clsListViewItemSorter)
        If last IsNot Nothing AndAlso last.column = e.Column AndAlso last.order = SortOrder.Ascending Then
            order = SortOrder.Descending
        End If
        listView.ListViewItemSorter = New clsListViewItemSorter(e.Column, order)
        listView.Sort()
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim result As Integer = String.Compare(CellText(x), CellText(y), StringComparison.CurrentCultureIgnoreCase)
        Return If(order = SortOrder.Descending, -result, result)
    End Function

    Private Function CellText(ByVal row As Object) As String
        Dim item As ListViewItem = CType(row, ListViewItem)
        If column < item.SubItems.Count Then Return item.SubItems(column).Text
        Return ""
    End Function

End Class
