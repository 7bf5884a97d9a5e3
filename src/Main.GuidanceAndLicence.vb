' Sets up the behaviour of the main form's fields, and checks the licence on start-up. Hover
' handlers register tooltip texts from resources and bring the form to the front. Tab Enter
' handlers show guidance once per run and move the focus to each page's first field. Focus
' handlers highlight or select the field being filled in. When the form is first shown, Main_Shown
' checks the protection DLL's hash, sets up its data folder and path, and chooses between
' evaluation and activated mode through DNA_ProtectionOK. The registry helpers and formatMyString
' are used by code elsewhere in the class.
#Region "Imports Statements"

Imports System.IO
Imports System.Drawing.Printing
Imports System.Drawing.Font
Imports RichTextBoxPrintCtrl
Imports System.Security.Permissions
Imports Microsoft.Win32
#End Region

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Tooltips"

    ''' <summary>
    ''' Every tooltip handler follows one pattern: it writes the resource text into the shared field
    ''' myTTText and registers it on the hovered control, so myTTText always holds the text of the
    ''' last control hovered.
    ''' </summary>
    Private Sub clearAllSGBtn_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearAllSGBtn.MouseHover
        myTTText = My.Resources.TTClearForm
        Me.formToolTip.SetToolTip(Me.clearAllSGBtn, myTTText)
    End Sub

    Private Sub clearGGForm_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearGGForm.MouseHover
        myTTText = My.Resources.TTClearForm
        Me.formToolTip.SetToolTip(Me.clearGGForm, myTTText)
    End Sub

    Private Sub clearResidueBtn_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearResidueBtn.MouseHover
        myTTText = My.Resources.TTClearForm
        Me.formToolTip.SetToolTip(Me.clearResidueBtn, myTTText)
    End Sub

    Private Sub clearSDFormBtn_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearSDFormBtn.MouseHover
        myTTText = My.Resources.TTClearForm
        Me.formToolTip.SetToolTip(Me.clearSDFormBtn, myTTText)
    End Sub

    Private Sub clearWitnessesFormBtn_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearWitnessesFormBtn.MouseHover
        myTTText = My.Resources.TTClearForm
        Me.formToolTip.SetToolTip(Me.clearWitnessesFormBtn, myTTText)
    End Sub

    Private Sub clearTestamentFormBtn_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearTestamentFormBtn.MouseHover
        myTTText = My.Resources.TTClearForm
        Me.formToolTip.SetToolTip(Me.clearTestamentFormBtn, myTTText)
    End Sub

    Private Sub clearSGBtn_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearSGBtn.MouseHover
        myTTText = My.Resources.TTClearFields
        Me.formToolTip.SetToolTip(Me.clearSGBtn, myTTText)
    End Sub

    Private Sub clearGGBtn_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearGGBtn.MouseHover
        myTTText = My.Resources.TTClearFields
        Me.formToolTip.SetToolTip(Me.clearGGBtn, myTTText)
    End Sub

    Private Sub clearEstateBtn_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearEstateBtn.MouseHover
        myTTText = My.Resources.TTClearFields
        Me.formToolTip.SetToolTip(Me.clearEstateBtn, myTTText)
    End Sub

    Private Sub createWillBtn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles createWillBtn.MouseHover
        myTTText = My.Resources.TTCreateWill
        Me.formToolTip.SetToolTip(Me.createWillBtn, myTTText)
    End Sub

    Private Sub openBtn_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openBtn.MouseHover
        myTTText = My.Resources.TTOpenWill
        Me.formToolTip.SetToolTip(Me.openBtn, myTTText)

    End Sub

    Private Sub btnHelp_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.MouseHover
        myTTText = My.Resources.TTPageHelp
        Me.formToolTip.SetToolTip(Me.btnHelp, myTTText)
    End Sub

    Private Sub saveBtn_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveBtn.MouseHover
        myTTText = My.Resources.TTSaveWill
        Me.formToolTip.SetToolTip(Me.saveBtn, myTTText)

    End Sub

    Private Sub btnPrint_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.MouseHover
        myTTText = My.Resources.TTPrintWill
        Me.formToolTip.SetToolTip(Me.btnPrint, myTTText)
    End Sub

    ''' <summary>
    ''' The fields below set their tooltip on the control that the mouse is over.
    ''' </summary>
    Private Sub addGift_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addBtn.MouseHover, addGeneralBtn.MouseHover
        ' Casting sender lets one handler serve several controls; each control gets the same text
        ' registered under its own entry in formToolTip.
        myTTText = My.Resources.TTAddGift
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub addEstateBtn_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addEstateBtn.MouseHover
        myTTText = My.Resources.TTAddEstate
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub ageRTB_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ageRTB.MouseHover
        myTTText = My.Resources.TTAge
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub anatomicalCB_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles anatomicalCB.MouseHover
        myTTText = My.Resources.TTAnatomical
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub anyCB_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles anyCB.MouseHover
        myTTText = My.Resources.TTAnyOrgans
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub organCB_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heartCB.MouseHover, liverCB.MouseHover, lungsCB.MouseHover, bonesCB.MouseHover, eyesCB.MouseHover, kidneyCB.MouseHover
        myTTText = My.Resources.TTOrgan
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub lists_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles beneficiariesLB.MouseHover, generalGiftLB.MouseHover, specificGiftsLB.MouseHover
        myTTText = My.Resources.TTList
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    ''' <summary>
    ''' These four clear buttons get the same clear-form text as the buttons with their own handlers
    ''' above; a new clear button needs adding to one of these Handles lists to get a tooltip.
    ''' </summary>
    Private Sub clearPage_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearAYBtn.MouseHover, clearBDFormBtn.MouseHover, clearExecFormBtn.MouseHover, clearMCBtn.MouseHover
        myTTText = My.Resources.TTClearForm
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub FullNameRTB_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullNameRTB.MouseHover
        myTTText = My.Resources.TTFullName
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub AddressRTB1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddressRTB1.MouseHover
        myTTText = My.Resources.TTAddress
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub cityRTB_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cityRTB.MouseHover
        myTTText = My.Resources.TTCity
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub stateRTB_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stateRTB.MouseHover
        myTTText = My.Resources.TTState
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub countryRTB_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles countryRTB.MouseHover
        myTTText = My.Resources.TTCountry
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub zipRTB_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zipRTB.MouseHover
        myTTText = My.Resources.TTZip
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub cremationRB_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cremationRB.MouseHover
        myTTText = My.Resources.TTCremation
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub intermentRB_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles intermentRB.MouseHover
        myTTText = My.Resources.TTInterment
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub otherWishesRTB_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles otherWishesRTB.MouseHover
        myTTText = My.Resources.TTOtherWishes
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub gift_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles specificGiftRTB.MouseHover, generalGift.MouseHover
        myTTText = My.Resources.TTGift
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub beneficiaryName_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles specificGiftBeneficiaryRTB.MouseHover, generalGiftBeneficiaryRTB.MouseHover, primaryBeneficiaryNameRTB.MouseHover
        myTTText = My.Resources.TTBeneficiaryName
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub beneficiaryAddress_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles specificGiftAddressRTB.MouseHover, generalGiftAddressRTB.MouseHover, primaryBeneficiaryAddressRTB.MouseHover
        myTTText = My.Resources.TTBeneficiaryAddress
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub percentageResidue_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles percentageResidue.MouseHover
        myTTText = My.Resources.TTPercentage
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub simultaneousDeathRTB_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles simultaneousDeathRTB.MouseHover
        myTTText = My.Resources.TTSimultaneousDeath
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub testamentRTB_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testamentRTB.MouseHover
        myTTText = My.Resources.TTTestament
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    ''' <summary>
    ''' Executors, guardians and witnesses share one name text, and the two handlers below cover the
    ''' address and occupation fields for the same six people.
    ''' </summary>
    Private Sub personName_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles primaryExecutorRTB.MouseHover, secondaryExecutorRTB.MouseHover, primaryGuardianRTB.MouseHover, secondaryGuardianRTB.MouseHover, witness1NameRTB.MouseHover, witness2NameRTB.MouseHover
        myTTText = My.Resources.TTPersonName
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub personAddress_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles primaryExecutorAddressRTB.MouseHover, secondaryExecutorAddressRTB.MouseHover, primaryGuardianAddressRTB.MouseHover, secondaryGuardianAddressRTB.MouseHover, witness1AddressRTB.MouseHover, witness2AddressRTB.MouseHover
        myTTText = My.Resources.TTPersonAddress
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

    Private Sub personOccupation_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles primaryExecutorOccupationRTB.MouseHover, secondaryExecutorOccupationRTB.MouseHover, primaryGuardianOccupationRTB.MouseHover, secondaryGuardianOccupationRTB.MouseHover, witness1OccupationRTB.MouseHover, witness2OccupationRTB.MouseHover
        myTTText = My.Resources.TTPersonOccupation
        Me.formToolTip.SetToolTip(CType(sender, Control), myTTText)
    End Sub

