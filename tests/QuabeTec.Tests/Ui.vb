Imports System.Threading

' Runs test code on one UI thread with a message loop, as the program does, and answers the
' dialogs it opens: message boxes are recorded in Messages and closed with MsgAnswer; other modal
' forms are handed to Answer (set by the test) once each.
Public Module Ui
    Public Messages As New List(Of String)
    Public MsgAnswer As DialogResult = DialogResult.Yes
    Public Answer As Func(Of Form, Boolean)
    Private host As Form
    Private ReadOnly seen As New HashSet(Of Form)

    Private Sub Start()
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                ' The program's folder and version (templates, DATIM files, updates) are those of QuabeTec.exe, not of
                                ' the runner that is the entry assembly here; My.Application is one per thread, this is the program's.
                                GetType(Microsoft.VisualBasic.ApplicationServices.ApplicationBase).GetField("m_AssemblyInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(
                                    QuabeTec.My.MyProject.Application, New Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(GetType(QuabeTec.ParentForm).Assembly))
                                host = New Form With {.ShowInTaskbar = False, .Opacity = 0}
                                Dim h = host.Handle
                                Dim watcher As New Windows.Forms.Timer With {.Interval = 100}
                                AddHandler watcher.Tick, AddressOf Watch
                                watcher.Start()
                                ' An error the program does not catch is printed (Mono's error dialog would wait for a click).
                                AddHandler Application.ThreadException, Sub(s, e) If TypeOf e.Exception Is ThreadAbortException Then Application.ExitThread() Else Console.WriteLine(e.Exception)
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
    End Sub

    Private Sub Watch(sender As Object, e As EventArgs)
        seen.RemoveWhere(Function(x) x.IsDisposed OrElse Not x.Visible)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If seen.Contains(f) OrElse Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                seen.Add(f)
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.DialogResult = MsgAnswer
                f.Close()
            ElseIf f.Modal AndAlso Answer IsNot Nothing Then
                seen.Add(f)
                AddHandler f.VisibleChanged, AddressOf Forget
                Dim dialog = f
                f.BeginInvoke(Sub() If Not Answer(dialog) Then seen.Remove(dialog))
            End If
        Next
    End Sub

    ' Creates the main form the way My.Application does and shows it.
    Public Function StartProgram() As Form
        Dim app = QuabeTec.My.MyProject.Application
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim base = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main = CType(base.GetProperty("MainForm", flags).GetValue(app), Form)
        main.Show()
        Return main
    End Function

    Private Sub Forget(sender As Object, e As EventArgs)
        Dim f = CType(sender, Form)
        If f.Visible Then Exit Sub
        seen.Remove(f)
        RemoveHandler f.VisibleChanged, AddressOf Forget
    End Sub

    ' Runs the action on the UI thread and rethrows what it threw.
    Public Sub Run(action As Action)
        If host Is Nothing Then Start()
        Dim err As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            action()
                        Catch ex As Exception
                            err = ex
                        End Try
                    End Sub)
        If err IsNot Nothing Then Throw New Exception(err.ToString(), err)
    End Sub
End Module
