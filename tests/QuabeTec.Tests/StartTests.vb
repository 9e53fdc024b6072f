<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub StartShowsLoginOverParentForm()
        Dim login As Form = Nothing
        Ui.Answer = Function(f)
                        If TypeOf f Is QuabeTec.frmSQLSever Then login = f : f.Close()
                        Return True
                    End Function
        Dim main As Form = Nothing
        Ui.Run(Sub() main = Ui.StartProgram())
        Assert.IsType(Of QuabeTec.ParentForm)(main)
        Assert.NotNull(login)
        Ui.Run(Sub() Application.DoEvents())
        Assert.True(main.IsDisposed)
    End Sub
End Class
