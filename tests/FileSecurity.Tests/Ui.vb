''' <summary>
''' Drives the program's forms as a user would: answers the modal dialogs that a click opens, from
''' a timer that the dialog's own message loop runs.
''' </summary>
Friend Module Ui

    Private ReadOnly waiting As New List(Of Timer)

    ''' <summary>
    ''' Once a form that match accepts is open, runs answer on it; the timer returned stops then.
    ''' </summary>
    Function WhenOpen(ByVal match As Func(Of Form, Boolean), ByVal answer As Action(Of Form)) As Timer
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If match(open) Then
                        timer.Stop()
                        answer(open)
                        Exit Sub
                    End If
                Next
            End Sub
        waiting.Add(timer)
        timer.Start()
        Return timer
    End Function

    ''' <summary>
    ''' Clicks the button captioned caption on the next message box or dialog that opens.
    ''' </summary>
    Function AnswerDialog(ByVal caption As String) As Timer
        Return WhenOpen(Function(f) f.Modal AndAlso FindButton(f, caption) IsNot Nothing, Sub(f) FindButton(f, caption).PerformClick())
    End Function

    ''' <summary>
    ''' Types password into the next frmPWD and clicks OK.
    ''' </summary>
    Function AnswerPassword(ByVal password As String) As Timer
        Return WhenOpen(Function(f) TypeOf f Is frmPWD,
                        Sub(f)
                            CType(f, frmPWD).txtPWD.Text = password
                            CType(f, frmPWD).btnOK.PerformClick()
                        End Sub)
    End Function

    ''' <summary>
    ''' True once frmEncrypt or frmShred has listed its files: their Load shows the form first.
    ''' </summary>
    Function Listed(ByVal f As Form) As Boolean
        If TypeOf f Is frmEncrypt Then Return CType(f, frmEncrypt).sbpDec.Text.EndsWith("selected.")
        Return TypeOf f Is frmShred AndAlso CType(f, frmShred).sbpDec.Text.StartsWith("Total")
    End Function

    Function FindButton(ByVal parent As Control, ByVal caption As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text.Replace("&", "") = caption Then Return CType(child, Button)
            Dim found As Button = FindButton(child, caption)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Function OpenForm(Of T As Form)() As T
        For Each open As Form In Application.OpenForms
            If TypeOf open Is T AndAlso Not open.IsDisposed Then Return CType(open, T)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Opens form on SelectedFileOrDir = paths, as the program does.
    ''' </summary>
    Function OpenOn(Of T As {Form, New})(ByVal ParamArray paths As String()) As T
        Module2.SelectedFileOrDir = paths
        Dim form As New T
        form.Show()
        Return form
    End Function

    Function RowTexts(ByVal list As ListView, ByVal column As Integer) As String()
        Return list.Items.Cast(Of ListViewItem).Select(Function(row) row.SubItems(column).Text).ToArray()
    End Function

    ''' <summary>
    ''' Stops the timers and disposes every form left open, as the program's own steps do,
    ''' without closing them: closing frmEncrypt ends the process.
    ''' </summary>
    Sub DisposeForms()
        For Each timer As Timer In waiting
            timer.Dispose()
        Next
        waiting.Clear()
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
            open.Dispose()
        Next
        Module2.haveComArg = False
        Module2.SelectedFileOrDir = Nothing
        Module2.PromType = Nothing
    End Sub

    ''' <summary>
    ''' A new empty folder under the temporary folder.
    ''' </summary>
    Function NewFolder() As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "fs-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(path)
        Return path
    End Function

    Function NewFile(ByVal folder As String, ByVal name As String, ByVal text As String) As String
        Dim path As String = IO.Path.Combine(folder, name)
        File.WriteAllText(path, text)
        Return path
    End Function

End Module
