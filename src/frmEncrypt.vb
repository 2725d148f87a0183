' Shows a file list for bulk encryption or decryption and processes each row with a password. On
' load it registers the "lock" file association and fills the list from SelectedFileOrDir,
' expanding each folder through getFolderFiles. Each button shows frmPWD and then reads the shared
' strPWD; an empty value cancels the run. It then walks every list row, calls objFE and writes the
' result into the status column. StartWork and EndWork bracket each run by locking the buttons and
' showing pbEncrypt, and EndWork may end the process.
Imports System.Runtime.InteropServices.Marshal
Imports VMPCL.MyAPI


Public Class frmEncrypt
    ''' <summary>
    ''' Every run uses this: IsEncrypted picks the branch, and EncryptFiles or DecryptFiles does the
    ''' work and reports progress to pbEncrypt.
    ''' </summary>
    Private objFE As New MyClsEncryptFile
    ''' <summary>
    ''' Two-slot scratch array holding the path and status of the row being built, refilled for
    ''' every file.
    ''' </summary>
    Private arrItem(1) As String
    ''' <summary>
    ''' The current row, used by the load loop and as the loop variable of both button loops.
    ''' </summary>
    Private ObjLVI As ListViewItem

    Private objGetFolderFiles As New getFolderFiles


    Private Sub frmEncrypt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = My.Application.Info.ProductName & " " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor


        ' Every load registers the "lock" extension to open with this executable, using its first
        ' icon.
        Dim objASSO As New FileAssociation
        With objASSO
            .Extension = "lock"
            .ContentType = "application/fileSecurity"
            .FullName = "Vista Manager encrypted files!"
            .ProperName = "LockFile"
            .IconPath = Application.ExecutablePath
            .IconIndex = 0
            .AddCommand("open", Application.ExecutablePath)
            .Create()
        End With


        ' With haveComArg set there is no Back button, so this form cannot return to
        ' frmFileOrFolder.
        If haveComArg Then
            btnBack.Visible = False
        Else
            btnBack.Visible = True
        End If


        ' Showing the form and pumping messages first lets the window paint before a possibly long
        ' listing, which is also why DoEvents follows each added row.
        Me.Show()
        Application.DoEvents()

        Dim index As Integer

        Me.Cursor = Cursors.WaitCursor
        livSelFile.BeginUpdate()

        ' IsFileOrDir treats anything that is not a folder as a file, so a missing path still
        ' becomes a row and fails later when processed.
        For Each filedir As String In SelectedFileOrDir
            If IsFileOrDir(filedir) = "File" Then
                Try
                    arrItem(0) = filedir
                    arrItem(1) = "Pending"
                    ObjLVI = New ListViewItem(arrItem)

                    'add icon
                    Dim ico As Icon = VMPCL.MyClsIcon.GetDefaultIcon(arrItem(0), VMPCL.MyClsIcon.IconSize.Small, "")
                    ' File icons are appended after whatever ILEncrypt already holds; the runs
                    ' reuse indices 0 and 1 of this same list as their success and failure marks.
                    If ico IsNot Nothing Then
                        ILEncrypt.Images.Add(ico)
                        ObjLVI.ImageIndex = ILEncrypt.Images.Count - 1
                    End If


                    livSelFile.Items.Add(ObjLVI)
                    Application.DoEvents()

                    index += 1
                    sbpDec.Text = "Received files " & index
                    Application.DoEvents()
                Catch
                End Try
            Else
                'directory                 

                Try
                    ' A failure anywhere in listing a folder ends that folder's listing, but rows
                    ' already added stay in the list.
                    objGetFolderFiles.getFiles(filedir)

                    'add file to Listview
                    For Each tmpFile As String In objGetFolderFiles.fileName
                        Try
                            arrItem(0) = tmpFile
                            arrItem(1) = "Pending"
                            ObjLVI = New ListViewItem(arrItem)

                            'add icon
                            Dim ico As Icon = VMPCL.MyClsIcon.GetDefaultIcon(arrItem(0), VMPCL.MyClsIcon.IconSize.Small, "")
                            If ico IsNot Nothing Then
                                ILEncrypt.Images.Add(ico)
                                ObjLVI.ImageIndex = ILEncrypt.Images.Count - 1
                            End If


                            livSelFile.Items.Add(ObjLVI)

                            Application.DoEvents()

                            index += 1
                            sbpDec.Text = "Received files " & index
                            Application.DoEvents()
                        Catch
                        End Try
                    Next

                Catch
                End Try
                ' Cleared after every folder, including when getFiles or the loop threw.
                objGetFolderFiles.fileName = Nothing
            End If
        Next
        livSelFile.EndUpdate()
        Me.Cursor = Cursors.Default
        sbpDec.Text = livSelFile.Items.Count & " files selected."

    End Sub

    Private Sub frmEncrypt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing this form ends the whole process, not just this window.
        Application.Exit()
        End
    End Sub

#Region "Encrypt Data"
    Private Sub btnEncryptData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEncryptData.Click
        If Me.livSelFile.Items.Count = 0 Then
            MessageBox.Show("No files to be encrypted!", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim frm As New frmPWD
        frm.ShowDialog()
        ' An empty strPWD after the dialog means no password, so nothing is touched.
        If strPWD <> "" Then
            StartWork()
            Me.Text = "Encrypting..."
            For Each ObjLVI In Me.livSelFile.Items
                Try
                    sbpDec.Text = ObjLVI.Text
                    Application.DoEvents()
                    ' Removes the row's icon while it is processed; the result sets it to 0 (done)
                    ' or 1 (failed).
                    ObjLVI.ImageIndex = -1
                    ObjLVI.SubItems(1).Text = "Encrypting..."
                    Me.livSelFile.Focus()
                    ObjLVI.Selected = True
                    ObjLVI.EnsureVisible()
                    Application.DoEvents()
                    ' Files already encrypted are reported "Once Encrypted" and are not encrypted
                    ' a second time.
                    If objFE.IsEncrypted(ObjLVI.Text) = False Then
                        If objFE.EncryptFiles(ObjLVI.Text, strPWD, pbEncrypt) Then
                            ObjLVI.SubItems(1).Text = "E/ Successfully"
                            ObjLVI.ImageIndex = 0
                        Else
                            ObjLVI.SubItems(1).Text = "Aborted"
                            ObjLVI.ImageIndex = 1
                        End If
                    Else
                        ObjLVI.SubItems(1).Text = "Once Encrypted"
                        ObjLVI.ImageIndex = 0
                    End If

                    ObjLVI.Selected = False
                Catch
                    ' An exception fails only this row; the loop goes on to the next file.
                    ObjLVI.SubItems(1).Text = "Aborted"
                    ObjLVI.ImageIndex = 1
                End Try
            Next
            ' After a full run only Back is re-enabled, so Encrypt and Decrypt stay disabled for
            ' this form instance.
            EndWork("Encrypt files finished!")

        End If

    End Sub
#End Region

#Region "Decrypt Data"
    Private Sub btnDecryptData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecryptData.Click
        If Me.livSelFile.Items.Count = 0 Then
            MessageBox.Show("No files to be decrypted!", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim frm As New frmPWD
        frm.ShowDialog()
        If strPWD <> "" Then
            StartWork()
            Me.Text = "Decrypting..."
            For Each ObjLVI In Me.livSelFile.Items
                Try
                    sbpDec.Text = ObjLVI.Text
                    Application.DoEvents()
                    ObjLVI.ImageIndex = -1
                    ObjLVI.SubItems(1).Text = "Decrypting..."
                    Me.livSelFile.Focus()
                    ObjLVI.Selected = True
                    ObjLVI.EnsureVisible()
                    Application.DoEvents()

                    ' The first wrong password stops the run. Later items stay "Pending", and
                    ' EndWork is skipped, so auto-close does not apply. Any other failure marks
                    ' its row "Aborted" in the Catch.
                    If objFE.IsEncrypted(ObjLVI.Text) Then
                        If objFE.DecryptFiles(ObjLVI.Text, strPWD, pbEncrypt) Then
                            ObjLVI.SubItems(1).Text = "D/ Successfully"
                            ObjLVI.ImageIndex = 0
                        Else
                            ObjLVI.SubItems(1).Text = "Password Error"
                            MessageBox.Show("Password Error!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            Me.btnEncryptData.Enabled = True
                            Me.btnDecryptData.Enabled = True
                            Me.btnBack.Enabled = True
                            pbEncrypt.Visible = False
                            Exit Sub
                        End If
                    Else
                        ' Plain files are skipped and marked with the failure icon, and the run
                        ' continues.
                        ObjLVI.SubItems(1).Text = "UnEncrypted"
                        ObjLVI.ImageIndex = 1
                    End If

                    ObjLVI.Selected = False
                Catch
                    ObjLVI.SubItems(1).Text = "Aborted"
                    ObjLVI.ImageIndex = 1
                End Try

            Next
            ' Reached only when no row hit a password error.
            EndWork("Decrypt files finished!")

        End If
    End Sub

#End Region

#Region "Turn Back"
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Dim frm As New frmFileOrFolder
        frm.Show()
        ' The next screen opens before this form is disposed.
        Me.Dispose()
    End Sub
#End Region

#Region "Working"
    Private Sub StartWork()
        Me.btnEncryptData.Enabled = False
        Me.btnDecryptData.Enabled = False
        Me.btnBack.Enabled = False
        pbEncrypt.Visible = True
    End Sub

    Private Sub EndWork(ByVal strStatus As String)
        ' With auto-close checked the process ends at once, and strPWD is not cleared.
        If chkAutoClose.Checked Then
            End
        Else
            Me.btnBack.Enabled = True
            pbEncrypt.Visible = False
            sbpDec.Text = strStatus
            Me.Text = strStatus
            strPWD = ""
        End If
    End Sub
#End Region

#Region "Is File Or Dir"
    Private Function IsFileOrDir(ByVal strPath As String) As String
        ' A path counts as a folder only if a folder exists and no file has that name. For a path
        ' that exists as neither, both checks are False and it returns "File".
        If IO.Directory.Exists(strPath) And Not IO.File.Exists(strPath) Then
            Return "Directory"
        Else
            Return "File"
        End If
    End Function
#End Region

    Private Sub livSelFile_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles livSelFile.ColumnClick
        ' Sorting is delegated to the shared sorter, which is given the clicked column.
        VMPCL.clsListViewItemSorter.sortListView(Me.livSelFile, e)
    End Sub

End Class
