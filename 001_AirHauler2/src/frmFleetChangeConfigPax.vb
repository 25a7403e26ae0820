''' <summary>
''' A form that handles its own Load event and clicks on two buttons, with each handler's body
''' empty.
''' </summary>
Public Class frmFleetChangeConfigPax

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click


    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

    End Sub

    Private Sub frmFleetChangeConfigPax_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
