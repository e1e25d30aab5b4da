<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdmin
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents picSign As System.Windows.Forms.PictureBox
    Public WithEvents IntegriSign1 As AxeSign3.AxesCapture
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents lblSignatureObject As System.Windows.Forms.Label
	Public WithEvents lblCreditCardNo As System.Windows.Forms.Label
	Public WithEvents lblExpirationDate As System.Windows.Forms.Label
	Public WithEvents lblSSN As System.Windows.Forms.Label
	Public WithEvents lbleMail As System.Windows.Forms.Label
	Public WithEvents lblPhoneNo As System.Windows.Forms.Label
	Public WithEvents lblAddress As System.Windows.Forms.Label
	Public WithEvents lblName As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents fraUserDetails As System.Windows.Forms.GroupBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents fraBlank As System.Windows.Forms.GroupBox
	Public WithEvents cmdCreateNewLogin As System.Windows.Forms.Button
	Public WithEvents cmbUsers As System.Windows.Forms.ComboBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.resources.ResourceManager = New System.resources.ResourceManager(GetType(frmAdmin))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.fraUserDetails = New System.Windows.Forms.GroupBox
		Me.picSign = New System.Windows.Forms.PictureBox
		Me.IntegriSign1 = New AxeSign3.AxesCapture
		Me.Label10 = New System.Windows.Forms.Label
		Me.lblSignatureObject = New System.Windows.Forms.Label
		Me.lblCreditCardNo = New System.Windows.Forms.Label
		Me.lblExpirationDate = New System.Windows.Forms.Label
		Me.lblSSN = New System.Windows.Forms.Label
		Me.lbleMail = New System.Windows.Forms.Label
		Me.lblPhoneNo = New System.Windows.Forms.Label
		Me.lblAddress = New System.Windows.Forms.Label
		Me.lblName = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.fraBlank = New System.Windows.Forms.GroupBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.cmdCreateNewLogin = New System.Windows.Forms.Button
		Me.cmbUsers = New System.Windows.Forms.ComboBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.fraUserDetails.SuspendLayout()
		Me.fraBlank.SuspendLayout()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.IntegriSign1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "Welcome"
		Me.ClientSize = New System.Drawing.Size(587, 394)
		Me.Location = New System.Drawing.Point(3, 22)
		Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("frmAdmin.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "frmAdmin"
		Me.fraUserDetails.Size = New System.Drawing.Size(553, 273)
		Me.fraUserDetails.Location = New System.Drawing.Point(24, 96)
		Me.fraUserDetails.TabIndex = 5
		Me.fraUserDetails.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraUserDetails.BackColor = System.Drawing.SystemColors.Control
		Me.fraUserDetails.Enabled = True
		Me.fraUserDetails.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraUserDetails.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraUserDetails.Visible = True
		Me.fraUserDetails.Name = "fraUserDetails"
		Me.picSign.BackColor = System.Drawing.SystemColors.Window
		Me.picSign.ForeColor = System.Drawing.SystemColors.WindowText
		Me.picSign.Size = New System.Drawing.Size(209, 89)
		Me.picSign.Location = New System.Drawing.Point(320, 168)
		Me.picSign.TabIndex = 23
		Me.picSign.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.picSign.Dock = System.Windows.Forms.DockStyle.None
		Me.picSign.CausesValidation = True
		Me.picSign.Enabled = True
		Me.picSign.Cursor = System.Windows.Forms.Cursors.Default
		Me.picSign.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.picSign.TabStop = True
		Me.picSign.Visible = True
		Me.picSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me.picSign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.picSign.Name = "picSign"
		Me.IntegriSign1.OcxState = CType(resources.GetObject("IntegriSign1.OcxState"), System.Windows.Forms.AxHost.State)
		Me.IntegriSign1.Size = New System.Drawing.Size(209, 81)
		Me.IntegriSign1.Location = New System.Drawing.Point(320, 40)
		Me.IntegriSign1.TabIndex = 21
		Me.IntegriSign1.Name = "IntegriSign1"
		Me.Label10.Text = "Signature Image :"
		Me.Label10.Size = New System.Drawing.Size(97, 17)
		Me.Label10.Location = New System.Drawing.Point(320, 136)
		Me.Label10.TabIndex = 22
		Me.Label10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Enabled = True
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.UseMnemonic = True
		Me.Label10.Visible = True
		Me.Label10.AutoSize = False
		Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label10.Name = "Label10"
		Me.lblSignatureObject.Text = "Signature Object :"
		Me.lblSignatureObject.Size = New System.Drawing.Size(105, 17)
		Me.lblSignatureObject.Location = New System.Drawing.Point(320, 16)
		Me.lblSignatureObject.TabIndex = 20
		Me.lblSignatureObject.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSignatureObject.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblSignatureObject.BackColor = System.Drawing.SystemColors.Control
		Me.lblSignatureObject.Enabled = True
		Me.lblSignatureObject.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSignatureObject.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSignatureObject.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSignatureObject.UseMnemonic = True
		Me.lblSignatureObject.Visible = True
		Me.lblSignatureObject.AutoSize = False
		Me.lblSignatureObject.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblSignatureObject.Name = "lblSignatureObject"
		Me.lblCreditCardNo.Size = New System.Drawing.Size(33, 13)
		Me.lblCreditCardNo.Location = New System.Drawing.Point(120, 192)
		Me.lblCreditCardNo.TabIndex = 19
		Me.lblCreditCardNo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCreditCardNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblCreditCardNo.BackColor = System.Drawing.SystemColors.Control
		Me.lblCreditCardNo.Enabled = True
		Me.lblCreditCardNo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCreditCardNo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCreditCardNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCreditCardNo.UseMnemonic = True
		Me.lblCreditCardNo.Visible = True
		Me.lblCreditCardNo.AutoSize = True
		Me.lblCreditCardNo.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblCreditCardNo.Name = "lblCreditCardNo"
		Me.lblExpirationDate.Size = New System.Drawing.Size(33, 13)
		Me.lblExpirationDate.Location = New System.Drawing.Point(120, 216)
		Me.lblExpirationDate.TabIndex = 18
		Me.lblExpirationDate.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblExpirationDate.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblExpirationDate.BackColor = System.Drawing.SystemColors.Control
		Me.lblExpirationDate.Enabled = True
		Me.lblExpirationDate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblExpirationDate.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblExpirationDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblExpirationDate.UseMnemonic = True
		Me.lblExpirationDate.Visible = True
		Me.lblExpirationDate.AutoSize = True
		Me.lblExpirationDate.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblExpirationDate.Name = "lblExpirationDate"
		Me.lblSSN.Size = New System.Drawing.Size(34, 13)
		Me.lblSSN.Location = New System.Drawing.Point(120, 48)
		Me.lblSSN.TabIndex = 17
		Me.lblSSN.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSSN.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblSSN.BackColor = System.Drawing.SystemColors.Control
		Me.lblSSN.Enabled = True
		Me.lblSSN.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSSN.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSSN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSSN.UseMnemonic = True
		Me.lblSSN.Visible = True
		Me.lblSSN.AutoSize = True
		Me.lblSSN.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblSSN.Name = "lblSSN"
		Me.lbleMail.Size = New System.Drawing.Size(34, 13)
		Me.lbleMail.Location = New System.Drawing.Point(120, 72)
		Me.lbleMail.TabIndex = 16
		Me.lbleMail.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbleMail.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lbleMail.BackColor = System.Drawing.SystemColors.Control
		Me.lbleMail.Enabled = True
		Me.lbleMail.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbleMail.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbleMail.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbleMail.UseMnemonic = True
		Me.lbleMail.Visible = True
		Me.lbleMail.AutoSize = True
		Me.lbleMail.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lbleMail.Name = "lbleMail"
		Me.lblPhoneNo.Size = New System.Drawing.Size(34, 13)
		Me.lblPhoneNo.Location = New System.Drawing.Point(120, 96)
		Me.lblPhoneNo.TabIndex = 15
		Me.lblPhoneNo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPhoneNo.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblPhoneNo.BackColor = System.Drawing.SystemColors.Control
		Me.lblPhoneNo.Enabled = True
		Me.lblPhoneNo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPhoneNo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblPhoneNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblPhoneNo.UseMnemonic = True
		Me.lblPhoneNo.Visible = True
		Me.lblPhoneNo.AutoSize = True
		Me.lblPhoneNo.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblPhoneNo.Name = "lblPhoneNo"
		Me.lblAddress.Size = New System.Drawing.Size(153, 61)
		Me.lblAddress.Location = New System.Drawing.Point(120, 120)
		Me.lblAddress.TabIndex = 14
		Me.lblAddress.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAddress.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblAddress.BackColor = System.Drawing.SystemColors.Control
		Me.lblAddress.Enabled = True
		Me.lblAddress.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAddress.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAddress.UseMnemonic = True
		Me.lblAddress.Visible = True
		Me.lblAddress.AutoSize = True
		Me.lblAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblAddress.Name = "lblAddress"
		Me.lblName.Size = New System.Drawing.Size(34, 13)
		Me.lblName.Location = New System.Drawing.Point(120, 24)
		Me.lblName.TabIndex = 13
		Me.lblName.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblName.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblName.BackColor = System.Drawing.SystemColors.Control
		Me.lblName.Enabled = True
		Me.lblName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblName.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblName.UseMnemonic = True
		Me.lblName.Visible = True
		Me.lblName.AutoSize = True
		Me.lblName.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblName.Name = "lblName"
		Me.Label9.Text = "Expiration Date :"
		Me.Label9.Size = New System.Drawing.Size(81, 13)
		Me.Label9.Location = New System.Drawing.Point(24, 216)
		Me.Label9.TabIndex = 12
		Me.Label9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Enabled = True
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.UseMnemonic = True
		Me.Label9.Visible = True
		Me.Label9.AutoSize = True
		Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label9.Name = "Label9"
		Me.Label5.Text = "Credit Card No. :"
		Me.Label5.Size = New System.Drawing.Size(82, 13)
		Me.Label5.Location = New System.Drawing.Point(23, 192)
		Me.Label5.TabIndex = 11
		Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Enabled = True
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.UseMnemonic = True
		Me.Label5.Visible = True
		Me.Label5.AutoSize = True
		Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label5.Name = "Label5"
		Me.Label8.Text = "eMail :"
		Me.Label8.Size = New System.Drawing.Size(31, 13)
		Me.Label8.Location = New System.Drawing.Point(74, 72)
		Me.Label8.TabIndex = 10
		Me.Label8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Enabled = True
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.UseMnemonic = True
		Me.Label8.Visible = True
		Me.Label8.AutoSize = True
		Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label8.Name = "Label8"
		Me.Label7.Text = "Phone No. :"
		Me.Label7.Size = New System.Drawing.Size(57, 13)
		Me.Label7.Location = New System.Drawing.Point(48, 96)
		Me.Label7.TabIndex = 9
		Me.Label7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Enabled = True
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.UseMnemonic = True
		Me.Label7.Visible = True
		Me.Label7.AutoSize = True
		Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label7.Name = "Label7"
		Me.Label6.Text = "Address :"
		Me.Label6.Size = New System.Drawing.Size(46, 13)
		Me.Label6.Location = New System.Drawing.Point(59, 120)
		Me.Label6.TabIndex = 8
		Me.Label6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Enabled = True
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.UseMnemonic = True
		Me.Label6.Visible = True
		Me.Label6.AutoSize = True
		Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label6.Name = "Label6"
		Me.Label4.Text = "SSN :"
		Me.Label4.Size = New System.Drawing.Size(26, 13)
		Me.Label4.Location = New System.Drawing.Point(79, 48)
		Me.Label4.TabIndex = 7
		Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Enabled = True
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.UseMnemonic = True
		Me.Label4.Visible = True
		Me.Label4.AutoSize = True
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label4.Name = "Label4"
		Me.Label3.Text = "Name :"
		Me.Label3.Size = New System.Drawing.Size(34, 13)
		Me.Label3.Location = New System.Drawing.Point(71, 24)
		Me.Label3.TabIndex = 6
		Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Enabled = True
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.UseMnemonic = True
		Me.Label3.Visible = True
		Me.Label3.AutoSize = True
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label3.Name = "Label3"
		Me.fraBlank.Size = New System.Drawing.Size(553, 273)
		Me.fraBlank.Location = New System.Drawing.Point(24, 96)
		Me.fraBlank.TabIndex = 3
		Me.fraBlank.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraBlank.BackColor = System.Drawing.SystemColors.Control
		Me.fraBlank.Enabled = True
		Me.fraBlank.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraBlank.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraBlank.Visible = True
		Me.fraBlank.Name = "fraBlank"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label2.Text = "You can select a user from the above dropdown box to view the user information a" & _
		"long with the signature."
		Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Size = New System.Drawing.Size(473, 25)
		Me.Label2.Location = New System.Drawing.Point(16, 112)
		Me.Label2.TabIndex = 4
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Enabled = True
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.UseMnemonic = True
		Me.Label2.Visible = True
		Me.Label2.AutoSize = False
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label2.Name = "Label2"
		Me.cmdCreateNewLogin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdCreateNewLogin.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCreateNewLogin.Text = "&Click here to create a new Login"
		Me.cmdCreateNewLogin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCreateNewLogin.Size = New System.Drawing.Size(225, 25)
		Me.cmdCreateNewLogin.Location = New System.Drawing.Point(344, 24)
		Me.cmdCreateNewLogin.TabIndex = 2
		Me.cmdCreateNewLogin.CausesValidation = True
		Me.cmdCreateNewLogin.Enabled = True
		Me.cmdCreateNewLogin.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCreateNewLogin.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCreateNewLogin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCreateNewLogin.TabStop = True
		Me.cmdCreateNewLogin.Name = "cmdCreateNewLogin"
		Me.cmbUsers.Size = New System.Drawing.Size(161, 21)
		Me.cmbUsers.Location = New System.Drawing.Point(16, 48)
		Me.cmbUsers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbUsers.TabIndex = 1
		Me.cmbUsers.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbUsers.BackColor = System.Drawing.SystemColors.Window
		Me.cmbUsers.CausesValidation = True
		Me.cmbUsers.Enabled = True
		Me.cmbUsers.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbUsers.IntegralHeight = True
		Me.cmbUsers.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbUsers.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbUsers.Sorted = False
		Me.cmbUsers.TabStop = True
		Me.cmbUsers.Visible = True
		Me.cmbUsers.Name = "cmbUsers"
		Me.Label1.Text = "Please select a user from the list:"
		Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Size = New System.Drawing.Size(169, 17)
		Me.Label1.Location = New System.Drawing.Point(16, 24)
		Me.Label1.TabIndex = 0
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Enabled = True
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.UseMnemonic = True
		Me.Label1.Visible = True
		Me.Label1.AutoSize = False
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label1.Name = "Label1"
		Me.Controls.Add(fraUserDetails)
		Me.Controls.Add(fraBlank)
		Me.Controls.Add(cmdCreateNewLogin)
		Me.Controls.Add(cmbUsers)
		Me.Controls.Add(Label1)
		Me.fraUserDetails.Controls.Add(picSign)
		Me.fraUserDetails.Controls.Add(IntegriSign1)
		Me.fraUserDetails.Controls.Add(Label10)
		Me.fraUserDetails.Controls.Add(lblSignatureObject)
		Me.fraUserDetails.Controls.Add(lblCreditCardNo)
		Me.fraUserDetails.Controls.Add(lblExpirationDate)
		Me.fraUserDetails.Controls.Add(lblSSN)
		Me.fraUserDetails.Controls.Add(lbleMail)
		Me.fraUserDetails.Controls.Add(lblPhoneNo)
		Me.fraUserDetails.Controls.Add(lblAddress)
		Me.fraUserDetails.Controls.Add(lblName)
		Me.fraUserDetails.Controls.Add(Label9)
		Me.fraUserDetails.Controls.Add(Label5)
		Me.fraUserDetails.Controls.Add(Label8)
		Me.fraUserDetails.Controls.Add(Label7)
		Me.fraUserDetails.Controls.Add(Label6)
		Me.fraUserDetails.Controls.Add(Label4)
		Me.fraUserDetails.Controls.Add(Label3)
		Me.fraBlank.Controls.Add(Label2)
		CType(Me.IntegriSign1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.fraUserDetails.ResumeLayout(False)
		Me.fraBlank.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
