''' <summary>
''' Walks the start wizard. frmPromType stores the chosen task in Module2.PromType. frmFileOrFolder
''' puts chosen files or a folder into SelectedFileOrDir and opens the form for that task. Back on
''' each step disposes it and reopens the step before it. Tests that skip Main set PromType
''' themselves, since the next form opened after frmFileOrFolder follows it, as Shredder leading to
''' frmShred shows.
''' </summary>
Public Class WizardTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeForms()
    End Sub

    <Fact>
    Public Sub WithoutPathsATaskButtonLeadsToFileOrFolderAndClosingThatStepEnds()
        Dim prom As frmPromType = Nothing, reached As Boolean
        WhenOpen(Function(f) TypeOf f Is frmPromType AndAlso f.Visible,
                 Sub(f)
                     prom = CType(f, frmPromType)
                     prom.btnEncrypt.PerformClick()
                 End Sub)
        WhenOpen(Function(f) TypeOf f Is frmFileOrFolder AndAlso f.Visible,
                 Sub(f)
                     reached = True
                     f.Close()
                 End Sub)

        Program.Main(New String() {})

        Assert.True(reached)
        ' Choosing a task disposes the picker and records Encrypt; closing the file-or-folder step
        ' then lets Main return.
        Assert.True(prom.IsDisposed)
        Assert.Equal("Encrypt", Module2.PromType)
    End Sub

    <Fact>
    Public Sub NextWithAChosenFolderOpensTheTaskOnIt()
        Dim folder As String = NewFolder()
        NewFile(folder, "a.txt", "a")
        Module2.PromType = "Shredder"
        Dim choose As New frmFileOrFolder
        choose.Show()
        choose.radFolder.Checked = True
        choose.FolderBrowserDialog1.SelectedPath = folder
        ' With a folder chosen, Next is expected to raise an OK dialog; the assert below checks
        ' that its timer stopped, meaning the dialog was answered.
        Dim answered As Timer = AnswerDialog("OK")

        choose.btnNext.PerformClick()

        Assert.False(answered.Enabled)
        Assert.True(choose.IsDisposed)
        Assert.Equal(New String() {folder}, Module2.SelectedFileOrDir)
        Dim shred As frmShred = OpenForm(Of frmShred)()
        Assert.Equal(New String() {Path.Combine(folder, "a.txt")}, RowTexts(shred.livSelFile, 0))
        ' Reached through the wizard, the task form shows Back, unlike a start with paths on the
        ' command line.
        Assert.True(shred.btnBack.Visible)
    End Sub

    <Fact>
    Public Sub NextWithChosenFilesOpensTheTaskOnThem()
        Dim folder As String = NewFolder()
        Dim files As String() = {NewFile(folder, "a.txt", "a"), NewFile(folder, "b.txt", "b")}
        Module2.PromType = "Encrypt"
        Dim choose As New frmFileOrFolder
        choose.Show()
        choose.ofdFind.InitialDirectory = folder
        ' Mono's file dialog takes several names in its name box, each in quotes.
        Dim answered As Timer = WhenOpen(Function(f) f.Modal,
            Sub(f)
                f.Controls.OfType(Of ComboBox).First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = """a.txt"" ""b.txt"""
                FindButton(f, "Open").PerformClick()
            End Sub)

        choose.btnNext.PerformClick()

        Assert.False(answered.Enabled)
        Assert.True(choose.IsDisposed)
        ' Both names come back in the order typed, both as SelectedFileOrDir and as the encrypt
        ' form's rows.
        Assert.Equal(files, Module2.SelectedFileOrDir)
        Assert.Equal(files, RowTexts(OpenForm(Of frmEncrypt)().livSelFile, 0))
    End Sub

    <Fact>
    Public Sub CancellingTheFileDialogKeepsTheStepOpen()
        Module2.PromType = "Encrypt"
        Dim choose As New frmFileOrFolder
        choose.Show()
        Dim answered As Timer = AnswerDialog("Cancel")

        choose.btnNext.PerformClick()

        ' Cancelling the file dialog keeps the step open and opens no encrypt form.
        Assert.False(answered.Enabled)
        Assert.False(choose.IsDisposed)
        Assert.Null(OpenForm(Of frmEncrypt)())
    End Sub

    <Fact>
    Public Sub BackLeadsOneStepBack()
        Dim choose As New frmFileOrFolder
        choose.Show()
        choose.btnBack.PerformClick()
        Assert.True(choose.IsDisposed)
        Assert.NotNull(OpenForm(Of frmPromType)())

        Dim file As String = NewFile(NewFolder(), "a.txt", "a")
        ' Back on either task form disposes it and reopens frmFileOrFolder.
        For Each task As Form In New Form() {OpenOn(Of frmEncrypt)(file), OpenOn(Of frmShred)(file)}
            DirectCast(task.Controls("btnBack"), Button).PerformClick()
            Assert.True(task.IsDisposed)
            Assert.NotNull(OpenForm(Of frmFileOrFolder)())
        Next
    End Sub

End Class
