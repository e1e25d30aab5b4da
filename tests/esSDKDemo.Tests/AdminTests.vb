''' <summary>
''' Drives the admin window against a fresh database that holds two users: one with every detail,
''' strokes and a stored picture, and one with only a name. Show builds that database, sets the
''' logged-in name that the title is made from, and opens the form. Each test then works the user
''' combo or the new-login button. Tests that keep the form wrap it in Using, while the last one
''' relies on the form closing itself.
''' </summary>
Public Class AdminTests

    Private Shared Function Bmp(width As Integer, height As Integer) As Byte()
        Using b As New Bitmap(width, height), s As New MemoryStream()
            b.Save(s, Imaging.ImageFormat.Bmp)
            Return s.ToArray()
        End Using
    End Function

    Private Function Show() As frmAdmin
        ' The picture goes in as an SQLite blob literal: BitConverter.ToString gives hex pairs
        ' joined by dashes, such as "AB-CD", and removing the dashes leaves "ABCD" for X'...'.
        NewDatabase("INSERT INTO UserInformation (Login_ID, UserName, SSN, eMail, Phone, Address1, Address2, CreditCardNo, ExpirationDate, SignatureData, SignatureImageBinary)" &
                    " VALUES ('bob', 'Bob Brown', '123', 'bob@example.com', '555', '1 Main St', 'Flat 2', '4111', '12/30', '5,5 60,30', X'" & BitConverter.ToString(Bmp(213, 83)).Replace("-", "") & "')",
                    "INSERT INTO UserInformation (Login_ID, UserName) VALUES ('carol', 'Carol White')")
        strLoggedInUser = "admin"
        Dim f As New frmAdmin
        f.Show()
        Return f
    End Function

    <Fact> Sub ListsEveryUserUnderThePlaceholder()
        Using f = Show()
            ' The placeholder comes first, then each UserName in table order.
            Assert.Equal({"---Choose One---", "Bob Brown", "Carol White"}, f.cmbUsers.Items.Cast(Of String)())
            Assert.Equal("Welcome admin", f.Text)
            Assert.False(f.fraUserDetails.Visible)
        End Using
    End Sub

    <Fact> Sub ChoosingAUserShowsTheDetailsAndThePlaceholderClearsThem()
        Using f = Show()
            ' Index 1 is Bob, since index 0 is the placeholder; his two address lines come back
            ' joined by a line break, and the picture keeps the 213 x 83 size it was stored with.
            f.cmbUsers.SelectedIndex = 1
            Assert.True(f.fraUserDetails.Visible)
            Assert.Equal({"Bob Brown", "123", "bob@example.com", "555", "1 Main St" & vbCrLf & "Flat 2", "4111", "12/30"},
                         {f.lblName.Text, f.lblSSN.Text, f.lbleMail.Text, f.lblPhoneNo.Text, f.lblAddress.Text, f.lblCreditCardNo.Text, f.lblExpirationDate.Text})
            Assert.Equal("5,5 60,30", f.IntegriSign1.GetSignData())
            Assert.Equal(New Size(213, 83), f.picSign.Image.Size)
            ' Another copy of the program writes meanwhile: the lookup's reader must not keep the file locked.
            Rows("INSERT INTO Login VALUES ('dan', 1, 'pw')")

            ' Going back to the placeholder must empty the labels, the capture control and the
            ' picture box.
            f.cmbUsers.SelectedIndex = 0
            Assert.False(f.fraUserDetails.Visible)
            Assert.Equal("", f.lblName.Text & f.lblSSN.Text & f.lbleMail.Text & f.lblAddress.Text & f.lblExpirationDate.Text)
            Assert.Equal("", f.IntegriSign1.GetSignData())
            Assert.Null(f.picSign.Image)
        End Using
    End Sub

    <Fact> Sub CreateNewLoginOpensTheLoginWindowAndThenCloses()
        Dim opened As Form = Nothing
        Dim f = Show()
        ' The new-login window opens modally; Modals hands it over and closes it, and afterwards
        ' the admin window is expected to be disposed, so it is not wrapped in Using.
        Modals(Sub() f.cmdCreateNewLogin.PerformClick(), Sub(m) opened = m)
        Assert.IsType(Of frmCreateLogin)(opened)
        Assert.True(f.IsDisposed)
    End Sub

End Class
