Public Class LoginForm

    ' Read by MainForm_Load: the application closes unless a login succeeded.
    Public loggedIn As Boolean = False

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        '' Both fields are needed; the dialog stays open for another try
        If txtUserName.Text = "" Or txtPassword.Text = "" Then
            MsgBox("Please enter both a user name and a password")
            Exit Sub
        End If

        loggedIn = True
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
