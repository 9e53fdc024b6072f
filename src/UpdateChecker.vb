Imports System.Net

''' <summary>
''' Auto-update at login. The update location (My.Settings.UpdateUrl) serves version.txt: the newest
''' version on its first line, the files to fetch from the same location, joined by "?", on its second.
''' </summary>
Public Class UpdateChecker

    Public Shared Sub CheckForUpdates_Clean()
        Dim Lines() As String
        Try
            Lines = Split(New WebClient().DownloadString(My.Settings.UpdateUrl & "version.txt").Replace(vbCr, ""), vbLf)
            If Lines.Length < 2 OrElse New Version(Lines(0).Trim) <= My.Application.Info.Version Then Exit Sub
        Catch ex As Exception
            ' No update location reachable: this build carries on.
            Exit Sub
        End Try
        MsgBox("Version " & Lines(0).Trim & " is available and will now be installed", MsgBoxStyle.Information, "Update")
        ' Main1 reads exe|uri|files|args|cmd from the command line of a second copy of the program.
        Process.Start(Application.ExecutablePath, Application.ExecutablePath & "|" & My.Settings.UpdateUrl & "|" & Lines(1).Trim & "||")
        Environment.Exit(0)
    End Sub

End Class

Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' A copy started with the update command line runs the updater Main1 instead of the program.
        ''' </summary>
        Private Sub UpdateStartup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            If InStr(Command(), "|") > 0 Then
                Main1()
                e.Cancel = True
            End If
        End Sub
    End Class
End Namespace
