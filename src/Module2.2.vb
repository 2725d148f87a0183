Imports System.Security.Cryptography
Imports System.IO
Module Module2
    Public PromType As String

    Public SelectedFileOrDir() As String

    Public strPWD As String

    Public haveComArg As Boolean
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
End Module
