''' <summary>
''' Checks the guidance the main form gives while the user moves through it: tooltips on hover, the
''' introduction at start, one-time messages on entering a group of fields, and values taken when a
''' field is left.
''' </summary>
Public Class GuidanceTests

    <Fact>
    Public Sub HoverSetsTheFieldsTooltip()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   ' OnMouseHover is protected, so UI.Raise calls it by reflection, as a real
                   ' hover would.
                   UI.Raise(form.witness2OccupationRTB, "OnMouseHover")
                   UI.Raise(form.createWillBtn, "OnMouseHover")
                   Assert.Equal(GarnoNor.My.Resources.TTPersonOccupation, form.formToolTip.GetToolTip(form.witness2OccupationRTB))
                   Assert.Equal(GarnoNor.My.Resources.TTCreateWill, form.formToolTip.GetToolTip(form.createWillBtn))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheIntroductionIsShownAtStart()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   Assert.Equal(GarnoNor.My.Resources.Introduction, form.introductionRTB.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub FirstEntryGuidanceIsGivenOnce()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   For Each field As Control In {form.primaryExecutorRTB, form.FullNameRTB, form.secondaryExecutorRTB, form.AddressRTB1}
                       Dim page As Control = field.Parent
                       ' A field can only take focus on its selected tab, so the loop climbs the
                       ' parents up to the TabPage.
                       Do Until TypeOf page Is TabPage
                           page = page.Parent
                       Loop
                       form.TabControl1.SelectedTab = CType(page, TabPage)
                       field.Select()
                       UI.Pump()
                   Next
                   ' Four fields give only two messages: the first executor field and the first
                   ' About You field each raise one, and the second field of each group adds none.
                   Assert.Equal({"Executors: " & GarnoNor.My.Resources.ExecutorGuidance, "About You..."}, UI.Shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub CountryAndStateAreKeptOnLeave()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   form.TabControl1.SelectedTab = form.AboutYouTab
                   ' Text is set after each field is focused, so every field but the last is left
                   ' when the next one is selected; zipRTB keeps the focus.
                   For Each field As Control In {form.countryRTB, form.stateRTB, form.zipRTB}
                       field.Select()
                       UI.Pump()
                       field.Text = "in " & field.Name
                   Next
                   Assert.Equal("in countryRTB", UI.Field(form, "countryOfResidence"))
                   Assert.Equal("in stateRTB", UI.Field(form, "stateOfResidence"))
                   ' FullNameRTB was never entered and keeps the window colour, while the
                   ' still-focused zip field keeps its LightYellow highlight.
                   Assert.Equal(Drawing.SystemColors.Window, form.FullNameRTB.BackColor)
                   Assert.Equal(Drawing.Color.LightYellow, form.zipRTB.BackColor)
               End Sub)
    End Sub

End Class