#End Region


#Region "BringToFront"

    ''' <summary>
    ''' Hovering over the form or over any of the tab pages listed below raises this form above the
    ''' application's other windows.
    ''' </summary>
    Private Sub Main_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        Me.BringToFront()
    End Sub

    Private Sub TabControl1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.MouseHover
        Me.BringToFront()
    End Sub

    Private Sub AboutYouTab_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutYouTab.MouseHover
        Me.BringToFront()
    End Sub

    Private Sub ExecTab_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExecTab.MouseHover
        Me.BringToFront()
    End Sub

    Private Sub BodyTab_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BodyTab.MouseHover
        Me.BringToFront()
    End Sub

    Private Sub MinorsTab_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinorsTab.MouseHover
        Me.BringToFront()
    End Sub

    Private Sub SpecificGiftsTab_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecificGiftsTab.MouseHover
        Me.BringToFront()
    End Sub

    Private Sub GeneralGiftsTab_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralGiftsTab.MouseHover
        Me.BringToFront()
    End Sub

    Private Sub ResidueTab_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResidueTab.MouseHover
        Me.BringToFront()
    End Sub

    Private Sub SimultaneousTab_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimultaneousTab.MouseHover
        Me.BringToFront()
    End Sub

    Private Sub WitnessesTab_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WitnessesTab.MouseHover
        Me.BringToFront()
    End Sub

    Private Sub TestamentTab_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestamentTab.MouseHover
        Me.BringToFront()
    End Sub

    Private Sub FinishedTab_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinishedTab.MouseHover
        Me.BringToFront()
    End Sub

