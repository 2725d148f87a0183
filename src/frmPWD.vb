''' <summary>
''' Asks for the password. OK stores it in strPWD; Cancel or closing leaves strPWD empty.
''' </summary>
Public Class frmPWD

    Private Sub frmPWD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strPWD = ""
        TextboxXPPWD(txtPWD)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        strPWD = txtPWD.Text
        Me.Close()
    End Sub

End Class
