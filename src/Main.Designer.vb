Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.IntrTab = New System.Windows.Forms.TabPage
        Me.OKBtn = New System.Windows.Forms.Button
        Me.introductionRTB = New System.Windows.Forms.RichTextBox
        Me.AboutYouTab = New System.Windows.Forms.TabPage
        Me.clearAYBtn = New System.Windows.Forms.Button
        Me.stateRTB = New System.Windows.Forms.RichTextBox
        Me.countryRTB = New System.Windows.Forms.RichTextBox
        Me.zipRTB = New System.Windows.Forms.RichTextBox
        Me.cityRTB = New System.Windows.Forms.RichTextBox
        Me.AddressRTB1 = New System.Windows.Forms.RichTextBox
        Me.FullNameRTB = New System.Windows.Forms.RichTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ExecTab = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.secondaryExecutorAddressRTB = New System.Windows.Forms.RichTextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.secondaryExecutorOccupationRTB = New System.Windows.Forms.RichTextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.secondaryExecutorRTB = New System.Windows.Forms.RichTextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.primaryExecutorRTB = New System.Windows.Forms.RichTextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.primaryExecutorAddressRTB = New System.Windows.Forms.RichTextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.primaryExecutorOccupationRTB = New System.Windows.Forms.RichTextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.clearExecFormBtn = New System.Windows.Forms.Button
        Me.BodyTab = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.anatomicalCB = New System.Windows.Forms.CheckBox
        Me.clearBDFormBtn = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.otherWishesRTB = New System.Windows.Forms.RichTextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.intermentRB = New System.Windows.Forms.RadioButton
        Me.cremationRB = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.bonesCB = New System.Windows.Forms.CheckBox
        Me.lungsCB = New System.Windows.Forms.CheckBox
        Me.heartCB = New System.Windows.Forms.CheckBox
        Me.liverCB = New System.Windows.Forms.CheckBox
        Me.eyesCB = New System.Windows.Forms.CheckBox
        Me.kidneyCB = New System.Windows.Forms.CheckBox
        Me.anyCB = New System.Windows.Forms.CheckBox
        Me.MinorsTab = New System.Windows.Forms.TabPage
        Me.minorChildrenCB = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.secondaryGuardianAddressRTB = New System.Windows.Forms.RichTextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.secondaryGuardianRTB = New System.Windows.Forms.RichTextBox
        Me.secondaryGuardianOccupationRTB = New System.Windows.Forms.RichTextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.primaryGuardianRTB = New System.Windows.Forms.RichTextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.primaryGuardianAddressRTB = New System.Windows.Forms.RichTextBox
        Me.primaryGuardianOccupationRTB = New System.Windows.Forms.RichTextBox
        Me.ageRTB = New System.Windows.Forms.MaskedTextBox
        Me.clearMCBtn = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.SpecificGiftsTab = New System.Windows.Forms.TabPage
        Me.Label41 = New System.Windows.Forms.Label
        Me.clearAllSGBtn = New System.Windows.Forms.Button
        Me.specificGiftsLB = New System.Windows.Forms.ListBox
        Me.clearSGBtn = New System.Windows.Forms.Button
        Me.specificGiftRTB = New System.Windows.Forms.RichTextBox
        Me.specificGiftAddressRTB = New System.Windows.Forms.RichTextBox
        Me.addBtn = New System.Windows.Forms.Button
        Me.specificGiftBeneficiaryRTB = New System.Windows.Forms.RichTextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.GeneralGiftsTab = New System.Windows.Forms.TabPage
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.clearGGForm = New System.Windows.Forms.Button
        Me.generalGiftLB = New System.Windows.Forms.ListBox
        Me.clearGGBtn = New System.Windows.Forms.Button
        Me.generalGift = New System.Windows.Forms.RichTextBox
        Me.generalGiftAddressRTB = New System.Windows.Forms.RichTextBox
        Me.addGeneralBtn = New System.Windows.Forms.Button
        Me.generalGiftBeneficiaryRTB = New System.Windows.Forms.RichTextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.ResidueTab = New System.Windows.Forms.TabPage
        Me.Label8 = New System.Windows.Forms.Label
        Me.residuePurposeRTB = New System.Windows.Forms.RichTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.totalAllocatedTB = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.clearEstateBtn = New System.Windows.Forms.Button
        Me.addEstateBtn = New System.Windows.Forms.Button
        Me.beneficiariesLB = New System.Windows.Forms.ListBox
        Me.percentageResidue = New System.Windows.Forms.MaskedTextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.clearResidueBtn = New System.Windows.Forms.Button
        Me.primaryBeneficiaryAddressRTB = New System.Windows.Forms.RichTextBox
        Me.primaryBeneficiaryNameRTB = New System.Windows.Forms.RichTextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.beneficiaryLabel = New System.Windows.Forms.Label
        Me.SimultaneousTab = New System.Windows.Forms.TabPage
        Me.simultaneousDeathRTB = New System.Windows.Forms.MaskedTextBox
        Me.clearSDFormBtn = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.WitnessesTab = New System.Windows.Forms.TabPage
        Me.clearWitnessesFormBtn = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.witness2AddressRTB = New System.Windows.Forms.RichTextBox
        Me.witness2OccupationRTB = New System.Windows.Forms.RichTextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.witness2NameRTB = New System.Windows.Forms.RichTextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.witness1AddressRTB = New System.Windows.Forms.RichTextBox
        Me.witness1OccupationRTB = New System.Windows.Forms.RichTextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.witness1NameRTB = New System.Windows.Forms.RichTextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TestamentTab = New System.Windows.Forms.TabPage
        Me.clearTestamentFormBtn = New System.Windows.Forms.Button
        Me.testamentRTB = New System.Windows.Forms.RichTextBox
        Me.FinishedTab = New System.Windows.Forms.TabPage
        Me.lastWillRTB = New RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
        Me.createWillBtn = New System.Windows.Forms.Button
        Me.prepareWillBtn = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TurnToolTipsOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.SupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnClose = New System.Windows.Forms.Button
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.btnPrint = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.saveBtn = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.openBtn = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.formToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.btnHelp = New System.Windows.Forms.Button
        Me.btnActivate = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.IntrTab.SuspendLayout()
        Me.AboutYouTab.SuspendLayout()
        Me.ExecTab.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.BodyTab.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.MinorsTab.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SpecificGiftsTab.SuspendLayout()
        Me.GeneralGiftsTab.SuspendLayout()
        Me.ResidueTab.SuspendLayout()
        Me.SimultaneousTab.SuspendLayout()
        Me.WitnessesTab.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TestamentTab.SuspendLayout()
        Me.FinishedTab.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.IntrTab)
        Me.TabControl1.Controls.Add(Me.AboutYouTab)
        Me.TabControl1.Controls.Add(Me.ExecTab)
        Me.TabControl1.Controls.Add(Me.BodyTab)
        Me.TabControl1.Controls.Add(Me.MinorsTab)
        Me.TabControl1.Controls.Add(Me.SpecificGiftsTab)
        Me.TabControl1.Controls.Add(Me.GeneralGiftsTab)
        Me.TabControl1.Controls.Add(Me.ResidueTab)
        Me.TabControl1.Controls.Add(Me.SimultaneousTab)
        Me.TabControl1.Controls.Add(Me.WitnessesTab)
        Me.TabControl1.Controls.Add(Me.TestamentTab)
        Me.TabControl1.Controls.Add(Me.FinishedTab)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 48)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(768, 432)
        Me.TabControl1.TabIndex = 0
        '
        'IntrTab
        '
        Me.IntrTab.BackColor = System.Drawing.Color.Lavender
        Me.IntrTab.Controls.Add(Me.OKBtn)
        Me.IntrTab.Controls.Add(Me.introductionRTB)
        Me.IntrTab.Location = New System.Drawing.Point(4, 40)
        Me.IntrTab.Name = "IntrTab"
        Me.IntrTab.Padding = New System.Windows.Forms.Padding(3)
        Me.IntrTab.Size = New System.Drawing.Size(760, 388)
        Me.IntrTab.TabIndex = 0
        Me.IntrTab.Text = "Introduction"
        Me.IntrTab.ToolTipText = "Click here to read the introduction"
        '
        'OKBtn
        '
        Me.OKBtn.Location = New System.Drawing.Point(676, 357)
        Me.OKBtn.Name = "OKBtn"
        Me.OKBtn.Size = New System.Drawing.Size(75, 23)
        Me.OKBtn.TabIndex = 1
        Me.OKBtn.Text = "Continue"
        Me.OKBtn.UseVisualStyleBackColor = True
        '
        'introductionRTB
        '
        Me.introductionRTB.BackColor = System.Drawing.Color.White
        Me.introductionRTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.introductionRTB.Location = New System.Drawing.Point(8, 10)
        Me.introductionRTB.Margin = New System.Windows.Forms.Padding(5)
        Me.introductionRTB.Name = "introductionRTB"
        Me.introductionRTB.ReadOnly = True
        Me.introductionRTB.Size = New System.Drawing.Size(744, 370)
        Me.introductionRTB.TabIndex = 0
        Me.introductionRTB.Text = ""
        '
        'AboutYouTab
        '
        Me.AboutYouTab.AutoScroll = True
        Me.AboutYouTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AboutYouTab.Controls.Add(Me.clearAYBtn)
        Me.AboutYouTab.Controls.Add(Me.stateRTB)
        Me.AboutYouTab.Controls.Add(Me.countryRTB)
        Me.AboutYouTab.Controls.Add(Me.zipRTB)
        Me.AboutYouTab.Controls.Add(Me.cityRTB)
        Me.AboutYouTab.Controls.Add(Me.AddressRTB1)
        Me.AboutYouTab.Controls.Add(Me.FullNameRTB)
        Me.AboutYouTab.Controls.Add(Me.Label6)
        Me.AboutYouTab.Controls.Add(Me.Label5)
        Me.AboutYouTab.Controls.Add(Me.Label4)
        Me.AboutYouTab.Controls.Add(Me.Label3)
        Me.AboutYouTab.Controls.Add(Me.Label2)
        Me.AboutYouTab.Controls.Add(Me.Label1)
        Me.HelpProvider1.SetHelpKeyword(Me.AboutYouTab, "Testator")
        Me.HelpProvider1.SetHelpNavigator(Me.AboutYouTab, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.HelpProvider1.SetHelpString(Me.AboutYouTab, "About You Page")
        Me.AboutYouTab.Location = New System.Drawing.Point(4, 40)
        Me.AboutYouTab.Name = "AboutYouTab"
        Me.AboutYouTab.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider1.SetShowHelp(Me.AboutYouTab, True)
        Me.AboutYouTab.Size = New System.Drawing.Size(760, 388)
        Me.AboutYouTab.TabIndex = 11
        Me.AboutYouTab.Text = "About You"
        '
        'clearAYBtn
        '
        Me.clearAYBtn.Location = New System.Drawing.Point(609, 359)
        Me.clearAYBtn.Name = "clearAYBtn"
        Me.clearAYBtn.Size = New System.Drawing.Size(129, 23)
        Me.clearAYBtn.TabIndex = 7
        Me.clearAYBtn.Text = "Clear All Fields"
        Me.clearAYBtn.UseVisualStyleBackColor = True
        '
        'stateRTB
        '
        Me.stateRTB.Location = New System.Drawing.Point(118, 170)
        Me.stateRTB.Multiline = False
        Me.stateRTB.Name = "stateRTB"
        Me.stateRTB.Size = New System.Drawing.Size(222, 20)
        Me.stateRTB.TabIndex = 3
        Me.stateRTB.Text = ""
        '
        'countryRTB
        '
        Me.countryRTB.Location = New System.Drawing.Point(118, 198)
        Me.countryRTB.Multiline = False
        Me.countryRTB.Name = "countryRTB"
        Me.countryRTB.Size = New System.Drawing.Size(222, 20)
        Me.countryRTB.TabIndex = 4
        Me.countryRTB.Text = ""
        '
        'zipRTB
        '
        Me.zipRTB.Location = New System.Drawing.Point(118, 224)
        Me.zipRTB.Multiline = False
        Me.zipRTB.Name = "zipRTB"
        Me.zipRTB.Size = New System.Drawing.Size(159, 20)
        Me.zipRTB.TabIndex = 5
        Me.zipRTB.Text = ""
        '
        'cityRTB
        '
        Me.cityRTB.Location = New System.Drawing.Point(118, 140)
        Me.cityRTB.Multiline = False
        Me.cityRTB.Name = "cityRTB"
        Me.cityRTB.Size = New System.Drawing.Size(611, 20)
        Me.cityRTB.TabIndex = 2
        Me.cityRTB.Text = ""
        '
        'AddressRTB1
        '
        Me.AddressRTB1.Location = New System.Drawing.Point(118, 112)
        Me.AddressRTB1.Multiline = False
        Me.AddressRTB1.Name = "AddressRTB1"
        Me.AddressRTB1.Size = New System.Drawing.Size(611, 20)
        Me.AddressRTB1.TabIndex = 1
        Me.AddressRTB1.Text = ""
        '
        'FullNameRTB
        '
        Me.HelpProvider1.SetHelpKeyword(Me.FullNameRTB, "")
        Me.HelpProvider1.SetHelpString(Me.FullNameRTB, "")
        Me.FullNameRTB.Location = New System.Drawing.Point(118, 82)
        Me.FullNameRTB.Multiline = False
        Me.FullNameRTB.Name = "FullNameRTB"
        Me.HelpProvider1.SetShowHelp(Me.FullNameRTB, True)
        Me.FullNameRTB.Size = New System.Drawing.Size(611, 20)
        Me.FullNameRTB.TabIndex = 0
        Me.FullNameRTB.Text = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(22, 230)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Zip/Postcode:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(69, 174)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "State:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(56, 201)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Country:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(78, 146)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "City:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(65, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Street:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(43, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Full Name:"
        '
        'ExecTab
        '
        Me.ExecTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ExecTab.Controls.Add(Me.GroupBox6)
        Me.ExecTab.Controls.Add(Me.GroupBox5)
        Me.ExecTab.Controls.Add(Me.clearExecFormBtn)
        Me.HelpProvider1.SetHelpNavigator(Me.ExecTab, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.ExecTab.Location = New System.Drawing.Point(4, 40)
        Me.ExecTab.Name = "ExecTab"
        Me.ExecTab.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider1.SetShowHelp(Me.ExecTab, True)
        Me.ExecTab.Size = New System.Drawing.Size(760, 388)
        Me.ExecTab.TabIndex = 1
        Me.ExecTab.Text = "Executors"
        Me.ExecTab.ToolTipText = "Click here to appoint your executors"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.secondaryExecutorAddressRTB)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.secondaryExecutorOccupationRTB)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.secondaryExecutorRTB)
        Me.GroupBox6.Location = New System.Drawing.Point(25, 185)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(713, 107)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Secondary Executor"
        '
        'secondaryExecutorAddressRTB
        '
        Me.secondaryExecutorAddressRTB.Location = New System.Drawing.Point(92, 46)
        Me.secondaryExecutorAddressRTB.Multiline = False
        Me.secondaryExecutorAddressRTB.Name = "secondaryExecutorAddressRTB"
        Me.secondaryExecutorAddressRTB.Size = New System.Drawing.Size(615, 20)
        Me.secondaryExecutorAddressRTB.TabIndex = 4
        Me.secondaryExecutorAddressRTB.Text = ""
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(19, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Full Name:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(30, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 13)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Address:"
        '
        'secondaryExecutorOccupationRTB
        '
        Me.secondaryExecutorOccupationRTB.Location = New System.Drawing.Point(92, 74)
        Me.secondaryExecutorOccupationRTB.Multiline = False
        Me.secondaryExecutorOccupationRTB.Name = "secondaryExecutorOccupationRTB"
        Me.secondaryExecutorOccupationRTB.Size = New System.Drawing.Size(615, 20)
        Me.secondaryExecutorOccupationRTB.TabIndex = 5
        Me.secondaryExecutorOccupationRTB.Text = ""
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(10, 79)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Occupation:"
        '
        'secondaryExecutorRTB
        '
        Me.secondaryExecutorRTB.Location = New System.Drawing.Point(92, 19)
        Me.secondaryExecutorRTB.Multiline = False
        Me.secondaryExecutorRTB.Name = "secondaryExecutorRTB"
        Me.secondaryExecutorRTB.Size = New System.Drawing.Size(615, 20)
        Me.secondaryExecutorRTB.TabIndex = 3
        Me.secondaryExecutorRTB.Text = ""
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.primaryExecutorRTB)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.primaryExecutorAddressRTB)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.primaryExecutorOccupationRTB)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Location = New System.Drawing.Point(25, 57)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(713, 106)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Primary Executor"
        '
        'primaryExecutorRTB
        '
        Me.primaryExecutorRTB.Location = New System.Drawing.Point(89, 19)
        Me.primaryExecutorRTB.Multiline = False
        Me.primaryExecutorRTB.Name = "primaryExecutorRTB"
        Me.primaryExecutorRTB.Size = New System.Drawing.Size(615, 20)
        Me.primaryExecutorRTB.TabIndex = 0
        Me.primaryExecutorRTB.Text = ""
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Full Name:"
        '
        'primaryExecutorAddressRTB
        '
        Me.primaryExecutorAddressRTB.Location = New System.Drawing.Point(89, 45)
        Me.primaryExecutorAddressRTB.Multiline = False
        Me.primaryExecutorAddressRTB.Name = "primaryExecutorAddressRTB"
        Me.primaryExecutorAddressRTB.Size = New System.Drawing.Size(615, 20)
        Me.primaryExecutorAddressRTB.TabIndex = 1
        Me.primaryExecutorAddressRTB.Text = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(27, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Address:"
        '
        'primaryExecutorOccupationRTB
        '
        Me.primaryExecutorOccupationRTB.Location = New System.Drawing.Point(89, 71)
        Me.primaryExecutorOccupationRTB.Multiline = False
        Me.primaryExecutorOccupationRTB.Name = "primaryExecutorOccupationRTB"
        Me.primaryExecutorOccupationRTB.Size = New System.Drawing.Size(615, 20)
        Me.primaryExecutorOccupationRTB.TabIndex = 2
        Me.primaryExecutorOccupationRTB.Text = ""
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(7, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Occupation:"
        '
        'clearExecFormBtn
        '
        Me.clearExecFormBtn.Location = New System.Drawing.Point(609, 359)
        Me.clearExecFormBtn.Name = "clearExecFormBtn"
        Me.clearExecFormBtn.Size = New System.Drawing.Size(129, 23)
        Me.clearExecFormBtn.TabIndex = 6
        Me.clearExecFormBtn.Text = "Clear All Fields"
        Me.clearExecFormBtn.UseVisualStyleBackColor = True
        '
        'BodyTab
        '
        Me.BodyTab.BackColor = System.Drawing.Color.Lavender
        Me.BodyTab.Controls.Add(Me.GroupBox9)
        Me.BodyTab.Controls.Add(Me.clearBDFormBtn)
        Me.BodyTab.Controls.Add(Me.GroupBox2)
        Me.BodyTab.Controls.Add(Me.GroupBox1)
        Me.HelpProvider1.SetHelpNavigator(Me.BodyTab, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.BodyTab.Location = New System.Drawing.Point(4, 40)
        Me.BodyTab.Name = "BodyTab"
        Me.BodyTab.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider1.SetShowHelp(Me.BodyTab, True)
        Me.BodyTab.Size = New System.Drawing.Size(760, 388)
        Me.BodyTab.TabIndex = 2
        Me.BodyTab.Text = "Body Disposal"
        Me.BodyTab.ToolTipText = "Click here to enter details for disposal of your body and funeral wishes"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.anatomicalCB)
        Me.GroupBox9.Location = New System.Drawing.Point(21, 18)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(682, 72)
        Me.GroupBox9.TabIndex = 5
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Research Use"
        '
        'anatomicalCB
        '
        Me.anatomicalCB.AutoSize = True
        Me.anatomicalCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anatomicalCB.Location = New System.Drawing.Point(18, 32)
        Me.anatomicalCB.Name = "anatomicalCB"
        Me.anatomicalCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.anatomicalCB.Size = New System.Drawing.Size(255, 17)
        Me.anatomicalCB.TabIndex = 0
        Me.anatomicalCB.Text = "Anatomical/Scientific/Medical Research"
        Me.anatomicalCB.UseVisualStyleBackColor = True
        '
        'clearBDFormBtn
        '
        Me.clearBDFormBtn.Location = New System.Drawing.Point(609, 359)
        Me.clearBDFormBtn.Name = "clearBDFormBtn"
        Me.clearBDFormBtn.Size = New System.Drawing.Size(129, 23)
        Me.clearBDFormBtn.TabIndex = 4
        Me.clearBDFormBtn.Text = "Clear All Fields"
        Me.clearBDFormBtn.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.otherWishesRTB)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.intermentRB)
        Me.GroupBox2.Controls.Add(Me.cremationRB)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(21, 199)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(720, 138)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Funeral Arrangements"
        '
        'otherWishesRTB
        '
        Me.otherWishesRTB.Location = New System.Drawing.Point(100, 64)
        Me.otherWishesRTB.Name = "otherWishesRTB"
        Me.otherWishesRTB.Size = New System.Drawing.Size(608, 60)
        Me.otherWishesRTB.TabIndex = 2
        Me.otherWishesRTB.Text = ""
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(87, 13)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Other Wishes:"
        '
        'intermentRB
        '
        Me.intermentRB.AutoSize = True
        Me.intermentRB.Location = New System.Drawing.Point(167, 29)
        Me.intermentRB.Name = "intermentRB"
        Me.intermentRB.Size = New System.Drawing.Size(78, 17)
        Me.intermentRB.TabIndex = 1
        Me.intermentRB.TabStop = True
        Me.intermentRB.Text = "Interment"
        Me.intermentRB.UseVisualStyleBackColor = True
        '
        'cremationRB
        '
        Me.cremationRB.AutoSize = True
        Me.cremationRB.Location = New System.Drawing.Point(68, 29)
        Me.cremationRB.Name = "cremationRB"
        Me.cremationRB.Size = New System.Drawing.Size(81, 17)
        Me.cremationRB.TabIndex = 0
        Me.cremationRB.TabStop = True
        Me.cremationRB.Text = "Cremation"
        Me.cremationRB.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 33)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(39, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Type:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.bonesCB)
        Me.GroupBox1.Controls.Add(Me.lungsCB)
        Me.GroupBox1.Controls.Add(Me.heartCB)
        Me.GroupBox1.Controls.Add(Me.liverCB)
        Me.GroupBox1.Controls.Add(Me.eyesCB)
        Me.GroupBox1.Controls.Add(Me.kidneyCB)
        Me.GroupBox1.Controls.Add(Me.anyCB)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(21, 96)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(682, 82)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Use body parts for transplantation purposes"
        '
        'bonesCB
        '
        Me.bonesCB.AutoSize = True
        Me.bonesCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bonesCB.Location = New System.Drawing.Point(486, 55)
        Me.bonesCB.Name = "bonesCB"
        Me.bonesCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.bonesCB.Size = New System.Drawing.Size(65, 17)
        Me.bonesCB.TabIndex = 6
        Me.bonesCB.Text = "Bones:"
        Me.bonesCB.UseVisualStyleBackColor = True
        '
        'lungsCB
        '
        Me.lungsCB.AutoSize = True
        Me.lungsCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lungsCB.Location = New System.Drawing.Point(332, 55)
        Me.lungsCB.Name = "lungsCB"
        Me.lungsCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lungsCB.Size = New System.Drawing.Size(64, 17)
        Me.lungsCB.TabIndex = 5
        Me.lungsCB.Text = "Lungs:"
        Me.lungsCB.UseVisualStyleBackColor = True
        '
        'heartCB
        '
        Me.heartCB.AutoSize = True
        Me.heartCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.heartCB.Location = New System.Drawing.Point(193, 55)
        Me.heartCB.Name = "heartCB"
        Me.heartCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.heartCB.Size = New System.Drawing.Size(61, 17)
        Me.heartCB.TabIndex = 4
        Me.heartCB.Text = "Heart:"
        Me.heartCB.UseVisualStyleBackColor = True
        '
        'liverCB
        '
        Me.liverCB.AutoSize = True
        Me.liverCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.liverCB.Location = New System.Drawing.Point(493, 32)
        Me.liverCB.Name = "liverCB"
        Me.liverCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.liverCB.Size = New System.Drawing.Size(58, 17)
        Me.liverCB.TabIndex = 3
        Me.liverCB.Text = "Liver:"
        Me.liverCB.UseVisualStyleBackColor = True
        '
        'eyesCB
        '
        Me.eyesCB.AutoSize = True
        Me.eyesCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eyesCB.Location = New System.Drawing.Point(339, 32)
        Me.eyesCB.Name = "eyesCB"
        Me.eyesCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.eyesCB.Size = New System.Drawing.Size(57, 17)
        Me.eyesCB.TabIndex = 2
        Me.eyesCB.Text = "Eyes:"
        Me.eyesCB.UseVisualStyleBackColor = True
        '
        'kidneyCB
        '
        Me.kidneyCB.AutoSize = True
        Me.kidneyCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kidneyCB.Location = New System.Drawing.Point(180, 32)
        Me.kidneyCB.Name = "kidneyCB"
        Me.kidneyCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.kidneyCB.Size = New System.Drawing.Size(74, 17)
        Me.kidneyCB.TabIndex = 1
        Me.kidneyCB.Text = "Kidneys:"
        Me.kidneyCB.UseVisualStyleBackColor = True
        '
        'anyCB
        '
        Me.anyCB.AutoSize = True
        Me.anyCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anyCB.Location = New System.Drawing.Point(18, 32)
        Me.anyCB.Name = "anyCB"
        Me.anyCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.anyCB.Size = New System.Drawing.Size(97, 17)
        Me.anyCB.TabIndex = 0
        Me.anyCB.Text = "Any required"
        Me.anyCB.UseVisualStyleBackColor = True
        '
        'MinorsTab
        '
        Me.MinorsTab.BackColor = System.Drawing.Color.Lavender
        Me.MinorsTab.Controls.Add(Me.minorChildrenCB)
        Me.MinorsTab.Controls.Add(Me.GroupBox8)
        Me.MinorsTab.Controls.Add(Me.GroupBox7)
        Me.MinorsTab.Controls.Add(Me.ageRTB)
        Me.MinorsTab.Controls.Add(Me.clearMCBtn)
        Me.MinorsTab.Controls.Add(Me.Label40)
        Me.HelpProvider1.SetHelpNavigator(Me.MinorsTab, System.Windows.Forms.HelpNavigator.Index)
        Me.MinorsTab.Location = New System.Drawing.Point(4, 40)
        Me.MinorsTab.Name = "MinorsTab"
        Me.MinorsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider1.SetShowHelp(Me.MinorsTab, True)
        Me.MinorsTab.Size = New System.Drawing.Size(760, 388)
        Me.MinorsTab.TabIndex = 3
        Me.MinorsTab.Text = "Minor Children"
        Me.MinorsTab.ToolTipText = "Click here to enter details of guardianship of minor children"
        '
        'minorChildrenCB
        '
        Me.minorChildrenCB.AutoSize = True
        Me.minorChildrenCB.Location = New System.Drawing.Point(31, 34)
        Me.minorChildrenCB.Name = "minorChildrenCB"
        Me.minorChildrenCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.minorChildrenCB.Size = New System.Drawing.Size(107, 17)
        Me.minorChildrenCB.TabIndex = 0
        Me.minorChildrenCB.Text = "Minor Children"
        Me.minorChildrenCB.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.secondaryGuardianAddressRTB)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.secondaryGuardianRTB)
        Me.GroupBox8.Controls.Add(Me.secondaryGuardianOccupationRTB)
        Me.GroupBox8.Location = New System.Drawing.Point(31, 189)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(707, 116)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Secondary Guardian"
        '
        'secondaryGuardianAddressRTB
        '
        Me.secondaryGuardianAddressRTB.Enabled = False
        Me.secondaryGuardianAddressRTB.Location = New System.Drawing.Point(89, 50)
        Me.secondaryGuardianAddressRTB.Multiline = False
        Me.secondaryGuardianAddressRTB.Name = "secondaryGuardianAddressRTB"
        Me.secondaryGuardianAddressRTB.Size = New System.Drawing.Size(599, 20)
        Me.secondaryGuardianAddressRTB.TabIndex = 1
        Me.secondaryGuardianAddressRTB.Text = ""
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(16, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(67, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Full Name:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(27, 54)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 13)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "Address:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(7, 84)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 13)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Occupation:"
        '
        'secondaryGuardianRTB
        '
        Me.secondaryGuardianRTB.Enabled = False
        Me.secondaryGuardianRTB.Location = New System.Drawing.Point(89, 20)
        Me.secondaryGuardianRTB.Multiline = False
        Me.secondaryGuardianRTB.Name = "secondaryGuardianRTB"
        Me.secondaryGuardianRTB.Size = New System.Drawing.Size(599, 20)
        Me.secondaryGuardianRTB.TabIndex = 0
        Me.secondaryGuardianRTB.Text = ""
        '
        'secondaryGuardianOccupationRTB
        '
        Me.secondaryGuardianOccupationRTB.Enabled = False
        Me.secondaryGuardianOccupationRTB.Location = New System.Drawing.Point(89, 80)
        Me.secondaryGuardianOccupationRTB.Multiline = False
        Me.secondaryGuardianOccupationRTB.Name = "secondaryGuardianOccupationRTB"
        Me.secondaryGuardianOccupationRTB.Size = New System.Drawing.Size(599, 20)
        Me.secondaryGuardianOccupationRTB.TabIndex = 2
        Me.secondaryGuardianOccupationRTB.Text = ""
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.primaryGuardianRTB)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.Label20)
        Me.GroupBox7.Controls.Add(Me.primaryGuardianAddressRTB)
        Me.GroupBox7.Controls.Add(Me.primaryGuardianOccupationRTB)
        Me.GroupBox7.Location = New System.Drawing.Point(31, 73)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(707, 109)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Primary Guardian"
        '
        'primaryGuardianRTB
        '
        Me.primaryGuardianRTB.Enabled = False
        Me.primaryGuardianRTB.Location = New System.Drawing.Point(89, 19)
        Me.primaryGuardianRTB.Multiline = False
        Me.primaryGuardianRTB.Name = "primaryGuardianRTB"
        Me.primaryGuardianRTB.Size = New System.Drawing.Size(599, 20)
        Me.primaryGuardianRTB.TabIndex = 0
        Me.primaryGuardianRTB.Text = ""
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(16, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(67, 13)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "Full Name:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(27, 50)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 13)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Address:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(7, 79)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(76, 13)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "Occupation:"
        '
        'primaryGuardianAddressRTB
        '
        Me.primaryGuardianAddressRTB.Enabled = False
        Me.primaryGuardianAddressRTB.Location = New System.Drawing.Point(89, 46)
        Me.primaryGuardianAddressRTB.Multiline = False
        Me.primaryGuardianAddressRTB.Name = "primaryGuardianAddressRTB"
        Me.primaryGuardianAddressRTB.Size = New System.Drawing.Size(599, 20)
        Me.primaryGuardianAddressRTB.TabIndex = 1
        Me.primaryGuardianAddressRTB.Text = ""
        '
        'primaryGuardianOccupationRTB
        '
        Me.primaryGuardianOccupationRTB.Enabled = False
        Me.primaryGuardianOccupationRTB.Location = New System.Drawing.Point(89, 75)
        Me.primaryGuardianOccupationRTB.Multiline = False
        Me.primaryGuardianOccupationRTB.Name = "primaryGuardianOccupationRTB"
        Me.primaryGuardianOccupationRTB.Size = New System.Drawing.Size(599, 20)
        Me.primaryGuardianOccupationRTB.TabIndex = 2
        Me.primaryGuardianOccupationRTB.Text = ""
        '
        'ageRTB
        '
        Me.ageRTB.Enabled = False
        Me.ageRTB.Location = New System.Drawing.Point(120, 311)
        Me.ageRTB.Mask = "00"
        Me.ageRTB.Name = "ageRTB"
        Me.ageRTB.Size = New System.Drawing.Size(107, 20)
        Me.ageRTB.TabIndex = 3
        '
        'clearMCBtn
        '
        Me.clearMCBtn.Location = New System.Drawing.Point(609, 359)
        Me.clearMCBtn.Name = "clearMCBtn"
        Me.clearMCBtn.Size = New System.Drawing.Size(129, 23)
        Me.clearMCBtn.TabIndex = 4
        Me.clearMCBtn.Text = "Clear All Fields"
        Me.clearMCBtn.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(1, 311)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(112, 13)
        Me.Label40.TabIndex = 5
        Me.Label40.Text = "Age of Inheritance"
        '
        'SpecificGiftsTab
        '
        Me.SpecificGiftsTab.BackColor = System.Drawing.Color.Lavender
        Me.SpecificGiftsTab.Controls.Add(Me.Label41)
        Me.SpecificGiftsTab.Controls.Add(Me.clearAllSGBtn)
        Me.SpecificGiftsTab.Controls.Add(Me.specificGiftsLB)
        Me.SpecificGiftsTab.Controls.Add(Me.clearSGBtn)
        Me.SpecificGiftsTab.Controls.Add(Me.specificGiftRTB)
        Me.SpecificGiftsTab.Controls.Add(Me.specificGiftAddressRTB)
        Me.SpecificGiftsTab.Controls.Add(Me.addBtn)
        Me.SpecificGiftsTab.Controls.Add(Me.specificGiftBeneficiaryRTB)
        Me.SpecificGiftsTab.Controls.Add(Me.Label25)
        Me.SpecificGiftsTab.Controls.Add(Me.Label24)
        Me.SpecificGiftsTab.Controls.Add(Me.Label23)
        Me.HelpProvider1.SetHelpNavigator(Me.SpecificGiftsTab, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.SpecificGiftsTab.Location = New System.Drawing.Point(4, 40)
        Me.SpecificGiftsTab.Name = "SpecificGiftsTab"
        Me.SpecificGiftsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider1.SetShowHelp(Me.SpecificGiftsTab, True)
        Me.SpecificGiftsTab.Size = New System.Drawing.Size(760, 388)
        Me.SpecificGiftsTab.TabIndex = 4
        Me.SpecificGiftsTab.Text = "Specific Gifts"
        Me.SpecificGiftsTab.ToolTipText = "Click here to enter details of specific gifts"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(23, 152)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(57, 13)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = "Gifts List"
        '
        'clearAllSGBtn
        '
        Me.clearAllSGBtn.Location = New System.Drawing.Point(609, 359)
        Me.clearAllSGBtn.Name = "clearAllSGBtn"
        Me.clearAllSGBtn.Size = New System.Drawing.Size(129, 23)
        Me.clearAllSGBtn.TabIndex = 7
        Me.clearAllSGBtn.Text = "Clear All Fields"
        Me.clearAllSGBtn.UseVisualStyleBackColor = True
        '
        'specificGiftsLB
        '
        Me.specificGiftsLB.ColumnWidth = 20
        Me.specificGiftsLB.FormattingEnabled = True
        Me.specificGiftsLB.Location = New System.Drawing.Point(85, 152)
        Me.specificGiftsLB.Name = "specificGiftsLB"
        Me.specificGiftsLB.Size = New System.Drawing.Size(653, 199)
        Me.specificGiftsLB.TabIndex = 3
        '
        'clearSGBtn
        '
        Me.clearSGBtn.Location = New System.Drawing.Point(221, 119)
        Me.clearSGBtn.Name = "clearSGBtn"
        Me.clearSGBtn.Size = New System.Drawing.Size(129, 23)
        Me.clearSGBtn.TabIndex = 5
        Me.clearSGBtn.Text = "Clear Fields Above"
        Me.clearSGBtn.UseVisualStyleBackColor = True
        '
        'specificGiftRTB
        '
        Me.specificGiftRTB.Location = New System.Drawing.Point(85, 89)
        Me.specificGiftRTB.Multiline = False
        Me.specificGiftRTB.Name = "specificGiftRTB"
        Me.specificGiftRTB.Size = New System.Drawing.Size(653, 20)
        Me.specificGiftRTB.TabIndex = 2
        Me.specificGiftRTB.Text = ""
        '
        'specificGiftAddressRTB
        '
        Me.specificGiftAddressRTB.Location = New System.Drawing.Point(85, 63)
        Me.specificGiftAddressRTB.Multiline = False
        Me.specificGiftAddressRTB.Name = "specificGiftAddressRTB"
        Me.specificGiftAddressRTB.Size = New System.Drawing.Size(653, 20)
        Me.specificGiftAddressRTB.TabIndex = 1
        Me.specificGiftAddressRTB.Text = ""
        '
        'addBtn
        '
        Me.addBtn.Location = New System.Drawing.Point(86, 119)
        Me.addBtn.Name = "addBtn"
        Me.addBtn.Size = New System.Drawing.Size(129, 23)
        Me.addBtn.TabIndex = 4
        Me.addBtn.Text = "Add Gift To List"
        Me.addBtn.UseVisualStyleBackColor = True
        '
        'specificGiftBeneficiaryRTB
        '
        Me.specificGiftBeneficiaryRTB.Location = New System.Drawing.Point(86, 37)
        Me.specificGiftBeneficiaryRTB.Multiline = False
        Me.specificGiftBeneficiaryRTB.Name = "specificGiftBeneficiaryRTB"
        Me.specificGiftBeneficiaryRTB.Size = New System.Drawing.Size(652, 20)
        Me.specificGiftBeneficiaryRTB.TabIndex = 0
        Me.specificGiftBeneficiaryRTB.Text = ""
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(49, 90)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(31, 13)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Gift:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(24, 67)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(56, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Address:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 41)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(74, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Beneficiary:"
        '
        'GeneralGiftsTab
        '
        Me.GeneralGiftsTab.BackColor = System.Drawing.Color.Lavender
        Me.GeneralGiftsTab.Controls.Add(Me.Label26)
        Me.GeneralGiftsTab.Controls.Add(Me.Label42)
        Me.GeneralGiftsTab.Controls.Add(Me.clearGGForm)
        Me.GeneralGiftsTab.Controls.Add(Me.generalGiftLB)
        Me.GeneralGiftsTab.Controls.Add(Me.clearGGBtn)
        Me.GeneralGiftsTab.Controls.Add(Me.generalGift)
        Me.GeneralGiftsTab.Controls.Add(Me.generalGiftAddressRTB)
        Me.GeneralGiftsTab.Controls.Add(Me.addGeneralBtn)
        Me.GeneralGiftsTab.Controls.Add(Me.generalGiftBeneficiaryRTB)
        Me.GeneralGiftsTab.Controls.Add(Me.Label27)
        Me.GeneralGiftsTab.Controls.Add(Me.Label28)
        Me.HelpProvider1.SetHelpNavigator(Me.GeneralGiftsTab, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.GeneralGiftsTab.Location = New System.Drawing.Point(4, 40)
        Me.GeneralGiftsTab.Name = "GeneralGiftsTab"
        Me.GeneralGiftsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider1.SetShowHelp(Me.GeneralGiftsTab, True)
        Me.GeneralGiftsTab.Size = New System.Drawing.Size(760, 388)
        Me.GeneralGiftsTab.TabIndex = 5
        Me.GeneralGiftsTab.Text = "General Gifts"
        Me.GeneralGiftsTab.ToolTipText = "Click here to enter details of general gifts"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(19, 152)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(61, 13)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "Gifts List:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(49, 93)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(31, 13)
        Me.Label42.TabIndex = 14
        Me.Label42.Text = "Gift:"
        '
        'clearGGForm
        '
        Me.clearGGForm.Location = New System.Drawing.Point(609, 359)
        Me.clearGGForm.Name = "clearGGForm"
        Me.clearGGForm.Size = New System.Drawing.Size(129, 23)
        Me.clearGGForm.TabIndex = 7
        Me.clearGGForm.Text = "Clear All Fields"
        Me.clearGGForm.UseVisualStyleBackColor = True
        '
        'generalGiftLB
        '
        Me.generalGiftLB.FormattingEnabled = True
        Me.generalGiftLB.Location = New System.Drawing.Point(86, 152)
        Me.generalGiftLB.Name = "generalGiftLB"
        Me.generalGiftLB.Size = New System.Drawing.Size(652, 186)
        Me.generalGiftLB.TabIndex = 3
        '
        'clearGGBtn
        '
        Me.clearGGBtn.Location = New System.Drawing.Point(221, 119)
        Me.clearGGBtn.Name = "clearGGBtn"
        Me.clearGGBtn.Size = New System.Drawing.Size(129, 23)
        Me.clearGGBtn.TabIndex = 5
        Me.clearGGBtn.Text = "Clear Fields Above"
        Me.clearGGBtn.UseVisualStyleBackColor = True
        '
        'generalGift
        '
        Me.generalGift.Location = New System.Drawing.Point(85, 89)
        Me.generalGift.Multiline = False
        Me.generalGift.Name = "generalGift"
        Me.generalGift.Size = New System.Drawing.Size(653, 20)
        Me.generalGift.TabIndex = 2
        Me.generalGift.Text = ""
        '
        'generalGiftAddressRTB
        '
        Me.generalGiftAddressRTB.Location = New System.Drawing.Point(85, 63)
        Me.generalGiftAddressRTB.Multiline = False
        Me.generalGiftAddressRTB.Name = "generalGiftAddressRTB"
        Me.generalGiftAddressRTB.Size = New System.Drawing.Size(653, 20)
        Me.generalGiftAddressRTB.TabIndex = 1
        Me.generalGiftAddressRTB.Text = ""
        '
        'addGeneralBtn
        '
        Me.addGeneralBtn.Location = New System.Drawing.Point(86, 119)
        Me.addGeneralBtn.Name = "addGeneralBtn"
        Me.addGeneralBtn.Size = New System.Drawing.Size(129, 23)
        Me.addGeneralBtn.TabIndex = 4
        Me.addGeneralBtn.Text = "Add Gift To List"
        Me.addGeneralBtn.UseVisualStyleBackColor = True
        '
        'generalGiftBeneficiaryRTB
        '
        Me.generalGiftBeneficiaryRTB.Location = New System.Drawing.Point(86, 37)
        Me.generalGiftBeneficiaryRTB.Multiline = False
        Me.generalGiftBeneficiaryRTB.Name = "generalGiftBeneficiaryRTB"
        Me.generalGiftBeneficiaryRTB.Size = New System.Drawing.Size(652, 20)
        Me.generalGiftBeneficiaryRTB.TabIndex = 0
        Me.generalGiftBeneficiaryRTB.Text = ""
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(24, 67)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 13)
        Me.Label27.TabIndex = 13
        Me.Label27.Text = "Address:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(6, 40)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(74, 13)
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "Beneficiary:"
        '
        'ResidueTab
        '
        Me.ResidueTab.BackColor = System.Drawing.Color.Lavender
        Me.ResidueTab.Controls.Add(Me.Label8)
        Me.ResidueTab.Controls.Add(Me.residuePurposeRTB)
        Me.ResidueTab.Controls.Add(Me.Label7)
        Me.ResidueTab.Controls.Add(Me.totalAllocatedTB)
        Me.ResidueTab.Controls.Add(Me.Label30)
        Me.ResidueTab.Controls.Add(Me.clearEstateBtn)
        Me.ResidueTab.Controls.Add(Me.addEstateBtn)
        Me.ResidueTab.Controls.Add(Me.beneficiariesLB)
        Me.ResidueTab.Controls.Add(Me.percentageResidue)
        Me.ResidueTab.Controls.Add(Me.Label43)
        Me.ResidueTab.Controls.Add(Me.clearResidueBtn)
        Me.ResidueTab.Controls.Add(Me.primaryBeneficiaryAddressRTB)
        Me.ResidueTab.Controls.Add(Me.primaryBeneficiaryNameRTB)
        Me.ResidueTab.Controls.Add(Me.Label29)
        Me.ResidueTab.Controls.Add(Me.beneficiaryLabel)
        Me.HelpProvider1.SetHelpNavigator(Me.ResidueTab, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.ResidueTab.Location = New System.Drawing.Point(4, 40)
        Me.ResidueTab.Name = "ResidueTab"
        Me.ResidueTab.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider1.SetShowHelp(Me.ResidueTab, True)
        Me.ResidueTab.Size = New System.Drawing.Size(760, 388)
        Me.ResidueTab.TabIndex = 6
        Me.ResidueTab.Text = "Estate Residue"
        Me.ResidueTab.ToolTipText = "Click here to enter details for the disposal of your estate residue"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 260)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Gifts List:"
        '
        'residuePurposeRTB
        '
        Me.residuePurposeRTB.Location = New System.Drawing.Point(85, 89)
        Me.residuePurposeRTB.Multiline = False
        Me.residuePurposeRTB.Name = "residuePurposeRTB"
        Me.residuePurposeRTB.Size = New System.Drawing.Size(653, 20)
        Me.residuePurposeRTB.TabIndex = 2
        Me.residuePurposeRTB.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 87)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Purpose"
        '
        'totalAllocatedTB
        '
        Me.totalAllocatedTB.BackColor = System.Drawing.Color.Lavender
        Me.totalAllocatedTB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.totalAllocatedTB.Location = New System.Drawing.Point(312, 115)
        Me.totalAllocatedTB.Name = "totalAllocatedTB"
        Me.totalAllocatedTB.ReadOnly = True
        Me.totalAllocatedTB.Size = New System.Drawing.Size(100, 20)
        Me.totalAllocatedTB.TabIndex = 13
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(194, 119)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(118, 13)
        Me.Label30.TabIndex = 12
        Me.Label30.Text = "Total Allocated (%):"
        '
        'clearEstateBtn
        '
        Me.clearEstateBtn.Location = New System.Drawing.Point(221, 145)
        Me.clearEstateBtn.Name = "clearEstateBtn"
        Me.clearEstateBtn.Size = New System.Drawing.Size(129, 23)
        Me.clearEstateBtn.TabIndex = 5
        Me.clearEstateBtn.Text = "Clear Fields Above"
        Me.clearEstateBtn.UseVisualStyleBackColor = True
        '
        'addEstateBtn
        '
        Me.addEstateBtn.Location = New System.Drawing.Point(86, 146)
        Me.addEstateBtn.Name = "addEstateBtn"
        Me.addEstateBtn.Size = New System.Drawing.Size(129, 23)
        Me.addEstateBtn.TabIndex = 4
        Me.addEstateBtn.Text = "Add Gift To List"
        Me.addEstateBtn.UseVisualStyleBackColor = True
        '
        'beneficiariesLB
        '
        Me.beneficiariesLB.FormattingEnabled = True
        Me.beneficiariesLB.Location = New System.Drawing.Point(86, 180)
        Me.beneficiariesLB.Name = "beneficiariesLB"
        Me.beneficiariesLB.Size = New System.Drawing.Size(652, 173)
        Me.beneficiariesLB.TabIndex = 4
        '
        'percentageResidue
        '
        Me.percentageResidue.Location = New System.Drawing.Point(86, 115)
        Me.percentageResidue.Mask = "000"
        Me.percentageResidue.Name = "percentageResidue"
        Me.percentageResidue.Size = New System.Drawing.Size(100, 20)
        Me.percentageResidue.TabIndex = 3
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(1, 119)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(76, 13)
        Me.Label43.TabIndex = 11
        Me.Label43.Text = "Percentage:"
        '
        'clearResidueBtn
        '
        Me.clearResidueBtn.Location = New System.Drawing.Point(609, 359)
        Me.clearResidueBtn.Name = "clearResidueBtn"
        Me.clearResidueBtn.Size = New System.Drawing.Size(129, 23)
        Me.clearResidueBtn.TabIndex = 6
        Me.clearResidueBtn.Text = "Clear All Fields"
        Me.clearResidueBtn.UseVisualStyleBackColor = True
        '
        'primaryBeneficiaryAddressRTB
        '
        Me.primaryBeneficiaryAddressRTB.Location = New System.Drawing.Point(85, 63)
        Me.primaryBeneficiaryAddressRTB.Multiline = False
        Me.primaryBeneficiaryAddressRTB.Name = "primaryBeneficiaryAddressRTB"
        Me.primaryBeneficiaryAddressRTB.Size = New System.Drawing.Size(653, 20)
        Me.primaryBeneficiaryAddressRTB.TabIndex = 1
        Me.primaryBeneficiaryAddressRTB.Text = ""
        '
        'primaryBeneficiaryNameRTB
        '
        Me.primaryBeneficiaryNameRTB.Location = New System.Drawing.Point(86, 37)
        Me.primaryBeneficiaryNameRTB.Multiline = False
        Me.primaryBeneficiaryNameRTB.Name = "primaryBeneficiaryNameRTB"
        Me.primaryBeneficiaryNameRTB.Size = New System.Drawing.Size(652, 20)
        Me.primaryBeneficiaryNameRTB.TabIndex = 0
        Me.primaryBeneficiaryNameRTB.Text = ""
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(21, 61)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(56, 13)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "Address:"
        '
        'beneficiaryLabel
        '
        Me.beneficiaryLabel.AutoSize = True
        Me.beneficiaryLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beneficiaryLabel.Location = New System.Drawing.Point(3, 41)
        Me.beneficiaryLabel.Name = "beneficiaryLabel"
        Me.beneficiaryLabel.Size = New System.Drawing.Size(74, 13)
        Me.beneficiaryLabel.TabIndex = 8
        Me.beneficiaryLabel.Text = "Beneficiary:"
        '
        'SimultaneousTab
        '
        Me.SimultaneousTab.BackColor = System.Drawing.Color.Lavender
        Me.SimultaneousTab.Controls.Add(Me.simultaneousDeathRTB)
        Me.SimultaneousTab.Controls.Add(Me.clearSDFormBtn)
        Me.SimultaneousTab.Controls.Add(Me.Label33)
        Me.SimultaneousTab.Controls.Add(Me.Label32)
        Me.HelpProvider1.SetHelpNavigator(Me.SimultaneousTab, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.SimultaneousTab.Location = New System.Drawing.Point(4, 40)
        Me.SimultaneousTab.Name = "SimultaneousTab"
        Me.SimultaneousTab.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider1.SetShowHelp(Me.SimultaneousTab, True)
        Me.SimultaneousTab.Size = New System.Drawing.Size(760, 388)
        Me.SimultaneousTab.TabIndex = 7
        Me.SimultaneousTab.Text = "Simultaneous Death"
        Me.SimultaneousTab.ToolTipText = "Click here todefine simultaneous death age"
        '
        'simultaneousDeathRTB
        '
        Me.simultaneousDeathRTB.Location = New System.Drawing.Point(330, 184)
        Me.simultaneousDeathRTB.Mask = "000"
        Me.simultaneousDeathRTB.Name = "simultaneousDeathRTB"
        Me.simultaneousDeathRTB.Size = New System.Drawing.Size(100, 20)
        Me.simultaneousDeathRTB.TabIndex = 18
        Me.simultaneousDeathRTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'clearSDFormBtn
        '
        Me.clearSDFormBtn.Location = New System.Drawing.Point(609, 359)
        Me.clearSDFormBtn.Name = "clearSDFormBtn"
        Me.clearSDFormBtn.Size = New System.Drawing.Size(129, 23)
        Me.clearSDFormBtn.TabIndex = 1
        Me.clearSDFormBtn.Text = "Clear All Fields"
        Me.clearSDFormBtn.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(446, 188)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(107, 13)
        Me.Label33.TabIndex = 17
        Me.Label33.Text = "days of my death."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(113, 188)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(197, 13)
        Me.Label32.TabIndex = 15
        Me.Label32.Text = "Simultaneous death occurs within"
        '
        'WitnessesTab
        '
        Me.WitnessesTab.BackColor = System.Drawing.Color.Lavender
        Me.WitnessesTab.Controls.Add(Me.clearWitnessesFormBtn)
        Me.WitnessesTab.Controls.Add(Me.GroupBox4)
        Me.WitnessesTab.Controls.Add(Me.GroupBox3)
        Me.HelpProvider1.SetHelpNavigator(Me.WitnessesTab, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.WitnessesTab.Location = New System.Drawing.Point(4, 40)
        Me.WitnessesTab.Name = "WitnessesTab"
        Me.WitnessesTab.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider1.SetShowHelp(Me.WitnessesTab, True)
        Me.WitnessesTab.Size = New System.Drawing.Size(760, 388)
        Me.WitnessesTab.TabIndex = 8
        Me.WitnessesTab.Text = "Witnesses"
        Me.WitnessesTab.ToolTipText = "Click here to enter details of witnesses"
        '
        'clearWitnessesFormBtn
        '
        Me.clearWitnessesFormBtn.Location = New System.Drawing.Point(609, 359)
        Me.clearWitnessesFormBtn.Name = "clearWitnessesFormBtn"
        Me.clearWitnessesFormBtn.Size = New System.Drawing.Size(129, 23)
        Me.clearWitnessesFormBtn.TabIndex = 0
        Me.clearWitnessesFormBtn.Text = "Clear All Fields"
        Me.clearWitnessesFormBtn.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.witness2AddressRTB)
        Me.GroupBox4.Controls.Add(Me.witness2OccupationRTB)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.witness2NameRTB)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(26, 156)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(716, 120)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Witness No: 2"
        '
        'witness2AddressRTB
        '
        Me.witness2AddressRTB.Location = New System.Drawing.Point(103, 53)
        Me.witness2AddressRTB.Multiline = False
        Me.witness2AddressRTB.Name = "witness2AddressRTB"
        Me.witness2AddressRTB.Size = New System.Drawing.Size(600, 20)
        Me.witness2AddressRTB.TabIndex = 1
        Me.witness2AddressRTB.Text = ""
        '
        'witness2OccupationRTB
        '
        Me.witness2OccupationRTB.Location = New System.Drawing.Point(103, 85)
        Me.witness2OccupationRTB.Multiline = False
        Me.witness2OccupationRTB.Name = "witness2OccupationRTB"
        Me.witness2OccupationRTB.Size = New System.Drawing.Size(600, 20)
        Me.witness2OccupationRTB.TabIndex = 2
        Me.witness2OccupationRTB.Text = ""
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(40, 24)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(43, 13)
        Me.Label37.TabIndex = 12
        Me.Label37.Text = "Name:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(27, 57)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 13)
        Me.Label38.TabIndex = 13
        Me.Label38.Text = "Address:"
        '
        'witness2NameRTB
        '
        Me.witness2NameRTB.Location = New System.Drawing.Point(103, 20)
        Me.witness2NameRTB.Multiline = False
        Me.witness2NameRTB.Name = "witness2NameRTB"
        Me.witness2NameRTB.Size = New System.Drawing.Size(600, 20)
        Me.witness2NameRTB.TabIndex = 0
        Me.witness2NameRTB.Text = ""
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(7, 89)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(76, 13)
        Me.Label39.TabIndex = 14
        Me.Label39.Text = "Occupation:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.witness1AddressRTB)
        Me.GroupBox3.Controls.Add(Me.witness1OccupationRTB)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.witness1NameRTB)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(26, 28)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(716, 120)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Witness No: 1"
        '
        'witness1AddressRTB
        '
        Me.witness1AddressRTB.Location = New System.Drawing.Point(103, 55)
        Me.witness1AddressRTB.Multiline = False
        Me.witness1AddressRTB.Name = "witness1AddressRTB"
        Me.witness1AddressRTB.Size = New System.Drawing.Size(600, 20)
        Me.witness1AddressRTB.TabIndex = 1
        Me.witness1AddressRTB.Text = ""
        '
        'witness1OccupationRTB
        '
        Me.witness1OccupationRTB.Location = New System.Drawing.Point(103, 87)
        Me.witness1OccupationRTB.Multiline = False
        Me.witness1OccupationRTB.Name = "witness1OccupationRTB"
        Me.witness1OccupationRTB.Size = New System.Drawing.Size(600, 20)
        Me.witness1OccupationRTB.TabIndex = 2
        Me.witness1OccupationRTB.Text = ""
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(40, 26)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(43, 13)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "Name:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(27, 59)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(56, 13)
        Me.Label35.TabIndex = 13
        Me.Label35.Text = "Address:"
        '
        'witness1NameRTB
        '
        Me.witness1NameRTB.Location = New System.Drawing.Point(103, 22)
        Me.witness1NameRTB.Multiline = False
        Me.witness1NameRTB.Name = "witness1NameRTB"
        Me.witness1NameRTB.Size = New System.Drawing.Size(600, 20)
        Me.witness1NameRTB.TabIndex = 0
        Me.witness1NameRTB.Text = ""
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(7, 91)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(76, 13)
        Me.Label34.TabIndex = 14
        Me.Label34.Text = "Occupation:"
        '
        'TestamentTab
        '
        Me.TestamentTab.BackColor = System.Drawing.Color.Lavender
        Me.TestamentTab.Controls.Add(Me.clearTestamentFormBtn)
        Me.TestamentTab.Controls.Add(Me.testamentRTB)
        Me.HelpProvider1.SetHelpNavigator(Me.TestamentTab, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.TestamentTab.Location = New System.Drawing.Point(4, 40)
        Me.TestamentTab.Name = "TestamentTab"
        Me.TestamentTab.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider1.SetShowHelp(Me.TestamentTab, True)
        Me.TestamentTab.Size = New System.Drawing.Size(760, 388)
        Me.TestamentTab.TabIndex = 9
        Me.TestamentTab.Text = "Testament"
        Me.TestamentTab.ToolTipText = "Click here to enter your testament"
        '
        'clearTestamentFormBtn
        '
        Me.clearTestamentFormBtn.Location = New System.Drawing.Point(609, 359)
        Me.clearTestamentFormBtn.Name = "clearTestamentFormBtn"
        Me.clearTestamentFormBtn.Size = New System.Drawing.Size(129, 23)
        Me.clearTestamentFormBtn.TabIndex = 1
        Me.clearTestamentFormBtn.Text = "Clear All Fields"
        Me.clearTestamentFormBtn.UseVisualStyleBackColor = True
        '
        'testamentRTB
        '
        Me.testamentRTB.AcceptsTab = True
        Me.testamentRTB.Location = New System.Drawing.Point(16, 16)
        Me.testamentRTB.Name = "testamentRTB"
        Me.testamentRTB.Size = New System.Drawing.Size(728, 322)
        Me.testamentRTB.TabIndex = 0
        Me.testamentRTB.Text = ""
        '
        'FinishedTab
        '
        Me.FinishedTab.BackColor = System.Drawing.Color.Lavender
        Me.FinishedTab.Controls.Add(Me.lastWillRTB)
        Me.FinishedTab.Controls.Add(Me.createWillBtn)
        Me.FinishedTab.Controls.Add(Me.prepareWillBtn)
        Me.HelpProvider1.SetHelpNavigator(Me.FinishedTab, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.FinishedTab.Location = New System.Drawing.Point(4, 40)
        Me.FinishedTab.Name = "FinishedTab"
        Me.FinishedTab.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider1.SetShowHelp(Me.FinishedTab, True)
        Me.FinishedTab.Size = New System.Drawing.Size(760, 388)
        Me.FinishedTab.TabIndex = 10
        Me.FinishedTab.Text = "Finished"
        '
        'lastWillRTB
        '
        Me.lastWillRTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lastWillRTB.Location = New System.Drawing.Point(22, 17)
        Me.lastWillRTB.Name = "lastWillRTB"
        Me.lastWillRTB.ReadOnly = True
        Me.lastWillRTB.Size = New System.Drawing.Size(716, 327)
        Me.lastWillRTB.TabIndex = 14
        Me.lastWillRTB.Text = ""
        '
        'createWillBtn
        '
        Me.createWillBtn.Location = New System.Drawing.Point(634, 359)
        Me.createWillBtn.Name = "createWillBtn"
        Me.createWillBtn.Size = New System.Drawing.Size(104, 23)
        Me.createWillBtn.TabIndex = 13
        Me.createWillBtn.Text = "Create Will"
        Me.createWillBtn.UseVisualStyleBackColor = True
        '
        'prepareWillBtn
        '
        Me.prepareWillBtn.Location = New System.Drawing.Point(245, 359)
        Me.prepareWillBtn.Name = "prepareWillBtn"
        Me.prepareWillBtn.Size = New System.Drawing.Size(271, 23)
        Me.prepareWillBtn.TabIndex = 4
        Me.prepareWillBtn.Text = "Test Will Format Only - No Error Checking"
        Me.prepareWillBtn.UseVisualStyleBackColor = True
        Me.prepareWillBtn.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.PreferencesToolStripMenuItem, Me.HelpToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(792, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem1, Me.OpenToolStripMenuItem1, Me.toolStripSeparator6, Me.SaveToolStripMenuItem1, Me.toolStripSeparator7, Me.PrintToolStripMenuItem1, Me.toolStripSeparator8, Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem1.Text = "&File"
        '
        'NewToolStripMenuItem1
        '
        Me.NewToolStripMenuItem1.Image = CType(resources.GetObject("NewToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem1.Name = "NewToolStripMenuItem1"
        Me.NewToolStripMenuItem1.Size = New System.Drawing.Size(111, 22)
        Me.NewToolStripMenuItem1.Text = "&New"
        Me.NewToolStripMenuItem1.ToolTipText = "Click to clear all fields on all pages."
        '
        'OpenToolStripMenuItem1
        '
        Me.OpenToolStripMenuItem1.Image = CType(resources.GetObject("OpenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem1.Name = "OpenToolStripMenuItem1"
        Me.OpenToolStripMenuItem1.Size = New System.Drawing.Size(111, 22)
        Me.OpenToolStripMenuItem1.Text = "&Open"
        Me.OpenToolStripMenuItem1.ToolTipText = "Open an existing Will"
        '
        'toolStripSeparator6
        '
        Me.toolStripSeparator6.Name = "toolStripSeparator6"
        Me.toolStripSeparator6.Size = New System.Drawing.Size(108, 6)
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.Image = CType(resources.GetObject("SaveToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(111, 22)
        Me.SaveToolStripMenuItem1.Text = "&Save"
        Me.SaveToolStripMenuItem1.ToolTipText = "Save your Will"
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        Me.toolStripSeparator7.Size = New System.Drawing.Size(108, 6)
        '
        'PrintToolStripMenuItem1
        '
        Me.PrintToolStripMenuItem1.Enabled = False
        Me.PrintToolStripMenuItem1.Image = CType(resources.GetObject("PrintToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripMenuItem1.Name = "PrintToolStripMenuItem1"
        Me.PrintToolStripMenuItem1.Size = New System.Drawing.Size(111, 22)
        Me.PrintToolStripMenuItem1.Text = "&Print"
        Me.PrintToolStripMenuItem1.ToolTipText = "Print your Will"
        '
        'toolStripSeparator8
        '
        Me.toolStripSeparator8.Name = "toolStripSeparator8"
        Me.toolStripSeparator8.Size = New System.Drawing.Size(108, 6)
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(111, 22)
        Me.ExitToolStripMenuItem1.Text = "E&xit"
        Me.ExitToolStripMenuItem1.ToolTipText = "Exit the program"
        '
        'PreferencesToolStripMenuItem
        '
        Me.PreferencesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TurnToolTipsOffToolStripMenuItem})
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        Me.PreferencesToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.PreferencesToolStripMenuItem.Text = "Preferences"
        '
        'TurnToolTipsOffToolStripMenuItem
        '
        Me.TurnToolTipsOffToolStripMenuItem.Name = "TurnToolTipsOffToolStripMenuItem"
        Me.TurnToolTipsOffToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.TurnToolTipsOffToolStripMenuItem.Text = "Hide Tool Tips"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem1, Me.toolStripSeparator11, Me.SupportToolStripMenuItem, Me.ToolStripSeparator12, Me.AboutToolStripMenuItem1})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem1.Text = "&Help"
        '
        'ContentsToolStripMenuItem1
        '
        Me.ContentsToolStripMenuItem1.Name = "ContentsToolStripMenuItem1"
        Me.ContentsToolStripMenuItem1.Size = New System.Drawing.Size(129, 22)
        Me.ContentsToolStripMenuItem1.Text = "&Contents"
        '
        'toolStripSeparator11
        '
        Me.toolStripSeparator11.Name = "toolStripSeparator11"
        Me.toolStripSeparator11.Size = New System.Drawing.Size(126, 6)
        '
        'SupportToolStripMenuItem
        '
        Me.SupportToolStripMenuItem.Name = "SupportToolStripMenuItem"
        Me.SupportToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.SupportToolStripMenuItem.Text = "Support"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(126, 6)
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(129, 22)
        Me.AboutToolStripMenuItem1.Text = "&About..."
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.toolStripSeparator, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.toolStripSeparator1, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(148, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(148, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Pre&view"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(148, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.toolStripSeparator3, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.toolStripSeparator4, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.RedoToolStripMenuItem.Text = "&Redo"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(147, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(147, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomizeToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        Me.CustomizeToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.CustomizeToolStripMenuItem.Text = "&Customize"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.toolStripSeparator5, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.IndexToolStripMenuItem.Text = "&Index"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.SearchToolStripMenuItem.Text = "&Search"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(126, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'btnClose
        '
        Me.btnClose.Enabled = False
        Me.btnClose.Location = New System.Drawing.Point(701, 486)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        Me.ToolStripProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "lastWillRTB"
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.Location = New System.Drawing.Point(624, 486)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "Print Will"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'saveBtn
        '
        Me.saveBtn.Enabled = False
        Me.saveBtn.Location = New System.Drawing.Point(547, 486)
        Me.saveBtn.Name = "saveBtn"
        Me.saveBtn.Size = New System.Drawing.Size(75, 23)
        Me.saveBtn.TabIndex = 2
        Me.saveBtn.Text = "Save Will"
        Me.saveBtn.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'openBtn
        '
        Me.openBtn.Enabled = False
        Me.openBtn.Location = New System.Drawing.Point(470, 486)
        Me.openBtn.Name = "openBtn"
        Me.openBtn.Size = New System.Drawing.Size(75, 23)
        Me.openBtn.TabIndex = 1
        Me.openBtn.Text = "Open Will"
        Me.openBtn.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(25, 36)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(678, 317)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'formToolTip
        '
        Me.formToolTip.AutoPopDelay = 7500
        Me.formToolTip.InitialDelay = 50
        Me.formToolTip.IsBalloon = True
        Me.formToolTip.ReshowDelay = 100
        Me.formToolTip.ShowAlways = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'btnHelp
        '
        Me.btnHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.Location = New System.Drawing.Point(16, 486)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(154, 23)
        Me.btnHelp.TabIndex = 6
        Me.btnHelp.Text = "Help For This Page"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'btnActivate
        '
        Me.btnActivate.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnActivate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActivate.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnActivate.Location = New System.Drawing.Point(221, 486)
        Me.btnActivate.Name = "btnActivate"
        Me.btnActivate.Size = New System.Drawing.Size(177, 41)
        Me.btnActivate.TabIndex = 7
        Me.btnActivate.Text = "Activate Now!"
        Me.btnActivate.UseVisualStyleBackColor = False
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.5!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = My.Resources.Resources.logo
        Me.ClientSize = New System.Drawing.Size(792, 538)
        Me.Controls.Add(Me.btnActivate)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.openBtn)
        Me.Controls.Add(Me.saveBtn)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.HelpButton = True
        Me.HelpProvider1.SetHelpKeyword(Me, "Overview")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GarnoNor Version 3.5"
        Me.TabControl1.ResumeLayout(False)
        Me.IntrTab.ResumeLayout(False)
        Me.AboutYouTab.ResumeLayout(False)
        Me.AboutYouTab.PerformLayout()
        Me.ExecTab.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.BodyTab.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MinorsTab.ResumeLayout(False)
        Me.MinorsTab.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.SpecificGiftsTab.ResumeLayout(False)
        Me.SpecificGiftsTab.PerformLayout()
        Me.GeneralGiftsTab.ResumeLayout(False)
        Me.GeneralGiftsTab.PerformLayout()
        Me.ResidueTab.ResumeLayout(False)
        Me.ResidueTab.PerformLayout()
        Me.SimultaneousTab.ResumeLayout(False)
        Me.SimultaneousTab.PerformLayout()
        Me.WitnessesTab.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TestamentTab.ResumeLayout(False)
        Me.FinishedTab.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
