' Lists the selected files, including every file found under selected folders, then shreds them
' one at a time and removes folders left empty. Load fills livSelFile with a path column and a
' status column per file, and records each chosen folder in SelFolders. The shred button walks a
' copy of the items, removes each item that shreds and marks failures Aborted, then calls
' delFolderes. StartWork and EndWork toggle the controls, and the disabled shred button also acts
' as the busy flag that blocks closing.
Imports System.IO
Imports VMPCL

Public Class frmShred
    Dim objMyClsShredFiles As New MyClsShredFiles()
    ''' <summary>
    ''' Reused for every item: index 0 holds the path and index 1 the status text.
    ''' </summary>
    Dim arrItem(1) As String
    Dim ObjLVI As ListViewItem
    Dim objGetFolderFiles As New getFolderFiles()
    ''' <summary>
    ''' Folders chosen by the user, kept so delFolderes can remove them after shredding; it stays
    ''' Nothing when only files were chosen.
    ''' </summary>
    Dim SelFolders() As String

    Private Sub frmShred_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = My.Application.Info.ProductName & " " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor
        If HaveComArg = True Then
            Me.btnBack.Visible = False
        Else
            Me.btnBack.Visible = True
        End If
        ' Shows the form and pumps messages before the possibly long scan, so the window paints
        ' while files load.
        Me.Show()
        Application.DoEvents()
        Me.Cursor = Cursors.WaitCursor
        Dim strFile As String
        Dim intCount As Integer = 0
        Dim intLoadFiles As Integer
        Me.livSelFile.BeginUpdate()
        For Each strFile In SelectedFileOrDir
            If IsFileOrDir(strFile) = "File" Then
                Try
                    arrItem(0) = strFile
                    arrItem(1) = "Pending"
                    ObjLVI = New ListViewItem(arrItem)
                    Dim ObjIcon As Icon = MyClsIcon.GetDefaultIcon(arrItem(0), MyClsIcon.IconSize.SMALL, "")
                    If Not ObjIcon Is Nothing Then
                        Me.ILShred.Images.Add(ObjIcon)
                        ' Each icon is appended to ILShred, so the new item's index is the last
                        ' one in the image list.
                        ObjLVI.ImageIndex = Me.ILShred.Images.Count - 1
                    End If
                    Me.livSelFile.Items.Add(ObjLVI)
                    Application.DoEvents()
                    intLoadFiles += 1
                    Me.sbpDec.Text = "Received files " & intLoadFiles
                    Application.DoEvents()
                Catch
                End Try
            Else
                Try
                    ' The folder is recorded before scanning, so it is still considered for
                    ' deletion if the scan below throws.
                    ReDim Preserve SelFolders(intCount)
                    SelFolders.SetValue(strFile, intCount)
                    intCount = intCount + 1
                    Dim file As String
                    Me.objGetFolderFiles.getFiles(strFile)
                    For Each file In objGetFolderFiles.fileName
                        Try
                            arrItem(0) = file
                            arrItem(1) = "Pending"
                            ObjLVI = New ListViewItem(arrItem)
                            Dim ObjIcon As Icon = MyClsIcon.GetDefaultIcon(arrItem(0), MyClsIcon.IconSize.SMALL, "")
                            If Not ObjIcon Is Nothing Then
                                Me.ILShred.Images.Add(ObjIcon)
                                ObjLVI.ImageIndex = Me.ILShred.Images.Count - 1
                            End If
                            Me.livSelFile.Items.Add(ObjLVI)
                            Application.DoEvents()

                            intLoadFiles += 1
                            Me.sbpDec.Text = "Received files " & intLoadFiles
                            Application.DoEvents()
                        Catch
                        End Try
                    Next
                Catch
                End Try
                ' getFiles continues from the current array length, so clearing the array keeps
                ' the next folder from listing this folder's files again.
                objGetFolderFiles.fileName = Nothing
            End If
        Next
        Me.livSelFile.EndUpdate()
        Me.Cursor = Cursors.Default
        Me.sbpDec.Text = "Total " & Me.livSelFile.Items.Count & " files selected."
    End Sub

    Private Sub frmShred_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' StartWork disables the shred button, so closing is refused while shredding runs.
        If Me.btnShred.Enabled = False Then e.Cancel = True
    End Sub

    Private Sub frmShred_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub

    Private Sub btnShred_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShred.Click
        If MessageBox.Show("Shredded files will impossibly be recovered, do you want really to delete the files?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then Exit Sub
        StartWork()
        ' Loops over a copy because each item that shreds is removed from livSelFile.Items inside
        ' the loop.
        For Each ObjLVI In New ArrayList(livSelFile.Items)
            Try
                Me.sbpDec.Text = ObjLVI.Text
                Application.DoEvents()

                ObjLVI.ImageIndex = -1

                ObjLVI.SubItems(1).Text = "Shredding..."

                livSelFile.Focus()
                ObjLVI.Selected = True

                ObjLVI.EnsureVisible()

                Application.DoEvents()

                If objMyClsShredFiles.shredFiles(ObjLVI.Text, pbEncrypt) Then
                    ObjLVI.Remove()
                Else
                    ObjLVI.SubItems(1).Text = "Aborted"
                    ' Image 0 of ILShred marks a failed item; the icon was cleared to -1 while the
                    ' item was processed.
                    ObjLVI.ImageIndex = 0
                End If

            Catch
                ObjLVI.SubItems(1).Text = "Aborted"
                ObjLVI.ImageIndex = 0
            End Try
        Next
        Try
            ' SelFolders is Nothing when no folder was selected, and the loop in delFolderes then
            ' throws; this Try keeps that from skipping EndWork.
            delFolderes()
        Catch
        End Try
        EndWork("Done!")
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Dim objfrmFileOrFolder As New frmFileOrFolder
        objfrmFileOrFolder.Show()
        Me.Dispose()
    End Sub

    Private Sub delFolderes()
        Dim strFolder As String
        For Each strFolder In SelFolders
            ' A folder that still holds a file, such as one whose shred failed, is kept; an
            ' emptied folder is deleted with its empty subfolders. A failed delete skips only
            ' that folder.
            Try
                If Directory.GetFiles(strFolder, "*", SearchOption.AllDirectories).Length = 0 Then Directory.Delete(strFolder, True)
            Catch
            End Try
            Application.DoEvents()
        Next
    End Sub

    Private Sub StartWork()
        Me.btnShred.Enabled = False
        Me.btnBack.Enabled = False
        Me.pbEncrypt.Visible = True
        Me.Text = "Shredding..."
    End Sub

    Private Sub EndWork(ByVal strStatus As String)
        ' End stops the process at once, so the controls are not restored.
        If Me.chkDoneClose.Checked Then
            End
        Else
            Me.btnShred.Enabled = True
            Me.btnBack.Enabled = True
            Me.pbEncrypt.Visible = False
            Me.sbpDec.Text = strStatus
            Me.Text = "File Shredder"
        End If
    End Sub

    Private Function IsFileOrDir(ByVal strPath As String) As String
        ' Only an existing directory that is not also a file counts as Directory; a missing path
        ' falls through to File, and its listing is then guarded by that branch's Try.
        If System.IO.Directory.Exists(strPath) And Not (System.IO.File.Exists(strPath)) Then
            Return "Directory"
        Else
            Return "File"
        End If
    End Function

    ''' <summary>
    ''' Sort CloumnClick
    ''' </summary>
    Private Sub livSelFile_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles livSelFile.ColumnClick
        clsListViewItemSorter.sortListView(livSelFile, e)
    End Sub
End Class
