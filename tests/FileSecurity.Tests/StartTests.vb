''' <summary>
''' Runs Program.Main as a launch would and reacts to the forms it opens through WhenOpen timers,
''' which must be armed before Main is called. With no arguments the task picker opens with the
''' product and version as its title, and haveComArg stays False. With a folder argument, the chosen
''' task lists that folder's files and hides Back.
''' </summary>
Public Class StartTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeForms()
    End Sub

    <Fact>
    Public Sub StartWithoutPathsOpensPromTypeTitledWithProductAndVersion()
        Dim title As String = Nothing
        WhenOpen(Function(f) TypeOf f Is frmPromType AndAlso f.Visible,
                 Sub(f)
                     title = f.Text
                     f.Close()
                 End Sub)

        Program.Main(New String() {})

        Assert.Equal("FileSecurity 1.0", title)
        Assert.False(Module2.haveComArg)
    End Sub

    <Fact>
    Public Sub StartWithPathsOpensTheChosenTaskOnThemWithBackHidden()
        Dim folder As String = NewFolder()
        NewFile(folder, "a.txt", "a")
        Dim rows As Integer = -1, backVisible As Boolean = True
        WhenOpen(Function(f) TypeOf f Is frmPromType AndAlso f.Visible,
                 Sub(f) CType(f, frmPromType).btnShredder.PerformClick())
        ' Matching on Listed instead of on the type alone means the row count is read only after
        ' listing has finished.
        WhenOpen(AddressOf Listed,
                 Sub(f)
                     rows = CType(f, frmShred).livSelFile.Items.Count
                     backVisible = CType(f, frmShred).btnBack.Visible
                     f.Close()
                 End Sub)

        Program.Main(New String() {folder})

        Assert.True(Module2.haveComArg)
        Assert.Equal(New String() {folder}, Module2.SelectedFileOrDir)
        Assert.Equal(1, rows)
        Assert.False(backVisible)
        Assert.True(File.Exists(Path.Combine(folder, "a.txt")))
    End Sub

End Class
