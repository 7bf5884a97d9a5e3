Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents stateRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents secondaryExecutorOccupationRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents secondaryExecutorAddressRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents secondaryExecutorRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents primaryExecutorOccupationRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents primaryExecutorAddressRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents primaryExecutorRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents bonesCB As System.Windows.Forms.CheckBox
    Friend WithEvents lungsCB As System.Windows.Forms.CheckBox
    Friend WithEvents heartCB As System.Windows.Forms.CheckBox
    Friend WithEvents liverCB As System.Windows.Forms.CheckBox
    Friend WithEvents eyesCB As System.Windows.Forms.CheckBox
    Friend WithEvents kidneyCB As System.Windows.Forms.CheckBox
    Friend WithEvents anyCB As System.Windows.Forms.CheckBox
    Friend WithEvents anatomicalCB As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents otherWishesRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents intermentRB As System.Windows.Forms.RadioButton
    Friend WithEvents cremationRB As System.Windows.Forms.RadioButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents secondaryGuardianOccupationRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents secondaryGuardianAddressRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents secondaryGuardianRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents primaryGuardianOccupationRTB As System.Windows.Forms.RichTextBox
End Class
