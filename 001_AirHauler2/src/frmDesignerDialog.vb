''' <summary>
''' Chooses the screen of a new click area in the Office Designer. do_add_click_area takes
''' ComboBoxEdit1.SelectedIndex + 1 as the zone type, so the items keep the order of
''' get_click_zone_type.
''' </summary>
Public Class frmDesignerDialog

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' With no screen chosen, OK leaves the dialog open.
        If ComboBoxEdit1.SelectedIndex > -1 Then
            DialogResult = DialogResult.OK
        End If
    End Sub
End Class
