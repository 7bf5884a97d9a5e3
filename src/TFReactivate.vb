''' <summary>
''' Form that, when Forgot_password is clicked, passes the resource ProductKey and the
''' Act_code_display text to DNA_SendPassword and shows the result in a message box.
''' </summary>
Friend Class TFReactivate
    Inherits System.Windows.Forms.Form
    Public ModalResult As Object
    Private Sub Forgot_password_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Forgot_password.Click
        Dim product As String
        Dim errnum As Short
        product = My.Resources.ProductKey
        errnum = DNA_INT.DNA_SendPassword(product, Act_code_display.Text)
        ' Only a zero return counts as success; any other value shows the failure message.
        If errnum = 0 Then
            MsgBox("Your password has been sent to you by email")
        Else
            MsgBox("Your password cannot be sent, Please call for more information")
        End If
    End Sub
End Class
