' Handlers on the personal tab that act on the selected aircraft, identified by the form-level
' myFleetId, plus a few player-wide actions such as renaming the player and clearing the flight
' log. Most actions follow one pattern: build a FleetAircraft from the id, run guard checks (ferry
' mission, in flight, unavailable, leased, cargo or passengers aboard), ask for confirmation, then
' call a method on the aircraft or set its fields and Save. Afterwards the affected grids are
' repopulated. Because every guard exits before any write, a refused action leaves the stored data
' unchanged.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors

Partial Public Class frmPersonal
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Controls"
    ''' <summary>
    ''' REPAIR FLEET BUTTON
    ''' </summary>
    ''' <remarks></remarks>
    Sub do_repair()

        ' The repair is refused when the aircraft belongs to a ferry mission or its
        ' UnavailableUntil time is still in the future.
        Dim myFleet As FleetAircraft = New FleetAircraft(myFleetId)
        ' A positive Mission value ties the aircraft to a ferry mission; zero means it has none.
        If myFleet.Mission > 0 Then
            MessageBox("This aircraft is part of a Ferry mission and cannot be repaired!!!", "Aircraft not available!",
                          MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If myFleet.UnavailableUntil > Now Then
            XtraMessageBox.Show("This aircraft is not currently available.", "Not currently available!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' The repair dialog does the repair itself. The fleet grid is repopulated only when the
        ' dialog returns OK, so cancelling leaves the grid as it was. The form is disposed
        ' afterwards because a form shown with ShowDialog is not disposed when it closes.
        Dim myForm As New frmFleetRepair(myFleetId)
        myForm.StartPosition = FormStartPosition.CenterParent
        If myForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            populate_fleet()
        End If
        myForm.Dispose()

    End Sub
    Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton5.Click
        do_repair()
    End Sub
    ''' <summary>
    ''' Do adhoc inspection on personal fleet aircraft
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        ' A_Check returns True when the inspection went ahead, and only then is the fleet grid
        ' refreshed.
        Dim myFleet As FleetAircraft = New FleetAircraft(myFleetId)
        If myFleet.A_Check() = True Then
            populate_fleet()
        End If
    End Sub
    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        ' Uses the same pattern as the A check: the fleet grid is refreshed only when B_Check
        ' reports True.
        Dim myFleet As FleetAircraft = New FleetAircraft(myFleetId)
        If myFleet.B_Check() = True Then
            populate_fleet()
        End If
    End Sub
    Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
        ' Uses the same pattern again: the fleet grid is refreshed only when C_Check reports True.
        Dim myFleet As FleetAircraft = New FleetAircraft(myFleetId)
        If myFleet.C_Check = True Then
            populate_fleet()
        End If
    End Sub
    Private Sub GridControl3_Click(sender As Object, e As EventArgs) Handles GridControl3.Click

    End Sub
    Private Sub btnChangeName_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeName.Click
        Dim f As frmChangeNameHandle
        f = New frmChangeNameHandle
        f.StartPosition = FormStartPosition.CenterParent
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)

        Dim x As Player
        ' The Player object fills the dialog with the current name and handle, so the user edits
        ' the existing values.
        x = New Player

        f.txtName.Text = x.Name
        f.txtHandle.Text = x.Handle


        Dim dr As DialogResult = f.ShowDialog
        If dr = Windows.Forms.DialogResult.OK Then
            ' On OK the Player gets both values and is saved. The pilot built with 1 then takes
            ' the new handle as its name, so both records carry the same handle. The dialog is
            ' disposed on both the OK and the cancel branch.
            x.Name = f.txtName.Text
            x.Handle = f.txtHandle.Text
            x.Save()
            Dim y As New Pilot(1)
            y.Name = f.txtHandle.Text
            y.Save()
            f.Dispose()
            ' Refreshes the cash display after the player details have changed.
            populate_cash()

        Else
            f.Dispose()
        End If
    End Sub
    Private Sub BarButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick

        do_sell_aircraft()

    End Sub
    ''' <summary>
    ''' Selling your aircraft on the Personal tab
    ''' </summary>
    ''' <remarks></remarks>
    Sub do_sell_aircraft()
        ' When an Integer is compared with Nothing, it is compared with 0, so having no selected
        ' aircraft (id 0) ends the sale here.
        If myFleetId = Nothing Then Exit Sub

        Dim myAircraft As FleetAircraft = New FleetAircraft(myFleetId)

        ' check if leased or not
        If myAircraft.Mission > 0 Then
            If (MessageBox("This is a ferry aircraft - if you return it you will fail the mission!", "Sell Mission Aircraft?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No) Then
                Exit Sub
            Else
                do_mission_sell(myFleetId)
                Exit Sub
            End If
        End If

        ' An aircraft in flight cannot be sold, so the sale stops here.
        If myAircraft.IsFlying Then
            MessageBox("This aircraft is currently in flight! Cannot sell aircraft whilst flying!  Bad things would happen!", "Aircraft In-Flight!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim myFleet As New FleetAircraft(myFleetId)
        ' Sell returns True when the sale went through, and only then is the fleet grid rebuilt.
        If myFleet.Sell = True Then
            populate_fleet()
        Else
            Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' Sell off a mission aircraft
    ''' </summary>
    ''' <param name="missionFleetId"></param>
    ''' <remarks></remarks>
    Sub do_mission_sell(missionFleetId)
        Dim dr As New DialogResult
        Dim myMSG As String
        ' An id of 0 means there is nothing to return. Any other id leads to a confirmation
        ' prompt, and only an explicit Yes continues.
        If missionFleetId = 0 Then
            Exit Sub
        Else
            myMSG = "Are you sure you want to return this aircraft, failing the mission?"
        End If

        dr = MessageBox(myMSG, "Return Aircraft?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)


        If dr = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        ' CInt turns the untyped parameter into the integer fleet id. The plain Or evaluates both
        ' hasCargo and hasPax before the return is refused.
        Dim thisFleet = New FleetAircraft(CInt(missionFleetId))
        If thisFleet.hasCargo Or thisFleet.hasPax Then
            XtraMessageBox.Show("This aircraft has Cargo, Passengers or both onboard!  Offload before Returning!", "Cargo or Passengers Onboard!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' The mission is marked with result 2 before anything is saved. The comment below treats
        ' that value as a failure.
        Dim myMission As Integer = thisFleet.Mission
        Dim foo = New Mission(myMission)
        ' :assume failure
        foo.Result = 2

        ' :penalty
        Company_add_rep(foo.MissionRepPenalty * -1, 3, Now, "", "Returned aircraft: " & thisFleet.Desc & " at " & thisFleet.Location & " (Ferry from " & foo.StartICAO & " to " & foo.EndICAO & ")", False)
        ' The mission's NPC loses the same penalty the company receives. For example, a
        ' MissionRepPenalty of 50 adds -50 to company reputation and deducts 50 from the NPC.
        Dim bar As New NPC(foo.NPC)
        bar.DeductRep(foo.MissionRepPenalty)
        bar.Save()
        foo.Save()
        ' Deletion comes after the NPC and mission are saved, so the penalty is recorded before
        ' the aircraft leaves the fleet.
        thisFleet.Delete(False)
        populate_fleet()
        MessageBox("Aircraft Returned!", "Aircraft Returned", MessageBoxButtons.OK, MessageBoxIcon.Information)


    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        populate_log()
    End Sub
    Private Sub BarButtonItem4_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        do_clear_log()
    End Sub
    ''' <summary>
    ''' Clear the pilot log on player request
    ''' </summary>
    ''' <remarks></remarks>
    Sub do_clear_log()
        ' Anything other than Yes, including closing the box, leaves the log untouched.
        Dim dr As DialogResult = MessageBox("Are you sure you want to clear your Flight Log?", "Clear Log?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If dr <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Using myConnection As New SQLiteConnection(myPlayerConnectionString)
            myConnection.Open()
            ' The DELETE has no WHERE clause, so it removes every row of PilotLog in the player
            ' database. The Using block disposes the connection even if the command throws.
            Dim myCommand As New SQLiteCommand("DELETE FROM PilotLog", myConnection)

            myCommand.ExecuteNonQuery()
            myConnection.Close()
        End Using
        populate_log()

    End Sub

    Private Sub SetEditRegistryToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SetEditRegistryToolStripMenuItem.Click


        do_edit_registry()

    End Sub
    Sub do_edit_registry()
        Dim myFleet As Integer
        ' This takes the fleet id from the focused row of GridView3 instead of myFleetId. The
        ' empty If branch means only a positive id goes on.
        myFleet = GridView3.GetFocusedRowCellValue("FleetId")
        If myFleet > 0 Then
        Else
            Exit Sub
        End If

        Dim myAC As FleetAircraft
        myAC = New FleetAircraft(myFleet)

        ' :modify dialog
        Dim myAnswer As DialogResult
        Dim myDesc As String
        Dim myRegistry As String
        Dim myForm As New frmFleetRegistry

        ' The registry dialog opens filled with the current description and registration, and the
        ' values are applied only on OK.
        myForm.txtDesc.Text = myAC.Desc
        myForm.txtReg.Text = myAC.Registry
        myForm.StartPosition = FormStartPosition.CenterParent
        myAnswer = myForm.ShowDialog

        If myAnswer <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        Else
            myDesc = myForm.txtDesc.Text
            myRegistry = myForm.txtReg.Text
        End If

        ' The aircraft is saved first. Then every Sector row whose SectorFleetId matches gets the
        ' new description, so route listings show the new name. For example, renaming aircraft 7
        ' updates all sectors with SectorFleetId 7.
        myAC.Desc = myDesc
        myAC.Registry = myRegistry
        myAC.Save()
        Dim myCommand As String
        Dim query As SQLiteCommand
        Using myConnection As New SQLiteConnection(myPlayerConnectionString)
            myConnection.Open()

            myCommand = "UPDATE Sector SET SectorFleetDesc = @desc WHERE SectorFleetId = @id"
            query = New SQLiteCommand(myCommand, myConnection)
            query.Parameters.AddWithValue("@desc", myAC.Desc)
            query.Parameters.AddWithValue("@id", myAC.ID)
            query.ExecuteNonQuery()
            myConnection.Close()
        End Using

        ' The passenger sector list is reloaded only when its window is open, so it shows the new
        ' description.
        If isMyPaxSectorListOpen Then
            myPaxSectorList.pop_table()
        End If

        populate_fleet()
    End Sub


    Private Sub LoadUnloadCargoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LoadUnloadCargoToolStripMenuItem.Click
        do_load_cargo()
    End Sub
    Private Sub BarButtonItem5_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        populate_visits()
    End Sub
    Private Sub BarButtonItem6_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        populate_fleet()
    End Sub
    Private Sub BarButtonItem7_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        ' :get out if no fleet item selected
        If myFleetId = Nothing Then Exit Sub

        ' Repainting needs a selected aircraft that is not a ferry aircraft. The paint dialog
        ' applies the change, and the grid refreshes on OK.
        Dim myFleet As FleetAircraft = New FleetAircraft(myFleetId)

        ' :get out if a ferry aircraft
        If myFleet.Mission > 0 Then
            MessageBox("This is a ferry aircraft - you cannot repaint it!", "Mission Aircraft!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim myForm As New frmFleetPaintJob(myFleetId)
        myForm.StartPosition = FormStartPosition.CenterParent

        If myForm.ShowDialog = Windows.Forms.DialogResult.OK Then
            populate_fleet()
        End If
        myForm.Dispose()
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        ' Exports the flight log grid to Excel under the title Flight Log.
        ExportToExcel(GridControl5, "Flight Log")
    End Sub

    Private Sub GridView3_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView3.CustomDrawCell
        ' This runs for each cell, so every cell of a row whose FleetStatus is Impounded is drawn
        ' dark red.
        If GridView3.GetRowCellValue(e.RowHandle, "FleetStatus") = "Impounded" Then
            e.Appearance.BackColor = Drawing.Color.DarkRed
        End If
    End Sub
    Private Sub btnPayFine_Click(sender As System.Object, e As System.EventArgs) Handles btnPayFine.Click
        ' A non-positive id means no aircraft is selected. pay_fine returns True on success, and
        ' only then is the grid refreshed.
        If myFleetId <= 0 Then
            Exit Sub
        End If
        Dim myAircraft As New FleetAircraft(myFleetId)
        If myAircraft.pay_fine Then
            populate_fleet()
        End If
    End Sub
#End Region

#Region "PAX Tab"


    Sub do_disembark()

        Dim FleetAC = New FleetAircraft(myFleetId)
        ' Passengers cannot be disembarked while the aircraft is in flight.
        If FleetAC.IsFlying Then
            MessageBox("This aircraft is currently in flight! Cannot Change Config whilst flying!", "Aircraft In-Flight!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' The passenger id comes from the focused row of GridView8. The aircraft's passenger list
        ' is reloaded only when PAX_do_disembark reports success.
        If GridView8.GetFocusedRowCellValue("ID") > 0 Then
            If PAX_do_disembark(GridView8.GetFocusedRowCellValue("ID")) Then
                populate_fleet_pax(myFleetId)
            End If
        End If
    End Sub
    Private Sub SimpleButton9_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton9.Click
        do_disembark()
    End Sub
#End Region

    Private Sub btnInsurance_Click(sender As System.Object, e As System.EventArgs) Handles btnInsurance.Click

        ' :insurance
        If myFleetId = Nothing Then Exit Sub

        Dim myAircraft As FleetAircraft = New FleetAircraft(myFleetId)

        ' Insurance is refused for VA aircraft, unavailable aircraft and ferry-mission aircraft.
        If myAircraft.IsVA Then
            MessageBox("You cannot take out insurance on a VA aircraft!", "VA Aircraft!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If myAircraft.Unavailable Then
            MessageBox("This aircraft isn't currently available!", "Aircraft unavailable!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If myAircraft.Mission > 0 Then
            MessageBox("This aircraft is part of a Ferry mission and cannot be insured!!", "Aircraft not available!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If


        ' cancel insurance bit

        Dim dr As DialogResult
        ' If the aircraft is already insured, the button offers cancellation instead of purchase.
        ' Cancelling clears the due date and the premium.
        If myAircraft.Insured = True Then
            Dim myMsg As String = "Are you sure you want to cancel the insurance policy on " & myAircraft.Desc & "?"

            dr = MessageBox(myMsg, "Cancel Insurance?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If dr = Windows.Forms.DialogResult.Yes Then
                myAircraft.Insured = False
                myAircraft.InsuranceNextDue = Nothing
                myAircraft.InsurancePremium = Nothing
                myAircraft.Save()
                MessageBox("Insurance Cancelled!", "Insurance", MessageBoxButtons.OK, MessageBoxIcon.Information)
                populate_fleet_details()
            End If

            ' This exit runs whether the user answered Yes or No, so an insured aircraft never
            ' reaches the purchase steps below.
            Exit Sub
        End If

        ' take out insurance bit
        If myAircraft.NumClaims >= 5 Then
            ' :assume fraud - do not insure
            MessageBox("The insurance company refuses to insure this aircaft due to the high number of claims on it previously!", "Policy Denied!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' :ok base price of insurance is 10% original Cost of aircraft
        Dim InsurancePremium As Double
        InsurancePremium = 0
        ' The premium is based on the aircraft type's CostNew, not on the fleet aircraft itself.
        Dim myAircraft2 As New Aircraft(myAircraft.AircraftId)
        ' Ten percent of CostNew per year, split into 12 monthly payments. For example, a CostNew
        ' of 1,200,000 gives 10,000 per month.
        InsurancePremium = myAircraft2.CostNew * 0.1 / 12

        ' :multiply by 20% for every claim already made on this aircraft
        InsurancePremium = InsurancePremium * (1 + myAircraft.NumClaims * 0.2)
        ' :round to nearest £
        InsurancePremium = CInt(InsurancePremium)

        dr = MessageBox("Take out insurance on this aircraft?  It will cost " & FormatCurrency(InsurancePremium, 0) & " per Month, payable in advance.", "Take out insurance policy?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If dr <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        ' :payover
        If Not (Company_Can_Afford(InsurancePremium)) Then
            MessageBox("Your company cannot afford the insurance premium payment!", "Not enough company cash!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Cash is deducted first. The ledger entry then records the premium as a negative amount
        ' of type o_Insurance_Premium.
        Company_Deduct_Cash(InsurancePremium)
        finance_add_entry(InsurancePremium * -1, TransactionType.o_Insurance_Premium, "Insurance Premium for " & myAircraft.Desc, Now, 0, False, 1)

        ' :insure
        myAircraft.Insured = True
        ' The next payment is due one month from now, and the premium is stored on the aircraft.
        myAircraft.InsuranceNextDue = Now.AddMonths(1)
        myAircraft.InsurancePremium = InsurancePremium
        myAircraft.Save()
        MessageBox("Insurance Purchased!", "Insurance", MessageBoxButtons.OK, MessageBoxIcon.Information)
        populate_fleet_details()

    End Sub
    Private Sub TransferToCompanyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransferToCompanyToolStripMenuItem.Click
        do_transfer_to_company()
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        do_transfer_to_company()
    End Sub
    Sub do_transfer_to_company()
        ' :transfer personal aircraft to company fleet

        ' :get out if no fleet item selected
        If myFleetId = Nothing Then Exit Sub

        Dim myAircraft As FleetAircraft = New FleetAircraft(myFleetId)

        ' :have to own aircraft outright - not on lease (might create anomalies with lease payments)
        If myAircraft.IsFlying Then
            MessageBox("This aircraft is currently in flight! Cannot sell aircraft whilst flying!  Bad things would happen!", "Aircraft In-Flight!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' :check if leased or not
        If myAircraft.Leased Then
            MessageBox("You must own an aircraft outright before you can transfer it to your company fleet!", "Aircraft Currently Leased!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If myAircraft.hasSector Then
            MessageBox("You cannot transfer an aircraft which is assigned to Passenger Routes!", "Aircraft has Route Schedule!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If myAircraft.hasPax Then
            MessageBox("You cannot transfer an aircraft which has passengers aboard!", "Aircraft has Pax On-board!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' :has it got any active tasks/ferries assigned
        If myAircraft.hasAIJob Or myAircraft.hasAITask() Then
            MessageBox("You cannot transfer an aircraft which has tasks/cargo jobs assigned to it!", "Aircraft has tasks or Cargo Jobs assigned!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim dr As DialogResult

        dr = MessageBox("Are you sure you want to transfer " & myAircraft.Desc & " to your Company Fleet? ", "Transfer Aircraft to Company Fleet?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If dr <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If


        ' All four pilot slots are cleared and IsPersonal is set to False, so no pilot stays
        ' assigned after the aircraft joins the company fleet.
        myAircraft.CurrentPilot = 0
        myAircraft.CurrentPilot2 = 0
        myAircraft.CurrentPilot3 = 0
        myAircraft.CurrentPilot4 = 0
        myAircraft.IsPersonal = False
        myAircraft.Save()
        MessageBox("Aircraft transferred to Company fleet!", "Aircraft Transferred", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' The fleet windows are refreshed through their shared references, each only when its open
        ' flag is set.
        If isMyFleetOpen Then
            myFleetFrm.populate_fleet_Grid()
        End If
        If isMyPersonalOpen Then
            myPersonalFrm.populate_fleet()

        End If
    End Sub

End Class
