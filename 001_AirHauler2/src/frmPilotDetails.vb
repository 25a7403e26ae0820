''' <summary>
''' Shows one pilot's details, fetched from a web service, in labels and check boxes, and tracks
''' whether the user has changed the rank or any permission box. Loading the form calls pop_details.
''' That method posts "companyId;pilotId" to the service and fills the controls by position from the
''' semicolon-separated reply. pop_details then clears isDirty, and every edit handler sets it
''' again. One button closes the dialog with OK only if removing the pilot succeeds, and the other
''' closes it with OK unconditionally.
''' </summary>
Public Class frmPilotDetails
    ''' <summary>
    ''' Set only by the constructor. It identifies the pilot for both the fetch and the removal.
    ''' </summary>
    Private myPilotId As Integer = 0
    ''' <summary>
    ''' Public, so code outside the form can read whether anything was edited after the last
    ''' populate.
    ''' </summary>
    Public isDirty As Boolean = False

    Sub New(ByVal pilotId As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myPilotId = pilotId
    End Sub

    Private Sub frmPilotDetails_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pop_details()
    End Sub

    Public Sub pop_details()
        Dim VAInfo As New Player
        Dim data As String

        ' Request body is the company id and pilot id joined by a semicolon, for example company 7
        ' and pilot 42 give "7;42".
        data = VAInfo.VACompanyID.ToString & ";" & myPilotId.ToString
        Dim result As String = post_text_to_web(VAURL & "VA/getPilotDetails.aspx", data.ToString)

        ' An empty reply or either error marker skips population. The controls then keep whatever
        ' they held before.
        If result <> "" And result <> "ERROR" And result <> "LOCAL ERROR" Then

            ' Fields are read by position from index 1 up to 23, and index 0 is never used. A
            ' reply with fewer than 24 parts throws when a missing index is reached, leaving the
            ' later controls unset.
            Dim resArry() As String = Split(result, ";")
            lblName.Text = resArry(1)
            txtRank.Text = resArry(2)
            lblCargoFlights.Text = resArry(3)
            lblPaxFlights.Text = resArry(4)
            lblCargoDelivered.Text = resArry(5)
            lblPaxDelivered.Text = resArry(6)
            lblLastLogin.Text = resArry(7)
            lblLastFlight.Text = resArry(8)
            ' A string is assigned to Checked through Visual Basic's implicit conversion, so these
            ' fields must be text that converts to Boolean, such as "True", "False" or a number.
            chKAdmin.Checked = resArry(9)
            chkCash.Checked = resArry(10)
            chkRepair.Checked = resArry(11)
            ' CDbl, CDate and FormatCurrency all follow the current culture, so the reply's number
            ' and date formats must match it.
            lblRepairCosts.Text = FormatCurrency(CDbl(resArry(12)))
            lblJoinDate.Text = CDate(resArry(13)).ToString
            chkUploadJobs.Checked = resArry(14)
            chkCancelJobs.Checked = resArry(15)
            chkAcceptUJ.Checked = resArry(16)
            chkCanPax.Checked = resArry(17)
            chkBuyAircraft.Checked = resArry(18)
            chkSellAircraft.Checked = resArry(19)
            chkTransferAircraft.Checked = resArry(20)
            chkDonateFunds.Checked = resArry(21)
            chkCommodUp.Checked = resArry(22)
            chkCommodDown.Checked = resArry(23)
        End If
        ' Filling the controls above fires their change handlers, which set isDirty. It is cleared
        ' here afterwards so that only user edits count.
        isDirty = False
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' If removal returns False, DialogResult is not set and the dialog stays open.
        If VA_RemovePilot(myPilotId) = True Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' Closes with OK without sending anything. isDirty keeps its value for the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Each handler from here to the end only marks the form as edited. The read-only labels have
    ''' no such handler.
    ''' </summary>
    Private Sub txtRank_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRank.EditValueChanged
        isDirty = True
    End Sub


    Private Sub chKAdmin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chKAdmin.CheckedChanged
        isDirty = True
    End Sub

    Private Sub chkCash_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCash.CheckedChanged
        isDirty = True
    End Sub

    Private Sub chkRepair_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRepair.CheckedChanged
        isDirty = True
    End Sub

    Private Sub chkUploadJobs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUploadJobs.CheckedChanged
        isDirty = True
    End Sub

    Private Sub chkAcceptUJ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAcceptUJ.CheckedChanged
        isDirty = True
    End Sub

    Private Sub chkCancelJobs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCancelJobs.CheckedChanged
        isDirty = True
    End Sub

    Private Sub chkCanPax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCanPax.CheckedChanged
        isDirty = True
    End Sub

    Private Sub chkBuyAircraft_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBuyAircraft.CheckedChanged
        isDirty = True
    End Sub

    Private Sub chkSellAircraft_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSellAircraft.CheckedChanged
        isDirty = True
    End Sub

    Private Sub chkTransferAircraft_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTransferAircraft.CheckedChanged
        isDirty = True
    End Sub

    Private Sub chkDonateFunds_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDonateFunds.CheckedChanged
        isDirty = True
    End Sub

    Private Sub chkCommodUp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCommodUp.CheckedChanged
        isDirty = True
    End Sub

    Private Sub chkCommodDown_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCommodDown.CheckedChanged
        isDirty = True
    End Sub
End Class
