<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmUserInfo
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
	Public WithEvents cmdStartSign As System.Windows.Forms.Button
	Public WithEvents cmdClearSign As System.Windows.Forms.Button
	Public WithEvents cmdSave As System.Windows.Forms.Button
	Public WithEvents IntegriSign1 As AxeSign3.AxesCapture
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents fraSignature As System.Windows.Forms.GroupBox
	Public WithEvents txtExpiryDate As System.Windows.Forms.TextBox
	Public WithEvents txtCreditCardNo As System.Windows.Forms.TextBox
	Public WithEvents txtCountry As System.Windows.Forms.TextBox
	Public WithEvents txtZip As System.Windows.Forms.TextBox
	Public WithEvents txtState As System.Windows.Forms.TextBox
	Public WithEvents txtCity As System.Windows.Forms.TextBox
	Public WithEvents txtAddress2 As System.Windows.Forms.TextBox
	Public WithEvents txtAddress1 As System.Windows.Forms.TextBox
	Public WithEvents txtPhoneNo As System.Windows.Forms.TextBox
	Public WithEvents txteMail As System.Windows.Forms.TextBox
	Public WithEvents txtSSN As System.Windows.Forms.TextBox
	Public WithEvents txtName As System.Windows.Forms.TextBox
	Public WithEvents cmdNext As System.Windows.Forms.Button
	Public WithEvents chkAgree As System.Windows.Forms.CheckBox
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents fraDetails As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmUserInfo))
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.fraSignature = New System.Windows.Forms.GroupBox
		Me.cmdStartSign = New System.Windows.Forms.Button
		Me.cmdClearSign = New System.Windows.Forms.Button
		Me.cmdSave = New System.Windows.Forms.Button
		Me.IntegriSign1 = New AxeSign3.AxesCapture
		Me.Label13 = New System.Windows.Forms.Label
		Me.fraDetails = New System.Windows.Forms.GroupBox
		Me.txtExpiryDate = New System.Windows.Forms.TextBox
		Me.txtCreditCardNo = New System.Windows.Forms.TextBox
		Me.txtCountry = New System.Windows.Forms.TextBox
		Me.txtZip = New System.Windows.Forms.TextBox
		Me.txtState = New System.Windows.Forms.TextBox
		Me.txtCity = New System.Windows.Forms.TextBox
		Me.txtAddress2 = New System.Windows.Forms.TextBox
		Me.txtAddress1 = New System.Windows.Forms.TextBox
		Me.txtPhoneNo = New System.Windows.Forms.TextBox
		Me.txteMail = New System.Windows.Forms.TextBox
		Me.txtSSN = New System.Windows.Forms.TextBox
		Me.txtName = New System.Windows.Forms.TextBox
		Me.cmdNext = New System.Windows.Forms.Button
		Me.chkAgree = New System.Windows.Forms.CheckBox
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.fraSignature.SuspendLayout()
		Me.fraDetails.SuspendLayout()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.IntegriSign1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "User Details"
		Me.ClientSize = New System.Drawing.Size(552, 358)
		Me.Location = New System.Drawing.Point(3, 22)
		Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("frmUserInfo.Icon"), System.Drawing.Icon)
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
		Me.Name = "frmUserInfo"
		Me.fraSignature.Size = New System.Drawing.Size(489, 193)
		Me.fraSignature.Location = New System.Drawing.Point(32, 72)
		Me.fraSignature.TabIndex = 30
		Me.fraSignature.Visible = False
		Me.fraSignature.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraSignature.BackColor = System.Drawing.SystemColors.Control
		Me.fraSignature.Enabled = True
		Me.fraSignature.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSignature.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraSignature.Name = "fraSignature"
		Me.cmdStartSign.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdStartSign.Text = "&Start Sign"
		Me.cmdStartSign.Size = New System.Drawing.Size(121, 25)
		Me.cmdStartSign.Location = New System.Drawing.Point(336, 40)
		Me.cmdStartSign.TabIndex = 14
		Me.cmdStartSign.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdStartSign.BackColor = System.Drawing.SystemColors.Control
		Me.cmdStartSign.CausesValidation = True
		Me.cmdStartSign.Enabled = True
		Me.cmdStartSign.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdStartSign.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdStartSign.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdStartSign.TabStop = True
		Me.cmdStartSign.Name = "cmdStartSign"
		Me.cmdClearSign.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdClearSign.Text = "&Clear Sign"
		Me.cmdClearSign.Size = New System.Drawing.Size(121, 25)
		Me.cmdClearSign.Location = New System.Drawing.Point(336, 80)
		Me.cmdClearSign.TabIndex = 15
		Me.cmdClearSign.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdClearSign.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClearSign.CausesValidation = True
		Me.cmdClearSign.Enabled = True
		Me.cmdClearSign.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClearSign.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClearSign.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClearSign.TabStop = True
		Me.cmdClearSign.Name = "cmdClearSign"
		Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdSave.Text = "Save"
		Me.AcceptButton = Me.cmdSave
		Me.cmdSave.Size = New System.Drawing.Size(121, 25)
		Me.cmdSave.Location = New System.Drawing.Point(160, 144)
		Me.cmdSave.TabIndex = 16
		Me.cmdSave.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSave.CausesValidation = True
		Me.cmdSave.Enabled = True
		Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSave.TabStop = True
		Me.cmdSave.Name = "cmdSave"
		Me.IntegriSign1.OcxState = CType(resources.GetObject("IntegriSign1.OcxState"), System.Windows.Forms.AxHost.State)
		Me.IntegriSign1.Size = New System.Drawing.Size(209, 89)
		Me.IntegriSign1.Location = New System.Drawing.Point(112, 32)
		Me.IntegriSign1.TabIndex = 32
		Me.IntegriSign1.Name = "IntegriSign1"
		Me.Label13.Text = "Signature :"
		Me.Label13.Size = New System.Drawing.Size(65, 17)
		Me.Label13.Location = New System.Drawing.Point(24, 32)
		Me.Label13.TabIndex = 31
		Me.Label13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Enabled = True
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.UseMnemonic = True
		Me.Label13.Visible = True
		Me.Label13.AutoSize = False
		Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label13.Name = "Label13"
		Me.fraDetails.Size = New System.Drawing.Size(521, 281)
		Me.fraDetails.Location = New System.Drawing.Point(16, 16)
		Me.fraDetails.TabIndex = 17
		Me.fraDetails.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraDetails.BackColor = System.Drawing.SystemColors.Control
		Me.fraDetails.Enabled = True
		Me.fraDetails.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDetails.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraDetails.Visible = True
		Me.fraDetails.Name = "fraDetails"
		Me.txtExpiryDate.AutoSize = False
		Me.txtExpiryDate.Size = New System.Drawing.Size(145, 19)
		Me.txtExpiryDate.Location = New System.Drawing.Point(360, 152)
		Me.txtExpiryDate.MaxLength = 50
		Me.txtExpiryDate.TabIndex = 11
		Me.txtExpiryDate.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtExpiryDate.AcceptsReturn = True
		Me.txtExpiryDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtExpiryDate.BackColor = System.Drawing.SystemColors.Window
		Me.txtExpiryDate.CausesValidation = True
		Me.txtExpiryDate.Enabled = True
		Me.txtExpiryDate.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtExpiryDate.HideSelection = True
		Me.txtExpiryDate.ReadOnly = False
		Me.txtExpiryDate.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtExpiryDate.MultiLine = False
		Me.txtExpiryDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtExpiryDate.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtExpiryDate.TabStop = True
		Me.txtExpiryDate.Visible = True
		Me.txtExpiryDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtExpiryDate.Name = "txtExpiryDate"
		Me.txtCreditCardNo.AutoSize = False
		Me.txtCreditCardNo.Size = New System.Drawing.Size(145, 19)
		Me.txtCreditCardNo.Location = New System.Drawing.Point(360, 128)
		Me.txtCreditCardNo.MaxLength = 50
		Me.txtCreditCardNo.TabIndex = 10
		Me.txtCreditCardNo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCreditCardNo.AcceptsReturn = True
		Me.txtCreditCardNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtCreditCardNo.BackColor = System.Drawing.SystemColors.Window
		Me.txtCreditCardNo.CausesValidation = True
		Me.txtCreditCardNo.Enabled = True
		Me.txtCreditCardNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCreditCardNo.HideSelection = True
		Me.txtCreditCardNo.ReadOnly = False
		Me.txtCreditCardNo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCreditCardNo.MultiLine = False
		Me.txtCreditCardNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCreditCardNo.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtCreditCardNo.TabStop = True
		Me.txtCreditCardNo.Visible = True
		Me.txtCreditCardNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtCreditCardNo.Name = "txtCreditCardNo"
		Me.txtCountry.AutoSize = False
		Me.txtCountry.Size = New System.Drawing.Size(145, 19)
		Me.txtCountry.Location = New System.Drawing.Point(360, 104)
		Me.txtCountry.MaxLength = 50
		Me.txtCountry.TabIndex = 9
		Me.txtCountry.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCountry.AcceptsReturn = True
		Me.txtCountry.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtCountry.BackColor = System.Drawing.SystemColors.Window
		Me.txtCountry.CausesValidation = True
		Me.txtCountry.Enabled = True
		Me.txtCountry.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCountry.HideSelection = True
		Me.txtCountry.ReadOnly = False
		Me.txtCountry.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCountry.MultiLine = False
		Me.txtCountry.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCountry.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtCountry.TabStop = True
		Me.txtCountry.Visible = True
		Me.txtCountry.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtCountry.Name = "txtCountry"
		Me.txtZip.AutoSize = False
		Me.txtZip.Size = New System.Drawing.Size(145, 19)
		Me.txtZip.Location = New System.Drawing.Point(360, 80)
		Me.txtZip.MaxLength = 50
		Me.txtZip.TabIndex = 8
		Me.txtZip.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtZip.AcceptsReturn = True
		Me.txtZip.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtZip.BackColor = System.Drawing.SystemColors.Window
		Me.txtZip.CausesValidation = True
		Me.txtZip.Enabled = True
		Me.txtZip.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtZip.HideSelection = True
		Me.txtZip.ReadOnly = False
		Me.txtZip.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtZip.MultiLine = False
		Me.txtZip.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtZip.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtZip.TabStop = True
		Me.txtZip.Visible = True
		Me.txtZip.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtZip.Name = "txtZip"
		Me.txtState.AutoSize = False
		Me.txtState.Size = New System.Drawing.Size(145, 19)
		Me.txtState.Location = New System.Drawing.Point(360, 56)
		Me.txtState.MaxLength = 50
		Me.txtState.TabIndex = 7
		Me.txtState.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtState.AcceptsReturn = True
		Me.txtState.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtState.BackColor = System.Drawing.SystemColors.Window
		Me.txtState.CausesValidation = True
		Me.txtState.Enabled = True
		Me.txtState.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtState.HideSelection = True
		Me.txtState.ReadOnly = False
		Me.txtState.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtState.MultiLine = False
		Me.txtState.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtState.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtState.TabStop = True
		Me.txtState.Visible = True
		Me.txtState.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtState.Name = "txtState"
		Me.txtCity.AutoSize = False
		Me.txtCity.Size = New System.Drawing.Size(145, 19)
		Me.txtCity.Location = New System.Drawing.Point(360, 32)
		Me.txtCity.MaxLength = 50
		Me.txtCity.TabIndex = 6
		Me.txtCity.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCity.AcceptsReturn = True
		Me.txtCity.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtCity.BackColor = System.Drawing.SystemColors.Window
		Me.txtCity.CausesValidation = True
		Me.txtCity.Enabled = True
		Me.txtCity.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCity.HideSelection = True
		Me.txtCity.ReadOnly = False
		Me.txtCity.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCity.MultiLine = False
		Me.txtCity.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCity.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtCity.TabStop = True
		Me.txtCity.Visible = True
		Me.txtCity.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtCity.Name = "txtCity"
		Me.txtAddress2.AutoSize = False
		Me.txtAddress2.Size = New System.Drawing.Size(153, 19)
		Me.txtAddress2.Location = New System.Drawing.Point(104, 152)
		Me.txtAddress2.MaxLength = 50
		Me.txtAddress2.TabIndex = 5
		Me.txtAddress2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAddress2.AcceptsReturn = True
		Me.txtAddress2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtAddress2.BackColor = System.Drawing.SystemColors.Window
		Me.txtAddress2.CausesValidation = True
		Me.txtAddress2.Enabled = True
		Me.txtAddress2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAddress2.HideSelection = True
		Me.txtAddress2.ReadOnly = False
		Me.txtAddress2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAddress2.MultiLine = False
		Me.txtAddress2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAddress2.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtAddress2.TabStop = True
		Me.txtAddress2.Visible = True
		Me.txtAddress2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtAddress2.Name = "txtAddress2"
		Me.txtAddress1.AutoSize = False
		Me.txtAddress1.Size = New System.Drawing.Size(153, 19)
		Me.txtAddress1.Location = New System.Drawing.Point(104, 128)
		Me.txtAddress1.MaxLength = 50
		Me.txtAddress1.TabIndex = 4
		Me.txtAddress1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAddress1.AcceptsReturn = True
		Me.txtAddress1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtAddress1.BackColor = System.Drawing.SystemColors.Window
		Me.txtAddress1.CausesValidation = True
		Me.txtAddress1.Enabled = True
		Me.txtAddress1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAddress1.HideSelection = True
		Me.txtAddress1.ReadOnly = False
		Me.txtAddress1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAddress1.MultiLine = False
		Me.txtAddress1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAddress1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtAddress1.TabStop = True
		Me.txtAddress1.Visible = True
		Me.txtAddress1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtAddress1.Name = "txtAddress1"
		Me.txtPhoneNo.AutoSize = False
		Me.txtPhoneNo.Size = New System.Drawing.Size(153, 19)
		Me.txtPhoneNo.Location = New System.Drawing.Point(104, 104)
		Me.txtPhoneNo.MaxLength = 50
		Me.txtPhoneNo.TabIndex = 3
		Me.txtPhoneNo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPhoneNo.AcceptsReturn = True
		Me.txtPhoneNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtPhoneNo.BackColor = System.Drawing.SystemColors.Window
		Me.txtPhoneNo.CausesValidation = True
		Me.txtPhoneNo.Enabled = True
		Me.txtPhoneNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPhoneNo.HideSelection = True
		Me.txtPhoneNo.ReadOnly = False
		Me.txtPhoneNo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPhoneNo.MultiLine = False
		Me.txtPhoneNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPhoneNo.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtPhoneNo.TabStop = True
		Me.txtPhoneNo.Visible = True
		Me.txtPhoneNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtPhoneNo.Name = "txtPhoneNo"
		Me.txteMail.AutoSize = False
		Me.txteMail.Size = New System.Drawing.Size(153, 19)
		Me.txteMail.Location = New System.Drawing.Point(104, 80)
		Me.txteMail.MaxLength = 50
		Me.txteMail.TabIndex = 2
		Me.txteMail.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txteMail.AcceptsReturn = True
		Me.txteMail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txteMail.BackColor = System.Drawing.SystemColors.Window
		Me.txteMail.CausesValidation = True
		Me.txteMail.Enabled = True
		Me.txteMail.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txteMail.HideSelection = True
		Me.txteMail.ReadOnly = False
		Me.txteMail.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txteMail.MultiLine = False
		Me.txteMail.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txteMail.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txteMail.TabStop = True
		Me.txteMail.Visible = True
		Me.txteMail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txteMail.Name = "txteMail"
		Me.txtSSN.AutoSize = False
		Me.txtSSN.Size = New System.Drawing.Size(153, 19)
		Me.txtSSN.Location = New System.Drawing.Point(104, 56)
		Me.txtSSN.MaxLength = 50
		Me.txtSSN.TabIndex = 1
		Me.txtSSN.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSSN.AcceptsReturn = True
		Me.txtSSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtSSN.BackColor = System.Drawing.SystemColors.Window
		Me.txtSSN.CausesValidation = True
		Me.txtSSN.Enabled = True
		Me.txtSSN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSSN.HideSelection = True
		Me.txtSSN.ReadOnly = False
		Me.txtSSN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSSN.MultiLine = False
		Me.txtSSN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSSN.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtSSN.TabStop = True
		Me.txtSSN.Visible = True
		Me.txtSSN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtSSN.Name = "txtSSN"
		Me.txtName.AutoSize = False
		Me.txtName.Size = New System.Drawing.Size(153, 19)
		Me.txtName.Location = New System.Drawing.Point(104, 32)
		Me.txtName.MaxLength = 50
		Me.txtName.TabIndex = 0
		Me.txtName.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtName.AcceptsReturn = True
		Me.txtName.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtName.BackColor = System.Drawing.SystemColors.Window
		Me.txtName.CausesValidation = True
		Me.txtName.Enabled = True
		Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtName.HideSelection = True
		Me.txtName.ReadOnly = False
		Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtName.MultiLine = False
		Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtName.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtName.TabStop = True
		Me.txtName.Visible = True
		Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtName.Name = "txtName"
		Me.cmdNext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdNext.Text = "&Next"
		Me.cmdNext.Enabled = False
		Me.cmdNext.Size = New System.Drawing.Size(97, 25)
		Me.cmdNext.Location = New System.Drawing.Point(392, 232)
		Me.cmdNext.TabIndex = 13
		Me.cmdNext.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdNext.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNext.CausesValidation = True
		Me.cmdNext.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNext.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNext.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNext.TabStop = True
		Me.cmdNext.Name = "cmdNext"
		Me.chkAgree.Text = "I agree that all the above information entered above is true."
		Me.chkAgree.Size = New System.Drawing.Size(321, 17)
		Me.chkAgree.Location = New System.Drawing.Point(72, 192)
		Me.chkAgree.TabIndex = 12
		Me.chkAgree.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkAgree.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.chkAgree.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.chkAgree.BackColor = System.Drawing.SystemColors.Control
		Me.chkAgree.CausesValidation = True
		Me.chkAgree.Enabled = True
		Me.chkAgree.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAgree.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkAgree.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkAgree.Appearance = System.Windows.Forms.Appearance.Normal
		Me.chkAgree.TabStop = True
		Me.chkAgree.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me.chkAgree.Visible = True
		Me.chkAgree.Name = "chkAgree"
		Me.Label12.Text = "Country :"
		Me.Label12.Size = New System.Drawing.Size(46, 13)
		Me.Label12.Location = New System.Drawing.Point(304, 104)
		Me.Label12.TabIndex = 29
		Me.Label12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Enabled = True
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.UseMnemonic = True
		Me.Label12.Visible = True
		Me.Label12.AutoSize = True
		Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label12.Name = "Label12"
		Me.Label11.Text = "Zip :"
		Me.Label11.Size = New System.Drawing.Size(21, 13)
		Me.Label11.Location = New System.Drawing.Point(329, 80)
		Me.Label11.TabIndex = 28
		Me.Label11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Enabled = True
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.UseMnemonic = True
		Me.Label11.Visible = True
		Me.Label11.AutoSize = True
		Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label11.Name = "Label11"
		Me.Label10.Text = "State :"
		Me.Label10.Size = New System.Drawing.Size(33, 13)
		Me.Label10.Location = New System.Drawing.Point(317, 56)
		Me.Label10.TabIndex = 27
		Me.Label10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Enabled = True
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.UseMnemonic = True
		Me.Label10.Visible = True
		Me.Label10.AutoSize = True
		Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label10.Name = "Label10"
		Me.Label2.Text = "City :"
		Me.Label2.Size = New System.Drawing.Size(26, 13)
		Me.Label2.Location = New System.Drawing.Point(324, 32)
		Me.Label2.TabIndex = 26
		Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Enabled = True
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.UseMnemonic = True
		Me.Label2.Visible = True
		Me.Label2.AutoSize = True
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label2.Name = "Label2"
		Me.Label1.Text = "Address2 :"
		Me.Label1.Size = New System.Drawing.Size(52, 13)
		Me.Label1.Location = New System.Drawing.Point(40, 152)
		Me.Label1.TabIndex = 25
		Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Enabled = True
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.UseMnemonic = True
		Me.Label1.Visible = True
		Me.Label1.AutoSize = True
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label1.Name = "Label1"
		Me.Label3.Text = "Name :"
		Me.Label3.Size = New System.Drawing.Size(34, 13)
		Me.Label3.Location = New System.Drawing.Point(58, 32)
		Me.Label3.TabIndex = 24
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
		Me.Label4.Text = "SSN :"
		Me.Label4.Size = New System.Drawing.Size(26, 13)
		Me.Label4.Location = New System.Drawing.Point(66, 56)
		Me.Label4.TabIndex = 23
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
		Me.Label6.Text = "Address1 :"
		Me.Label6.Size = New System.Drawing.Size(52, 13)
		Me.Label6.Location = New System.Drawing.Point(40, 128)
		Me.Label6.TabIndex = 22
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
		Me.Label7.Text = "Phone No. :"
		Me.Label7.Size = New System.Drawing.Size(57, 13)
		Me.Label7.Location = New System.Drawing.Point(35, 104)
		Me.Label7.TabIndex = 21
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
		Me.Label8.Text = "eMail :"
		Me.Label8.Size = New System.Drawing.Size(31, 13)
		Me.Label8.Location = New System.Drawing.Point(61, 80)
		Me.Label8.TabIndex = 20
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
		Me.Label5.Text = "Credit Card No. :"
		Me.Label5.Size = New System.Drawing.Size(82, 13)
		Me.Label5.Location = New System.Drawing.Point(268, 128)
		Me.Label5.TabIndex = 19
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
		Me.Label9.Text = "Expiration Date :"
		Me.Label9.Size = New System.Drawing.Size(81, 13)
		Me.Label9.Location = New System.Drawing.Point(269, 152)
		Me.Label9.TabIndex = 18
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
		Me.Controls.Add(fraSignature)
		Me.Controls.Add(fraDetails)
		Me.fraSignature.Controls.Add(cmdStartSign)
		Me.fraSignature.Controls.Add(cmdClearSign)
		Me.fraSignature.Controls.Add(cmdSave)
		Me.fraSignature.Controls.Add(IntegriSign1)
		Me.fraSignature.Controls.Add(Label13)
		Me.fraDetails.Controls.Add(txtExpiryDate)
		Me.fraDetails.Controls.Add(txtCreditCardNo)
		Me.fraDetails.Controls.Add(txtCountry)
		Me.fraDetails.Controls.Add(txtZip)
		Me.fraDetails.Controls.Add(txtState)
		Me.fraDetails.Controls.Add(txtCity)
		Me.fraDetails.Controls.Add(txtAddress2)
		Me.fraDetails.Controls.Add(txtAddress1)
		Me.fraDetails.Controls.Add(txtPhoneNo)
		Me.fraDetails.Controls.Add(txteMail)
		Me.fraDetails.Controls.Add(txtSSN)
		Me.fraDetails.Controls.Add(txtName)
		Me.fraDetails.Controls.Add(cmdNext)
		Me.fraDetails.Controls.Add(chkAgree)
		Me.fraDetails.Controls.Add(Label12)
		Me.fraDetails.Controls.Add(Label11)
		Me.fraDetails.Controls.Add(Label10)
		Me.fraDetails.Controls.Add(Label2)
		Me.fraDetails.Controls.Add(Label1)
		Me.fraDetails.Controls.Add(Label3)
		Me.fraDetails.Controls.Add(Label4)
		Me.fraDetails.Controls.Add(Label6)
		Me.fraDetails.Controls.Add(Label7)
		Me.fraDetails.Controls.Add(Label8)
		Me.fraDetails.Controls.Add(Label5)
		Me.fraDetails.Controls.Add(Label9)
		CType(Me.IntegriSign1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.fraSignature.ResumeLayout(False)
		Me.fraDetails.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
