' The forms share one display and Application.OpenForms: run the tests one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the program's real forms on a UI thread of their own, and answers its modal dialogs
' (the login, MsgBox) as a user would, from inside the dialog's own message loop.
Module Ui

    ' What went wrong while answering a dialog; Run reports it.
    Private answerFailure As Exception

    ' Runs a test's steps on an STA thread; a dialog that nothing answers fails the test after a minute.
    Sub Run(ByVal steps As Action)
        Dim failure As Exception = Nothing
        answerFailure = Nothing
        Dim thread As New Threading.Thread(Sub()
                                               Try
                                                   steps()
                                               Catch ex As Exception
                                                   failure = ex
                                               Finally
                                                   For Each open In Application.OpenForms.Cast(Of Form)().ToList()
                                                       open.Close()
                                                   Next
                                               End Try
                                           End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        If Not thread.Join(60000) Then Throw New TimeoutException("A dialog was left open")
        If answerFailure IsNot Nothing Then failure = answerFailure
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Hands the next dialog shown over those open now to answer, from inside the dialog's message loop.
    Sub AnswerNext(ByVal answer As Action(Of Form))
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim shown = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not before.Contains(f))
                                   If shown Is Nothing Then Return
                                   timer.Dispose()
                                   Try
                                       answer(shown)
                                   Catch ex As Exception
                                       answerFailure = ex
                                       shown.Close()
                                   End Try
                               End Sub
        timer.Start()
    End Sub

    Sub Press(ByVal dialog As Form, ByVal button As String)
        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
    End Sub

    Sub SubmitLogin(ByVal dialog As Form, ByVal user As String, ByVal password As String)
        Dim login = DirectCast(dialog, LoginForm)
        login.txtUserName.Text = user
        login.txtPassword.Text = password
        Press(login, "OK")
    End Sub

    ' Shows MainForm as the program starts it, and logs in through the dialog its Load opens.
    Function LoggedIn() As MainForm
        Dim main As New MainForm
        AnswerNext(Sub(login) SubmitLogin(login, "alice", "secret"))
        main.Show()
        Return main
    End Function

    ' Does what the step does, answering with OK the message it shows; returns how many messages showed.
    Function MessagesShownBy(ByVal stepTaken As Action) As Integer
        Dim messages = 0
        AnswerNext(Sub(message)
                       messages += 1
                       Press(message, "OK")
                   End Sub)
        stepTaken()
        Return messages
    End Function

    ' Books what the new-trade panel holds and answers "Trade was booked".
    Function Book(ByVal main As MainForm) As Integer
        Return MessagesShownBy(Sub() main.btnBook.PerformClick())
    End Function
End Module
