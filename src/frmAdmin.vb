' Lists every user name from the UserInformation table in a combo box, then shows the chosen
' user's stored details and signature. Everything runs on the shared myAccessConnection. The
' combo's first entry is a placeholder: picking it clears and hides the detail panel, and picking
' any other entry runs a parameterised lookup through ShowUserDetails. Creating a new login hands
' control to a modal dialog and then closes this form.
Option Strict Off
Option Explicit On
Imports System.IO
Imports System.Data.OleDb
Friend Class frmAdmin
	Inherits System.Windows.Forms.Form
	
	Private Sub cmbUsers_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbUsers.SelectedIndexChanged
        ' Any entry other than the placeholder text is treated as a user name and looked up.
        If cmbUsers.Text <> "---Choose One---" Then
            fraUserDetails.Visible = True
            fraBlank.Visible = False
            ShowUserDetails((cmbUsers.Text))
        Else
            ClearAll()
            fraUserDetails.Visible = False
            fraBlank.Visible = True
        End If
	End Sub

    Private Sub cmdCreateNewLogin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCreateNewLogin.Click
		' The form stays hidden while the login dialog is open and closes once the dialog returns.
		Me.Visible = False
        Dim frm As New frmCreateLogin
        frm.ShowDialog()
        frm.Dispose()
        Me.Close()
    End Sub

	Private Sub frmAdmin_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Me.Text = "Welcome " & strLoggedInUser
		' The placeholder is added first so it sits at index 0. Selecting index 0 below raises
		' SelectedIndexChanged, which takes the clearing branch.
		cmbUsers.Items.Add("---Choose One---")
		Dim aCmd As New System.Data.OleDb.OleDbCommand("Select * from UserInformation", myAccessConnection)
		aCmd.CommandType = CommandType.Text
		Dim objUsers As OleDbDataReader = aCmd.ExecuteReader()
		If objUsers.HasRows = True Then
			Do While objUsers.Read()
                cmbUsers.Items.Add(objUsers("UserName").ToString())
			Loop
		End If
		objUsers.Close()
		cmbUsers.SelectedIndex = 0
        fraUserDetails.Visible = False
        fraBlank.Visible = True
    End Sub

	Private Sub ShowUserDetails(ByRef strName As String)
		' OleDb binds parameters to ? marks by position, so the "@UserName" name is not used for
		' matching.
		Dim objCmd As New OleDbCommand("Select * from UserInformation where UserName = ?", myAccessConnection)
        Dim bytSignatureImageBinary() As Byte
        objCmd.CommandType = CommandType.Text
		objCmd.Parameters.AddWithValue("@UserName", strName)
		Dim userDetails As OleDbDataReader = objCmd.ExecuteReader()
		If userDetails.HasRows = True Then
			' Only the first matching row is shown. If no row matches, the labels keep whatever
			' they showed before.
			userDetails.Read()
			lblName.Text = strName
            lblSSN.Text = userDetails("SSN").ToString
            lbleMail.Text = userDetails("eMail").ToString
            lblPhoneNo.Text = userDetails("Phone").ToString
			lblAddress.Text = userDetails("Address1").ToString & vbCrLf & userDetails("Address2").ToString
            lblCreditCardNo.Text = userDetails("CreditCardNo").ToString
            lblExpirationDate.Text = userDetails("ExpirationDate").ToString
            IntegriSign1.OpenSign(userDetails("SignatureData").ToString)
            bytSignatureImageBinary = userDetails("SignatureImageBinary")
            Dim stmSignature As New MemoryStream(bytSignatureImageBinary.Length)
            stmSignature.Write(bytSignatureImageBinary, 0, bytSignatureImageBinary.Length)
            ' The stream is rewound to 0 after writing so that Image.FromStream reads from the
            ' first byte.
            stmSignature.Position = 0
            picSign.Image = Image.FromStream(stmSignature)
		End If
		userDetails.Close()
	End Sub
	
	Private Sub ClearAll()
		lblName.Text = Nothing
        lblSSN.Text = Nothing
        lbleMail.Text = Nothing
        lblPhoneNo.Text = Nothing
		lblAddress.Text = Nothing
		lblCreditCardNo.Text = Nothing
		lblExpirationDate.Text = Nothing
		IntegriSign1.ClearSign()
        picSign.Refresh()
		picSign.Image = Nothing
	End Sub
End Class
