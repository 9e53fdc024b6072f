Imports QuabeTec

Public Class LoginTests
    <Fact>
    Public Sub LoginOpensParentFormWithTheUsersLists()
        ' After Session.LogIn the main form must be shown, admin must be the current user and
        ' ListView4 must already hold entries.
        Session.LogIn()
        Assert.True(Session.Main.Visible)
        Assert.Equal("admin", ModUser.CurrentUser.UserName)
        Dim main = CType(Session.Main, ParentForm)
        Assert.True(main.ListView4.Items.Count > 0)
    End Sub
End Class
