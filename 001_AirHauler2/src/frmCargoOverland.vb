''' <summary>
''' Form whose only handler, SimpleButton1's click, performs no action.
''' </summary>
Public Class frmCargoOverland

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

    End Sub
End Class
