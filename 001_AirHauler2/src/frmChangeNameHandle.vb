''' <summary>
''' Edits the player's name and handle. frmPersonal fills txtName and txtHandle, and saves them
''' after OK.
''' </summary>
Public Class frmChangeNameHandle

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If txtName.Text = "" Or txtHandle.Text = "" Then
            MessageBox("You must enter a name and a handle!", "Missing Name/Handle!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        DialogResult = DialogResult.OK
    End Sub
End Class
