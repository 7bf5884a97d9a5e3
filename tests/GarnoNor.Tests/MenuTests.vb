''' <summary>
''' Exercises the main form's menus and buttons: Open, New, Print, Exit, the Help entries, and
''' Continue being remembered at the next start. UI answers the file dialogs, save prompt and help
''' windows, so each test queues only the answers that differ from accepting.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub OpenBringsASavedWillBack()
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        Dim path As String = IO.Path.Combine(folder, "will.rtf")
        ' The file is written by a plain RichTextBox, so Open reads RTF that the program itself
        ' did not produce.
        Dim saved As New RichTextBox With {.Text = "The will that was saved."}
        saved.SaveFile(path, RichTextBoxStreamType.RichText)
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   form.OpenFileDialog1.InitialDirectory = folder
                   ' With FileName preset, UI's default accept of the open dialog loads this file.
                   form.OpenFileDialog1.FileName = path
                   form.OpenToolStripMenuItem1.PerformClick()
                   UI.Pump()
                   Assert.Equal("The will that was saved.", form.lastWillRTB.Text.TrimEnd())
                   Assert.True(UI.Field(form, "readFromFile"))
                   Assert.Same(form.FinishedTab, form.TabControl1.SelectedTab)
               End Sub)
        IO.Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub NewEmptiesThePagesAndTheWill()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   ' FillRequired plus a witness, testament text, a beneficiary and a finished
                   ' will give New something to clear on every page.
                   UI.FillRequired(form)
                   form.witness1NameRTB.Text = "Gus"
                   form.testamentRTB.Text = "My words."
                   form.beneficiariesLB.Items.Add("Cid | 6 Ash Row | 25% | None.")
                   form.lastWillRTB.Text = "A will."
                   form.NewToolStripMenuItem1.PerformClick()
                   For Each field As Control In {form.FullNameRTB, form.secondaryExecutorOccupationRTB, form.witness1NameRTB, form.testamentRTB, form.lastWillRTB}
                       Assert.Equal("", field.Text)
                   Next
                   Assert.False(form.cremationRB.Checked)
                   Assert.Empty(form.beneficiariesLB.Items)
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintingCoversTheWholeWill()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   ' Printing stays disabled until a will has been created.
                   Assert.False(form.btnPrint.Enabled)
                   Assert.False(form.PrintToolStripMenuItem1.Enabled)
                   UI.FillRequired(form)
                   ' Eighty lines of text make the will longer than one page, so
                   ' RichTextBoxPrintCtrl.Print must return a start index below the end and
                   ' printing must go on.
                   form.testamentRTB.Text = String.Join(vbCrLf, Enumerable.Repeat("I leave these words to my family.", 80))
                   UI.Click(form.createWillBtn)
                   Dim pages As Integer = 0
                   ' This handler counts PrintPage calls after the form's own, so pages > 1 means
                   ' a further page was asked for at least once.
                   AddHandler form.PrintDocument1.PrintPage, Sub(sender, e) pages += 1
                   form.PrintDocument1.Print()
                   Assert.True(pages > 1)
                   ' checkPrint is expected to have reached the will's full length, so no text is
                   ' left unprinted.
                   Assert.Equal(form.lastWillRTB.TextLength, UI.Field(form, "checkPrint"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitAsksToSaveThenCloses()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   ' The save prompt is cancelled, and Exit must still close and dispose of the
                   ' form.
                   UI.Answers.Enqueue(Sub(dialog) dialog.CancelButton.PerformClick())
                   form.ExitToolStripMenuItem1.PerformClick()
                   UI.Pump()
                   Assert.Equal({"Save As"}, UI.Shown)
                   Assert.True(form.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpMenuShowsItsDialogs()
        UI.Run(Sub()
                   Dim form = UI.StartMain()
                   Dim okClearOfText As Boolean
                   ' Contents opens the Help dialog; the answer checks that OK is visible and that
                   ' the text box does not overlap OK's container, then closes the dialog by
                   ' setting DialogResult.
                   UI.Answers.Enqueue(Sub(dialog)
                                          Dim help As GarnoNor.Help = CType(dialog, GarnoNor.Help)
                                          okClearOfText = help.OK_Button.Visible AndAlso Not help.aboutYouDlgRTB.Bounds.IntersectsWith(help.OK_Button.Parent.Bounds)
                                          help.DialogResult = DialogResult.OK
                                      End Sub)
                   form.ContentsToolStripMenuItem1.PerformClick()
                   form.AboutToolStripMenuItem1.PerformClick()
                   form.SupportToolStripMenuItem.PerformClick()
                   ' About and Support get the default accept; Support's message text is recorded
                   ' with its caption.
                   Assert.Equal({"About You...", "About GarnoNor", "Support: " & GarnoNor.My.Resources.SupportMsg}, UI.Shown)
                   Assert.True(okClearOfText)
               End Sub)
    End Sub

    <Fact>
    Public Sub ContinueIsRememberedAtTheNextStart()
        UI.Run(Sub()
                   Dim first = UI.StartMain()
                   Assert.True(first.OKBtn.Visible)
                   UI.Click(first.OKBtn)
                   first.Close()
                   Dim second = UI.StartMain()
                   Assert.False(second.OKBtn.Visible)
                   Assert.True(second.saveBtn.Enabled)
                   Assert.True(second.openBtn.Enabled)
                   Assert.True(second.btnClose.Enabled)
               End Sub)
    End Sub

End Class
