''' <summary>
''' Tests the GarnoNor.Main form end to end. Each test starts the form inside UI.Run, then fills
''' fields or clicks controls. It then checks one or more of these: the text in lastWillRTB, the
''' strings in UI.Shown, or private fields read through UI.Field. Most tests call UI.FillRequired
''' first so that createWillBtn gets past the missing-information checks. The tests that skip it
''' only exercise gift entry, residue arithmetic or clearing. Every click whose assertions read
''' UI.Shown is followed by UI.Pump.
''' </summary>
Public Class WillTests

    <Fact>
    Public Sub CreateWillWritesTheWill()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   UI.FillRequired(form)
                   UI.Click(form.createWillBtn)
                   UI.Pump()
                   ' A fully filled form is expected to produce no shown strings at all, so any
                   ' refusal here would fail the test before the will text is inspected.
                   Assert.Empty(UI.Shown)
                   Dim will As String = form.lastWillRTB.Text
                   Assert.StartsWith("LAST WILL AND TESTAMENT", will)
                   ' The text after "Made at Springfield on " is not asserted, so only the fixed
                   ' prefix of this sentence is pinned.
                   Assert.Contains("This is the Last Will and Testament of Jane Doe of 1 High Street, Springfield, Oregon, USA, 97000. Made at Springfield on ", will)
                   Assert.Contains("John Roe, of 2 Low Road. Occupation: Lawyer.", will)
                   Assert.Contains("I wish my body to be cremated.", will)
                   ' minorChildrenCB is never clicked here, so the will is expected to state that
                   ' there are no minor children.
                   Assert.Contains("I have no minor children", will)
                   Assert.Contains("A beneficiary who does not survive me by 31 days shall be treated as having died before me.", will)
                   Assert.Contains("Signature of the testator: ______________________________ Jane Doe", will)
               End Sub)
    End Sub

    <Fact>
    Public Sub CreateWillNamesEachMissingField()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   UI.FillRequired(form)
                   ' Two required fields are emptied after the fill, so the test shows that both
                   ' are reported in one click rather than only the first.
                   form.zipRTB.Clear()
                   form.cremationRB.Checked = False
                   UI.Click(form.createWillBtn)
                   UI.Pump()
                   ' Only strings starting with "Missing" are compared, and their order is
                   ' asserted: the zip code message comes before the body disposal message.
                   Assert.Equal({"Missing Information: Please enter your zip or postal code on the About You page.",
                                 "Missing Information: Please choose cremation or interment on the Body Disposal page."}, UI.Shown.Where(Function(m) m.StartsWith("Missing")))
                   ' The About You tab, which is the page named in the first message, is expected
                   ' to be selected afterwards.
                   Assert.Same(form.AboutYouTab, form.TabControl1.SelectedTab)
                   ' A refused click must leave lastWillRTB empty, so no partial will is written.
                   Assert.Equal("", form.lastWillRTB.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub GiftsAreListedAndWritten()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   UI.FillRequired(form)
                   form.specificGiftBeneficiaryRTB.Text = "Ann"
                   form.specificGiftAddressRTB.Text = "4 Elm Way"
                   form.specificGiftRTB.Text = "my watch"
                   UI.Click(form.addBtn)
                   form.generalGiftBeneficiaryRTB.Text = "Bob"
                   form.generalGiftAddressRTB.Text = "5 Oak Way"
                   form.generalGift.Text = "500 dollars"
                   UI.Click(form.addGeneralBtn)
                   ' Each list entry joins beneficiary, address and gift with " | " in that order.
                   Assert.Equal({"Ann | 4 Elm Way | my watch"}, form.specificGiftsLB.Items.Cast(Of String))
                   Assert.Equal({"Bob | 5 Oak Way | 500 dollars"}, form.generalGiftLB.Items.Cast(Of String))
                   ' Concatenating both gift boxes and comparing with "" checks in one assertion
                   ' that both are cleared after their add buttons.
                   Assert.Equal("", form.specificGiftRTB.Text & form.generalGift.Text)
                   UI.Click(form.createWillBtn)
                   Assert.Contains("I make the following specific gifts:", form.lastWillRTB.Text)
                   Assert.Contains("my watch", form.lastWillRTB.Text)
                   Assert.Contains("500 dollars", form.lastWillRTB.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub GiftWithAnEmptyFieldIsRefused()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   ' The address box is deliberately left unset, so the add must be refused.
                   form.generalGiftBeneficiaryRTB.Text = "Bob"
                   form.generalGift.Text = "500 dollars"
                   UI.Click(form.addGeneralBtn)
                   UI.Pump()
                   ' Exactly one string is expected, which names the address as the missing piece.
                   Assert.Equal({"Beneficiary: Please enter the beneficiary's address."}, UI.Shown)
                   Assert.Empty(form.generalGiftLB.Items)
                   ' The beneficiary name stays in its box after the refusal, so the user only has
                   ' to supply the address.
                   Assert.Equal("Bob", form.generalGiftBeneficiaryRTB.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Adds one residue share for name with a fixed address, then pumps so any resulting message
    ''' can be asserted by the caller; the fields are not cleared here.
    ''' </summary>
    Private Sub AddShare(ByVal form As GarnoNor.Main, ByVal name As String, ByVal share As String)
        form.primaryBeneficiaryNameRTB.Text = name
        form.primaryBeneficiaryAddressRTB.Text = "6 Ash Row"
        form.percentageResidue.Text = share
        UI.Click(form.addEstateBtn)
        UI.Pump()
    End Sub

    <Fact>
    Public Sub ResidueShareIsWritten()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   UI.FillRequired(form)
                   AddShare(form, "Cid", "25")
                   Assert.Equal("25", form.totalAllocatedTB.Text)
                   UI.Click(form.createWillBtn)
                   ' The expected text keeps its doubled spaces around "of:", so any change to the
                   ' will's spacing breaks this match.
                   Assert.Contains("To: Cid  of:  6 Ash Row , I leave: 25% of the residue of my estate.", form.lastWillRTB.Text)
                   ' "Condit" must occur exactly once, so the Conditions heading is written a
                   ' single time for one share.
                   Assert.Single(Text.RegularExpressions.Regex.Matches(form.lastWillRTB.Text, "Condit"))
                   Assert.Contains("Conditions:", form.lastWillRTB.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ResidueNeverGoesPast100AndTheResetOpensItAgain()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   ' Worked case: 60 is accepted, and 60 + 50 = 110 passes 100, so the second call
                   ' is refused. A share of 0 is refused too. The total therefore stays 60.
                   AddShare(form, "Cid", "60")
                   AddShare(form, "Dee", "50")
                   AddShare(form, "Dee", "0")
                   ' The two messages come in the order of the refused calls; the empty-name call
                   ' below is made after this check, so its message is never compared.
                   Assert.Equal({"Estate Residue: " & GarnoNor.My.Resources.EstateResidue100ErrorMsg, "Estate Residue: " & GarnoNor.My.Resources.EstateResidue0Error}, UI.Shown)
                   AddShare(form, "", "30")
                   ' The share of 30 with an empty name is not counted, leaving totalPercentage at
                   ' 60.
                   Assert.Equal(60, UI.Field(form, "totalPercentage"))
                   AddShare(form, "Dee", "40")
                   ' 60 + 40 reaches exactly 100. That is allowed, and it disables the share box.
                   Assert.Equal(100, UI.Field(form, "totalPercentage"))
                   Assert.False(form.percentageResidue.Enabled)
                   ' The reset must empty the list, zero both the field and its display, and
                   ' re-enable the share and name boxes.
                   UI.Click(form.clearResidueBtn)
                   Assert.Empty(form.beneficiariesLB.Items)
                   Assert.Equal(0, UI.Field(form, "totalPercentage"))
                   Assert.Equal("0", form.totalAllocatedTB.Text)
                   Assert.True(form.percentageResidue.Enabled)
                   Assert.True(form.primaryBeneficiaryNameRTB.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub MinorChildrenWithGuardiansAreWritten()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   UI.FillRequired(form)
                   ' Guardian fields start disabled while minorChildrenCB is unchecked, and
                   ' checking it enables them along with the age box.
                   Assert.False(form.primaryGuardianRTB.Enabled)
                   UI.Click(form.minorChildrenCB)
                   Assert.True(form.primaryGuardianRTB.Enabled)
                   Assert.True(form.ageRTB.Enabled)
                   form.primaryGuardianRTB.Text = "Eve"
                   form.primaryGuardianAddressRTB.Text = "7 Bay Street"
                   form.primaryGuardianOccupationRTB.Text = "Nurse"
                   form.secondaryGuardianRTB.Text = "Fay"
                   form.secondaryGuardianAddressRTB.Text = "8 Cove Street"
                   form.secondaryGuardianOccupationRTB.Text = "Baker"
                   form.ageRTB.Text = "21"
                   UI.Click(form.createWillBtn)
                   Dim will As String = form.lastWillRTB.Text
                   Assert.Contains("Eve of 7 Bay Street. Occupation: Nurse.", will)
                   Assert.Contains("Fay of 8 Cove Street. Occupation: Baker.", will)
                   ' The age typed in ageRTB appears verbatim in the will's guardianship clause.
                   Assert.Contains("before reaching the age of 21.", will)
                   UI.Click(form.minorChildrenCB)
                   ' Unchecking minorChildrenCB again disables the age box.
                   Assert.False(form.ageRTB.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub OrganChoicesExcludeEachOther()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   UI.FillRequired(form)
                   ' Worked case: choosing heart or eyes after anatomical research unchecks
                   ' anatomicalCB, so the two kinds of gift cannot both be selected.
                   UI.Click(form.anatomicalCB)
                   UI.Click(form.heartCB)
                   UI.Click(form.eyesCB)
                   Assert.False(form.anatomicalCB.Checked)
                   UI.Click(form.createWillBtn)
                   Assert.Contains("I give the following organs for transplantation:", form.lastWillRTB.Text)
                   Assert.Contains("Heart.", form.lastWillRTB.Text)
                   UI.Click(form.heartCB)
                   ' With heart unchecked, eyes is still checked, so transplantation remains True.
                   Assert.True(UI.Field(form, "transplantation"))
                   ' anyCB clears the individual organ boxes and sets transplantation to False.
                   UI.Click(form.anyCB)
                   Assert.False(form.eyesCB.Checked)
                   Assert.False(UI.Field(form, "transplantation"))
                   ' Checking anatomicalCB in turn unchecks anyCB, so the will carries only the
                   ' research gift and no transplantation text.
                   UI.Click(form.anatomicalCB)
                   Assert.False(form.anyCB.Checked)
                   UI.Click(form.createWillBtn)
                   Assert.Contains("I give my body for anatomical, scientific or medical research.", form.lastWillRTB.Text)
                   Assert.DoesNotContain("transplantation", form.lastWillRTB.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub BodyDisposalClearResetsTheTransplantation()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   UI.Click(form.liverCB)
                   form.otherWishesRTB.Text = "No flowers."
                   ' The body disposal clear must reset organ boxes, other wishes and the private
                   ' transplantation flag together.
                   UI.Click(form.clearBDFormBtn)
                   Assert.False(form.liverCB.Checked)
                   Assert.Equal("", form.otherWishesRTB.Text)
                   Assert.False(UI.Field(form, "transplantation"))
               End Sub)
    End Sub

End Class
