' Records in the shared PromType whether the user chose encryption or shredding, then opens the
' file-or-folder form, or goes straight to the operation form when haveComArg is True.
Imports DevComponents.DotNetBar
Imports VMPCL
Public Class frmPromType
  Private Sub frmPromType_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    Me.Text = My.Application.Info.ProductName & " " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor
  End Sub

  Private Sub btnEncrypt_Click(sender As System.Object, e As System.EventArgs) Handles btnEncrypt.Click, btnShredder.Click
    ' Both buttons share this handler, and the sender tells them apart.
    If sender Is btnEncrypt Then
      PromType = "Encrypt"
    Else
      PromType = "Shredder"
    End If

    If haveComArg = False Then
      Dim frm As New frmFileOrFolder
      frm.Show()
    Else
      If PromType = "Encrypt" Then
        Dim frm As New frmEncrypt
        frm.Show()
      Else
        Dim frm As New frmShred
        frm.Show()
      End If

    End If
    Me.Dispose()

  End Sub

  ''' <summary>
  ''' Closing the chooser ends the whole application.
  ''' </summary>
  Private Sub frmPromType_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
    System.Windows.Forms.Application.Exit()
  End Sub
End Class
