Imports Microsoft.Win32

Public Class EncryptTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeForms()
    End Sub

    <Fact>
    Public Sub ListsChosenFilesAndEveryFileBelowAFolderAndRegistersLockFiles()
        Dim chosen As String = NewFile(NewFolder(), "chosen.txt", "s")
        Dim folder As String = NewFolder()
        Dim inFolder As String = NewFile(folder, "a.txt", "a")
        Directory.CreateDirectory(Path.Combine(folder, "sub"))
        Dim below As String = NewFile(Path.Combine(folder, "sub"), "b.txt", "b")
        Dim second As String = NewFolder()
        Dim inSecond As String = NewFile(second, "c.txt", "c")

        Dim encrypt As frmEncrypt = OpenOn(Of frmEncrypt)(chosen, folder, second)

        ' Rows come in the order the paths were given: the chosen file first, then every file
        ' below the first folder including its subfolder, then the second folder's file.
        Assert.Equal(New String() {chosen, inFolder, below, inSecond}, RowTexts(encrypt.livSelFile, 0))
        ' Indices 0 and 1 are the status images; each file's own icon follows them.
        Assert.Equal(New Integer() {2, 3, 4, 5}, encrypt.livSelFile.Items.Cast(Of ListViewItem).Select(Function(row) row.ImageIndex).ToArray())
        Assert.Equal("4 files selected.", encrypt.sbpDec.Text)
        ' Opening the form registers .lock for the current user, so that opening a lock file
        ' starts this executable with the file as its argument.
        Assert.Equal("LockFile", Registry.CurrentUser.OpenSubKey("Software\Classes\.lock").GetValue(""))
        Assert.Equal(Application.ExecutablePath & " ""%1""", Registry.CurrentUser.OpenSubKey("Software\Classes\LockFile\shell\open\command").GetValue(""))
    End Sub

    <Fact>
    Public Sub EncryptTurnsFilesIntoLockFilesOnceOnly()
        Dim folder As String = NewFolder()
        Dim a As String = NewFile(folder, "a.txt", "first"), b As String = NewFile(folder, "b.txt", "second")
        Dim encrypt As frmEncrypt = OpenOn(Of frmEncrypt)(a, b)
        ' Auto close is turned off so the form stays open for the row checks. The password dialog
        ' is modal, so its answer timer is armed before the click.
        encrypt.chkAutoClose.Checked = False
        AnswerPassword("secret")

        encrypt.btnEncryptData.PerformClick()

        ' The second column holds each row's result, and image index 0 marks success; afterwards
        ' the folder holds only the two lock files.
        Assert.Equal(New String() {"E/ Successfully", "E/ Successfully"}, RowTexts(encrypt.livSelFile, 1))
        Assert.Equal(0, encrypt.livSelFile.Items(1).ImageIndex)
        Assert.Equal(New String() {a & ".lock", b & ".lock"}, Directory.GetFiles(folder).OrderBy(Function(p) p).ToArray())
        encrypt.Dispose()

        ' A file that is already a lock file is not encrypted again; its row reads Once Encrypted.
        encrypt = OpenOn(Of frmEncrypt)(a & ".lock")
        encrypt.chkAutoClose.Checked = False
        AnswerPassword("secret")
        encrypt.btnEncryptData.PerformClick()
        Assert.Equal("Once Encrypted", encrypt.livSelFile.Items(0).SubItems(1).Text)
    End Sub

    <Fact>
    Public Sub DecryptStopsAtAWrongPasswordAndRestoresWithTheRightOne()
        Dim folder As String = NewFolder()
        Dim a As String = NewFile(folder, "a.txt", "first"), b As String = NewFile(folder, "b.txt", "second")
        Dim plain As String = NewFile(folder, "plain.txt", "plain")
        Dim crypt As New MyClsEncryptFile
        Assert.True(crypt.EncryptFiles(a, "secret", New ProgressBar))
        Assert.True(crypt.EncryptFiles(b, "secret", New ProgressBar))
        ' The plain file is listed too, to check that decrypt marks it UnEncrypted rather than
        ' failing on it.
        Dim encrypt As frmEncrypt = OpenOn(Of frmEncrypt)(a & ".lock", b & ".lock", plain)
        encrypt.chkAutoClose.Checked = False

        AnswerPassword("wrong")
        ' The wrong password should raise a message box. WhenOpen stops the timer once it clicks
        ' OK, so a disabled timer afterwards proves the box appeared.
        Dim warned As Timer = AnswerDialog("OK")
        encrypt.btnDecryptData.PerformClick()

        Assert.False(warned.Enabled)
        ' Decrypting stops at the first wrong password: that row reads Password Error, the rest
        ' stay Pending, and the lock file remains.
        Assert.Equal(New String() {"Password Error", "Pending", "Pending"}, RowTexts(encrypt.livSelFile, 1))
        Assert.True(File.Exists(a & ".lock"))
        Assert.False(File.Exists(a))

        AnswerPassword("secret")
        ' The second click runs the whole list again, so rows left Pending are processed as well.
        encrypt.btnDecryptData.PerformClick()

        Assert.Equal(New String() {"D/ Successfully", "D/ Successfully", "UnEncrypted"}, RowTexts(encrypt.livSelFile, 1))
        Assert.Equal("first", File.ReadAllText(a))
        Assert.Equal("second", File.ReadAllText(b))
        Assert.False(File.Exists(a & ".lock"))
    End Sub

    <Fact>
    Public Sub ADecryptThatFailsForAnotherReasonMarksItsRowAbortedAndGoesOn()
        Dim folder As String = NewFolder()
        Dim a As String = NewFile(folder, "a.txt", "first"), b As String = NewFile(folder, "b.txt", "second")
        Dim crypt As New MyClsEncryptFile
        Assert.True(crypt.EncryptFiles(a, "secret", New ProgressBar))
        Assert.True(crypt.EncryptFiles(b, "secret", New ProgressBar))
        Dim encrypt As frmEncrypt = OpenOn(Of frmEncrypt)(a & ".lock", b & ".lock")
        encrypt.chkAutoClose.Checked = False
        AnswerPassword("secret")
        Dim warned As Timer = AnswerDialog("OK")

        ' Another program holds a file of a's name open, so a cannot be written back.
        Using open As New FileStream(a, FileMode.Create, FileAccess.Write, FileShare.None)
            encrypt.btnDecryptData.PerformClick()
        End Using

        ' A failure other than a wrong password shows no message box, so the OK timer is still
        ' running. The row is marked Aborted with image 1, and the next file still decrypts.
        Assert.True(warned.Enabled)
        Assert.Equal(New String() {"Aborted", "D/ Successfully"}, RowTexts(encrypt.livSelFile, 1))
        Assert.Equal(1, encrypt.livSelFile.Items(0).ImageIndex)
        Assert.True(File.Exists(a & ".lock"))
        Assert.Equal("second", File.ReadAllText(b))
    End Sub

    <Fact>
    Public Sub AnEmptyListOrNoPasswordRunsNothing()
        Dim encrypt As frmEncrypt = OpenOn(Of frmEncrypt)()
        Dim told As Timer = AnswerDialog("OK")
        encrypt.btnEncryptData.PerformClick()
        ' With nothing listed, Encrypt shows a message box instead of asking for a password.
        Assert.False(told.Enabled)
        encrypt.Dispose()

        Dim file As String = NewFile(NewFolder(), "a.txt", "a")
        encrypt = OpenOn(Of frmEncrypt)(file)
        ' Cancelling the password dialog and confirming an empty password both leave the row
        ' Pending, the button enabled and the file untouched.
        For Each answer As Func(Of Timer) In {Function() AnswerDialog("Cancel"), Function() AnswerPassword("")}
            Dim answered As Timer = answer()
            encrypt.btnEncryptData.PerformClick()
            Assert.False(answered.Enabled)
            Assert.Equal("Pending", encrypt.livSelFile.Items(0).SubItems(1).Text)
            Assert.True(encrypt.btnEncryptData.Enabled)
        Next
        Assert.True(IO.File.Exists(file))
    End Sub

End Class
