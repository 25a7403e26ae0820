' Wires a form's button click and combo box selection change to handlers whose empty bodies
' perform no action.
Imports DevExpress.XtraEditors

Public Class frmPaySchedule

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click

    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged

    End Sub
End Class
