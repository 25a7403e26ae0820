''' <summary>
''' Form class whose label-click and load event handlers are attached but run no code.
''' </summary>
Public Class frmTypeRatingResult

    Private Sub LabelControl1_Click(sender As Object, e As EventArgs) Handles LabelControl1.Click

    End Sub

    Private Sub frmTypeRatingResult_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

End Class
