''' <summary>
''' Lists the player's NPC contacts in a grid loaded from the player database, remembers the id of
''' the focused row, and opens a modal missions dialog for that contact when the button is clicked,
''' while a shared flag records whether this form is open.
''' </summary>
Public Class frm_NPCContacts
    Dim currentNPC As Integer

    Private Sub frm_NPCContacts_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cleared here and set at the end of Load, so the shared flag is true only while the form
        ' is open.
        isMyContactsOpen = False
    End Sub

    Private Sub frm_NPCContacts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Zero means no contact is selected, so the button does nothing until a row with a
        ' positive id gets focus.
        currentNPC = 0
        ' The connection string must be set before Fill so the adapter reads from the player's
        ' database.
        NPCTableAdapter.Connection.ConnectionString = myPlayerConnectionString
        NPCTableAdapter.Fill(PlayerDataSet.NPC)
        isMyContactsOpen = True
    End Sub

    Private Sub GroupControl1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupControl1.Paint

    End Sub

    Private Sub NPCGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NPCGrid.Click

    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' The NPCId cell value is converted implicitly to Integer.
        currentNPC = GridView1.GetFocusedRowCellValue("NPCId")
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        If currentNPC > 0 Then
            Dim f As New frm_NPCMissionsForContact(currentNPC)
            f.StartPosition = FormStartPosition.CenterParent
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            Else
            End If
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
            ' whatever result it returned.
            f.Dispose()
        End If
    End Sub
End Class
