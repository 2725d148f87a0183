''' <summary>
''' Checks frmShred from click to disk. Files listed from chosen paths and from chosen folders are
''' shredded. Each file gets a hard link made before the click, so its data can still be read after
''' its name is deleted. A Yes to the confirmation shreds, a No changes nothing, and a file whose
''' shred fails stays listed as Aborted. While the Shred button is disabled the form must refuse to
''' close.
''' </summary>
Public Class ShredTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeForms()
    End Sub

    ''' <summary>
    ''' A second name for path's data, which shows what shredding wrote after the name is deleted.
    ''' </summary>
    Private Shared Function HardLink(ByVal path As String) As String
        Dim link As String = IO.Path.Combine(NewFolder(), "link")
        ' This calls the ln tool and waits for it, so both names share one set of data afterwards.
        Process.Start("ln", """" & path & """ """ & link & """").WaitForExit()
        Return link
    End Function

    <Fact>
    Public Sub ShredOverwritesEveryFileRemovesItsRowAndDeletesChosenFolders()
        Dim files As String = NewFolder()
        Dim chosen As String() = {NewFile(files, "a.txt", New String("a"c, 500)), NewFile(files, "b.txt", New String("b"c, 500)), NewFile(files, "c.txt", New String("c"c, 250))}
        Dim folder As String = NewFolder()
        Dim inFolder As String = NewFile(folder, "d.txt", "d")
        Dim links As String() = chosen.Concat({inFolder}).Select(AddressOf HardLink).ToArray()
        Dim shred As frmShred = OpenOn(Of frmShred)(chosen(0), chosen(1), chosen(2), folder)
        shred.chkDoneClose.Checked = False
        Dim warned As Timer = AnswerDialog("Yes")

        shred.btnShred.PerformClick()

        Assert.False(warned.Enabled)
        Assert.Equal(0, shred.livSelFile.Items.Count)
        Assert.False(Directory.Exists(folder))
        Assert.All(chosen, Sub(path) Assert.False(File.Exists(path)))
        For Each link As String In links
            Dim data As Byte() = File.ReadAllBytes(link)
            Assert.NotEmpty(data)
            ' Every link must still read non-empty data made only of zero bytes, so the shred
            ' overwrote each file in place before deleting its name.
            Assert.All(data, Sub(value) Assert.Equal(0, value))
        Next
    End Sub

    <Fact>
    Public Sub NoOrAFailureKeepsTheRowAndAShreddingFormStaysOpen()
        Dim kept As String = NewFile(NewFolder(), "a.txt", "a")
        Dim missing As String = Path.Combine(NewFolder(), "missing.txt")
        Dim folder As String = NewFolder()
        Dim inUse As String = NewFile(folder, "in use.txt", "data")
        Dim shred As frmShred = OpenOn(Of frmShred)(kept, missing, folder)
        shred.chkDoneClose.Checked = False

        AnswerDialog("No")
        shred.btnShred.PerformClick()
        Assert.Equal(New String() {"Pending", "Pending", "Pending"}, RowTexts(shred.livSelFile, 1))

        AnswerDialog("Yes")
        ' Another program holds the folder's file open, so its shred fails and the folder keeps it.
        Using open As New FileStream(inUse, FileMode.Open, FileAccess.Read, FileShare.None)
            shred.btnShred.PerformClick()
        End Using
        ' Only the failed rows remain, the missing file and the locked one. The kept file was
        ' shredded, and the folder's file still holds its text.
        Assert.Equal(New String() {missing, inUse}, RowTexts(shred.livSelFile, 0))
        Assert.Equal(New String() {"Aborted", "Aborted"}, RowTexts(shred.livSelFile, 1))
        Assert.False(File.Exists(kept))
        Assert.Equal("data", File.ReadAllText(inUse))

        ' The Shred button is disabled only while shredding runs.
        shred.btnShred.Enabled = False
        shred.Close()
        Assert.False(shred.IsDisposed)
        Assert.True(shred.Visible)
    End Sub

End Class
