Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmCreateLogin
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		' This call is required by the Windows Form Designer.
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
	Public WithEvents cmdOK As System.Windows.Forms.Button
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents txtConfirmPassword As System.Windows.Forms.TextBox
	Public WithEvents cmbUserType As System.Windows.Forms.ComboBox
	Public WithEvents txtLoginName As System.Windows.Forms.TextBox
	Public WithEvents txtPassword As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmCreateLogin))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdOK = New System.Windows.Forms.Button
		Me.cmdCancel = New System.Windows.Forms.Button
		Me.txtConfirmPassword = New System.Windows.Forms.TextBox
		Me.cmbUserType = New System.Windows.Forms.ComboBox
		Me.txtLoginName = New System.Windows.Forms.TextBox
		Me.txtPassword = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "Enter the User Information"
		Me.ClientSize = New System.Drawing.Size(358, 213)
		Me.Location = New System.Drawing.Point(3, 22)
		Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("frmCreateLogin.Icon"), System.Drawing.Icon)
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
		Me.Name = "frmCreateLogin"
		Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdOK.Text = "OK"
		Me.AcceptButton = Me.cmdOK
		Me.cmdOK.Size = New System.Drawing.Size(89, 25)
		Me.cmdOK.Location = New System.Drawing.Point(72, 160)
		Me.cmdOK.TabIndex = 4
		Me.cmdOK.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOK.CausesValidation = True
		Me.cmdOK.Enabled = True
		Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOK.TabStop = True
		Me.cmdOK.Name = "cmdOK"
		Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CancelButton = Me.cmdCancel
		Me.cmdCancel.Text = "Cancel"
		Me.cmdCancel.Size = New System.Drawing.Size(89, 25)
		Me.cmdCancel.Location = New System.Drawing.Point(193, 160)
		Me.cmdCancel.TabIndex = 5
		Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCancel.CausesValidation = True
		Me.cmdCancel.Enabled = True
		Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCancel.TabStop = True
		Me.cmdCancel.Name = "cmdCancel"
		Me.txtConfirmPassword.AutoSize = False
		Me.txtConfirmPassword.Size = New System.Drawing.Size(177, 19)
		Me.txtConfirmPassword.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtConfirmPassword.Location = New System.Drawing.Point(128, 120)
		Me.txtConfirmPassword.MaxLength = 40
		Me.txtConfirmPassword.PasswordChar = Microsoft.VisualBasic.ChrW(42)
		Me.txtConfirmPassword.TabIndex = 3
		Me.txtConfirmPassword.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtConfirmPassword.AcceptsReturn = True
		Me.txtConfirmPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtConfirmPassword.BackColor = System.Drawing.SystemColors.Window
		Me.txtConfirmPassword.CausesValidation = True
		Me.txtConfirmPassword.Enabled = True
		Me.txtConfirmPassword.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtConfirmPassword.HideSelection = True
		Me.txtConfirmPassword.ReadOnly = False
		Me.txtConfirmPassword.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtConfirmPassword.MultiLine = False
		Me.txtConfirmPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtConfirmPassword.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtConfirmPassword.TabStop = True
		Me.txtConfirmPassword.Visible = True
		Me.txtConfirmPassword.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtConfirmPassword.Name = "txtConfirmPassword"
		Me.cmbUserType.Size = New System.Drawing.Size(177, 21)
		Me.cmbUserType.Location = New System.Drawing.Point(128, 56)
		Me.cmbUserType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbUserType.TabIndex = 1
		Me.cmbUserType.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbUserType.BackColor = System.Drawing.SystemColors.Window
		Me.cmbUserType.CausesValidation = True
		Me.cmbUserType.Enabled = True
		Me.cmbUserType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbUserType.IntegralHeight = True
		Me.cmbUserType.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbUserType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbUserType.Sorted = False
		Me.cmbUserType.TabStop = True
		Me.cmbUserType.Visible = True
		Me.cmbUserType.Name = "cmbUserType"
		Me.txtLoginName.AutoSize = False
		Me.txtLoginName.Size = New System.Drawing.Size(177, 19)
		Me.txtLoginName.Location = New System.Drawing.Point(129, 24)
		Me.txtLoginName.MaxLength = 40
		Me.txtLoginName.TabIndex = 0
		Me.txtLoginName.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLoginName.AcceptsReturn = True
		Me.txtLoginName.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtLoginName.BackColor = System.Drawing.SystemColors.Window
		Me.txtLoginName.CausesValidation = True
		Me.txtLoginName.Enabled = True
		Me.txtLoginName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLoginName.HideSelection = True
		Me.txtLoginName.ReadOnly = False
		Me.txtLoginName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLoginName.MultiLine = False
		Me.txtLoginName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLoginName.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtLoginName.TabStop = True
		Me.txtLoginName.Visible = True
		Me.txtLoginName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtLoginName.Name = "txtLoginName"
		Me.txtPassword.AutoSize = False
		Me.txtPassword.Size = New System.Drawing.Size(177, 19)
		Me.txtPassword.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtPassword.Location = New System.Drawing.Point(129, 88)
		Me.txtPassword.MaxLength = 40
		Me.txtPassword.PasswordChar = Microsoft.VisualBasic.ChrW(42)
		Me.txtPassword.TabIndex = 2
		Me.txtPassword.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPassword.AcceptsReturn = True
		Me.txtPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtPassword.BackColor = System.Drawing.SystemColors.Window
		Me.txtPassword.CausesValidation = True
		Me.txtPassword.Enabled = True
		Me.txtPassword.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPassword.HideSelection = True
		Me.txtPassword.ReadOnly = False
		Me.txtPassword.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPassword.MultiLine = False
		Me.txtPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPassword.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtPassword.TabStop = True
		Me.txtPassword.Visible = True
		Me.txtPassword.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtPassword.Name = "txtPassword"
		Me.Label4.Text = "Confirm Password :"
		Me.Label4.Size = New System.Drawing.Size(101, 13)
		Me.Label4.Location = New System.Drawing.Point(25, 120)
		Me.Label4.TabIndex = 9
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
		Me.Label1.Text = "User Type :"
		Me.Label1.Size = New System.Drawing.Size(56, 13)
		Me.Label1.Location = New System.Drawing.Point(62, 56)
		Me.Label1.TabIndex = 8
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
		Me.Label2.Text = "Login Name :"
		Me.Label2.Size = New System.Drawing.Size(62, 13)
		Me.Label2.Location = New System.Drawing.Point(56, 24)
		Me.Label2.TabIndex = 7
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
		Me.Label3.Text = "Password :"
		Me.Label3.Size = New System.Drawing.Size(53, 13)
		Me.Label3.Location = New System.Drawing.Point(65, 88)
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
		Me.Controls.Add(cmdOK)
		Me.Controls.Add(cmdCancel)
		Me.Controls.Add(txtConfirmPassword)
		Me.Controls.Add(cmbUserType)
		Me.Controls.Add(txtLoginName)
		Me.Controls.Add(txtPassword)
		Me.Controls.Add(Label4)
		Me.Controls.Add(Label1)
		Me.Controls.Add(Label2)
		Me.Controls.Add(Label3)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
