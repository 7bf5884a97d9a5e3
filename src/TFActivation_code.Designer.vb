<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TFActivation_code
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents activation_code As System.Windows.Forms.TextBox
    Public WithEvents Cancel As System.Windows.Forms.Button
    Public WithEvents Continue_Renamed As System.Windows.Forms.Button
    Public WithEvents Request_eval_code As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.activation_code = New System.Windows.Forms.TextBox
        Me.Cancel = New System.Windows.Forms.Button
        Me.Continue_Renamed = New System.Windows.Forms.Button
        Me.Request_eval_code = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'activation_code
        '
        Me.activation_code.AcceptsReturn = True
        Me.activation_code.BackColor = System.Drawing.SystemColors.Window
        Me.activation_code.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.activation_code.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.activation_code.ForeColor = System.Drawing.SystemColors.WindowText
        Me.activation_code.Location = New System.Drawing.Point(152, 48)
        Me.activation_code.MaxLength = 0
        Me.activation_code.Name = "activation_code"
        Me.activation_code.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.activation_code.Size = New System.Drawing.Size(209, 23)
        Me.activation_code.TabIndex = 0
        '
        'Cancel
        '
        Me.Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cancel.Location = New System.Drawing.Point(312, 112)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cancel.Size = New System.Drawing.Size(73, 25)
        Me.Cancel.TabIndex = 3
        Me.Cancel.Text = "&Cancel"
        Me.Cancel.UseVisualStyleBackColor = False
        '
        'Continue_Renamed
        '
        Me.Continue_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.Continue_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.Continue_Renamed.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Continue_Renamed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Continue_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Continue_Renamed.Location = New System.Drawing.Point(224, 112)
        Me.Continue_Renamed.Name = "Continue_Renamed"
        Me.Continue_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Continue_Renamed.Size = New System.Drawing.Size(81, 25)
        Me.Continue_Renamed.TabIndex = 2
        Me.Continue_Renamed.Text = "&Continue"
        Me.Continue_Renamed.UseVisualStyleBackColor = False
        '
        'Request_eval_code
        '
        Me.Request_eval_code.BackColor = System.Drawing.SystemColors.Control
        Me.Request_eval_code.Cursor = System.Windows.Forms.Cursors.Default
        Me.Request_eval_code.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Request_eval_code.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Request_eval_code.Location = New System.Drawing.Point(16, 112)
        Me.Request_eval_code.Name = "Request_eval_code"
        Me.Request_eval_code.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Request_eval_code.Size = New System.Drawing.Size(145, 25)
        Me.Request_eval_code.TabIndex = 1
        Me.Request_eval_code.Text = "&Request Eval Code"
        Me.Request_eval_code.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(16, 16)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(367, 81)
        Me.Frame1.TabIndex = 4
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Please enter your Activation Code"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(115, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Activation Code :"
        '
        'TFActivation_code
        '
        Me.AcceptButton = Me.Continue_Renamed
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(407, 148)
        Me.ControlBox = False
        Me.Controls.Add(Me.activation_code)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.Continue_Renamed)
        Me.Controls.Add(Me.Request_eval_code)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TFActivation_code"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Product Activation"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
