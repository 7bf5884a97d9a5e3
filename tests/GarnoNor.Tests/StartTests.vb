''' <summary>
''' Builds the main form without StartMain, so the two DNA.DLL start-up errors stay in Shown, and
''' checks that the form stays open and unactivated.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartRefusesTheLicenceAndStaysOpenUnactivated()
        UI.Run(Sub()
                   Dim form As New GarnoNor.Main()
                   form.Show()
                   UI.Pump()
                   Assert.Equal({"Error: DNA.DLL file was not found.", "Error: Invalid DNA.DLL file."}, UI.Shown)
                   Assert.True(form.Visible)
                   Assert.False(UI.Field(form, "swActivated"))
                   Assert.False(form.btnPrint.Enabled)
                   Assert.True(form.btnActivate.Visible)
               End Sub)
    End Sub

End Class
