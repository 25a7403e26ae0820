' Clicking SimpleButton2 sets Pax48Warning to True, then ends the dialog with Cancel.
Imports DevExpress.XtraEditors

Public Class frm48Warn
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Pax48Warning = True
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
