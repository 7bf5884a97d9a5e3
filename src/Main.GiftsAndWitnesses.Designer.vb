Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents primaryGuardianAddressRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents primaryGuardianRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Private WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents specificGiftsLB As System.Windows.Forms.ListBox
    Friend WithEvents specificGiftRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents specificGiftAddressRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents specificGiftBeneficiaryRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents addBtn As System.Windows.Forms.Button
    Friend WithEvents addGeneralBtn As System.Windows.Forms.Button
    Friend WithEvents generalGiftLB As System.Windows.Forms.ListBox
    Friend WithEvents generalGift As System.Windows.Forms.RichTextBox
    Friend WithEvents generalGiftAddressRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents generalGiftBeneficiaryRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents primaryBeneficiaryAddressRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents primaryBeneficiaryNameRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents beneficiaryLabel As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents witness2AddressRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents witness2OccupationRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents witness2NameRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents witness1AddressRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents witness1OccupationRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents witness1NameRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents testamentRTB As System.Windows.Forms.RichTextBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents btnPrint As System.Windows.Forms.Button

End Class
