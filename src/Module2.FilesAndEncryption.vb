Imports System.Security.Cryptography
Imports System.IO
Partial Module Module2
    Public strPWD As String

    Public Sub TextboxXPPWD(ByVal textboxName As System.Windows.Forms.TextBox)
        textboxName.Font = New Font("Wingdings", 7.8, FontStyle.Bold, GraphicsUnit.Point)
        textboxName.ForeColor = Color.Green
        textboxName.PasswordChar = "l"
    End Sub
    '====================================================
    '名称:Class getFolderFiles
    '描述:获取文件夹里的文件，不只获取文件夹下的文件，包括文件夹下的文件夹下的文件
    '来源:非原创
    '创建时间:2008年4月5日
    Public Class getFolderFiles
        Public fileName() As String
        Private EachItem As String, EachDir As String, i As Integer
        ''' <summary>
        ''' 获取文件，包括strDirName下子文件夹里面的文件
        ''' </summary>
        ''' <param name="strDirName">文件夹名(不一定是全路径)</param>
        Public Sub getFiles(ByVal strDirName As String)
            ' Lists the files of the folder itself first, then goes into its subfolders depth
            ' first.
            i = If(fileName Is Nothing, 0, fileName.Length)
            getCurrentDirFile(strDirName)
            getChildDir(strDirName)
        End Sub
        ''' <summary>
        ''' 私有-获取当前文件夹的文件
        ''' </summary>
        ''' <param name="strCurrentDirName">文件夹名(不一定是全路径)</param>
        Private Sub getCurrentDirFile(ByVal strCurrentDirName As String)
            For Each EachItem In Directory.GetFiles(strCurrentDirName)
                ' The array grows by one slot for each file and stays Nothing if no file is found.
                ReDim Preserve fileName(i)
                fileName(i) = EachItem
                i = i + 1
            Next
        End Sub
        ''' <summary>
        ''' 私有-遍历当前文件夹的所有子文件夹里面的文件
        ''' </summary>
        ''' <param name="strCurrentDir">文件夹名(不一定是全路径)</param>
        Private Sub getChildDir(ByVal strCurrentDir As String)
            For Each EachDir In Directory.GetDirectories(strCurrentDir)
                ' A subfolder that cannot be read is skipped with everything below it, and its
                ' sibling folders are still listed.
                Try
                    getCurrentDirFile(EachDir)
                    getChildDir(EachDir)
                Catch
                End Try
            Next
        End Sub
    End Class
    '====================================================
    ''' <summary>
    ''' Encrypts a file into a .lock file beside it and back, with AES and a key made from the
    ''' password. A .lock file starts with a header: Magic, the salt, the IV, and a check value
    ''' made from the password with the key, which tells a wrong password before anything is
    ''' written.
    ''' </summary>
    Public Class MyClsEncryptFile
        Private Shared ReadOnly Magic As Byte() = System.Text.Encoding.ASCII.GetBytes("FSLOCK01")
        Private Const SaltLength As Integer = 16, IVLength As Integer = 16, CheckLength As Integer = 32
        Private Const Iterations As Integer = 10000

        ''' <summary>
        ''' True for an existing file whose name ends in .lock and that begins with Magic.
        ''' </summary>
        Public Function IsEncrypted(ByVal FileName As String) As Boolean
            If Not FileName.EndsWith(".lock", StringComparison.OrdinalIgnoreCase) OrElse Not File.Exists(FileName) Then Return False
            Try
                Using fs As New FileStream(FileName, FileMode.Open, FileAccess.Read)
                    Return SameBytes(New BinaryReader(fs).ReadBytes(Magic.Length), Magic)
                End Using
            Catch
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Writes FileName &amp; ".lock" and removes FileName. On a failure the .lock file is
        ''' removed again, the original stays, and the result is False.
        ''' </summary>
        Public Function EncryptFiles(ByVal FileName As String, ByVal Password As String, ByVal ProgressBarName As ProgressBar) As Boolean
            Dim lockName As String = FileName & ".lock"
            Dim target As FileStream = Nothing
            Try
                Using source As New FileStream(FileName, FileMode.Open, FileAccess.Read)
                    Dim salt(SaltLength - 1) As Byte
                    Using rng As New RNGCryptoServiceProvider
                        rng.GetBytes(salt)
                    End Using
                    Dim check As Byte() = Nothing
                    Using cipher As Aes = CreateAes(Password, salt, check)
                        target = New FileStream(lockName, FileMode.Create, FileAccess.Write)
                        For Each part As Byte() In New Byte()() {Magic, salt, cipher.IV, check}
                            target.Write(part, 0, part.Length)
                        Next
                        Using crypto As New CryptoStream(target, cipher.CreateEncryptor(), CryptoStreamMode.Write)
                            CopyWithProgress(source, crypto, ProgressBarName)
                        End Using
                    End Using
                End Using
                File.Delete(FileName)
                Return True
            Catch
                RemovePartial(target, lockName)
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Writes the .lock file FileName back without ".lock" and removes it. A wrong password
        ''' returns False before anything is written; any other failure removes what was written
        ''' and is thrown on.
        ''' </summary>
        Public Function DecryptFiles(ByVal FileName As String, ByVal Password As String, ByVal ProgressBarName As ProgressBar) As Boolean
            Dim plainName As String = FileName.Substring(0, FileName.Length - ".lock".Length)
            Dim target As FileStream = Nothing
            Try
                Using source As New FileStream(FileName, FileMode.Open, FileAccess.Read)
                    Dim reader As New BinaryReader(source)
                    If Not SameBytes(reader.ReadBytes(Magic.Length), Magic) Then Return False
                    Dim salt As Byte() = reader.ReadBytes(SaltLength)
                    Dim iv As Byte() = reader.ReadBytes(IVLength)
                    Dim check As Byte() = Nothing
                    Using cipher As Aes = CreateAes(Password, salt, check)
                        If Not SameBytes(reader.ReadBytes(CheckLength), check) Then Return False
                        cipher.IV = iv
                        target = New FileStream(plainName, FileMode.Create, FileAccess.Write)
                        Using crypto As New CryptoStream(target, cipher.CreateDecryptor(), CryptoStreamMode.Write)
                            CopyWithProgress(source, crypto, ProgressBarName)
                        End Using
                    End Using
                End Using
                File.Delete(FileName)
                Return True
            Catch
                RemovePartial(target, plainName)
                Throw
            End Try
        End Function

        ''' <summary>
        ''' An AES cipher whose key is made from the password and the salt; check is the password
        ''' check value made with it.
        ''' </summary>
        Private Shared Function CreateAes(ByVal Password As String, ByVal salt As Byte(), ByRef check As Byte()) As Aes
            Using derive As New Rfc2898DeriveBytes(Password, salt, Iterations)
                Dim cipher As Aes = Aes.Create()
                cipher.Key = derive.GetBytes(32)
                check = derive.GetBytes(CheckLength)
                Return cipher
            End Using
        End Function

        Private Shared Sub CopyWithProgress(ByVal source As Stream, ByVal target As Stream, ByVal ProgressBarName As ProgressBar)
            Dim buffer(65535) As Byte
            Dim count As Integer = source.Read(buffer, 0, buffer.Length)
            Do While count > 0
                target.Write(buffer, 0, count)
                ProgressBarName.Value = CInt(source.Position * 100 \ source.Length)
                System.Windows.Forms.Application.DoEvents()
                count = source.Read(buffer, 0, buffer.Length)
            Loop
            ProgressBarName.Value = 100
        End Sub

        ''' <summary>
        ''' Closes and removes a file that a failed run had begun to write.
        ''' </summary>
        Private Shared Sub RemovePartial(ByVal target As FileStream, ByVal path As String)
            If target Is Nothing Then Exit Sub
            Try
                target.Close()
                File.Delete(path)
            Catch
            End Try
        End Sub

        Private Shared Function SameBytes(ByVal a As Byte(), ByVal b As Byte()) As Boolean
            Return Convert.ToBase64String(a) = Convert.ToBase64String(b)
        End Function
    End Class
    '====================================================
End Module
