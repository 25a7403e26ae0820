''' <summary>
''' Dialog that closes with an OK result only when the name box holds text; otherwise the click does
''' nothing.
''' </summary>
Public Class frmAddConFac

    Private Sub frmAddConFac_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If txtName.Text <> "" Then
            DialogResult = DialogResult.OK
        End If
    End Sub
End Class
