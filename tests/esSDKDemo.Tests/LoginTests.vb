''' <summary>
''' Types a name and password into the login window, against a database that holds bob (type 1,
''' password secret) beside the script's admin login. It then checks which window opens, the
''' logged-in name and the messages. TryLogin clears the logged-in name first, so a value left by an
''' earlier test cannot satisfy an assertion.
''' </summary>
Public Class LoginTests

    Private messages As List(Of String)
    Private opened As Form

    Private Function TryLogin(name As String, password As String) As frmLogin
        NewDatabase("INSERT INTO Login VALUES ('bob', 1, 'secret')")
        strLoggedInUser = Nothing
        Dim f As New frmLogin
        f.Show()
        f.txtLoginName.Text = name
        f.txtPassword.Text = password
        messages = Modals(Sub() f.cmdOK.PerformClick(), Sub(m) opened = m)
        Return f
    End Function

    <Fact> Sub AdminLoginOpensTheAdminWindow()
        ' Spaces round the name are ignored, and admin/admin is the script's login.
        Dim f = TryLogin(" admin ", "admin")
        Assert.IsType(Of frmAdmin)(opened)
        Assert.Equal("admin", strLoggedInUser)
        Assert.Empty(messages)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact> Sub OtherLoginOpensTheUserDetails()
        TryLogin("bob", "secret")
        Assert.IsType(Of frmUserInfo)(opened)
        Assert.Equal("bob", strLoggedInUser)
    End Sub

    <Fact> Sub BlankNameOrPasswordIsRefused()
        ' A name of spaces counts as blank.
        Using f = TryLogin("  ", "secret")
            Assert.Equal({"Enter a valid name to proceed."}, messages)
        End Using
        Using f = TryLogin("bob", "")
            Assert.Equal({"Enter a valid password to proceed."}, messages)
        End Using
        Assert.Null(opened)
    End Sub

    <Fact> Sub UnknownNameClearsBothBoxes()
        Using f = TryLogin("nobody", "secret")
            Assert.Equal({"The specified user does not exist.  Enter correct user credentials and try again."}, messages)
            ' The two boxes are joined, so "" means each one was emptied.
            Assert.Equal("", f.txtLoginName.Text & f.txtPassword.Text)
        End Using
        Assert.Null(opened)
    End Sub

    <Fact> Sub WrongPasswordClearsThePassword()
        Using f = TryLogin("bob", "guess")
            Assert.Equal({"The specified password is incorrect.  Provide correct password and try again."}, messages)
            ' Only the password is cleared, so the name can be kept for another try.
            Assert.Equal("bob", f.txtLoginName.Text)
            Assert.Equal("", f.txtPassword.Text)
        End Using
        Assert.Null(opened)
        ' A wrong password must not set the logged-in name.
        Assert.Null(strLoggedInUser)
    End Sub

End Class
