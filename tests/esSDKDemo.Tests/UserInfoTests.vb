''' <summary>
''' Works the user-details window for bob: the details frame, the agree box that gates Next, the
''' signature frame with its capture control, and Save, which inserts a row the first time and
''' updates it later. Show builds the database and opens the form, Details fills valid details and
''' moves on to the signature frame, and Save presses Save and returns the message texts. Strokes
''' are made with Draw, which calls the control's mouse handlers directly.
''' </summary>
Public Class UserInfoTests

    Private Shared Function Show(ParamArray statements As String()) As frmUserInfo
        NewDatabase(statements)
        strLoggedInUser = "bob"
        Dim f As New frmUserInfo
        f.Show()
        Return f
    End Function

    ' The details typed, agreed to, and Next.
    Private Shared Function Details(name As String) As frmUserInfo
        Dim f = Show()
        f.txtName.Text = name
        ' The spaces are there to be trimmed: the saved row holds "123".
        f.txtSSN.Text = " 123 "
        f.txteMail.Text = "bob@example.com"
        f.txtCity.Text = "Leeds"
        f.txtExpiryDate.Text = "12/30"
        f.chkAgree.CheckState = CheckState.Checked
        f.cmdNext.PerformClick()
        Return f
    End Function

    Private Shared Function Save(f As frmUserInfo) As List(Of String)
        Return Modals(Sub() f.cmdSave.PerformClick())
    End Function

    <Fact> Sub AgreeingEnablesNext()
        Using f = Show()
            Assert.False(f.cmdNext.Enabled)
            f.chkAgree.CheckState = CheckState.Checked
            Assert.True(f.cmdNext.Enabled)
            f.chkAgree.CheckState = CheckState.Unchecked
            Assert.False(f.cmdNext.Enabled)
        End Using
    End Sub

    <Fact> Sub NextWithABlankNameStaysOnTheDetails()
        Dim messages As List(Of String) = Nothing
        Using f = Show()
            f.chkAgree.CheckState = CheckState.Checked
            ' With the box ticked Next is enabled, so the refusal comes from the blank name, and
            ' the form stays on the details frame.
            messages = Modals(Sub() f.cmdNext.PerformClick())
            Assert.Equal({"Please enter a valid name to proceed."}, messages)
            Assert.True(f.fraDetails.Visible)
            Assert.False(f.fraSignature.Visible)
        End Using
    End Sub

    <Fact> Sub LoadShowsTheStoredRowAndSignature()
        Using f = Show("INSERT INTO UserInformation (Login_ID, UserName, SSN, eMail, Phone, Address1, Address2, City, State, Zip, Country, CreditCardNo, ExpirationDate, SignatureData)" &
                       " VALUES ('bob', 'Bob', 'S', 'E', 'P', 'A1', 'A2', 'C', 'St', 'Z', 'Co', 'N', 'X', '1,2 3,4')")
            Assert.Equal("Welcome bob", f.Text)
            Assert.Equal({"Bob", "S", "E", "P", "A1", "A2", "C", "St", "Z", "Co", "N", "X"},
                         {f.txtName.Text, f.txtSSN.Text, f.txteMail.Text, f.txtPhoneNo.Text, f.txtAddress1.Text, f.txtAddress2.Text,
                          f.txtCity.Text, f.txtState.Text, f.txtZip.Text, f.txtCountry.Text, f.txtCreditCardNo.Text, f.txtExpiryDate.Text})
            Assert.Equal("1,2 3,4", f.IntegriSign1.GetSignData())
            ' Another copy of the program writes meanwhile: Load's reader must not keep the file locked.
            Rows("INSERT INTO Login VALUES ('dan', 1, 'pw')")
        End Using
    End Sub

    <Fact> Sub SignOnlyAfterStartSignAndClearSignClears()
        Using f = Details("Bob")
            Assert.True(f.fraSignature.Visible)
            Assert.False(f.fraDetails.Visible)
            ' Before StartSign the control ignores the mouse, so this stroke leaves no data.
            Draw(f.IntegriSign1, New Point(5, 5), New Point(20, 20))
            Assert.Equal("", f.IntegriSign1.GetSignData())
            f.cmdStartSign.PerformClick()
            Draw(f.IntegriSign1, New Point(5, 5), New Point(20, 20))
            Assert.Equal("5,5 20,20", f.IntegriSign1.GetSignData())
            f.cmdClearSign.PerformClick()
            Assert.Equal("", f.IntegriSign1.GetSignData())
        End Using
    End Sub

    <Fact> Sub SaveWithoutASignatureSavesNothing()
        Using f = Details("Bob")
            Assert.Equal({"Please input your signature before saving."}, Save(f))
            Assert.Empty(Rows("SELECT * FROM UserInformation"))
            Assert.False(f.IsDisposed)
        End Using
    End Sub

    <Fact> Sub SaveInsertsTheRowThenUpdatesIt()
        ' No Using here, because a successful save disposes the form, as asserted below.
        Dim f = Details("Bob")
        f.cmdStartSign.PerformClick()
        Draw(f.IntegriSign1, New Point(10, 10), New Point(100, 60))
        Assert.Equal({"User Information added successfully."}, Save(f))
        Assert.True(f.IsDisposed)
        Dim row = Assert.Single(Rows("SELECT Login_ID, UserName, SSN, eMail, City, ExpirationDate, SignatureData, SignatureImageBinary FROM UserInformation"))
        Assert.Equal({"bob", "Bob", "123", "bob@example.com", "Leeds", "12/30", "10,10 100,60"}, row.Take(7))
        ' GetImageBytes scales the strokes to the size requested, so 213 x 83 is the size the form
        ' asks for, not the control's size.
        Using picture = Image.FromStream(New MemoryStream(DirectCast(row(7), Byte())))
            Assert.Equal(Imaging.ImageFormat.Bmp, picture.RawFormat)
            Assert.Equal(New Size(213, 83), picture.Size)
        End Using

        ' The new window loads bob's saved row, so only the name changes and SSN 123 is kept;
        ' ClearSign drops the loaded strokes, or the data would read "10,10 100,60;1,2 3,4".
        f = New frmUserInfo
        f.Show()
        f.txtName.Text = "Robert"
        f.chkAgree.CheckState = CheckState.Checked
        f.cmdNext.PerformClick()
        f.cmdClearSign.PerformClick()
        f.cmdStartSign.PerformClick()
        Draw(f.IntegriSign1, New Point(1, 2), New Point(3, 4))
        Assert.Equal({"User Information updated successfully."}, Save(f))
        row = Assert.Single(Rows("SELECT Login_ID, UserName, SSN, SignatureData FROM UserInformation"))
        ' Still a single row: the second Save updated bob's row instead of adding another.
        Assert.Equal({"bob", "Robert", "123", "1,2 3,4"}, row)
    End Sub

End Class
