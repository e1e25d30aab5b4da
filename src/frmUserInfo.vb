' Collects a user's personal details and a handwritten signature in two steps and stores them in
' the UserInformation table, keyed by the login ID in strLoggedInUser. On load, the form fills its
' fields and the signature control from any existing row. The agreement box enables Next, and Next
' swaps the details frame for the signature frame once a name is given. Save looks the row up
' first and picks an INSERT or an UPDATE, so a returning user's row is rewritten rather than
' duplicated. All reads and writes go through the shared connection myAccessConnection.
Option Strict Off
Option Explicit On

Imports eSign3
Imports System.Data
Imports System.Data.OleDb
Imports System.Text

Friend Class frmUserInfo
    Inherits System.Windows.Forms.Form


    Private Sub chkAgree_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAgree.CheckStateChanged

        ' The checkbox is the only gate on Next, and Save does not check it again.
        If chkAgree.CheckState = System.Windows.Forms.CheckState.Checked Then
            cmdNext.Enabled = True
        Else
            cmdNext.Enabled = False
        End If
    End Sub

    Private Sub cmdClearSign_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearSign.Click

        ' Lets the user discard the current strokes and sign again before saving.
        IntegriSign1.ClearSign()

    End Sub

    Private Sub cmdNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNext.Click

        ' Trim makes a name of only spaces count as empty, and it is the only field checked, so
        ' every other field may be saved blank.
        If Trim(txtName.Text) = vbNullString Then
            MsgBox("Please enter a valid name to proceed.", MsgBoxStyle.Information, "IntegriSign")
        Else
            ' The two frames act as pages, and this switch moves the user to the signing step.
            fraDetails.Visible = False
            fraSignature.Visible = True
        End If

    End Sub

    Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
        Dim sqlCommand As OleDb.OleDbCommand
        Dim strSignData As String
        Dim blnIsNew As Boolean
        Dim bytImageData() As Byte
        Dim intRet As Integer

        ' Check that a signature has been entered.
        strSignData = IntegriSign1.GetSignData
        ' An empty signature string stops the save before any database access happens.
        If strSignData = vbNullString Then
            MsgBox("Please input your signature before saving.", MsgBoxStyle.Information, "IntegriSign")
            Exit Sub
        End If

        'check if user already exist, if not create new user, else update the information
        sqlCommand = New OleDb.OleDbCommand("Select * from UserInformation where Login_ID = @Login_ID", myAccessConnection)
        sqlCommand.CommandType = CommandType.Text
        ' If() turns a Nothing login into an empty string so the lookup parameter always has a
        ' value.
        sqlCommand.Parameters.AddWithValue("@Login_ID", If(strLoggedInUser, ""))
        Dim sdr As OleDbDataReader
        sdr = sqlCommand.ExecuteReader
        ' Only whether a row exists matters here. The reader is closed in both branches before the
        ' next command is built, because a connection with an open reader cannot run another
        ' command.
        If Not sdr.HasRows Then
            sdr.Close()
            blnIsNew = True
            Dim sb As New StringBuilder
            ' OleDb binds parameters by position, not by name, so the AddWithValue calls below
            ' must follow the column order of the VALUES list exactly. The @ names only aid
            ' reading.
            sb.Append("INSERT INTO [UserInformation] ")
            sb.Append("([Login_ID], [UserName], [SSN],[email], [Phone],")
            sb.Append(" [Address1],[Address2], [City], [State],[Zip],")
            sb.Append(" [Country], [CreditCardNo], [ExpirationDate],")
            sb.Append(" [SignatureData],[SignatureImageBinary])")
            sb.Append(" VALUES ")
            sb.Append("(@Login_ID, @UserName, @SSN,@email, @Phone,")
            sb.Append(" @Address1, @Address2, @City, @State, @Zip,")
            sb.Append(" @Country, @CreditCardNo, @ExpirationDate,")
            sb.Append(" @SignatureData, @SignatureImageBinary)")
            sqlCommand = New OleDb.OleDbCommand(sb.ToString, myAccessConnection)

            sqlCommand.CommandType = CommandType.Text
            sqlCommand.Parameters.AddWithValue("@Login_ID", strLoggedInUser)
            sqlCommand.Parameters.AddWithValue("@UserName", Trim(txtName.Text))
            sqlCommand.Parameters.AddWithValue("@SSN", Trim(txtSSN.Text))
            sqlCommand.Parameters.AddWithValue("@email", Trim(txteMail.Text))
            sqlCommand.Parameters.AddWithValue("@Phone", Trim(txtPhoneNo.Text))
            sqlCommand.Parameters.AddWithValue("@Address1", Trim(txtAddress1.Text))
            sqlCommand.Parameters.AddWithValue("@Address2", Trim(txtAddress2.Text))
            sqlCommand.Parameters.AddWithValue("@City", Trim(txtCity.Text))
            sqlCommand.Parameters.AddWithValue("@State", Trim(txtState.Text))
            sqlCommand.Parameters.AddWithValue("@Zip", Trim(txtZip.Text))
            sqlCommand.Parameters.AddWithValue("@Country", Trim(txtCountry.Text))
            sqlCommand.Parameters.AddWithValue("@CreditCardNo", Trim(txtCreditCardNo.Text))
            sqlCommand.Parameters.AddWithValue("@ExpirationDate", Trim(txtExpiryDate.Text))
            sqlCommand.Parameters.AddWithValue("@SignatureData", strSignData)
            ' The image bytes are produced from the current signature with fixed arguments in BMP
            ' form. They are stored alongside the raw signature string, and ShowUserDetails later
            ' reloads only that string, through OpenSign.
            bytImageData = IntegriSign1.GetImageBytes(213, 83, eSign3.FILETYPE.FILETYPE_BMP, 100) 'save in binary array
            sqlCommand.Parameters.AddWithValue("@SignatureImageBinary", bytImageData)


        Else
            sdr.Close()
            blnIsNew = False
            Dim sb As New StringBuilder
            sb.Append("UPDATE [UserInformation] ")
            sb.Append("SET [UserName] = @UserName, ")
            sb.Append("[SSN] = @SSN, ")
            sb.Append("[email] = @email, ")
            sb.Append("[Phone] = @Phone, ")
            sb.Append("[Address1] = @Address1, ")
            sb.Append("[Address2] = @Address2, ")
            sb.Append("[City] = @City, ")
            sb.Append("[State] = @State, ")
            sb.Append("[Zip] = @Zip, ")
            sb.Append("[Country] = @Country, ")
            sb.Append("[CreditCardNo] = @CreditCardNo, ")
            sb.Append("[ExpirationDate] = @ExpirationDate, ")
            sb.Append("[SignatureData] = @SignatureData, ")
            sb.Append("[SignatureImageBinary] = @SignatureImageBinary ")

            sb.Append("WHERE [Login_ID] = @Login_ID")
            sqlCommand = New OleDb.OleDbCommand(sb.ToString, myAccessConnection)
            sqlCommand.CommandType = CommandType.Text
            sqlCommand.Parameters.AddWithValue("@UserName", Trim(txtName.Text))
            sqlCommand.Parameters.AddWithValue("@SSN", Trim(txtSSN.Text))
            sqlCommand.Parameters.AddWithValue("@email", Trim(txteMail.Text))
            sqlCommand.Parameters.AddWithValue("@Phone", Trim(txtPhoneNo.Text))
            sqlCommand.Parameters.AddWithValue("@Address1", Trim(txtAddress1.Text))
            sqlCommand.Parameters.AddWithValue("@Address2", Trim(txtAddress2.Text))
            sqlCommand.Parameters.AddWithValue("@City", Trim(txtCity.Text))
            sqlCommand.Parameters.AddWithValue("@State", Trim(txtState.Text))
            sqlCommand.Parameters.AddWithValue("@Zip", Trim(txtZip.Text))
            sqlCommand.Parameters.AddWithValue("@Country", Trim(txtCountry.Text))
            sqlCommand.Parameters.AddWithValue("@CreditCardNo", Trim(txtCreditCardNo.Text))
            sqlCommand.Parameters.AddWithValue("@ExpirationDate", Trim(txtExpiryDate.Text))
            sqlCommand.Parameters.AddWithValue("@SignatureData", strSignData)
            bytImageData = IntegriSign1.GetImageBytes(213, 83, eSign3.FILETYPE.FILETYPE_BMP, 100) 'save in binary array
            sqlCommand.Parameters.AddWithValue("@SignatureImageBinary", bytImageData)

            ' Login_ID is added last because its placeholder comes last, in the WHERE clause.
            ' Under positional binding, adding it earlier would shift every value into the wrong
            ' column.
            sqlCommand.Parameters.AddWithValue("@Login_ID", strLoggedInUser)
        End If

        ' ExecuteNonQuery returns the number of rows affected. An insert, or an update of the
        ' matching row, gives 1, while 0 means nothing was written, which is reported as a
        ' failure.
        intRet = sqlCommand.ExecuteNonQuery()
        If intRet < 1 Then
            If blnIsNew = True Then
                MsgBox("User information could not be added due an error.", MsgBoxStyle.Information, "IntegriSign")
            Else
                MsgBox("User information could not be updated due an error.", MsgBoxStyle.Information, "IntegriSign")
            End If

        Else
            If blnIsNew = True Then
                MsgBox("User Information added successfully.", MsgBoxStyle.Information, "IntegriSign")
            Else
                MsgBox("User Information updated successfully.", MsgBoxStyle.Information, "IntegriSign")
            End If
        End If

        ' The form closes whatever the outcome, so after a failure message the entered data is not
        ' kept on screen.
        Me.Close()
    End Sub

    Private Sub cmdStartSign_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStartSign.Click

        ' Save later reads whatever this capture produced, through GetSignData and GetImageBytes.
        IntegriSign1.StartSign(ButtonStyle.BUTTON_OK, 0)
    End Sub

    Private Sub frmUserInfo_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Load runs before the form is first shown, so the title and any stored details appear at
        ' once.
        Me.Text = "Welcome " & strLoggedInUser
        ShowUserDetails()
    End Sub

    ''' <summary>
    ''' Reads only the first matching row. When no row exists the fields stay blank, which later
    ''' makes Save take the INSERT branch. DBNull columns give an empty string through ToString, so
    ''' null values show as empty fields instead of raising errors.
    ''' </summary>
    Private Sub ShowUserDetails()
        'load the details of the logged in user, if any
        Dim sqlCommand As New OleDbCommand("Select * from UserInformation where Login_ID = @Login_ID", myAccessConnection)
        sqlCommand.CommandType = CommandType.Text
        sqlCommand.Parameters.AddWithValue("@Login_ID", If(strLoggedInUser, ""))
        Dim sdr As OleDbDataReader
        sdr = sqlCommand.ExecuteReader
        If sdr.HasRows Then
            sdr.Read()
            txtName.Text = sdr.Item("UserName").ToString
            txtSSN.Text = sdr.Item("SSN").ToString
            txteMail.Text = sdr.Item("eMail").ToString
            txtPhoneNo.Text = sdr.Item("Phone").ToString
            txtAddress1.Text = sdr.Item("Address1").ToString
            txtAddress2.Text = sdr.Item("Address2").ToString
            txtCreditCardNo.Text = sdr.Item("CreditCardNo").ToString
            txtExpiryDate.Text = sdr.Item("ExpirationDate").ToString
            txtCity.Text = sdr.Item("City").ToString
            txtState.Text = sdr.Item("State").ToString
            txtZip.Text = sdr.Item("Zip").ToString
            txtCountry.Text = sdr.Item("Country").ToString
            ' Shows the saved signature in the control. Save still needs GetSignData to return a
            ' non-empty string at save time.
            IntegriSign1.OpenSign(sdr.Item("SignatureData").ToString)

        End If
        ' The reader is closed outside the If so the connection is freed even when no row was
        ' found, leaving it usable for the lookup and write in Save.
        sdr.Close()
    End Sub

End Class
