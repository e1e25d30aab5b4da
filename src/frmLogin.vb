Option Strict Off
Option Explicit On

Friend Class frmLogin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set in Load when OpenDB fails and checked in Activated, so the application ends once the
    ''' form is first activated rather than during Load.
    ''' </summary>
    Dim blnUnloadNow As Boolean

    ''' <summary>
    ''' Runs the default frmLogin instance as the main form, so closing it ends Application.Run and
    ''' the program.
    ''' </summary>
    <System.STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(My.Forms.frmLogin)
    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        ' End follows Close to stop the whole process at once, not just this form.
        Me.Close()
        End
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        'If the username or the password are blank then, display a message and ask the user to re-enter it.
        If Trim(txtLoginName.Text) = vbNullString Then
            MsgBox("Enter a valid name to proceed.", MsgBoxStyle.Information, "IntegriSign")
            Exit Sub
        ElseIf Trim(txtPassword.Text) = vbNullString Then
            MsgBox("Enter a valid password to proceed.", MsgBoxStyle.Information, "IntegriSign")
            Exit Sub
        End If

        'If the username or the password have invalid values specified then, display a message and ask the user to provide
        'valid values.
        Dim validUserQuery As New OleDb.OleDbCommand("Select * from Login where Login_ID = ?", myAccessConnection)
        ' OleDb binds parameters by position, so the "?" name is ignored; the trimmed login name
        ' matches what the blank check tested.
        validUserQuery.Parameters.AddWithValue("?", txtLoginName.Text.Trim())
        validUserQuery.CommandType = CommandType.Text
        Dim dataReaderStatus As OleDb.OleDbDataReader
        dataReaderStatus = validUserQuery.ExecuteReader()
        If dataReaderStatus.HasRows() Then
            ' Only the first matching row is read, so if several rows share a Login_ID, just the
            ' first one's password is compared.
            Call dataReaderStatus.Read()
            ' The stored password is compared as-is with the trimmed entry, so stored leading or
            ' trailing spaces can never match.
            If dataReaderStatus.Item("Password").ToString() <> Trim(txtPassword.Text) Then
                dataReaderStatus.Close()
                MsgBox("The specified password is incorrect.  Provide correct password and try again.", MsgBoxStyle.Information, "IntegriSign")
                txtPassword.Text = vbNullString
                txtPassword.Focus()
                Exit Sub
            End If
        Else
            dataReaderStatus.Close()
            MsgBox("The specified user does not exist.  Enter correct user credentials and try again.", MsgBoxStyle.Information, "IntegriSign")
            txtLoginName.Text = vbNullString
            txtPassword.Text = vbNullString
            txtLoginName.Focus()
            Exit Sub
        End If

        ' add this user to the active user list
        strLoggedInUser = Trim(txtLoginName.Text)
        ' The reader is still on the matched row here; User_Type 2 opens the admin form, and any
        ' other value falls through to the user info form.
        If Convert.ToInt32(dataReaderStatus.Item("User_Type")) = 2 Then
            dataReaderStatus.Close()
            ' The login form stays hidden while the modal dialog runs, then closes after it
            ' returns, which ends the application.
            Me.Visible = False
            Dim AdminForm As New frmAdmin()
            Call AdminForm.ShowDialog()
            Me.Close()
            Exit Sub
        End If
        dataReaderStatus.Close()
        Me.Visible = False
        Dim UserInfoForm As New frmUserInfo
        UserInfoForm.ShowDialog()
        Me.Close()

    End Sub

    Private Sub frmLogin_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        If blnUnloadNow Then
            blnUnloadNow = False
            End
        End If
    End Sub

    Private Sub frmLogin_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load
        ' First open the library database of this application.
        If OpenDB() = False Then
            ' Ending here is deferred to Activated through the flag.
            blnUnloadNow = True
        End If
    End Sub

End Class
