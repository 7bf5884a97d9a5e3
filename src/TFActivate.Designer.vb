<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TFActivate
	Inherits System.Windows.Forms.Form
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
	Public WithEvents Cancel As System.Windows.Forms.Button
	Public WithEvents Activate_Renamed As System.Windows.Forms.Button
	Public WithEvents email As System.Windows.Forms.TextBox
	Public WithEvents password As System.Windows.Forms.TextBox
	Public WithEvents Act_code_display As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Cancel = New System.Windows.Forms.Button
		Me.Activate_Renamed = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.email = New System.Windows.Forms.TextBox
		Me.password = New System.Windows.Forms.TextBox
		Me.Act_code_display = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Cancel
		'
		Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.Cancel.Location = New System.Drawing.Point(312, 144)
		Me.Cancel.Name = "Cancel"
		Me.Cancel.Size = New System.Drawing.Size(73, 25)
		Me.Cancel.TabIndex = 2
		Me.Cancel.Text = "&Cancel"
		'
		'Activate_Renamed
		'
		Me.Activate_Renamed.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.Activate_Renamed.Location = New System.Drawing.Point(224, 144)
		Me.Activate_Renamed.Name = "Activate_Renamed"
		Me.Activate_Renamed.Size = New System.Drawing.Size(81, 25)
		Me.Activate_Renamed.TabIndex = 1
		Me.Activate_Renamed.Text = "&Activate"
		'
		'Frame1
		'
		Me.Frame1.Controls.Add(Me.email)
		Me.Frame1.Controls.Add(Me.password)
		Me.Frame1.Controls.Add(Me.Act_code_display)
		Me.Frame1.Controls.Add(Me.Label3)
		Me.Frame1.Controls.Add(Me.Label2)
		Me.Frame1.Controls.Add(Me.Label1)
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.Location = New System.Drawing.Point(16, 16)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Size = New System.Drawing.Size(369, 113)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Activation Information"
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(16, 28)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(113, 17)
		Me.Label1.Text = "Activation Code :"
		'
		'Act_code_display
		'
		Me.Act_code_display.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Act_code_display.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Act_code_display.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Act_code_display.Location = New System.Drawing.Point(136, 27)
		Me.Act_code_display.Name = "Act_code_display"
		Me.Act_code_display.Size = New System.Drawing.Size(209, 21)
		'
		'Label2
		'
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(16, 56)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(113, 17)
		Me.Label2.Text = "Password :"
		'
		'password
		'
		Me.password.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.password.Location = New System.Drawing.Point(136, 53)
		Me.password.Name = "password"
		Me.password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.password.Size = New System.Drawing.Size(209, 23)
		Me.password.TabIndex = 0
		'
		'Label3
		'
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(16, 84)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(113, 17)
		Me.Label3.Text = "E-mail :"
		'
		'email
		'
		Me.email.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.email.Location = New System.Drawing.Point(136, 81)
		Me.email.Name = "email"
		Me.email.Size = New System.Drawing.Size(209, 23)
		Me.email.TabIndex = 1
		'
		'TFActivate
		'
		Me.AcceptButton = Me.Activate_Renamed
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.Cancel
		Me.ClientSize = New System.Drawing.Size(407, 180)
		Me.ControlBox = False
		Me.Controls.Add(Me.Cancel)
		Me.Controls.Add(Me.Activate_Renamed)
		Me.Controls.Add(Me.Frame1)
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "TFActivate"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Product Activation"
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
