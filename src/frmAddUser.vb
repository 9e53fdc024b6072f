Imports System.Data.SqlClient
Public Class frmAddUser

    ''' <summary>
    ''' This reuses the wizard dialog with ClickOption "User", closing it first because ShowDialog
    ''' cannot open a form that is already visible.
    ''' </summary>
    Private Sub cmdRegion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRegion.Click
        If frmImportExport.Visible Then frmImportExport.Close()
        ClickOption = "User"
        frmImportExport.cmdOk.Text = "OK"
        frmImportExport.ShowDialog()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim UserName As String = txtUserName.Text
        ' In Edit mode the name is the key chosen in the user list, so the text box cannot rename
        ' an existing user.
        If ModUser.SaveEditUser = "Edit" Then UserName = ModUser.lvKey

        If UserName = "" Or txtFullName.Text = "" Or cmbType.Text = "" Then
            MsgBox("Enter the user name, full name and user type", MsgBoxStyle.Critical, "User")
            Exit Sub
        ElseIf (ModUser.SaveEditUser = "Save" Or txtPassword.Text <> "") And Len(txtPassword.Text) < 6 Then
            MsgBox("The password must have at least 6 characters", MsgBoxStyle.Critical, "User")
            Exit Sub
        End If

        Dim cmd As New SqlCommand("", HSESDB)
        If ModUser.SaveEditUser = "Save" Then
            ' The duplicate check uses the in-memory tblUser, so it needs UserName as that table's
            ' key and runs before anything is written.
            If Dataset_Facilities.Tables("tblUser").Rows.Find(New Object() {UserName}) IsNot Nothing Then
                MsgBox("This user name already exists", MsgBoxStyle.Critical, "User")
                Exit Sub
            End If
            ' The new StaffID is the highest one plus 1, worked out in the same statement;
            ' COALESCE makes it 1 when the table is empty.
            cmd.CommandText = "INSERT INTO tblUser (UserName, [Password], FullName, UserType, RegName, Status, StaffID) SELECT @UserName, @Password, @FullName, @UserType, @RegName, 'Enabled', COALESCE(MAX(StaffID), 0) + 1 FROM tblUser"
        ElseIf txtPassword.Text <> "" Then
            cmd.CommandText = "UPDATE tblUser SET [Password] = @Password, FullName = @FullName, UserType = @UserType, RegName = @RegName WHERE UserName = @UserName"
        Else
            cmd.CommandText = "UPDATE tblUser SET FullName = @FullName, UserType = @UserType, RegName = @RegName WHERE UserName = @UserName"
        End If
        cmd.Parameters.AddWithValue("@UserName", UserName)
        ' The password is encoded together with the user name. It is bound in every case, even for
        ' the update that does not use it.
        cmd.Parameters.AddWithValue("@Password", frmChangePassword.EncodePassword(UserName, txtPassword.Text))
        cmd.Parameters.AddWithValue("@FullName", txtFullName.Text)
        cmd.Parameters.AddWithValue("@UserType", cmbType.Text)
        cmd.Parameters.AddWithValue("@RegName", txtRegion.Text)

        ' The connection is opened and closed only if it was closed before, so a connection that
        ' was already open is left as found.
        Dim wasOpen As Boolean = (HSESDB.State = ConnectionState.Open)
        Try
            If Not wasOpen Then HSESDB.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(Err.Description)
            Exit Sub
        Finally
            If Not wasOpen Then HSESDB.Close()
        End Try
        ' Refilling lets the next duplicate check see the saved user; on a failed write the code
        ' exits earlier and the list is left as it was.
        DataAdapter_tblUser.Fill(Dataset_Facilities, "tblUser")
        MsgBox("User " & UserName & " saved", MsgBoxStyle.Information, "User")
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
