Imports DevExpress.XtraEditors

Public Class frmNewVAUser

    ''' <summary>
    ''' Validates the form, then posts a semicolon-separated record to the AddUser page. A numeric
    ''' reply is taken as the new user id, saved with the entered credentials through a Player, and
    ''' the dialog closes with OK. An "ERROR: ALREADY EXISTS" reply instead tries a login with the
    ''' same details, and only a numeric login reply saves and closes.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' Check that a username/password/location has been entered
        If txtUsername.Text = "" Then
            MessageBox("You must enter a username!", "Missing Username!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Each failed check returns before any request is sent, so the dialog stays open for
            ' correction.
            Exit Sub
        End If

        If txtPassword.Text = "" Then
            MessageBox("You must enter a password!", "Missing Password!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If txtLocation.Text = "" Then
            MessageBox("You must enter a location!", "Missing Location!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If


        ' Check that confirm password box contains the same password
        If txtPassword.Text <> txtConfPassword.Text Or txtEmail.Text <> txtConfEmail.Text Then
            ' Reached when either pair differs; the email boxes are never required to be
            ' non-empty, so two empty email boxes pass this check.
            MessageBox("Your password/email addresses do not match - please re-enter and try again!", "Password/Email address entry error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' The ; character separates the fields sent to the server
        If (txtUsername.Text & txtEmail.Text & txtPassword.Text & txtLocation.Text).Contains(";") Then
            ' Concatenating the four fields lets one Contains call cover them all, e.g. a password
            ' "a;b" is rejected here.
            MessageBox("Your username, email, password and location cannot contain the ; character!", "Invalid Character!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim p As New Player
        Dim mytext As String = txtUsername.Text & ";" & txtEmail.Text & ";" & txtPassword.Text & ";" & txtLocation.Text & ";" & p.RankText & ";" & p.Rank.ToString & ";"
        Dim retval As String = post_text_to_web(VAURL & "VA/POST/AddUser.aspx", mytext)
        Console.WriteLine(retval)
        ' Any reply not starting with the five characters ERROR counts as success here, so the id
        ' must still be parsed; e.g. "LOCAL ERROR" fails the TryParse below and shows the retry
        ' message.
        If Strings.Left(retval, 5) <> "ERROR" Then
            ' So here we'll create the VA User, and do a login automatically
            Dim vauserid As Integer
            ' A reply of "42" gives vauserid 42.
            If Not Integer.TryParse(retval, vauserid) Then
                XtraMessageBox.Show("Could not add user account - please try again!", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim p2 As New Player
            p2.VAUserId = vauserid
            p2.VAUserName = txtUsername.Text
            p2.VAUserPassword = txtPassword.Text
            p2.VAEmailAddress = txtEmail.Text
            ' Save runs only after all four properties are set on a fresh Player.
            p2.Save()
            XtraMessageBox.Show("User Account Added!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Setting DialogResult closes the modal dialog and reports OK to the caller; failure
            ' paths leave it unset so the form stays open.
            DialogResult = DialogResult.OK
        Else
            If retval = "ERROR: ALREADY EXISTS" Then
                ' OK so user exists with this username already.  Lets try to log them in with the login details!
                mytext = txtUsername.Text & ";" & txtPassword.Text & ";" & txtEmail.Text & ";"
                retval = post_text_to_web(VAURL & "VA/POST/CheckLoginId.aspx", mytext)
                ' Any non-numeric reply, including the listed error strings, is a failed login;
                ' only a number is used as the existing user's id.
                If retval = "" Or retval = "ERROR" Or retval = "LOCAL ERROR" Or Not IsNumeric(retval) Then
                    XtraMessageBox.Show("User already exists, however we could not log you in - check your details!!", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                Else
                    Dim p3 As New Player
                    p3.VAUserId = CType(retval, Integer)
                    p3.VAUserName = txtUsername.Text
                    p3.VAUserPassword = txtPassword.Text
                    p3.VAEmailAddress = txtEmail.Text
                    p3.Save()
                    XtraMessageBox.Show("User already exists!  You are now logged in", "Already Exists!!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    DialogResult = DialogResult.OK
                End If
            Else
                ' Every ERROR reply other than ALREADY EXISTS ends here without setting
                ' DialogResult.
                XtraMessageBox.Show("User already exists!", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        End If

    End Sub

    Private Sub txtEmail_EditValueChanged(sender As Object, e As EventArgs) Handles txtEmail.EditValueChanged
        check_email()
    End Sub


    ''' <summary>
    ''' Shows the tick image only when both email boxes are non-empty and equal; "a@b" in both shows
    ''' it, while one empty box hides it. It is called from both boxes' change handlers, so typing
    ''' in either box updates it.
    ''' </summary>
    Sub check_email()
        If txtConfEmail.Text <> "" And txtEmail.Text <> "" Then
            If txtConfEmail.Text = txtEmail.Text Then
                picCheckEmail.Visible = True
            Else
                picCheckEmail.Visible = False
            End If
        Else
            picCheckEmail.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the password pair; the image is only a visual cue, and the click handler
    ''' repeats the comparison itself.
    ''' </summary>
    Sub check_pass()
        If txtConfPassword.Text <> "" And txtPassword.Text <> "" Then
            If txtPassword.Text = txtConfPassword.Text Then
                picCheckPass.Visible = True
            Else
                picCheckPass.Visible = False
            End If
        Else
            picCheckPass.Visible = False

        End If
    End Sub
    Private Sub txtConfEmail_EditValueChanged(sender As Object, e As EventArgs) Handles txtConfEmail.EditValueChanged
        check_email()
    End Sub

    Private Sub frmNewVAUser_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub txtPassword_EditValueChanged(sender As Object, e As EventArgs) Handles txtPassword.EditValueChanged
        check_pass()
    End Sub

    Private Sub txtConfPassword_EditValueChanged(sender As Object, e As EventArgs) Handles txtConfPassword.EditValueChanged
        check_pass()
    End Sub

    ''' <summary>
    ''' Returns True only for the exact reply "TRUE"; any other reply, including an error or an
    ''' empty string, counts as the name being free.
    ''' </summary>
    Public Function CheckUserNameExists(myname As String) As Boolean
        Dim retval As String = post_text_to_web(VAURL & "VA/POST/CheckUsername.aspx", myname)
        Console.WriteLine(retval)
        If retval = "TRUE" Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub txtUsername_EditValueChanged(sender As Object, e As EventArgs) Handles txtUsername.EditValueChanged

    End Sub

    Private Sub txtUsername_LostFocus(sender As Object, e As EventArgs) Handles txtUsername.LostFocus
        ' Sends a server request each time the username box loses focus; the label is only a
        ' warning and does not block submission.
        If Not CheckUserNameExists(txtUsername.Text) Then
            lblExists.Visible = False
        Else
            lblExists.Visible = True
        End If
    End Sub
End Class
