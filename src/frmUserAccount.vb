''' <summary>
''' Lists user accounts from the shared tblUser table and opens the add, edit and password dialogs.
''' Load and Reload rebuild the list, and each item's key is "user" plus the user name. GetLVKey
''' strips that prefix back off. Both selection and Edit store the result in the shared
''' ModUser.lvKey. Selecting an item shows that row's details in the labels. Add and Edit set
''' ModUser.SaveEditUser and the field enablement on the default frmAddUser instance before showing
''' it modally.
''' </summary>
Public Class frmUserAccount

    Private Sub frmUserAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call Form_FillList()

    End Sub

    Private Sub Form_FillList()
        Dim adoUserTable As DataRow
        Dim adoUserData() As DataRow

        ' The admin account, or a FilterRegions string longer than eight characters, sees every
        ' user. Anyone else sees only users whose RegName equals FilterRegName.
        If LCase(ModUser.CurrentUser.UserName) = "admin" Or Len(ModVariables.FilterRegions) > 8 Then
            adoUserData = Dataset_Facilities.Tables("tblUser").Select()
        Else
            adoUserData = Dataset_Facilities.Tables("tblUser").Select("RegName IN (" + "'" & ModVariables.FilterRegName & "'" + ")")
        End If
        listRecord.Items.Clear()
        For Each adoUserTable In adoUserData

            Select Case LCase(adoUserTable.Item("UserType"))
                Case "administrator"
                    ' The "user" prefix on the key is what GetLVKey removes. The third argument
                    ' picks the item's image key, "admin" or "user".
                    listRecord.Items.Add("user" & adoUserTable.Item("UserName"), adoUserTable.Item("UserName"), "admin")
                Case Else
                    listRecord.Items.Add("user" & adoUserTable.Item("UserName"), adoUserTable.Item("UserName"), "user")
            End Select
        Next


    End Sub


    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        ModUser.SaveEditUser = "Save"
        frmAddUser.Dispose() ' a new user starts from empty boxes, not the last user edited
        ' Edit may have left these boxes disabled on the shared form, so they are turned back on.
        frmAddUser.txtUserName.Enabled = True
        frmAddUser.txtFullName.Enabled = True
        frmAddUser.cmbType.Enabled = True
        frmAddUser.txtPassword.Enabled = True

        frmAddUser.ShowDialog()
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        ModUser.SaveEditUser = "Edit"

        ' Only the listed account names get editable fields. In that branch txtUserName keeps
        ' whatever Enabled state it already had.
        If LCase(ModUser.CurrentUser.UserName) = "admin" Or LCase(ModUser.CurrentUser.UserName) = "jsample" Or LCase(ModUser.CurrentUser.UserName) = "admin122" Then
            frmAddUser.txtFullName.Enabled = True
            frmAddUser.cmbType.Enabled = True
            frmAddUser.txtPassword.Enabled = True
        Else
            frmAddUser.txtUserName.Enabled = False
            frmAddUser.txtFullName.Enabled = False
            frmAddUser.txtPassword.Enabled = False
            frmAddUser.cmbType.Enabled = False
        End If


        ModUser.lvKey = GetLVKey(listRecord.FocusedItem)
        ' Own-record and head-administrator checks run before the empty-selection check.
        If ModUser.lvKey = ModUser.CurrentUser.UserName Then
            MsgBox("Unable to continue editing User entry." & vbNewLine & "You cannot modify your own record.", MsgBoxStyle.Exclamation)
        ElseIf LCase(ModUser.lvKey) = "administrator" Then
            MsgBox("Unable to continue editing User entry." & vbNewLine & "You cannot modifiy the Head Administrator entry.", MsgBoxStyle.Exclamation)
        Else
            If Len(ModUser.lvKey) > 0 Then
                Call ModUser.ViewUser(ModUser.lvKey)
                frmAddUser.ShowDialog()
            Else
                MsgBox("Please select User", MsgBoxStyle.Exclamation)
            End If
        End If
    End Sub


    Public Function GetLVKey(ByRef lvListItem As ListViewItem) As String
        On Error GoTo L0
        ' Takes characters from the fifth onward, removing the four-letter prefix: "userbob" gives
        ' "bob". With no focused item the error jumps to L0 and no value is assigned, so cmdEdit
        ' asks for a selection.
        GetLVKey = Mid$(lvListItem.Name, 5, Len(lvListItem.Name) - 4)

L0:
        Exit Function
    End Function

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        frmChangePassword.ShowDialog()
    End Sub


    Private Sub cmdReload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReload.Click
        Call Form_FillList()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub listRecord_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listRecord.SelectedIndexChanged

        Dim arrRecord As DataRow

        ModUser.lvKey = GetLVKey(listRecord.FocusedItem)
        ' Find needs tblUser's primary key to be the single user name column.
        arrRecord = Dataset_Facilities.Tables("tblUser").Rows.Find(New Object() {ModUser.lvKey})

        If Not arrRecord Is Nothing Then
            lblUserName.Text = arrRecord!username
            lblFullName.Text = arrRecord!fullname
            lblType.Text = arrRecord!UserType
        End If

    End Sub
End Class
