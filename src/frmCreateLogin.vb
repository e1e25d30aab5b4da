Imports System.Data.OleDb
Imports System.Text
''' <summary>
''' Form that adds a row to the Login table from a name, password and user type, then passes control
''' to frmAdmin.
''' </summary>
Friend Class frmCreateLogin
    Inherits System.Windows.Forms.Form

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        On Error GoTo cmd_Err
        ' Comparing with Nothing treats it as an empty string, so blank or whitespace-only input
        ' is rejected.
        If Trim(txtLoginName.Text) = Nothing Then
            MsgBox("Enter a valid name to proceed.", MsgBoxStyle.Information, "IntegriSign")
            Exit Sub
        End If
        If Trim(txtPassword.Text) = Nothing Then
            MsgBox("Enter a valid password to proceed.", MsgBoxStyle.Information, "IntegriSign")
            Exit Sub
        End If
        ' Both entries are trimmed before comparing, so they may differ in leading or trailing
        ' spaces; the trimmed password is what gets stored.
        If Trim(txtPassword.Text) <> Trim(txtConfirmPassword.Text) Then
            MsgBox("Passwords do not match.  Enter correct passwords and try again.", MsgBoxStyle.Information, "IntegriSign")
            Exit Sub
        End If

        Dim myCommand As OleDbCommand
        Dim aStrBuilder As New StringBuilder
        aStrBuilder.Append("INSERT INTO [Login] ")
        aStrBuilder.Append("([Login_ID], [User_Type], [Password])")
        aStrBuilder.Append(" VALUES ")
        aStrBuilder.Append("(@Login_ID, @User_Type, @Password)")
        myCommand = New OleDbCommand(aStrBuilder.ToString(), basUtil.myAccessConnection)
        myCommand.CommandType = CommandType.Text
        ' OleDb binds parameters by position, not by name, so they must be added in the same order
        ' as the placeholders.
        myCommand.Parameters.AddWithValue("@Login_ID", Trim(txtLoginName.Text))
        ' Only the exact text Admin maps to 2; any other choice or typed text maps to 1.
        If cmbUserType.Text = "Admin" Then
            myCommand.Parameters.AddWithValue("@User_Type", 2)
        Else
            myCommand.Parameters.AddWithValue("@User_Type", 1)
        End If
        myCommand.Parameters.AddWithValue("@Password", Trim(txtPassword.Text))
        Dim rowsAffected As Integer
        rowsAffected = myCommand.ExecuteNonQuery
        If rowsAffected < 1 Then
            MsgBox("User could not be added due an error.", MsgBoxStyle.Information, "IntegriSign")
        Else
            MsgBox("User added successfully.  Please log-in again with these new credentials to create a signature for yourself.", _
                   MsgBoxStyle.Information, "IntegriSign")
        End If
        ' The admin form opens whether or not a row was added, and this form closes only after
        ' that dialog returns.
        Me.Visible = False
        Dim AdminForm As New frmAdmin
        AdminForm.ShowDialog()
        Me.Close()
        Exit Sub
cmd_Err:
        ' Any error raised above lands here and is shown with its number, leaving this form open.
        MsgBox(Err.Number & " : : " & Err.Description, MsgBoxStyle.Critical, "IntegriSign")
    End Sub

    Private Sub frmCreateLogin_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim aDbCommand As New OleDbCommand("Select * from UserType", basUtil.myAccessConnection)
        aDbCommand.CommandType = CommandType.Text
        ' Nothing here opens the shared connection, so it must already be open.
        Dim rDataReader As OleDbDataReader = aDbCommand.ExecuteReader()
        If rDataReader.HasRows Then
            While rDataReader.Read()
                cmbUserType.Items.Add(rDataReader("User_Type").ToString)
            End While
        End If
        ' An open reader keeps the shared connection busy, so it is closed before other commands
        ' run.
        rDataReader.Close()
        ' With an empty UserType table nothing is selected, and the insert then stores type 1.
        If cmbUserType.Items.Count > 0 Then
            cmbUserType.SelectedIndex = 0
        End If
    End Sub
End Class
