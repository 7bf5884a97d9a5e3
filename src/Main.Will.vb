Partial Public Class Main
    Inherits System.Windows.Forms.Form


    Private Sub prepareWillBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prepareWillBtn.Click

        'Need dates
        Dim toDay As Date
        toDay = DateTime.Now

        'we need to split the names on the lists to use in will
        Dim splitString() As String
        Dim intIndex As Integer
        Dim tempStr As String

        Dim beneDieStr As String

        ' Every press rebuilds the will from nothing. Without this Clear, the new text would be
        ' appended after the previous draft.
        lastWillRTB.Clear() 'clear rtb so all text is new while program is open

        ' Section headings are written at 12 point with "BU" and indent 0, and body text at 10
        ' point with indents of 20 to 60. Each call appends at the end, so the order of the calls
        ' is the order of the document.
        formatMyString(My.Resources.WillLastWillTestament, 14, "BU", 0)

        'The Last Will of First Name, Last Name of Address1, Address 2, City, State, Zip, Country Made June 6th, 2011.

        formatMyString(My.Resources.WillLastWill, 10)

        formatMyString(FullNameRTB.Text + " of ", 10)

        formatMyString(AddressRTB1.Text + ", ", 10)
        formatMyString(cityRTB.Text + ", ", 10)
        formatMyString(stateRTB.Text + ", ", 10)
        formatMyString(countryRTB.Text + ", ", 10)
        ' toDay.ToString follows the current culture's date format and includes the time of day.
        formatMyString(zipRTB.Text + My.Resources.WillLastWill2 + cityRTB.Text + " on " + toDay.ToString + vbCrLf + vbCrLf, 10)

        formatMyString(My.Resources.effectiveLine, 10)

        formatMyString(My.Resources.revokeLine, 12, "BU", 0)

        formatMyString(My.Resources.WillRevoke + vbCrLf + vbCrLf, 10)  'since this is the end of my paragraph I have used the Paragraph Division (vbCrLf) to create a new paragraph.

        'make the Executor line pop (bold)
        formatMyString(My.Resources.executorLine, 12, "BU", 0)

        'the primary and secondary executors with their address and occupation will be in normal format but indented

        formatMyString(My.Resources.WillPrimExec, 10)


        formatMyString(primaryExecutorRTB.Text + ", " + "of " + primaryExecutorAddressRTB.Text + ". Occupation: " + primaryExecutorOccupationRTB.Text + "." + vbCrLf, 10, , 40)

        formatMyString(My.Resources.WillSecExec, 10)

        formatMyString(secondaryExecutorRTB.Text + ", " + "of " + secondaryExecutorAddressRTB.Text + ". Occupation: " + secondaryExecutorOccupationRTB.Text + vbCrLf, 10, , 40)


        'Next the Remains line in bold
        formatMyString(My.Resources.remainsDisposalLine, 12, "BU", 0)


        'And now for the remains...
        formatMyString(My.Resources.WillBodyDisposal + vbCrLf, 10)
        If anatomicalCB.Checked Then
            formatMyString(My.Resources.WillAnatomicalUse + vbCrLf, 10, , 60)
        End If

        If anyCB.Checked Then
            formatMyString(My.Resources.WillAnyOrgans + vbCrLf, 10, , 40)
        End If

        'this next part of the paragraph is dependent on what is going on above, so this sub-worker is put inside of an if that if transplantation is set to true allows the checkbox items to poll for specific options. if not transplantationthat section is empty
        If transplantation = True Then
            ' The organ lines depend only on the transplantation flag. If it is False, the organ
            ' checkboxes add nothing even when they are checked.
            formatMyString(My.Resources.WillTransplantation + vbCrLf, 10, , 40)
            If heartCB.Checked Then
                formatMyString("Heart." + vbCrLf, 10, , 60)
            End If
            If liverCB.Checked Then
                formatMyString("Liver." + vbCrLf, 10, , 60)
            End If
            If lungsCB.Checked Then
                formatMyString("Lungs." + vbCrLf, 10, , 60)
            End If
            If bonesCB.Checked Then
                formatMyString("Bones." + vbCrLf, 10, , 60)
            End If
            If eyesCB.Checked Then
                formatMyString("Eyes." + vbCrLf, 10, , 60)
            End If
            If kidneyCB.Checked Then
                formatMyString("Kidneys." + vbCrLf, 10, , 60)
            End If
            formatMyString(vbCrLf, 10, , 0)
        End If

        ' These clauses are independent checks, so if neither button is checked the will states no
        ' choice about the remains.
        If cremationRB.Checked Then
            formatMyString(My.Resources.WillCremation + vbCrLf, 10, , 40)
        End If

        If intermentRB.Checked Then
            formatMyString(My.Resources.WillInterment + vbCrLf, 10, , 40)
        End If


        ' Only a completely empty box skips the wishes section; text made only of spaces still
        ' produces the heading.
        If otherWishesRTB.Text <> "" Then
            formatMyString(My.Resources.WillOtherWishes, 10)

            formatMyString(otherWishesRTB.Text + vbCrLf + vbCrLf, 10, , 40)
        End If

        'Guardian appointment

        formatMyString(My.Resources.guardiansLine, 12, "BU", 0)



        'some care has to be taken in this section to make sure that minor children are not prevented beneficiaries from what they are due.
        If minorChildrenCB.Checked = True Then 'we only enter this data if we have minor children
            ' Guardian details and the inheritance age are written only when minor children are
            ' indicated. The age field is inserted as entered, with no range check.
            formatMyString(My.Resources.WillPrimGuard + vbCrLf, 10, , 20)
            formatMyString(primaryGuardianRTB.Text + " of ", 10, , 40)
            formatMyString(primaryGuardianAddressRTB.Text + ". Occupation: ", 10, , 40)
            formatMyString(primaryGuardianOccupationRTB.Text + "." + vbCrLf, 10, , 40)
            'secondary guardian appointment
            formatMyString(My.Resources.WillSecGuard + vbCrLf, 10, , 20)
            formatMyString(secondaryGuardianRTB.Text + " of ", 10, , 40)
            formatMyString(secondaryGuardianAddressRTB.Text + ". Occupation: ", 10, , 40)
            formatMyString(secondaryGuardianOccupationRTB.Text + "." + vbCrLf + vbCrLf, 10, , 40)
            ' The inheritance age is appended straight after the WillInheritance text, so that
            ' resource must end where the number belongs.
            formatMyString(My.Resources.WillInheritance + ageRTB.Text + "." + vbCrLf + vbCrLf, 10, , 20)
        Else
            formatMyString(My.Resources.WillNoMinors + vbCrLf + vbCrLf, 10, , 20)
        End If

        'The gifts must contain enough information to locate or identify the thing given such that the executor knows to whom and what to look for when distributing the estate.
        ' Each listbox item stores a string using "|" as the split marker. We split it into an array,
        ' then iterate thru the array formatting each piece and adding it to our rtb.

        'Now we start the specific will gift codes   
        formatMyString(My.Resources.specificGiftsLine, 12, "BU", 0)

        ' An empty list writes WillNoSpecific instead of an empty section, so the will always says
        ' something about specific gifts.
        If specificGiftsLB.Items.Count = 0 Then
            formatMyString(My.Resources.WillNoSpecific + vbCrLf, 10, , 20)
        Else
            formatMyString(My.Resources.WillSpecific + vbCrLf, 10, , 20)
            'cycle thru list
            For intIndex = 0 To specificGiftsLB.Items.Count - 1
                'place each string in the listbox in a variable
                tempStr = CType(specificGiftsLB.Items.Item(intIndex), String)
                'write the contents (tempStr) to a string array by splitting at the "|"
                splitString = tempStr.Split("|"c)

                formatMyString("To: ", 10, , 40)
                formatMyString(splitString(0), 10, , 60)
                formatMyString(" of: ", 10, , 60)
                formatMyString(splitString(1), 10, , 60)
                formatMyString(", I leave: ", 10, , 60)
                formatMyString(splitString(2) + vbCrLf + vbCrLf, 10, , 60)
                formatMyString(My.Resources.WillLineBreak + vbCrLf, 10, , 60)
            Next intIndex
            formatMyString(vbCrLf, 10, , 0) 'add blank line at end for formatting border
        End If



        ' Unlike the other headings, this one carries its own line break, which puts an extra
        ' blank line under it.
        formatMyString(My.Resources.generalGiftsLine + vbCrLf, 12, "BU", 0)

        ' This uses the same three-part "|" format as the specific gifts, with the same failure if
        ' a part is missing.
        If generalGiftLB.Items.Count = 0 Then
            formatMyString(My.Resources.WillNoGeneral + vbCrLf, 10, , 20)
        Else
            formatMyString(My.Resources.WillGeneral + vbCrLf, 10, , 20)
            'cycle thru list
            For intIndex = 0 To generalGiftLB.Items.Count - 1
                'place each string in the listbox in a variable
                tempStr = CType(generalGiftLB.Items.Item(intIndex), String)
                'write the contents (tempStr) to a string array by splitting at the "|"
                splitString = tempStr.Split("|"c)

                formatMyString("To: ", 10, , 60)
                formatMyString(splitString(0), 10, , 60)
                formatMyString(" of: ", 10, , 60)
                formatMyString(splitString(1), 10, , 60)
                formatMyString(", I leave:", 10, , 60)
                formatMyString(splitString(2) + vbCrLf + vbCrLf, 10, , 60)
                formatMyString(My.Resources.WillLineBreak + vbCrLf, 10, , 60)
            Next intIndex
            formatMyString(vbCrLf, 10, , 0)
        End If


        formatMyString(My.Resources.estateResidueLine, 12, "BU", 0)
        formatMyString(My.Resources.WillResidue + vbCrLf, 10, , 20)

        lastWillRTB.SelectionIndent = 20
        For intIndex = 0 To beneficiariesLB.Items.Count - 1
            'place each string in the listbox in a variable
            tempStr = CType(beneficiariesLB.Items.Item(intIndex), String)
            'write the contents (tempStr) to a string array by splitting at the "|"
            splitString = tempStr.Split("|"c)

            formatMyString("To: ", 10, , 60)
            formatMyString(splitString(0), 10, , 60)
            formatMyString(" of: ", 10, , 60)
            formatMyString(splitString(1), 10, , 60)
            formatMyString(", I leave:", 10, , 60)
            formatMyString(splitString(2) + "of the residue of my estate." + vbCrLf + vbCrLf, 10, , 60)
            'display restrctions if any in the rtb with each name
            formatMyString("Conditions:" + vbCrLf + vbCrLf, 10, , 40)
            ' Only an exact match with the WillNoRestrictions resource counts as having no
            ' conditions; any other text, including a blank fourth part, is written out as a
            ' condition.
            If splitString(3) <> My.Resources.WillNoRestrictions Then
                formatMyString(splitString(3) + vbCrLf + vbCrLf, 10, , 60)
            Else
                formatMyString(My.Resources.WillNoRestrictions + vbCrLf + vbCrLf, 10, , 60)
            End If

            ' This separator closes each beneficiary's entry, so it is written even when there are
            ' no conditions.
            formatMyString(My.Resources.WillLineBreak + vbCrLf + vbCrLf, 10, , 40)
        Next intIndex

        'deal with simultaneous we must first handle blank entry in Days a Beneficiary Must Survive to Inherit textbox='

        formatMyString(My.Resources.simultaneousDeathLIne, 12, "BU", 0)
        lastWillRTB.SelectionLength = 0

        beneDieStr = My.Resources.WillBeneDie1
        ' Only a completely empty field falls back to 31 days. Whatever else is entered is placed
        ' between WillBeneDie1 and WillBeneDie2 unchecked; a blank field gives WillBeneDie1 + "31"
        ' + WillBeneDie2.
        If simultaneousDeathRTB.Text = "" Then
            beneDieStr = beneDieStr + "31"
        Else
            beneDieStr = beneDieStr + simultaneousDeathRTB.Text
        End If
        beneDieStr = beneDieStr + My.Resources.WillBeneDie2

        formatMyString(beneDieStr + vbCrLf + vbCrLf, 10)

        'the person should simply enter the text of the testament in the form below. Trying to auto generate this text will be super complicated at this point.

        formatMyString(My.Resources.myTestamentLine, 12, "BU", 0)
        ' An empty testament box writes WillNoTestament, so the section never appears with only
        ' its heading.
        If testamentRTB.Text = "" Then
            formatMyString(My.Resources.WillNoTestament + vbCrLf, 10, , 20)
        Else
            formatMyString(testamentRTB.Text + vbCrLf + vbCrLf, 10, , 20)
        End If

        formatMyString(My.Resources.witnessesLine, 12, "BU", 0)
        formatMyString(My.Resources.WillSignature, 10, , 20)
        formatMyString(vbCrLf + My.Resources.WillTestatorSig, 10, , 20)
        ' The testator's name is taken from the same field used in the opening line, so both
        ' always match.
        formatMyString(" " + FullNameRTB.Text + vbCrLf + vbCrLf, 10, , 20)
        formatMyString(My.Resources.WillTestatorSig2, 10, , 20)
        formatMyString(My.Resources.WillAttestation, 10, , 20)

        'The following option formats  the rtb to nicely output the witness this will solve the need to indent but still provide a good look. (bold names if entered)


        If witness1NameRTB.Text = "" Then
            ' Which witness block is written depends only on the first witness's name. If it is
            ' blank, blank forms are printed for both witnesses, even if the second witness was
            ' filled in. If it is filled in, the second witness's fields are printed even when
            ' they are empty.
            formatMyString(My.Resources.WillWitness1, 10, "BU", 20)
            formatMyString(My.Resources.WillWitnessName, 10, , 20)
            formatMyString(My.Resources.WillWitnessAddress, 10, , 20)
            formatMyString(My.Resources.WillWitnessOccupation, 10, , 20)
            formatMyString(My.Resources.WillWitnessSignature, 10, , 20)
            formatMyString(My.Resources.WillWitness2, 10, "BU", 20)
            formatMyString(My.Resources.WillWitnessName, 10, , 20)
            formatMyString(My.Resources.WillWitnessAddress, 10, , 20)
            formatMyString(My.Resources.WillWitnessOccupation, 10, , 20)
            formatMyString(My.Resources.WillWitnessSignature, 10, , 20)
        Else
            formatMyString(My.Resources.WillWitness1, 10, "BU", 20)
            ' Entered witness data is indented to 40, deeper than the blank-form lines at 20.
            formatMyString(witness1NameRTB.Text + vbCrLf, 10, , 40)
            formatMyString(witness1AddressRTB.Text + vbCrLf, 10, , 40)
            formatMyString(witness1OccupationRTB.Text + vbCrLf + vbCrLf, 10, , 40)
            formatMyString(My.Resources.WillWitnessSignature, 10, , 40)
            formatMyString(My.Resources.WillWitness2, 10, "BU", 20)
            formatMyString(witness2NameRTB.Text + vbCrLf, 10, , 40)
            formatMyString(witness2AddressRTB.Text + vbCrLf, 10, , 40)
            formatMyString(witness2OccupationRTB.Text + vbCrLf + vbCrLf, 10, , 40)
            formatMyString(My.Resources.WillWitnessSignature, 10, , 40)
        End If

    End Sub

    ''' <summary>
    ''' This forwards to SaveToolStripMenuItem1_Click.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SaveToolStripMenuItem1_Click(sender, e)

    End Sub
End Class
