''' <summary>
''' Shows a rich-text resource in a dialog, reports OK to the caller when its button closes it, and
''' moves focus to the text box whenever the mouse enters it.
''' </summary>
Public Class Help

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub AboutYouDlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        aboutYouDlgRTB.Rtf = My.Resources.About_You

    End Sub

    Private Sub aboutYouDlgRTB_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles aboutYouDlgRTB.MouseEnter

        aboutYouDlgRTB.Focus()

    End Sub
End Class
