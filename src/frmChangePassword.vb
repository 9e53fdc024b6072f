Imports System.Data.SqlClient
''' <summary>
''' Keeps the change-password dialog's stored credential and the logged-in user's in-memory copy in
''' step: the old password is checked, the new one is stored encoded, and then the in-memory user is
''' updated.
''' </summary>
Public Class frmChangePassword

    ' Same encoding as the login check in frmSQLSever.cmdConnect_Click
    Public Shared Function EncodePassword(ByVal UserName As String, ByVal Password As String) As String
        ' The result starts with "01". Each character of the user name followed by the password
        ' adds its character code in binary, then the first two characters of the result, which
        ' never change from "01". For user "A" and password "B": "01" & "1000001" & "01" &
        ' "1000010" & "01" = "01100000101100001001".
        Dim encrypted As String = "01"
        For Each c In UserName & Password
            encrypted &= Convert.ToString(Asc(c), 2) & Mid(encrypted, 1, 2)
        Next
        Return encrypted
    End Function

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' The old password is checked against CurrentUser.Password in memory, not the table, so
        ' that field must already hold the encoded form.
        If EncodePassword(CurrentUser.UserName, txtOldPassword.Text) <> CurrentUser.Password Then
            MsgBox("The old password is not correct", MsgBoxStyle.Critical, "Change password")
            Exit Sub
        ElseIf Len(txtNewPassword.Text) < 6 Then
            MsgBox("The new password must have at least 6 characters", MsgBoxStyle.Critical, "Change password")
            Exit Sub
        ElseIf txtNewPassword.Text <> txtConfirmPassword.Text Then
            MsgBox("The new password and its confirmation do not match", MsgBoxStyle.Critical, "Change password")
            Exit Sub
        End If

        NewPWD = EncodePassword(CurrentUser.UserName, txtNewPassword.Text)
        Dim cmd As New SqlCommand("UPDATE tblUser SET [Password] = @Password WHERE UserName = @UserName", HSESDB)
        cmd.Parameters.AddWithValue("@Password", NewPWD)
        cmd.Parameters.AddWithValue("@UserName", CurrentUser.UserName)
        ' HSESDB is shared. It is opened and closed here only when it was closed on entry, so a
        ' connection opened elsewhere stays open.
        Dim wasOpen As Boolean = (HSESDB.State = ConnectionState.Open)
        Try
            If Not wasOpen Then HSESDB.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' On any error the Finally still runs before Exit Sub, and the in-memory user is left
            ' unchanged.
            MsgBox(Err.Description)
            Exit Sub
        Finally
            If Not wasOpen Then HSESDB.Close()
        End Try

        ' Reached only after the update ran without error. The in-memory copy then matches the
        ' stored one for the next change.
        CurrentUser.Password = NewPWD
        UserPaswordEntry = txtNewPassword.Text
        MsgBox("Your password has been changed", MsgBoxStyle.Information, "Change password")
        ' Reuses the cancel handler to clear the three boxes and close the form.
        cmdCancel_Click(sender, e)
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        txtOldPassword.Text = ""
        txtNewPassword.Text = ""
        txtConfirmPassword.Text = ""
        Me.Close()
    End Sub
End Class
