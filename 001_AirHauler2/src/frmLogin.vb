''' <summary>
''' Logs in to an existing VA account: do_VA fills txtEmail, and OK means the service accepted
''' the login and the VA identity is stored in the Player row, as frmNewVAUser does for an
''' account that already exists.
''' </summary>
Public Class frmLogin

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If txtUsername.Text = "" Then
            MessageBox("You must enter a username!", "Missing Username!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If txtPassword.Text = "" Then
            MessageBox("You must enter a password!", "Missing Password!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim mytext As String = txtUsername.Text & ";" & txtPassword.Text & ";" & txtEmail.Text & ";"
        Dim retval As String = post_text_to_web(VAURL & "VA/POST/CheckLoginId.aspx", mytext)
        ' The replies VA_Check_User_Account treats as a failed login, "ERROR" and any other reply
        ' that is not a number; a number is the user id.
        If retval = "" Or retval = "FALSE" Or retval = "ERROR" Or retval = "LOCAL ERROR" Or Not IsNumeric(retval) Then
            XtraMessageBox.Show("We could not log you in - check your details!", "Login Failed!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim p As New Player
        p.VAUserId = CType(retval, Integer)
        p.VAUserName = txtUsername.Text
        p.VAUserPassword = txtPassword.Text
        p.VAEmailAddress = txtEmail.Text
        p.Save()
        DialogResult = DialogResult.OK
    End Sub
End Class
