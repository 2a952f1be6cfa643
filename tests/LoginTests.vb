''' <summary>
''' Checks the login dialog that MainForm's Show opens, answering it from inside its own modal loop
''' through AnswerNext.
''' </summary>
Public Class LoginTests

    <Fact>
    Sub BlankFieldsAreRefusedUntilBothAreFilled()
        Run(Sub()
                Dim main As New MainForm
                Dim login As LoginForm = Nothing
                Dim refusals = 0
                Dim stayedOpen = True
                AnswerNext(Sub(dialog)
                               login = DirectCast(dialog, LoginForm)
                               For Each blank In {({"", "secret"}), ({"alice", ""})}
                                   ' Each try leaves one field blank, and MessagesShownBy answers
                                   ' and counts the message the refusal shows.
                                   refusals += MessagesShownBy(Sub() SubmitLogin(login, blank(0), blank(1)))
                                   ' The check accumulates across both tries, so one try that
                                   ' closes the dialog or sets loggedIn fails it.
                                   stayedOpen = stayedOpen AndAlso login.Visible AndAlso Not login.loggedIn
                               Next
                               SubmitLogin(login, "alice", "secret")
                           End Sub)
                main.Show()

                ' Two blank tries with one message each give 2.
                Assert.Equal(2, refusals)
                Assert.True(stayedOpen)
                Assert.True(login.loggedIn)
                Assert.True(main.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub CancelClosesTheMainForm()
        Run(Sub()
                Dim main As New MainForm
                AnswerNext(Sub(login) Press(login, "Cancel"))
                main.Show()

                ' Cancel leaves loggedIn False, and MainForm is expected to be disposed by the
                ' time Show returns.
                Assert.True(main.IsDisposed)
            End Sub)
    End Sub
End Class
