''' <summary>
''' Form whose load handler is empty, so it only shows its designer controls.
''' </summary>
Public Class frmImportLog
    Private Sub frmImportLog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
End Class
