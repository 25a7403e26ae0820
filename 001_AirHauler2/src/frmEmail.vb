''' <summary>
''' Asks for the email address of the VA account. do_VA reads txtEmail after OK and checks it
''' with the service.
''' </summary>
Public Class frmEmail

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If txtEmail.Text = "" Then
            MessageBox("You must enter an email address!", "Missing Email Address!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        DialogResult = DialogResult.OK
    End Sub
End Class
