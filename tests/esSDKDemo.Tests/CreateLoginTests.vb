''' <summary>
''' Fills in the new-login window, presses OK or Cancel, then checks the Login table, the message
''' boxes and which window opened next. Create leaves the messages and any other modal window in
''' fields. Logins reads each login back as "id:type:password" sorted by id, so the script's
''' "admin:2:admin" row heads each expectation.
''' </summary>
Public Class CreateLoginTests

    Private messages As List(Of String)
    Private opened As Form

    Private Function Create(name As String, type As String, password As String, confirm As String) As frmCreateLogin
        NewDatabase()
        Dim f As New frmCreateLogin
        f.Show()
        f.txtLoginName.Text = name
        f.cmbUserType.Text = type
        f.txtPassword.Text = password
        f.txtConfirmPassword.Text = confirm
        messages = Modals(Sub() f.cmdOK.PerformClick(), Sub(m) opened = m)
        Return f
    End Function

    Private Shared Function Logins() As String()
        Return Rows("SELECT Login_ID || ':' || User_Type || ':' || Password FROM Login ORDER BY Login_ID").Select(Function(r) r(0).ToString()).ToArray()
    End Function

    <Fact> Sub ListsTheUserTypesOfTheTable()
        NewDatabase("INSERT INTO UserType VALUES ('Guest')")
        Using f As New frmCreateLogin
            f.Show()
            Assert.Equal(Rows("SELECT User_Type FROM UserType").Select(Function(r) r(0)), f.cmbUserType.Items.Cast(Of Object)())
            ' Three items means the script's types plus the added Guest, listed in table order
            ' with the first one selected.
            Assert.Equal(3, f.cmbUserType.Items.Count)
            Assert.Equal(0, f.cmbUserType.SelectedIndex)
        End Using
    End Sub

    <Fact> Sub AdminMakesATypeTwoLoginAndOpensANewAdminWindow()
        ' " eve " is stored trimmed as "eve", and the Admin type is saved as 2.
        Dim f = Create(" eve ", "Admin", "pw", "pw")
        Assert.Equal({"admin:2:admin", "eve:2:pw"}, Logins())
        Assert.Equal({"User added successfully.  Please log-in again with these new credentials to create a signature for yourself."}, messages)
        Assert.IsType(Of frmAdmin)(opened)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact> Sub OtherTypeMakesATypeOneLogin()
        Create("dan", "User", "pw", "pw")
        Assert.Equal({"admin:2:admin", "dan:1:pw"}, Logins())
    End Sub

    <Fact> Sub BlankOrUnconfirmedEntriesAreRefused()
        ' Each case is a name, password, confirmation and the one expected message; a password of
        ' a single space counts as blank.
        For Each c In {({"", "pw", "pw", "Enter a valid name to proceed."}),
                       ({"dan", " ", " ", "Enter a valid password to proceed."}),
                       ({"dan", "pw", "wp", "Passwords do not match.  Enter correct passwords and try again."})}
            Using f = Create(c(0), "User", c(1), c(2))
                Assert.Equal({c(3)}, messages)
                Assert.Equal({"admin:2:admin"}, Logins())
            End Using
        Next
        ' opened is a field kept across all three cases, so Nothing here means none of them opened
        ' a window.
        Assert.Null(opened)
    End Sub

    <Fact> Sub ExistingLoginNameShowsTheError()
        Using f = Create("admin", "User", "pw", "pw")
            ' A duplicate id gives one message: an optional minus sign and digits, then " : : ",
            ' then text.
            Assert.Matches("^-?\d+ : : .+", Assert.Single(messages))
            Assert.Equal({"admin:2:admin"}, Logins())
        End Using
        Assert.Null(opened)
    End Sub

    <Fact> Sub CancelCloses()
        NewDatabase()
        Dim f As New frmCreateLogin
        f.Show()
        f.cmdCancel.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class
