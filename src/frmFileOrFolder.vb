' Handles the file-or-folder step: Next may flag the shell extension, stores the chosen files or
' folder in the shared SelectedFileOrDir, then opens the encrypt or shred form according to the
' shared PromType. Back returns to the chooser, and closing the window exits the application.
Imports VMPCL
Imports Microsoft.Win32
Imports System.IO
Imports DevComponents.DotNetBar
Public Class frmFileOrFolder
  Private Sub frmFileOrFolder_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    Me.Text = My.Application.Info.ProductName & " " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor
  End Sub

  Private Sub btnNext_Click(sender As System.Object, e As System.EventArgs) Handles btnNext.Click

    ' The notice appears only for an "x86" result, and only while regShellExt reads False, after
    ' which it is set True.
    If (Detect_x86orx64.Detect_x86x64() = "x86") Then
      'Show information label 
      If Not (MyClsRegShellExtension.regShellExt) Then
        'Shell extension registered
        MyClsRegShellExtension.regShellExt = True
        MessageBox.Show("The menu item of <Vista Manager-File Security> has added to shell Context Menu!", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
      End If
    End If
    'File
    If (Me.radFile.Checked) Then
      ' Cancelling keeps the previous selection and leaves this form open.
      If ofdFind.ShowDialog() = Windows.Forms.DialogResult.OK Then
        'Set the seleted file 
        SelectedFileOrDir = ofdFind.FileNames
      Else
        Exit Sub
      End If
      'Folder
    Else
      'Reset the select value
      SelectedFileOrDir = New String(0) {}
      FolderBrowserDialog1.ShowNewFolderButton = True
      FolderBrowserDialog1.Description = "Please choose a folder to encrypt or decrypt"
      If (FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
        ' The array was rebuilt above with a single slot, so index 0 exists; a cancel here has
        ' already discarded the old selection.
        SelectedFileOrDir(0) = FolderBrowserDialog1.SelectedPath
      Else
        Exit Sub
      End If
    End If

    ' Any PromType other than "Encrypt" opens the shredder.
    If PromType = "Encrypt" Then
      Dim frm As New frmEncrypt
      frm.Show()
    Else
      Dim frm As New frmShred
      frm.Show()

    End If
    Me.Dispose()
  End Sub

 
  Private Sub frmFileOrFolder_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
    System.Windows.Forms.Application.Exit()
  End Sub

  Private Sub btnBack_Click(sender As System.Object, e As System.EventArgs) Handles btnBack.Click
    Dim frm As New frmPromType
    frm.Show()
    Me.Dispose()
  End Sub
End Class
