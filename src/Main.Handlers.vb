Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Laying on Hands "


    ''' <summary>
    ''' Adds one beneficiary with a share of the estate residue to beneficiariesLB. totalPercentage
    ''' keeps the running sum of accepted shares, and this method never lets it go over 100.
    ''' </summary>
    Private Sub addEstateBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles addEstateBtn.Click

        'Since beneficiaries can add percentages to the residue of their share, I've tracked
        ' The the total amount of allocation so that it doesn't go over 100% and also handle
        'not being tyo far under 100%

        Dim primaryBeneficiaryName As String = primaryBeneficiaryNameRTB.Text
        Dim primaryBeneficiaryAddress As String = primaryBeneficiaryAddressRTB.Text
        Dim priBenPercent As String = percentageResidue.Text
        Dim purpose As String = residuePurposeRTB.Text

        ' percentageError is a class field, so it is cleared at the start of every click.
        percentageError = False

        ' Check for Percentage variable is null (it'll be empty if there's no percentage in there)

        If percentageResidue.Text <> "" Then
            ' The text is converted to Integer implicitly. The result stays in the percentage
            ' field so the rollbacks and messages below can read it.
            percentage = percentageResidue.Text()

            'Make sure the percentage added (or to be added ) isn't 0
            If percentage = 0 Then
                percentageError = True
            End If

            ' Make sure this share isn't over 100 on its own
            If percentage > 100 Then
                ' Shares over 100 are rejected before totalPercentage is touched. Otherwise the
                ' share is added only if the sum stays at or under 100. With a total of 60, an
                ' entry of 50 gives 110 and is refused, leaving 60.
                percentageError = True
            Else

                'Check if there's a total set yet
                If totalPercentage = 0 Then

                    'Yup, first one in
                    totalPercentage = percentage

                Else

                    'Check if the current total plus this percentage is more than 100
                    If totalPercentage + percentage > 100 Then

                        'Yup, don't let this go through
                        percentageError = True
                    Else

                        'Nope, go ahead and add this to the total percentage
                        totalPercentage += percentage

                    End If ' totalPercentage + percentage > 100
                End If 'totalPercentage = 0
            End If ' percentage > 100
        End If ' percentageResidue.Text <> ""

        'Make sure there isn't an error in the percentage
        ' if there is, percentageError will be True - you can add people without an allocation,
        'but you can't leave an allocation for more people than 100%
        If percentageError = False Then
            If primaryBeneficiaryNameRTB.Text = "" Then
                'Take back the percentage counted for this entry since it isn't added
                If priBenPercent <> "" Then
                    ' The share was already added to totalPercentage above before the name was
                    ' checked, so it is taken back here. For example, a total of 40 plus an entry
                    ' of 30 becomes 70, and returns to 40 when the name is empty.
                    totalPercentage -= percentage
                End If
                MessageBox.Show(My.Resources.BeneficiaryNameError, My.Resources.BeneficiaryErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                If primaryBeneficiaryNameRTB.CanFocus Then
                    primaryBeneficiaryNameRTB.Focus()
                End If
            ElseIf primaryBeneficiaryAddressRTB.Text = "" Then
                'Take back the percentage counted for this entry since it isn't added
                If priBenPercent <> "" Then
                    ' This is the same rollback as for a missing name: the share counted above is
                    ' subtracted so the total matches the entries actually in the list.
                    totalPercentage -= percentage
                End If
                MessageBox.Show(My.Resources.BeneficiaryAddressError, My.Resources.BeneficiaryErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                If primaryBeneficiaryAddressRTB.CanFocus Then
                    primaryBeneficiaryAddressRTB.Focus()
                End If
            ElseIf percentageResidue.Text = "" Then
                ' No share was counted when the percentage text is empty, so there is nothing to
                ' roll back. An entry cannot be added without a percentage.
                MessageBox.Show(My.Resources.BeneficiaryPercentageError, My.Resources.BeneficiaryErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                If percentageResidue.CanFocus Then
                    percentageResidue.Focus()
                End If
            Else

                ' The running total is shown only once an entry is accepted. A rejected entry
                ' leaves the display unchanged.
                totalAllocatedTB.Text = totalPercentage

                'Add No Restrictions message since there isn't one entered
                If purpose = "" Then
                    ' An empty purpose is replaced by the RestrictionsMsg resource so every list
                    ' item has four parts, as "name | address | 25% | purpose".
                    purpose = My.Resources.RestrictionsMsg
                End If

                'Write this entry to the beneficiaries list
                beneficiariesLB.Items.Add(primaryBeneficiaryName & " | " & primaryBeneficiaryAddress & " | " & priBenPercent & "% | " & purpose)

                ' The inputs are cleared after the entry is listed. Its share stays counted in
                ' totalPercentage.
                primaryBeneficiaryNameRTB.Clear()
                primaryBeneficiaryAddressRTB.Clear()
                residuePurposeRTB.Clear()
                percentageResidue.Clear()

                'focus on beneficiary name
                If primaryBeneficiaryNameRTB.CanFocus Then
                    primaryBeneficiaryNameRTB.Focus()
                End If

                'if the total percentage is 100%, stop the beneficiary accumulation
                If totalPercentage = 100 Then
                    ' Reaching exactly 100 disables the entry fields; clearResidueBtn_Click enables
                    ' them again.
                    MessageBox.Show(My.Resources.EstateResidueAllocationMsg, "Estate Residue", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)

                    primaryBeneficiaryNameRTB.Enabled = False
                    primaryBeneficiaryAddressRTB.Enabled = False
                    residuePurposeRTB.Enabled = False
                    percentageResidue.Enabled = False

                End If

            End If

        Else
            ' percentageError is only set when the percentage text was not empty, so percentage
            ' here is this click's value. Zero gets its own message. Any other value was over 100
            ' or would push the total past 100.
            If percentage = 0 Then

                'percentage of 0 is not valid - error message
                MessageBox.Show(My.Resources.EstateResidue0Error, My.Resources.HdrEstateResidue, _
                                MessageBoxButtons.OK, MessageBoxIcon.Warning)
                percentageResidue.Clear()
                percentageResidue.Focus()

            Else
                MessageBox.Show(My.Resources.EstateResidue100ErrorMsg, My.Resources.HdrEstateResidue, _
                                MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            percentageResidue.Clear()
            percentageResidue.Focus()
        End If

        'Reset percentageError to False in case it's goten corrupted in the course of the above
        percentageError = False

    End Sub


    ''' <summary>
    ''' Clearing only empties the inputs. totalPercentage is left alone because a typed share is
    ''' counted only when Add accepts the entry.
    ''' </summary>
    Private Sub clearEstateBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles clearEstateBtn.Click
        primaryBeneficiaryNameRTB.Clear()
        primaryBeneficiaryAddressRTB.Clear()
        percentageResidue.Clear()
        residuePurposeRTB.Clear()
        If primaryBeneficiaryNameRTB.CanFocus Then
            primaryBeneficiaryNameRTB.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Checks every required field in turn. Each check runs whatever the earlier ones found, so one
    ''' click can show several message boxes, and the last failing field keeps the selected tab and
    ''' focus.
    ''' </summary>
    Private Sub createWillBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles createWillBtn.Click

        'Final passed variable to move on to the next step
        Dim passed As Integer = 0

        'Start with the testator's information

        'Your name
        If FullNameRTB.Text = "" Then
            MessageBox.Show(My.Resources.DataCheckNameError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TabControl1.SelectTab(AboutYouTab)
            If FullNameRTB.CanFocus Then
                FullNameRTB.Focus()
            End If
        Else
            passed += 1
        End If

        'Your street address
        If AddressRTB1.Text = "" Then
            MessageBox.Show(My.Resources.DataCheckAddressError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TabControl1.SelectTab(AboutYouTab)
            If AddressRTB1.CanFocus Then
                AddressRTB1.Focus()
            End If
        Else
            passed += 1
        End If

        'your city
        If cityRTB.Text = "" Then
            MessageBox.Show(My.Resources.DataCheckCityError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TabControl1.SelectTab(AboutYouTab)
            If cityRTB.CanFocus Then
                cityRTB.Focus()
            End If
        Else
            passed += 1
        End If

        'Your country

        If countryRTB.Text = "" Then
            MessageBox.Show(My.Resources.DataCheckCountryError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TabControl1.SelectTab(AboutYouTab)
            If countryRTB.CanFocus Then
                countryRTB.Focus()
            End If
        Else
            passed += 1
        End If

        'Your state
        If stateRTB.Text = "" Then
            MessageBox.Show(My.Resources.DataCheckStateError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TabControl1.SelectTab(AboutYouTab)
            If stateRTB.CanFocus Then
                stateRTB.Focus()
            End If
        Else
            passed += 1
        End If

        'your zip code

        If zipRTB.Text = "" Then
            MessageBox.Show(My.Resources.DataCheckZipError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TabControl1.SelectTab(AboutYouTab)
            zipRTB.Focus()
        Else
            passed += 1
        End If

        'Now the Executors

        ' Primary Executor

        'Primary Executor Name
        If primaryExecutorRTB.Text = "" Then
            MessageBox.Show(My.Resources.DataCheckPrimaryExecutorNameError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TabControl1.SelectTab(ExecTab)
            primaryExecutorRTB.Focus()
        Else
            passed += 1
        End If

        'Primary Executor street address
        If primaryExecutorAddressRTB.Text = "" Then
            MessageBox.Show(My.Resources.DataCheckPrimaryExecutorAddressError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TabControl1.SelectTab(ExecTab)
            primaryExecutorAddressRTB.Focus()
        Else
            passed += 1
        End If

        'Primary Executor Occupation

        If primaryExecutorOccupationRTB.Text = "" Then
            MessageBox.Show(My.Resources.DataCheckPrimaryExecutorOccupationError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TabControl1.SelectTab(ExecTab)
            primaryExecutorOccupationRTB.Focus()
        Else
            passed += 1
        End If

        'Secondary Executor Name
        If secondaryExecutorRTB.Text = "" Then
            MessageBox.Show(My.Resources.DataCheckSecondaryExecutorNameError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TabControl1.SelectTab(ExecTab)
            secondaryExecutorRTB.Focus()
        Else
            passed += 1
        End If

        'Secondary Executor street address
        If secondaryExecutorAddressRTB.Text = "" Then
            MessageBox.Show(My.Resources.DataCheckSecondaryExecutorAddressError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TabControl1.SelectTab(ExecTab)
            secondaryExecutorAddressRTB.Focus()
        Else
            passed += 1
        End If

        'Secondary Executor Occupation
        If secondaryExecutorOccupationRTB.Text = "" Then
            MessageBox.Show(My.Resources.DataCheckSecondaryExecutorOccupationError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TabControl1.SelectTab(ExecTab)
            secondaryExecutorOccupationRTB.Focus()
        Else
            passed += 1
        End If

        'minor children and guardians
        Dim guardianpassed As Integer = 0

        'Begin checking wills information if minor children are part of the estate
        If minorChildrenCB.Checked = True Then

            'Primary Guardian Name
            If primaryGuardianRTB.Text = "" Then
                ' Guardian fields are checked only when minorChildrenCB is checked. Each filled
                ' field adds one, so all six must be filled to reach 6.
                MessageBox.Show(My.Resources.DataCheckPrimaryGuardianNameError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TabControl1.SelectTab(MinorsTab)
                primaryGuardianRTB.Focus()
            Else
                guardianpassed += 1
            End If

            'Primary Guardian Address
            If primaryGuardianAddressRTB.Text = "" Then
                MessageBox.Show(My.Resources.DataCheckPrimaryGuardianAddressError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TabControl1.SelectTab(MinorsTab)
                primaryGuardianAddressRTB.Focus()
            Else
                guardianpassed += 1
            End If

            'Primary Guardian Occupation
            If primaryGuardianOccupationRTB.Text = "" Then
                MessageBox.Show(My.Resources.DataCheckPrimaryGuardianOccupationError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TabControl1.SelectTab(MinorsTab)
                primaryGuardianOccupationRTB.Focus()
            Else
                guardianpassed += 1
            End If

            'Secondary Guardian Name
            If secondaryGuardianRTB.Text = "" Then
                MessageBox.Show(My.Resources.DataCheckSecondaryGuardianNameError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TabControl1.SelectTab(MinorsTab)
                secondaryGuardianRTB.Focus()
            Else
                guardianpassed += 1
            End If

            'Secondary Guardian Address
            If secondaryGuardianAddressRTB.Text = "" Then
                MessageBox.Show(My.Resources.DataCheckSecondaryGuardianAddressError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TabControl1.SelectTab(MinorsTab)
                secondaryGuardianAddressRTB.Focus()
            Else
                guardianpassed += 1
            End If

            'Secondary Guardian Occupation
            If secondaryGuardianOccupationRTB.Text = "" Then
                MessageBox.Show(My.Resources.DataCheckSecondaryGuardianOccupationError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TabControl1.SelectTab(MinorsTab)
                secondaryGuardianOccupationRTB.Focus()
            Else
                guardianpassed += 1
            End If
        Else
            ' if there are no minor children, set guardianpassed = 6 so we don't get an error message
            guardianpassed = 6
        End If

        'check to make sure the remains are disposed one way or the other
        If cremationRB.Checked = False AndAlso intermentRB.Checked = False Then
            ' Choosing either cremation or interment satisfies this check.
            MessageBox.Show(My.Resources.DataCheckRemainsDisposalError, My.Resources.DataCheckErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            cremationRB.Focus()
        End If

        'If all the data passes, go on to prepare the will
        If guardianpassed = 6 AndAlso passed = 12 Then

            ' The will is prepared only when the twelve testator and executor fields are filled
            ' and all six guardian fields are filled, or minor children is unchecked.
            prepareWillBtn_Click(sender, e)

        End If

        'Enable printing if the software is activated

        If swActivated = True Then
            ' Printing is enabled only when swActivated is set, whatever the checks above found.
            btnPrint.Enabled = True
            PrintToolStripMenuItem1.Enabled = True
        End If
    End Sub

    Private Sub OKBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBtn.Click
        ' The first-run flag is written before the buttons are enabled. Afterwards this button is
        ' disabled and hidden so it cannot be clicked again on this form.
        writeRegistry(My.Resources.RKFirstRun, 1)

        'first-use section
        'make sure  button is active
        openBtn.Enabled = True
        ' Printing stays off until the data check runs with swActivated set.
        btnPrint.Enabled = False ' don't print anything just yet
        saveBtn.Enabled = True
        openBtn.Enabled = True
        btnClose.Enabled = True

        'Hide the first-run OK button
        OKBtn.Enabled = False
        OKBtn.Visible = False

    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click, ExitToolStripMenuItem1.Click, ExitToolStripMenuItem.Click
        '-- This is for the quit button --

        'Save the file if it ain't been noted as bein saved yet

        If FileSaved = False Then

            ' When FileSaved is False the save handler runs first. Close is called afterwards
            ' whatever that handler does, unless it throws.
            SaveToolStripMenuItem1_Click(sender, e)
        End If

        'Close the program
        Me.Close()
    End Sub

    Private Sub saveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveBtn.Click

        ' The save button reuses the menu save handler, so both go through one save path.
        SaveToolStripMenuItem1_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Asks for a file and saves the will there as rich text. A cancelled dialog saves nothing.
    ''' </summary>
    Private Sub SaveToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem1.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            fileName = SaveFileDialog1.FileName
            lastWillRTB.SaveFile(fileName, RichTextBoxStreamType.RichText)
            FileSaved = True
        End If
    End Sub

    ''' <summary>
    ''' The first-run flag that OKBtn_Click writes: once it is set, the form starts as that
    ''' click leaves it.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If readRegistry(My.Resources.RKFirstRun, firstTime) = 1 Then
            OKBtn_Click(OKBtn, e)
        End If
    End Sub

    Private Sub addBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addBtn.Click
        addGift(specificGiftBeneficiaryRTB, specificGiftAddressRTB, specificGiftRTB, specificGiftsLB)
    End Sub

    Private Sub addGeneralBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addGeneralBtn.Click
        addGift(generalGiftBeneficiaryRTB, generalGiftAddressRTB, generalGift, generalGiftLB)
    End Sub

    ''' <summary>
    ''' Lists a gift in the three-part "beneficiary | address | gift" form that prepareWillBtn_Click
    ''' splits, then empties the fields. An empty field gets a warning and nothing is listed.
    ''' </summary>
    Private Sub addGift(ByVal beneficiary As RichTextBox, ByVal address As RichTextBox, ByVal gift As RichTextBox, ByVal list As ListBox)
        If beneficiary.Text = "" Then
            MessageBox.Show(My.Resources.BeneficiaryNameError, My.Resources.BeneficiaryErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            beneficiary.Focus()
        ElseIf address.Text = "" Then
            MessageBox.Show(My.Resources.BeneficiaryAddressError, My.Resources.BeneficiaryErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            address.Focus()
        ElseIf gift.Text = "" Then
            MessageBox.Show(My.Resources.GiftError, My.Resources.BeneficiaryErrorHdr, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            gift.Focus()
        Else
            list.Items.Add(beneficiary.Text & " | " & address.Text & " | " & gift.Text)
            beneficiary.Clear()
            address.Clear()
            gift.Clear()
            beneficiary.Focus()
        End If
    End Sub

    Private Sub clearSGBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearSGBtn.Click
        specificGiftBeneficiaryRTB.Clear()
        specificGiftAddressRTB.Clear()
        specificGiftRTB.Clear()
    End Sub

    Private Sub clearGGBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearGGBtn.Click
        generalGiftBeneficiaryRTB.Clear()
        generalGiftAddressRTB.Clear()
        generalGift.Clear()
    End Sub

    ''' <summary>
    ''' The "Clear All Fields" buttons empty the page they stand on.
    ''' </summary>
    Private Sub clearAllFields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearAYBtn.Click, clearExecFormBtn.Click, clearMCBtn.Click, clearAllSGBtn.Click, clearGGForm.Click, clearSDFormBtn.Click, clearWitnessesFormBtn.Click, clearTestamentFormBtn.Click
        clearPage(CType(sender, Control).Parent)
    End Sub

    Private Sub clearBDFormBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearBDFormBtn.Click
        clearPage(BodyTab)
        transplantation = False
    End Sub

    Private Sub clearResidueBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearResidueBtn.Click
        clearPage(ResidueTab)
        totalPercentage = 0
        totalAllocatedTB.Text = totalPercentage
        primaryBeneficiaryNameRTB.Enabled = True
        primaryBeneficiaryAddressRTB.Enabled = True
        residuePurposeRTB.Enabled = True
        percentageResidue.Enabled = True
    End Sub

    ''' <summary>
    ''' Empties the entry fields, check boxes, radio buttons and lists of a page and its groups.
    ''' </summary>
    Private Sub clearPage(ByVal page As Control)
        For Each field As Control In page.Controls
            If TypeOf field Is TextBoxBase Then
                CType(field, TextBoxBase).Clear()
            ElseIf TypeOf field Is CheckBox Then
                CType(field, CheckBox).Checked = False
            ElseIf TypeOf field Is RadioButton Then
                CType(field, RadioButton).Checked = False
            ElseIf TypeOf field Is ListBox Then
                CType(field, ListBox).Items.Clear()
            Else
                clearPage(field)
            End If
        Next
    End Sub

    ''' <summary>
    ''' transplantation stays True while any organ box is checked. A named organ, "Any required"
    ''' and the body to research exclude each other, so the will never contradicts itself.
    ''' </summary>
    Private Sub organCB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heartCB.Click, liverCB.Click, lungsCB.Click, bonesCB.Click, eyesCB.Click, kidneyCB.Click
        If CType(sender, CheckBox).Checked Then
            anyCB.Checked = False
            anatomicalCB.Checked = False
        End If
        transplantation = heartCB.Checked Or liverCB.Checked Or lungsCB.Checked Or bonesCB.Checked Or eyesCB.Checked Or kidneyCB.Checked
    End Sub

    Private Sub anyCB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles anyCB.Click, anatomicalCB.Click
        If CType(sender, CheckBox).Checked Then
            For Each organ As CheckBox In New CheckBox() {heartCB, liverCB, lungsCB, bonesCB, eyesCB, kidneyCB}
                organ.Checked = False
            Next
            transplantation = False
            If sender Is anatomicalCB Then anyCB.Checked = False Else anatomicalCB.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' The guardians and the age of inheritance are asked for only while there are minor children.
    ''' </summary>
    Private Sub minorChildrenCB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minorChildrenCB.CheckedChanged
        noMinorChildren = Not minorChildrenCB.Checked
        For Each field As Control In New Control() {primaryGuardianRTB, primaryGuardianAddressRTB, primaryGuardianOccupationRTB, secondaryGuardianRTB, secondaryGuardianAddressRTB, secondaryGuardianOccupationRTB, ageRTB}
            field.Enabled = minorChildrenCB.Checked
        Next
    End Sub

    Private Sub openBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openBtn.Click, OpenToolStripMenuItem1.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            fileName = OpenFileDialog1.FileName
            lastWillRTB.LoadFile(fileName, RichTextBoxStreamType.RichText)
            readFromFile = True
            TabControl1.SelectedTab = FinishedTab
        End If
    End Sub

    ''' <summary>
    ''' Clears every page through its own clear handler, and the will.
    ''' </summary>
    Private Sub NewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem1.Click
        For Each btn As Button In New Button() {clearAYBtn, clearExecFormBtn, clearMCBtn, clearAllSGBtn, clearGGForm, clearSDFormBtn, clearWitnessesFormBtn, clearTestamentFormBtn}
            clearAllFields_Click(btn, e)
        Next
        clearBDFormBtn_Click(clearBDFormBtn, e)
        clearResidueBtn_Click(clearResidueBtn, e)
        lastWillRTB.Clear()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click, PrintToolStripMenuItem1.Click
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        checkPrint = 0
    End Sub

    ''' <summary>
    ''' Each page prints the will from checkPrint on, and checkPrint moves to where the next page
    ''' starts, while text is left.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        checkPrint = lastWillRTB.Print(checkPrint, lastWillRTB.TextLength, e)
        e.HasMorePages = checkPrint < lastWillRTB.TextLength
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        Using about As New AboutBox1
            about.ShowDialog()
        End Using
    End Sub

    Private Sub ContentsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem1.Click
        showHelp()
    End Sub

    Private Sub showHelp()
        Using helpDlg As New Help
            helpDlg.ShowDialog()
        End Using
    End Sub

    Private Sub SupportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportToolStripMenuItem.Click
        MessageBox.Show(My.Resources.SupportMsg, "Support", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Activation through the program's own dialogs. Zero or less leaves the form as the
    ''' activated branch of Main_Shown does (showActivated); a refusal is shown, and a cancel (98) changes nothing.
    ''' </summary>
    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        Dim rc As Short = DNA_ProtectionOk_source()
        If rc <= 0 Then
            showActivated()
        ElseIf rc <> 98 Then
            MessageBox.Show(DNA_INT.DNA_Error(rc), "Product Activation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

#End Region ' Laying on hands

End Class
