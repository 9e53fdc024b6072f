' Starts the program and logs in through its own login form, once for the tests that need a session.
Public Module Session
    Public Main As Form
    Public Server As String = "127.0.0.1,51922"

    Public Sub LogIn()
        If Main IsNot Nothing AndAlso Not Main.IsDisposed AndAlso Main.Visible Then Exit Sub
        Ui.Answer = Function(f) Login(f, "admin", "admin123")
        Ui.Run(Sub() Main = Ui.StartProgram())
        Ui.Answer = Nothing
    End Sub

    ' Fills the login form and presses Connect.
    Public Function Login(f As Form, user As String, password As String) As Boolean
        Dim dialog = TryCast(f, QuabeTec.frmSQLSever)
        If dialog Is Nothing Then Return False
        dialog.txtServer.Text = Server
        dialog.txtUserName.Text = user
        dialog.txtPassword.Text = password
        dialog.cmdConnect.PerformClick()
        If dialog.Visible Then dialog.Close()
        Return True
    End Function
End Module
