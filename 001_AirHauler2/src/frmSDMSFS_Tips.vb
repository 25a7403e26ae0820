''' <summary>
''' Closes this dialog with an OK result, first calling Env_Save_Value for "MSFS_Check" only when
''' chkOk is ticked.
''' </summary>
Public Class frmSDMSFS_Tips
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If chkOk.Checked Then
            Env_Save_Value("MSFS_Check", "", True, 0.0)
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
