<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub StartShowsLoginOverParentForm()
        Dim login As Form = Nothing
        ' Records the login form when it appears and closes it without connecting.
        Ui.Answer = Function(f)
                        If TypeOf f Is QuabeTec.frmSQLSever Then login = f : f.Close()
                        Return True
                    End Function
        Dim main As Form = Nothing
        Ui.Run(Sub()
                   ' Disposes the shared session's main form. This is only possible because the
                   ' assembly attribute above turns off parallel test runs.
                   If Session.Main IsNot Nothing Then Session.Main.Dispose()
                   ' A fresh start has fresh forms: the old ones still hold the disposed main form's image list.
                   Dim forms = QuabeTec.My.MyProject.Forms
                   ' Each public instance field of My.Forms that holds a form is disposed and then
                   ' set to Nothing.
                   For Each f In forms.GetType().GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
                       If TypeOf f.GetValue(forms) Is Form Then CType(f.GetValue(forms), Form).Dispose() : f.SetValue(forms, Nothing)
                   Next
                   QuabeTec.ModUser.AllowUserAccess = False ' as at a fresh start
                   main = Ui.StartProgram()
               End Sub)
        Assert.IsType(Of QuabeTec.ParentForm)(main)
        Assert.NotNull(login)
        Ui.Run(Sub() Application.DoEvents())
        ' Closing the login form without connecting leaves the main form disposed once pending
        ' messages are handled.
        Assert.True(main.IsDisposed)
    End Sub
End Class
