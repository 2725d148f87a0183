Imports System.Reflection

Public Class SortTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeForms()
    End Sub

    ''' <summary>
    ''' Clicks the header of the list's first column.
    ''' </summary>
    Private Shared Sub ClickFileHeader(ByVal list As ListView)
        ' OnColumnClick is protected, so reflection raises the column-click event the way a header
        ' click would.
        GetType(ListView).GetMethod("OnColumnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(list, {New ColumnClickEventArgs(0)})
    End Sub

    <Fact>
    Public Sub AHeaderClickSortsAscendingAndASecondDescending()
        Dim folder As String = NewFolder()
        Dim files As String() = {NewFile(folder, "b.txt", "b"), NewFile(folder, "c.txt", "c"), NewFile(folder, "a.txt", "a")}
        Dim ascending As String() = files.OrderBy(Function(p) p).ToArray()
        ' Both forms get the same check: the first click sorts the file column ascending, and the
        ' second reverses it.
        For Each list As ListView In {OpenOn(Of frmEncrypt)(files).livSelFile, OpenOn(Of frmShred)(files).livSelFile}
            ClickFileHeader(list)
            Assert.Equal(ascending, RowTexts(list, 0))
            ClickFileHeader(list)
            Assert.Equal(ascending.Reverse().ToArray(), RowTexts(list, 0))
        Next
    End Sub

End Class
