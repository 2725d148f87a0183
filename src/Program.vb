''' <summary>
''' The start. Paths on the command line, as the shell context menu and the .lock file
''' association pass them, make the chosen task's form open on them directly.
''' </summary>
Module Program

    Public Sub Main(ByVal args As String())
        If args.Length > 0 Then
            SelectedFileOrDir = args
            haveComArg = True
        End If
        Dim frm As New frmPromType
        frm.Show()
        ' No main form: each step shows the next one and disposes itself, and closing a step ends
        ' the loop.
        Application.Run()
    End Sub

End Module
