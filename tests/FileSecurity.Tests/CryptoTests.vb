''' <summary>
''' The .lock file format of MyClsEncryptFile, beneath frmEncrypt's buttons.
''' </summary>
Public Class CryptoTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so every test gets its own encrypter
    ''' and a fresh temporary folder.
    ''' </summary>
    Private ReadOnly crypt As New MyClsEncryptFile
    Private ReadOnly folder As String = NewFolder()

    <Fact>
    Public Sub RoundTripKeepsEveryByteOfAFileLargerThanOneBuffer()
        ' VB array bounds are inclusive, so this holds 200001 bytes; seed 1 makes the random
        ' content the same on every run.
        Dim original(200000) As Byte
        Call New Random(1).NextBytes(original)
        Dim path As String = IO.Path.Combine(folder, "data.bin")
        File.WriteAllBytes(path, original)
        Dim progress As New ProgressBar

        Assert.True(crypt.EncryptFiles(path, "pw", progress))
        ' Progress must end at 100, and the plain file must be gone once its .lock file exists.
        Assert.Equal(100, progress.Value)
        Assert.False(File.Exists(path))
        ' A slice of the lock file as long as the input must differ from the input, which shows
        ' the bytes were transformed, not copied.
        Assert.NotEqual(original, File.ReadAllBytes(path & ".lock").Skip(72).Take(original.Length).ToArray())

        Assert.True(crypt.DecryptFiles(path & ".lock", "pw", New ProgressBar))
        Assert.Equal(original, File.ReadAllBytes(path))
        Assert.False(File.Exists(path & ".lock"))
    End Sub

    <Fact>
    Public Sub AWrongPasswordWritesNothingAndKeepsTheLockFile()
        Dim path As String = NewFile(folder, "a.txt", "secret text")
        crypt.EncryptFiles(path, "right", New ProgressBar)
        Dim locked As Byte() = File.ReadAllBytes(path & ".lock")

        ' A wrong password returns False, writes no plain file and leaves the lock file's bytes
        ' unchanged.
        Assert.False(crypt.DecryptFiles(path & ".lock", "wrong", New ProgressBar))

        Assert.False(File.Exists(path))
        Assert.Equal(locked, File.ReadAllBytes(path & ".lock"))
    End Sub

    <Fact>
    Public Sub OnlyAnExistingLockFileWithTheHeaderIsEncrypted()
        Dim plain As String = NewFile(folder, "a.txt", "a")
        Dim fake As String = NewFile(folder, "b.txt.lock", "not encrypted")
        Dim locked As String = NewFile(folder, "c.txt", "c")
        crypt.EncryptFiles(locked, "pw", New ProgressBar)

        ' IsEncrypted looks at content as well as name: a plain file, a .lock file without the
        ' header and a missing path all give False.
        Assert.False(crypt.IsEncrypted(plain))
        Assert.False(crypt.IsEncrypted(fake))
        Assert.False(crypt.IsEncrypted(IO.Path.Combine(folder, "missing.lock")))
        Assert.True(crypt.IsEncrypted(locked & ".lock"))
    End Sub

    <Fact>
    Public Sub AFailedEncryptLeavesNoLockFile()
        ' Encrypting a path that does not exist returns False and must leave no partial .lock file
        ' behind.
        Dim missing As String = IO.Path.Combine(folder, "missing.txt")
        Assert.False(crypt.EncryptFiles(missing, "pw", New ProgressBar))
        Assert.False(File.Exists(missing & ".lock"))
    End Sub

End Class
