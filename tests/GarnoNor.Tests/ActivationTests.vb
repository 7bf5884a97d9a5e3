''' <summary>
''' Leads the licence dialogs from the main form with answers queued in UI, one per modal window in
''' the order each window is expected to open, and checks that every path ends unactivated because
''' each DNA_INT call answers DNA_ERR_NO_SERVICE. A window with no queued answer is accepted, so a
''' wrong window count shows up in UI.Shown rather than as a hang.
''' </summary>
Public Class ActivationTests

    <Fact>
    Public Sub ActivateNowLeadsThroughTheDialogsToTheRefusal()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   Dim shownCode As String = Nothing
                   ' The activation-code dialog asks for an evaluation code first, which opens its
                   ' own dialog, and only then carries the typed code on with Continue.
                   UI.Answers.Enqueue(Sub(dialog)
                                          Dim codeForm = CType(dialog, GarnoNor.TFActivation_code)
                                          codeForm.Request_eval_code.PerformClick()
                                          codeForm.activation_code.Text = "ABCD-1234"
                                          codeForm.Continue_Renamed.PerformClick()
                                      End Sub)
                   UI.Answers.Enqueue(Sub(dialog)
                                          CType(dialog, GarnoNor.TFEvaluation_code).email.Text = "me@localhost"
                                          dialog.AcceptButton.PerformClick()
                                      End Sub)
                   ' Refusing the evaluation code opens a message box, which is recorded as
                   ' Shown(2) and accepted here.
                   UI.Answers.Enqueue(Sub(dialog) dialog.AcceptButton.PerformClick())
                   ' The activate dialog is expected to show the code typed in the first dialog;
                   ' the refusal box it then raises has no queued answer and is accepted by
                   ' default.
                   UI.Answers.Enqueue(Sub(dialog)
                                          Dim activate = CType(dialog, GarnoNor.TFActivate)
                                          shownCode = activate.Act_code_display.Text
                                          activate.password.Text = "secret"
                                          activate.email.Text = "me@localhost"
                                          activate.Activate_Renamed.PerformClick()
                                      End Sub)
                   UI.Click(form.btnActivate)
                   UI.Pump()
                   Dim refusal As String = GarnoNor.DNA_INT.DNA_Error(GarnoNor.DNA_INT.DNA_ERR_NO_SERVICE)
                   ' The five windows are the code dialog, the evaluation dialog, its refusal, the
                   ' activate dialog and the activation refusal.
                   Assert.Equal(5, UI.Shown.Count)
                   Assert.Equal("ABCD-1234", shownCode)
                   Assert.Equal("Evaluation Code", UI.Shown(1))
                   Assert.EndsWith(": " & refusal, UI.Shown(2))
                   Assert.Equal("Product Activation: " & refusal, UI.Shown(4))
                   Assert.False(UI.Field(form, "swActivated"))
                   Assert.True(form.btnActivate.Visible)
                   Assert.False(form.btnPrint.Enabled)
               End Sub)
    End Sub

    ''' <summary>
    ''' Shown is not cleared between runs, so the windows add up to 1 + 2 + 1 = 4.
    ''' </summary>
    <Fact>
    Public Sub CancelInEitherDialogReturns98()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   UI.Answers.Enqueue(Sub(dialog) dialog.CancelButton.PerformClick())
                   Assert.Equal(98S, form.DNA_ProtectionOk_source())
                   ' Accepting the first dialog leads on to a second one, and cancelling that one
                   ' must also give 98.
                   UI.Answers.Enqueue(Sub(dialog) dialog.AcceptButton.PerformClick())
                   UI.Answers.Enqueue(Sub(dialog) dialog.CancelButton.PerformClick())
                   Assert.Equal(98S, form.DNA_ProtectionOk_source())
                   UI.Answers.Enqueue(Sub(dialog) dialog.CancelButton.PerformClick())
                   UI.Click(form.btnActivate)
                   UI.Pump()
                   Assert.Equal(4, UI.Shown.Count)
                   Assert.False(UI.Field(form, "swActivated"))
               End Sub)
    End Sub

    ''' <summary>
    ''' TFReactivate is shown modeless, so its button is clicked directly and the password failure
    ''' box is the only window recorded.
    ''' </summary>
    <Fact>
    Public Sub ForgotPasswordShowsItsFailure()
        UI.Run(Sub()
                   Dim reactivate As New GarnoNor.TFReactivate()
                   reactivate.Show()
                   reactivate.Forgot_password.PerformClick()
                   Assert.EndsWith(": Your password cannot be sent, Please call for more information", UI.Shown.Single())
               End Sub)
    End Sub

End Class
