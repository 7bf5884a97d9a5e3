<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TFReactivate
	Inherits System.Windows.Forms.Form

	'Form reemplaza a Dispose para limpiar la lista de componentes.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	'Requerido por el Diseñador de Windows Forms
	Private components As System.ComponentModel.IContainer

	'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
	'Se puede modificar usando el Diseñador de Windows Forms.  
	'No lo modifique con el editor de código.
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Cancel As System.Windows.Forms.Button
	Public WithEvents Reactivate As System.Windows.Forms.Button
	Public WithEvents Forgot_password As System.Windows.Forms.Button
	Public WithEvents confirm_password As System.Windows.Forms.TextBox
	Public WithEvents new_password As System.Windows.Forms.TextBox
	Public WithEvents password As System.Windows.Forms.TextBox
	Public WithEvents Act_code_display As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Cancel = New System.Windows.Forms.Button
		Me.Reactivate = New System.Windows.Forms.Button
		Me.Forgot_password = New System.Windows.Forms.Button
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.confirm_password = New System.Windows.Forms.TextBox
		Me.new_password = New System.Windows.Forms.TextBox
		Me.password = New System.Windows.Forms.TextBox
		Me.Act_code_display = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Cancel
		'
		Me.Cancel.BackColor = System.Drawing.SystemColors.Control
		Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.Cancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cancel.Location = New System.Drawing.Point(337, 288)
		Me.Cancel.Name = "Cancel"
		Me.Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cancel.Size = New System.Drawing.Size(73, 25)
		Me.Cancel.TabIndex = 13
		Me.Cancel.Text = "&Cancel"
		Me.Cancel.UseVisualStyleBackColor = False
		'
		'Reactivate
		'
		Me.Reactivate.BackColor = System.Drawing.SystemColors.Control
		Me.Reactivate.Cursor = System.Windows.Forms.Cursors.Default
		Me.Reactivate.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.Reactivate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Reactivate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Reactivate.Location = New System.Drawing.Point(235, 288)
		Me.Reactivate.Name = "Reactivate"
		Me.Reactivate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Reactivate.Size = New System.Drawing.Size(95, 25)
		Me.Reactivate.TabIndex = 12
		Me.Reactivate.Text = "&Re-Activate"
		Me.Reactivate.UseVisualStyleBackColor = False
		'
		'Forgot_password
		'
		Me.Forgot_password.BackColor = System.Drawing.SystemColors.Control
		Me.Forgot_password.Cursor = System.Windows.Forms.Cursors.Default
		Me.Forgot_password.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Forgot_password.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Forgot_password.Location = New System.Drawing.Point(16, 288)
		Me.Forgot_password.Name = "Forgot_password"
		Me.Forgot_password.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Forgot_password.Size = New System.Drawing.Size(177, 25)
		Me.Forgot_password.TabIndex = 11
		Me.Forgot_password.Text = "&Forgot your Password ?"
		Me.Forgot_password.UseVisualStyleBackColor = False
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.confirm_password)
		Me.Frame2.Controls.Add(Me.new_password)
		Me.Frame2.Controls.Add(Me.password)
		Me.Frame2.Controls.Add(Me.Act_code_display)
		Me.Frame2.Controls.Add(Me.Label6)
		Me.Frame2.Controls.Add(Me.Label5)
		Me.Frame2.Controls.Add(Me.Label4)
		Me.Frame2.Controls.Add(Me.Label3)
		Me.Frame2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(16, 104)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(394, 169)
		Me.Frame2.TabIndex = 3
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Re-Activation Information"
		'
		'confirm_password
		'
		Me.confirm_password.AcceptsReturn = True
		Me.confirm_password.BackColor = System.Drawing.SystemColors.Window
		Me.confirm_password.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.confirm_password.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.confirm_password.ForeColor = System.Drawing.SystemColors.WindowText
		Me.confirm_password.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.confirm_password.Location = New System.Drawing.Point(235, 128)
		Me.confirm_password.MaxLength = 0
		Me.confirm_password.Name = "confirm_password"
		Me.confirm_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.confirm_password.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.confirm_password.Size = New System.Drawing.Size(105, 23)
		Me.confirm_password.TabIndex = 10
		'
		'new_password
		'
		Me.new_password.AcceptsReturn = True
		Me.new_password.BackColor = System.Drawing.SystemColors.Window
		Me.new_password.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.new_password.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.new_password.ForeColor = System.Drawing.SystemColors.WindowText
		Me.new_password.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.new_password.Location = New System.Drawing.Point(235, 104)
		Me.new_password.MaxLength = 0
		Me.new_password.Name = "new_password"
		Me.new_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.new_password.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.new_password.Size = New System.Drawing.Size(105, 23)
		Me.new_password.TabIndex = 9
		'
		'password
		'
		Me.password.AcceptsReturn = True
		Me.password.BackColor = System.Drawing.SystemColors.Window
		Me.password.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.password.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.password.ForeColor = System.Drawing.SystemColors.WindowText
		Me.password.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.password.Location = New System.Drawing.Point(235, 64)
		Me.password.MaxLength = 0
		Me.password.Name = "password"
		Me.password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.password.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.password.Size = New System.Drawing.Size(105, 23)
		Me.password.TabIndex = 8
		'
		'Act_code_display
		'
		Me.Act_code_display.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Act_code_display.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Act_code_display.Cursor = System.Windows.Forms.Cursors.Default
		Me.Act_code_display.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Act_code_display.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Act_code_display.Location = New System.Drawing.Point(131, 31)
		Me.Act_code_display.Name = "Act_code_display"
		Me.Act_code_display.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Act_code_display.Size = New System.Drawing.Size(209, 17)
		Me.Act_code_display.TabIndex = 14
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(16, 130)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(113, 17)
		Me.Label6.TabIndex = 7
		Me.Label6.Text = "Confirm :"
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(16, 107)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(194, 16)
		Me.Label5.TabIndex = 6
		Me.Label5.Text = "New (Never-used) Password :"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(16, 66)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(161, 17)
		Me.Label4.TabIndex = 5
		Me.Label4.Text = "Current Password :"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(16, 32)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(137, 17)
		Me.Label3.TabIndex = 4
		Me.Label3.Text = "Activation Code"
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.Label2)
		Me.Frame1.Controls.Add(Me.Label1)
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(16, 8)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(394, 89)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(17, 37)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(358, 49)
		Me.Label2.TabIndex = 2
		Me.Label2.Text = "Please confirm that you wish to re-activate it by entering your current password " & _
			"and then a new password."
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(5, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(270, 21)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "This code has already been activated !"
		'
		'TFReactivate
		'
		Me.AcceptButton = Me.Reactivate
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.Cancel
		Me.ClientSize = New System.Drawing.Size(431, 325)
		Me.ControlBox = False
		Me.Controls.Add(Me.Cancel)
		Me.Controls.Add(Me.Reactivate)
		Me.Controls.Add(Me.Forgot_password)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(3, 29)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "TFReactivate"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Product Activation"
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
End Class
