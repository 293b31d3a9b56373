''' <summary>
''' Drives modal windows from a test: a Windows Forms timer on the test's own thread acts once the
''' dialog or message box is up.
''' </summary>
Friend Module FormDriver

    ''' <summary>
    ''' Shows the form as a dialog, runs the action once it is up, and returns the dialog's result.
    ''' A form the action leaves open is closed, so the test fails instead of hanging.
    ''' </summary>
    Function ShowDialogThen(ByVal Dialog As Form, ByVal Action As Action) As DialogResult
        Dim Ticker As New Timer With {.Interval = 50}
        AddHandler Ticker.Tick, Sub()
                                    Ticker.Stop()
                                    Action()
                                    If Dialog.Visible Then Dialog.Close()
                                End Sub
        Ticker.Start()
        Return Dialog.ShowDialog()
    End Function

    ''' <summary>
    ''' Runs the action, answers the first message box it raises with Answer and returns that box's
    ''' title, or Nothing when no message box came up.
    ''' </summary>
    Function MessageTitle(ByVal Action As Action, Optional ByVal Answer As DialogResult = DialogResult.OK) As String
        Dim Title As String = Nothing
        Dim Ticker As New Timer With {.Interval = 50}
        AddHandler Ticker.Tick, Sub()
                                    For Each Shown As Form In Application.OpenForms
                                        If Shown.GetType().Name = "MessageBoxForm" Then
                                            Ticker.Stop()
                                            Title = Shown.Text
                                            Shown.DialogResult = Answer
                                            Exit For
                                        End If
                                    Next
                                End Sub
        Ticker.Start()
        Action()
        Ticker.Stop()
        Return Title
    End Function

End Module
