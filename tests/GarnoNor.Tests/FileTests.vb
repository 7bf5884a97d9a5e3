''' <summary>
''' Saves typed will text through the Save menu into a new temporary folder and reloads the file as
''' RTF to compare the text.
''' </summary>
Public Class FileTests

    <Fact>
    Public Sub SaveWritesTheWillToTheChosenFile()
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        Dim path As String = IO.Path.Combine(folder, "will.rtf")
        UI.Run(Sub()
                   Dim form As New GarnoNor.Main()
                   form.Show()
                   UI.Pump()
                   form.lastWillRTB.Text = "My last will."
                   ' Presetting FileName lets UI's default accept of the save dialog pick this
                   ' path once its 20-tick wait for a DialogForm has passed.
                   form.SaveFileDialog1.InitialDirectory = folder
                   form.SaveFileDialog1.FileName = path
                   form.SaveToolStripMenuItem1.PerformClick()
                   UI.Pump()
                   Assert.True(UI.Field(form, "FileSaved"))
                   Assert.Equal(path, UI.Field(form, "fileName"))
                   Dim saved As New RichTextBox()
                   saved.LoadFile(path, RichTextBoxStreamType.RichText)
                   Assert.Equal("My last will.", saved.Text.TrimEnd())
               End Sub)
        IO.Directory.Delete(folder, True)
    End Sub

End Class
