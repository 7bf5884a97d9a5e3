''' <summary>
''' Collects an email address through a dialog, requests an evaluation code for it, and shows the
''' resulting error text or a confirmation.
''' </summary>
Friend Class TFActivation_code

    Private Sub Request_eval_code_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Request_eval_code.Click
        Dim PROD_ID As String = My.Resources.ProductKey
        Dim f As New TFEvaluation_code()
        f.ShowDialog()
        If f.DialogResult = System.Windows.Forms.DialogResult.OK Then
            Dim err As Short
            Dim emailAddress As String = f.email.Text

            err = DNA_SendEvalCode(PROD_ID, emailAddress, 0)
            ' Only positive codes count as failure; zero or negative values report success.
            If err > 0 Then
                Dim ErrString As String = DNA_Error(err)
                MsgBox(ErrString)
            Else
                MsgBox("Your evaluation code has been sent !!!")

            End If
        End If

        ' Forms shown with ShowDialog are not disposed when closed, so this is needed.
        f.Dispose()

    End Sub
End Class
