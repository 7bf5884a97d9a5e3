<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TFEvaluation_code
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
	Public WithEvents Send As System.Windows.Forms.Button
	Public WithEvents email As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Cancel = New System.Windows.Forms.Button
		Me.Send = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.email = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Cancel
		'
		Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.Cancel.Location = New System.Drawing.Point(312, 112)
		Me.Cancel.Name = "Cancel"
		Me.Cancel.Size = New System.Drawing.Size(73, 25)
		Me.Cancel.TabIndex = 2
		Me.Cancel.Text = "&Cancel"
		'
		'Send
		'
		Me.Send.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.Send.Location = New System.Drawing.Point(224, 112)
		Me.Send.Name = "Send"
		Me.Send.Size = New System.Drawing.Size(81, 25)
		Me.Send.TabIndex = 1
		Me.Send.Text = "&Send"
		'
		'Frame1
		'
		Me.Frame1.Controls.Add(Me.email)
		Me.Frame1.Controls.Add(Me.Label1)
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.Location = New System.Drawing.Point(16, 16)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Size = New System.Drawing.Size(367, 81)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Please enter the e-mail address for your Evaluation Code"
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(16, 37)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(113, 17)
		Me.Label1.Text = "E-mail :"
		'
		'email
		'
		Me.email.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.email.Location = New System.Drawing.Point(136, 34)
		Me.email.Name = "email"
		Me.email.Size = New System.Drawing.Size(209, 23)
		Me.email.TabIndex = 0
		'
		'TFEvaluation_code
		'
		Me.AcceptButton = Me.Send
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.Cancel
		Me.ClientSize = New System.Drawing.Size(407, 148)
		Me.ControlBox = False
		Me.Controls.Add(Me.Cancel)
		Me.Controls.Add(Me.Send)
		Me.Controls.Add(Me.Frame1)
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "TFEvaluation_code"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Evaluation Code"
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
