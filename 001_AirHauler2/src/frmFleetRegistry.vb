''' <summary>
''' Edits a fleet aircraft's description and registry. The caller fills txtDesc and txtReg before
''' showing it and, after OK, saves both texts to the aircraft. OK needs a description; the
''' registry may be left blank.
''' </summary>
Public Class frmFleetRegistry

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Trim(txtDesc.Text) = "" Then
            XtraMessageBox.Show("Please enter a description for this aircraft!", "No description", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