#End Region

#Region "Enter and Leave"

    ''' <summary>
    ''' Over a list or a long text, the control takes the focus so that the wheel scrolls it.
    ''' </summary>
    Private Sub scrollable_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles beneficiariesLB.MouseEnter, generalGiftLB.MouseEnter, introductionRTB.MouseEnter, otherWishesRTB.MouseEnter, specificGiftsLB.MouseEnter, testamentRTB.MouseEnter
        CType(sender, Control).Focus()
    End Sub

    Private Sub IntrTab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntrTab.Enter
        ' The text is reloaded from resources each time the page is entered, so anything typed
        ' into introductionRTB is replaced on the next visit.
        introductionRTB.Text = My.Resources.Introduction
    End Sub

    ''' <summary>
    ''' The first-entry fields give a page's guidance the first time the user comes to it.
    ''' </summary>
    Private Sub AboutYouTab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutYouTab.Enter
        ' The flag is only ever set, never reset, in this code, so showHelp runs on the first
        ' visit of a run and not again.
        If aboutYouFirstEntry = False Then
            aboutYouFirstEntry = True
            showHelp()
        End If
        firstField(FullNameRTB)
    End Sub

    Private Sub ExecTab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExecTab.Enter
        ' Same once-per-run pattern as About You, but the guidance goes in an information box
        ' titled "Executors".
        If executorFirstEntry = False Then
            executorFirstEntry = True
            MessageBox.Show(My.Resources.ExecutorGuidance, "Executors", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        firstField(primaryExecutorRTB)
    End Sub

    Private Sub MinorsTab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinorsTab.Enter
        If guardianFirstEntry = False Then
            guardianFirstEntry = True
            MessageBox.Show(My.Resources.GuardianGuidance, "Minor Children", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        firstField(minorChildrenCB)
    End Sub

    Private Sub ResidueTab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResidueTab.Enter
        ' The total is refreshed on each entry, so changes to totalPercentage made on other pages
        ' show up when the user returns.
        totalAllocatedTB.Text = totalPercentage
        firstField(primaryBeneficiaryNameRTB)
    End Sub

    Private Sub BodyTab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BodyTab.Enter
        firstField(anatomicalCB)
    End Sub

    Private Sub SpecificGiftsTab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecificGiftsTab.Enter
        firstField(specificGiftBeneficiaryRTB)
    End Sub

    Private Sub GeneralGiftsTab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralGiftsTab.Enter
        firstField(generalGiftBeneficiaryRTB)
    End Sub

    Private Sub SimultaneousTab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimultaneousTab.Enter
        firstField(simultaneousDeathRTB)
    End Sub

    Private Sub WitnessesTab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WitnessesTab.Enter
        firstField(witness1NameRTB)
    End Sub

    Private Sub TestamentTab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestamentTab.Enter
        firstField(testamentRTB)
    End Sub

    Private Sub FinishedTab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinishedTab.Enter
        firstField(createWillBtn)
    End Sub

    ''' <summary>
    ''' A user who comes to a page by its tab starts at the page's first field; one who clicked a
    ''' field keeps it.
    ''' </summary>
    Private Sub firstField(ByVal field As Control)
        ' The page is shown only after its Enter, so the focus moves once it is.
        BeginInvoke(New MethodInvoker(Sub()
                                          If ActiveControl Is TabControl1 Then field.Focus()
                                      End Sub))
    End Sub

    ''' <summary>
    ''' The field being filled in stands out while it has the focus.
    ''' </summary>
    Private Sub field_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullNameRTB.Enter, AddressRTB1.Enter, cityRTB.Enter, zipRTB.Enter, primaryExecutorRTB.Enter, primaryExecutorAddressRTB.Enter, primaryExecutorOccupationRTB.Enter, secondaryExecutorRTB.Enter, secondaryExecutorAddressRTB.Enter, secondaryExecutorOccupationRTB.Enter
        ' The ten controls in this Handles list must match field_Leave's list; a control added to
        ' only this one would stay yellow after losing focus.
        CType(sender, Control).BackColor = Color.LightYellow
    End Sub

    Private Sub field_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullNameRTB.Leave, AddressRTB1.Leave, cityRTB.Leave, zipRTB.Leave, primaryExecutorRTB.Leave, primaryExecutorAddressRTB.Leave, primaryExecutorOccupationRTB.Leave, secondaryExecutorRTB.Leave, secondaryExecutorAddressRTB.Leave, secondaryExecutorOccupationRTB.Leave
        ' Restores the standard window background, not a colour saved on entry, so a field given a
        ' custom BackColor in the designer loses it.
        CType(sender, Control).BackColor = SystemColors.Window
    End Sub

    ''' <summary>
    ''' A guardian field selects its text on entry, so that typing replaces an earlier entry.
    ''' </summary>
    Private Sub guardian_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles primaryGuardianRTB.Enter, primaryGuardianAddressRTB.Enter, primaryGuardianOccupationRTB.Enter, secondaryGuardianRTB.Enter, secondaryGuardianAddressRTB.Enter, secondaryGuardianOccupationRTB.Enter
        ' The cast needs each listed control to derive from TextBoxBase; any other control type
        ' would throw InvalidCastException here.
        CType(sender, TextBoxBase).SelectAll()
    End Sub

    Private Sub countryRTB_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles countryRTB.Leave
        ' The country is copied out only when the field loses focus, so code reading
        ' countryOfResidence sees the last value the user left, not text still being typed.
        countryOfResidence = countryRTB.Text
    End Sub

    Private Sub stateRTB_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stateRTB.Leave
        stateOfResidence = stateRTB.Text
    End Sub

#End Region

    ''' <summary>
    ''' Hashes DNA.DLL in the startup folder with DNA_INT.MD5File and compares the result with the
    ''' dnaHashCode resource. An empty result shows a not-found message and returns False. A
    ''' mismatch returns False with no message, leaving the caller to report it.
    ''' </summary>
    Public Shared Function CheckMD5() As Boolean
        ' Check DNA.DLL via MD5 key
        Dim MD5 As String = DNA_INT.MD5File(Application.StartupPath & "\DNA.DLL")

        ' The not-found box is shown here, so a missing DLL leads to two messages, this one and
        ' the caller's invalid-file message.
        If MD5 = "" Then
            System.Windows.Forms.MessageBox.Show("DNA.DLL file was not found.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        ' Compared as strings, so the resource must hold the hash in the same form that MD5File
        ' returns it.
        If MD5 <> My.Resources.dnaHashCode.ToString Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Wraps DNA_ProtectionOK with fixed arguments and returns its code as given; Main_Shown makes
    ''' its own call with 2 in the second argument instead of the 1 used here.
    ''' </summary>
    Public Function DNA_ProtectionOK_API() As Short

        Dim rc As Short

        Dim Request_EvalCode As Short
        Dim Use_MachineID As Short


        Request_EvalCode = 1
        Use_MachineID = 0

        rc = DNA_ProtectionOK(PK, Request_EvalCode, Use_MachineID)
        Return (rc)

    End Function

    ''' <summary>
    ''' Runs the interactive licence flow. DNA_Validate decides whether activation is needed. If it
    ''' is, the user enters a code, DNA_Query decides between reactivation and first activation, and
    ''' the result of DNA_Reactivate or DNA_Activate is returned. Any cancelled dialog returns 98 at
    ''' once.
    ''' </summary>
    Public Function DNA_ProtectionOk_source() As Short

        Dim rc As Short
        Dim Err_code As Short
        Dim Act_code As Object
        Dim Reg_code As String

        Dim Passwd As Object
        Dim email As String
        Dim New_Passwd As Object

        ' Every path below overwrites this starting value, either with an rc from a DNA_INT call
        ' or with 98 on cancel.
        Err_code = 99 ' general error

        rc = DNA_INT.DNA_Validate(PK)

        ' A zero or negative rc is passed straight back, and no dialogs are shown.
        If rc <= 0 Then 'software has been activated already OR OLD rc=error 

            Err_code = rc

        ElseIf rc >= 0 Then 'software must be activated OR reactivated

            ' Each dialog below is disposed on both the OK and the cancel path before the method
            ' goes on or returns.
            Dim myForm As New TFActivation_code

            myForm.ShowDialog()

            If myForm.DialogResult = DialogResult.OK Then
                Act_code = myForm.activation_code.Text
            Else
                Err_code = 98 ' user cancelled the activation
                myForm.Dispose()
                Return (Err_code)
            End If
            myForm.Dispose()

            ' The code typed by the user is sent to DNA_Query, and its rc picks the next dialog: 9
            ' leads to reactivation, and every other value to activation.
            rc = DNA_INT.DNA_Query(PK, CStr(Act_code))

            ' Reactivation asks for the current and a new password, with the activation code shown
            ' back read-only for reference.
            If rc = 9 Then ' DNA_REACTIVATE_SOFTWARE  

                Dim myForm2 As New TFReactivate
                myForm2.Act_code_display.Text = CStr(Act_code) 'shows Act_code to user

                myForm2.ShowDialog()

                If myForm2.DialogResult = DialogResult.OK Then
                    Passwd = myForm2.password.Text
                    New_Passwd = myForm2.new_password.Text
                Else
                    Err_code = 98 ' user cancelled the reactivation
                    myForm2.Dispose()
                    Return (Err_code)
                End If
                myForm2.Dispose()

                ' The three dialog values are converted with CStr because they are held in Object
                ' variables; rc from this call becomes the method's result.
                rc = DNA_INT.DNA_Reactivate(PK, CStr(Act_code), CStr(Passwd), CStr(New_Passwd))

            Else 'Act_code has to be used form activation

                ' First activation asks for a password and an email address instead of a new
                ' password.
                Dim myForm3 As New TFActivate
                myForm3.Act_code_display.Text = CStr(Act_code) 'shows Act_code to user

                myForm3.ShowDialog()

                If myForm3.DialogResult = DialogResult.OK Then
                    Passwd = myForm3.password.Text
                    email = myForm3.email.Text
                Else
                    Err_code = 98 ' user cancelled the activation
                    myForm3.Dispose()
                    Return (Err_code)
                End If
                myForm3.Dispose()

                rc = DNA_INT.DNA_Activate(PK, CStr(Act_code), CStr(Passwd), email)

            End If

            ' Example: if DNA_Query returns 9 and DNA_Reactivate then returns 0, the method
            ' returns 0; the caller interprets the codes.
            Err_code = rc

        End If

        Return (Err_code)

    End Function

    ''' <summary>
    ''' Reads an integer value from the RKSoftware key under HKEY_CURRENT_USER. keyValue is ByRef,
    ''' so the caller's variable is updated as well as returned. If the key does not exist, the key
    ''' is created and the caller's current keyValue is written as the stored value.
    ''' </summary>
    Public Function readRegistry(ByRef myKeyName As String, ByRef keyValue As Integer) As Integer
        Dim rkSoftware As RegistryKey
        Dim keyDefault As Integer

        ' Opened read-only, which is enough here because writing happens only on the create path
        ' below.
        rkSoftware = Registry.CurrentUser.OpenSubKey(My.Resources.RKSoftware)

        keyDefault = 0

        If Not rkSoftware Is Nothing Then
            ' A missing value name yields 0 rather than Nothing. For example, an absent name with
            ' an existing key sets keyValue to 0 and returns 0.
            keyValue = CInt(rkSoftware.GetValue(myKeyName, keyDefault))

            rkSoftware.Close()
        ElseIf rkSoftware Is Nothing Then
            ' Example: with no key and keyValue 5 on entry, the key is created, 5 is stored, and 5
            ' is returned unchanged.
            rkSoftware = Registry.CurrentUser.CreateSubKey(My.Resources.RKSoftware)
            'Actually you will never have to do this as it will
            'be done during the installation of your program but ok...
            rkSoftware.SetValue(myKeyName, keyValue)
            rkSoftware.Close()
        End If
        Return keyValue
    End Function


    ''' <summary>
    ''' Stores keyValue under myKeyName in the RKSoftware key, creating the key when it does not yet
    ''' exist.
    ''' </summary>
    Public Function writeRegistry(ByRef myKeyName As String, ByRef keyValue As Integer) As Integer

        Dim rkSoftware As RegistryKey

        ' The True argument opens the key writable; without it, SetValue below would throw.
        rkSoftware = Registry.CurrentUser.OpenSubKey(My.Resources.RKSoftware, True)
        If rkSoftware Is Nothing Then
            rkSoftware = Registry.CurrentUser.CreateSubKey(My.Resources.RKSoftware)
        End If
        If Not (rkSoftware Is Nothing) Then

            ' An Integer is stored as a REG_DWORD, which readRegistry reads back through CInt.
            rkSoftware.SetValue(myKeyName, keyValue)
            rkSoftware.Close()
        End If
    End Function

    'Format the Text, Size and Indentation
    Public Function formatMyString(ByRef myText As String, ByRef PointSize As Integer, Optional ByRef Style As String = "R", Optional ByRef indent As Integer = 0) As String

        ' Clearing the selection makes the SelectedText assignment below insert at the caret
        ' rather than replace highlighted text.
        lastWillRTB.SelectionLength = 0
        ' The indent applies to the paragraph being inserted and is put back to 0 after the
        ' insert, so each call only indents its own text.
        lastWillRTB.SelectionIndent = indent
        ' Only "R", "BU" and "B" set a font; any other Style leaves SelectionFont as it was, so
        ' the text takes the previous call's formatting.
        If Style = "R" Then
            lastWillRTB.SelectionFont = New Drawing.Font("Arial", PointSize, Drawing.FontStyle.Regular)
        End If

        If Style = "BU" Then
            lastWillRTB.SelectionFont = New Drawing.Font("Arial", PointSize, Drawing.FontStyle.Bold Or Drawing.FontStyle.Underline)
        End If

        If Style = "B" Then
            lastWillRTB.SelectionFont = New Drawing.Font("Arial", PointSize, Drawing.FontStyle.Bold)
        End If

        ' Example: formatMyString("Article I", 14, "BU") inserts "Article I" at the caret in
        ' 14-point bold underlined Arial and returns "Article I".
        lastWillRTB.SelectedText = myText
        lastWillRTB.SelectionIndent = 0
        Return myText
    End Function

    'Get File Name.ext from combined path
    Public Function getWillFileName(ByRef X As String, ByRef indent As Integer) As String
        ' Both parameters are ignored; the path always comes from the shared field fileName, and
        ' the result goes through the shared fields strFullPathToFileName, backslashPos and
        ' strFileName.
        strFullPathToFileName = fileName
        ' InStrRev gives the 1-based position of the last backslash. For "C:\Wills\mine.wil" that
        ' is 9, so Mid from 10 yields "mine.wil".
        backslashPos = InStrRev(strFullPathToFileName, "\") ' find the location of the last backslash.
        If backslashPos > 0 Then
            ' With no backslash in the path, strFileName is not assigned, and the method returns
            ' whatever value it already held.
            strFileName = Mid(strFullPathToFileName, backslashPos + 1)
        End If
        Return strFileName
    End Function

    ''' <summary>
    ''' Returns the user's Documents (Personal) folder path, which Main_Shown uses as the base of
    ''' the data folder.
    ''' </summary>
    Public Function GetOSVersion() As String
        Return System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal)
    End Function

    Private Sub Main_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Check for Invalid DNA.DLL
        If CheckMD5() = False Then
            ' Returning here leaves the form open without running the licence check or setting the
            ' data paths below.
            MessageBox.Show("Invalid DNA.DLL file.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The language and the data file path are set on DNA_INT before DNA_ProtectionOK is called
        ' below.
        DNA_INT.DNA_SetLanguage(0)
        cdmPath = GetOSVersion()
        fullPath = cdmPath & "\GarnoNor"
        ' Any exception while checking or creating the folder is swallowed.
        Try
            If System.IO.Directory.Exists(fullPath.ToString) = False Then
                System.IO.Directory.CreateDirectory(fullPath)
            End If
        Catch ex As Exception
        End Try
        Dim rc As Short
        ' The CDM path goes under Documents\GarnoNor, the folder made just above; a failure
        ' to create it is ignored and the run carries on with this path.
        rc = DNA_SetCDMPathName(fullPath.ToString & ("\GarnoNor.CDM"))

        ' Same file as the path passed just above, differing only in the extension's letter case,
        ' which Windows paths ignore.
        cdmFilename = fullPath.ToString & "\GarnoNor.cdm"
        Dim eval As String = ""
        ' rc decides the mode. Zero or less means the product may run, and EVAL_CODE then
        ' separates evaluation from activated. 98 means the user cancelled, and the application
        ' closes. Any other value changes nothing here, so the form keeps the state it was
        ' designed with.
        rc = DNA_ProtectionOK(PK, 2, 0)
        If rc <= 0 Then
            eval = DNA_INT.DNA_Param("EVAL_CODE")
            ' An EVAL_CODE of "1" keeps the form in evaluation mode: swActivated is False and
            ' printing is disabled.
            If eval = "1" Then
                swActivated = False
                btnPrint.Enabled = False
            Else
                ' Any other EVAL_CODE value, including an empty one, switches the form to
                ' activated mode.
                showActivated()
            End If
        ElseIf rc = 98 Then
            ' After the box is closed, End terminates the whole process at once, without the usual
            ' form closing events.
            MessageBox.Show("Evaluation cancelled by User." & vbCrLf & "Program will now close", "GarnoNor Evaluation")
            End
        End If

    End Sub

    ''' <summary>
    ''' The form as an activated copy shows it: the will editable, printing on, no Activate button.
    ''' </summary>
    Private Sub showActivated()
        ' swActivated records the mode for other code in the class; the form's three control
        ' changes are set together so that they always match it.
        swActivated = True
        lastWillRTB.ReadOnly = False
        btnPrint.Enabled = True
        btnActivate.Visible = False
    End Sub

End Class
