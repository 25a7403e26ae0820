' Lets the player pay to restore one fleet aircraft's condition and clear its failed systems. The
' form is built with a fleet id, loads that aircraft on Load, sets a slider from its current
' condition up to 100, offers a checkbox for each failed system, and works out a discount
' multiplier once from location and reputation. Each control change reprices through
' calc_repair_cost, which stores the discounted total in repairCost. The confirm button then reads
' repairCost, optionally applies an insurance claim, charges the personal or company account, and
' updates and saves the aircraft.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors
Public Class frmFleetRepair
    ''' <summary>
    ''' Set by the constructor and read only in Load to fetch the aircraft.
    ''' </summary>
    Dim myFleetId As Integer
    ''' <summary>
    ''' Assigned in Load; every handler below reads it, so none may run before Load assigns it.
    ''' </summary>
    Dim myFleet As FleetAircraft
    ''' <summary>
    ''' Discounted, rounded price last computed by calc_repair_cost; zero makes the repair button
    ''' close without charging anything.
    ''' </summary>
    Dim repairCost As Double = 0
    ''' <summary>
    ''' Price multiplier from calc_repmod; 1 means no discount.
    ''' </summary>
    Dim repMod As Single = 1
    Dim isPersonal As Boolean = False

    Private Sub frmFleetRepair_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' myFleet must exist before the control setters below, since changing the slider or
        ' checkboxes can raise handlers that read it.
        myFleet = New FleetAircraft(myFleetId)

        lblCondition.Text = myFleet.Condition.ToString & "%"
        lblTrackMin.Text = myFleet.Condition.ToString & "%"
        ' The slider runs from the current condition to 100, so slider value minus Condition is
        ' never negative and is the number of points a partial repair buys.
        TrackBarControl1.Properties.Minimum = myFleet.Condition
        TrackBarControl1.Properties.Maximum = 100
        TrackBarControl1.Value = myFleet.Condition
        TrackBarControl1.Properties.TickFrequency = 10
        lblTrackVal.Text = TrackBarControl1.Value.ToString & "%"
        lblAircraftDetails.Text = myFleet.Desc & ", " & myFleet.Location
        ' Checking chkFull can raise its handler and price the repair before the systems are
        ' listed and repMod is set; the calls at the end of Load price it again with final values.
        chkFull.Checked = True
        populate_systems()
        If myFleet.Insured = True Then
            lblInsured.Text = "This aircraft is insured, you can use Insurance if required."
        Else
            lblInsured.Text = "This aircraft is not insured."
        End If
        calc_repmod()
        ' The argument is ignored unless chkPartial is checked, so this prices a full repair in
        ' full mode.
        calc_repair_cost(0)
    End Sub
    ''' <summary>
    ''' FailArray is read by position: element i maps to CheckEdit(i+1), and it must hold at least
    ''' 15 elements that CBool can convert. A failed system's box is enabled, unchecked and coloured
    ''' red, so the player opts in to each system fee. An empty FailArray leaves every box as
    ''' designed.
    ''' </summary>
    Public Sub populate_systems()
        If myFleet.FailArray = "" Then Exit Sub
        Dim tmpFailArray() As String = Split(myFleet.FailArray, ",")
        If CBool(tmpFailArray(0)) Then
            CheckEdit1.Enabled = True
            CheckEdit1.Checked = False
            CheckEdit1.ForeColor = Color.Red
        End If
        If CBool(tmpFailArray(1)) Then
            CheckEdit2.Enabled = True
            CheckEdit2.Checked = False
            CheckEdit2.ForeColor = Color.Red
        End If
        If CBool(tmpFailArray(2)) Then
            CheckEdit3.Enabled = True
            CheckEdit3.Checked = False
            CheckEdit3.ForeColor = Color.Red
        End If
        If CBool(tmpFailArray(3)) Then
            CheckEdit4.Enabled = True
            CheckEdit4.Checked = False
            CheckEdit4.ForeColor = Color.Red
        End If
        If CBool(tmpFailArray(4)) Then
            CheckEdit5.Enabled = True
            CheckEdit5.Checked = False
            CheckEdit5.ForeColor = Color.Red
        End If
        If CBool(tmpFailArray(5)) Then
            CheckEdit6.Enabled = True
            CheckEdit6.Checked = False
            CheckEdit6.ForeColor = Color.Red
        End If
        If CBool(tmpFailArray(6)) Then
            CheckEdit7.Enabled = True
            CheckEdit7.Checked = False
            CheckEdit7.ForeColor = Color.Red
        End If
        If CBool(tmpFailArray(7)) Then
            CheckEdit8.Enabled = True
            CheckEdit8.Checked = False
            CheckEdit8.ForeColor = Color.Red
        End If
        If CBool(tmpFailArray(8)) Then
            CheckEdit9.Enabled = True
            CheckEdit9.Checked = False
            CheckEdit9.ForeColor = Color.Red
        End If
        If CBool(tmpFailArray(9)) Then
            CheckEdit10.Enabled = True
            CheckEdit10.Checked = False
            CheckEdit10.ForeColor = Color.Red
        End If
        If CBool(tmpFailArray(10)) Then
            CheckEdit11.Enabled = True
            CheckEdit11.Checked = False
            CheckEdit11.ForeColor = Color.Red
        End If
        If CBool(tmpFailArray(11)) Then
            CheckEdit12.Enabled = True
            CheckEdit12.Checked = False
            CheckEdit12.ForeColor = Color.Red
        End If
        If CBool(tmpFailArray(12)) Then
            CheckEdit13.Enabled = True
            CheckEdit13.Checked = False
            CheckEdit13.ForeColor = Color.Red
        End If
        If CBool(tmpFailArray(13)) Then
            CheckEdit14.Enabled = True
            CheckEdit14.Checked = False
            CheckEdit14.ForeColor = Color.Red
        End If
        If CBool(tmpFailArray(14)) Then
            CheckEdit15.Enabled = True
            CheckEdit15.Checked = False
            CheckEdit15.ForeColor = Color.Red
        End If
    End Sub
    ''' <summary>
    ''' Builds repMod in two steps. At a base the player owns, it starts at 0.7 and drops with the
    ''' number of fleet records sharing this sim type: 2 gives 0.6, 3 gives 0.55, 4 gives 0.5, more
    ''' than 4 gives 0.4, and 0 or 1 keep 0.7. Reputation of 80 or more then subtracts 0.2, and 70
    ''' to 79 subtracts 0.1. Example: owned base, three of the type, reputation 85 gives 0.55 − 0.2
    ''' = 0.35.
    ''' </summary>
    Public Sub calc_repmod()
        If Base_check_base_owned(myFleet.Location, False) Or VA_Check_Base_Owned(myFleet.Location) Then
            repMod = 0.7
            Dim tmpCnt As Integer = 0
            Dim tmpCon As New SQLiteConnection(myPlayerConnectionString)
            tmpCon.Open()
            ' Counts every Fleet row with this sim type, not only aircraft at this base.
            Dim tmpCmd As New SQLiteCommand("SELECT COUNT(FleetId) as CountOfId FROM Fleet WHERE FleetFlightSimType = :SimType", tmpCon)
            tmpCmd.Parameters.AddWithValue("SimType", myFleet.FlightSimType)
            Dim tmpRes As Object = tmpCmd.ExecuteScalar
            ' A DBNull result leaves the count at 0, so the 0.7 rate stands.
            If IsDBNull(tmpRes) = False Then tmpCnt = tmpRes
            tmpCmd.Dispose()
            tmpCon.Close()
            If tmpCnt = 2 Then
                repMod = 0.6
            ElseIf tmpCnt = 3 Then
                repMod = 0.55
            ElseIf tmpCnt = 4 Then
                repMod = 0.5
            ElseIf tmpCnt > 4 Then
                repMod = 0.4
            End If
        End If
        ' Subtracts from whatever repMod holds, so away from an owned base it starts from the
        ' field's initial 1 and ends at 0.8 or 0.9; Load calls this once.
        Dim tmpRep As Integer = Company_get_rep()
        If tmpRep >= 80 Then
            repMod -= 0.2
        ElseIf tmpRep >= 70 Then
            repMod -= 0.1
        End If
    End Sub
    ''' <summary>
    ''' Prices the repair and updates the cost labels. Points to restore are 100 − Condition for a
    ''' full repair, or myPartial when chkPartial is checked. Each point costs 0.15% of CostNew, or
    ''' of PurchaseCost when CostNew is 0. Example: CostNew 1,000,000 and condition 80 give 1,500 ×
    ''' 20 = 30,000; with CheckEdit1 at multiplier 1 that is 35,000, and repMod 0.35 gives
    ''' repairCost 12,250.
    ''' </summary>
    Public Sub calc_repair_cost(myPartial As Integer)
        Dim tmpDif As Integer = 100 - myFleet.Condition
        If chkPartial.Checked = True Then tmpDif = myPartial
        ' Picks the catalogue aircraft whose Type matches the fleet's sim type: first by
        ' AircraftId, then by sim type plus variation, and finally by sim type alone without
        ' checking the match.
        Dim tmpAc As New Aircraft(myFleet.AircraftId)
        If tmpAc.Type = myFleet.FlightSimType Then GoTo evalCost
        tmpAc = Nothing
        tmpAc = New Aircraft(myFleet.FlightSimType, myFleet.FlightSimVariation)
        If tmpAc.Type = myFleet.FlightSimType Then GoTo evalCost
        tmpAc = New Aircraft(myFleet.FlightSimType)
evalCost:
        Dim tmpCost As Double = tmpAc.CostNew
        If tmpCost = 0 Then tmpCost = myFleet.PurchaseCost
        Dim tmpRep As Double = tmpCost * 0.15 / 100
        tmpRep = tmpRep * tmpDif
        ' System fees: 5,000 for boxes 1–4 and 6–8, 10,000 for 5, 9 and 10, 12,000 for 11–13, and
        ' 15,000 for 14 and 15, each scaled by the category multiplier.
        If CheckEdit1.Checked Then tmpRep += (myFleet.Aircraft_Category_Multiplier * 5000)
        If CheckEdit2.Checked Then tmpRep += (myFleet.Aircraft_Category_Multiplier * 5000)
        If CheckEdit3.Checked Then tmpRep += (myFleet.Aircraft_Category_Multiplier * 5000)
        If CheckEdit4.Checked Then tmpRep += (myFleet.Aircraft_Category_Multiplier * 5000)
        If CheckEdit5.Checked Then tmpRep += (myFleet.Aircraft_Category_Multiplier * 10000)
        If CheckEdit6.Checked Then tmpRep += (myFleet.Aircraft_Category_Multiplier * 5000)
        If CheckEdit7.Checked Then tmpRep += (myFleet.Aircraft_Category_Multiplier * 5000)
        If CheckEdit8.Checked Then tmpRep += (myFleet.Aircraft_Category_Multiplier * 5000)
        If CheckEdit9.Checked Then tmpRep += (myFleet.Aircraft_Category_Multiplier * 10000)
        If CheckEdit10.Checked Then tmpRep += (myFleet.Aircraft_Category_Multiplier * 10000)
        If CheckEdit11.Checked Then tmpRep += (myFleet.Aircraft_Category_Multiplier * 12000)
        If CheckEdit12.Checked Then tmpRep += (myFleet.Aircraft_Category_Multiplier * 12000)
        If CheckEdit13.Checked Then tmpRep += (myFleet.Aircraft_Category_Multiplier * 12000)
        If CheckEdit14.Checked Then tmpRep += (myFleet.Aircraft_Category_Multiplier * 15000)
        If CheckEdit15.Checked Then tmpRep += (myFleet.Aircraft_Category_Multiplier * 15000)
        tmpRep = Math.Round(tmpRep)
        ' The undiscounted total is kept so the discount label can show the saving as a negative
        ' amount, e.g. 35,000 − 12,250 shown as −22,750.
        Dim tmpFullCost As Double = tmpRep
        lblCost.Text = FormatCurrency(tmpRep, 0)
        ' Rounding happens both before and after the multiplier, so repairCost is always a whole
        ' amount.
        tmpRep = tmpRep * repMod
        repairCost = Math.Round(tmpRep)
        tmpFullCost -= repairCost
        lblDiscount.Text = FormatCurrency(tmpFullCost * -1, 0)
        If tmpFullCost = 0 Then
            lblRepaircost.Text = FormatCurrency(repairCost, 0)
        Else
            lblRepaircost.Text = FormatCurrency(repairCost, 0)
        End If
    End Sub
    ''' <summary>
    ''' Only stores the id; the aircraft is not loaded until the form's Load event.
    ''' </summary>
    Public Sub New(ByVal FleetId As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myFleetId = FleetId

    End Sub

    ''' <summary>
    ''' Moving the slider while chkFull is checked switches chkPartial on, whose handler may also
    ''' reprice. This call then prices the points between current condition and slider, e.g. 62 to
    ''' 80 buys 18 points.
    ''' </summary>
    Private Sub TrackBarControl1_EditValueChanged(sender As Object, e As EventArgs) Handles TrackBarControl1.EditValueChanged
        If chkFull.Checked = True Then chkPartial.Checked = True
        calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
        lblTrackVal.Text = TrackBarControl1.Value.ToString & "%"
    End Sub

    ''' <summary>
    ''' When chkFull is unchecked the slider offset is passed, but calc_repair_cost uses it only if
    ''' chkPartial is checked; otherwise it still prices a full repair.
    ''' </summary>
    Private Sub chkFull_CheckedChanged(sender As Object, e As EventArgs) Handles chkFull.CheckedChanged
        If chkFull.Checked Then
            calc_repair_cost(0)
        Else
            calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
        End If
    End Sub

    ''' <summary>
    ''' Charges for the repair and applies it. A zero repairCost closes the form with OK and changes
    ''' nothing.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If repairCost = 0 Then
            XtraMessageBox.Show("No repairs selected", "No Repairs Selected", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Exit Sub
        End If
        Dim myCondition As Integer = 0
        If chkFull.Checked Then
            myCondition = 100
        Else
            myCondition = TrackBarControl1.Value
        End If
        Dim tmpCost As Double = repairCost
        Dim useInsurance As Boolean = False
        ' An insured aircraft is offered a claim, under which the player pays 5% of repairCost,
        ' e.g. 12,250 becomes 612.50. The warning at four claims precedes the claim that ends
        ' cover.
        If myFleet.Insured = True Then
            If myFleet.NumClaims = 4 Then
                MessageBox("Warning! You have claimed for insurance 4 times already on this aircraft!" & vbNewLine & vbNewLine & "If you claim again, the Insurance Company will cancel your insurance after this 5th claim!", "Insurance Claim Limit Approaching!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Dim resIns As DialogResult = XtraMessageBox.Show("Use insurance? (Pay 5% Excess, and the Insurance Company settles the rest)" & vbNewLine & vbNewLine & "NB: claiming on insurance increases premiums and you may become uninsurable in the future!" & vbNewLine & vbNewLine & "Cost with Insurance Claim will be: " & FormatCurrency(repairCost * 0.05, 2) & " - Use Insurance?", "Claim on Insurance Policy?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If resIns = Windows.Forms.DialogResult.Yes Then
                useInsurance = True
                tmpCost = repairCost * 0.05
            End If
        End If
        Dim result As DialogResult
        result = XtraMessageBox.Show("Do you want to proceed with the repairs for " & FormatCurrency(tmpCost, 2) & "?", "Carry out Repairs?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = Windows.Forms.DialogResult.Yes Then
            ' Personal aircraft charge the player's own account, and others the company's. An
            ' amount that cannot be afforded exits with the form still open and nothing changed.
            If myFleet.IsPersonal() = True Then
                If Player_Can_Afford(tmpCost, False) = False Then
                    XtraMessageBox.Show("You do not have sufficient funds in your Personal account!", "Insufficent Funds!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                player_deduct_cash(tmpCost)
                ' The ledger text reads Condition before it is overwritten below, so the entry
                ' records the pre-repair percentage.
                Personal_finance_add_entry(tmpCost * -1, 17, "Repairs for " & myFleet.Desc & " (" & myFleet.Condition.ToString & "%) at " & myFleet.Location, Now, 1, 0)
            Else
                If Company_Can_Afford(tmpCost) = False Then
                    XtraMessageBox.Show("You do not have sufficient funds in the Company account!", "Insufficent Funds!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                Company_Deduct_Cash(tmpCost)
                finance_add_entry(tmpCost * -1, 17, "Repairs for " & myFleet.Desc & " (" & myFleet.Condition.ToString & "%) at " & myFleet.Location, Now, 1, False, 1)
            End If
            ' A claim adds one to NumClaims and raises the premium by 20%, e.g. 1,000 to 1,200; at
            ' five or more claims cover is removed.
            If useInsurance = True Then
                myFleet.NumClaims += 1
                myFleet.InsurancePremium = myFleet.InsurancePremium * 1.2
            End If
            If myFleet.NumClaims >= 5 Then myFleet.Insured = False
            myFleet.Condition = myCondition
            ' Box n clears failure slot n−1, matching the mapping in populate_systems; only
            ' checked boxes are cleared.
            If CheckEdit1.Checked Then myFleet.set_failure(0, 0)
            If CheckEdit2.Checked Then myFleet.set_failure(1, 0)
            If CheckEdit3.Checked Then myFleet.set_failure(2, 0)
            If CheckEdit4.Checked Then myFleet.set_failure(3, 0)
            If CheckEdit5.Checked Then myFleet.set_failure(4, 0)
            If CheckEdit6.Checked Then myFleet.set_failure(5, 0)
            If CheckEdit7.Checked Then myFleet.set_failure(6, 0)
            If CheckEdit8.Checked Then myFleet.set_failure(7, 0)
            If CheckEdit9.Checked Then myFleet.set_failure(8, 0)
            If CheckEdit10.Checked Then myFleet.set_failure(9, 0)
            If CheckEdit11.Checked Then myFleet.set_failure(10, 0)
            If CheckEdit12.Checked Then myFleet.set_failure(11, 0)
            If CheckEdit13.Checked Then myFleet.set_failure(12, 0)
            If CheckEdit14.Checked Then myFleet.set_failure(13, 0)
            If CheckEdit15.Checked Then myFleet.set_failure(14, 0)
            ' Save comes after every change to myFleet above.
            myFleet.Save()
            XtraMessageBox.Show("Repairs Completed!", "Repairs Complete", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Refreshes the fleet list form if it is open, so it shows the new condition.
            If isMyFleetOpen Then myFleetFrm.populate_fleet_Grid()
            ' The cancellation notice appears only when this repair used insurance and the claim
            ' count is now five or more.
            If useInsurance AndAlso myFleet.NumClaims >= 5 Then
                MessageBox("Your insurance provided has cancelled your Insurance Policy due to 5 claims on this aircraft!", "Policy Cancelled - 5 Claims!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Only a completed repair closes with OK; answering No at the confirm prompt leaves
            ' the form open with nothing charged.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else

        End If
    End Sub

    ''' <summary>
    ''' Acts only when the box is checked; unchecking does not reprice here.
    ''' </summary>
    Private Sub chkPartial_CheckedChanged(sender As Object, e As EventArgs) Handles chkPartial.CheckedChanged
        If chkPartial.Checked Then
            calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
            lblTrackVal.Text = TrackBarControl1.Value.ToString & "%"
        End If
    End Sub

    ''' <summary>
    ''' Each system box reprices with the current slider offset; the offset matters only in partial
    ''' mode.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
    End Sub

    Private Sub CheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2.CheckedChanged
        calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
    End Sub

    Private Sub CheckEdit3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit3.CheckedChanged
        calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
    End Sub

    Private Sub CheckEdit4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit4.CheckedChanged
        calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
    End Sub

    Private Sub CheckEdit6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit6.CheckedChanged
        calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
    End Sub

    Private Sub CheckEdit7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit7.CheckedChanged
        calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
    End Sub

    Private Sub CheckEdit8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit8.CheckedChanged
        calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
    End Sub

    ''' <summary>
    ''' Same repricing for box 5, whose fee is 10,000 times the multiplier.
    ''' </summary>
    Private Sub CheckEdit5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit5.CheckedChanged
        calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
    End Sub

    Private Sub CheckEdit9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit9.CheckedChanged
        calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
    End Sub

    Private Sub CheckEdit10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit10.CheckedChanged
        calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
    End Sub

    Private Sub CheckEdit11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit11.CheckedChanged
        calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
    End Sub

    Private Sub CheckEdit12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit12.CheckedChanged
        calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
    End Sub

    Private Sub CheckEdit13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit13.CheckedChanged
        calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
    End Sub

    Private Sub CheckEdit14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit14.CheckedChanged
        calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
    End Sub

    ''' <summary>
    ''' Box 15 carries the highest fee, 15,000 times the multiplier.
    ''' </summary>
    Private Sub CheckEdit15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit15.CheckedChanged
        calc_repair_cost(TrackBarControl1.Value - myFleet.Condition)
    End Sub

    Private Sub lblRepaircost_Click(sender As Object, e As EventArgs) Handles lblRepaircost.Click

    End Sub
End Class
