' Manages fuel and a few related actions on the cargo loading form. It finds an accepted type-6
' mission that ends here and carries on-board cargo, and it disposes of carried fuel cargo by
' selling it, storing it in a base depot or pumping it into an aircraft. It also drives the fuel
' slider and commits a fuel purchase. The handlers share the form's state, such as myICAO,
' myFleetId, myOnBoardItems, myAvailItems, FuelCurrentLbs and myfuelPrice. The slider handler
' writes FuelToLoadLbs and Avail, and the load button later reads them to charge and save the
' fuel. Several handlers call populate_all or narrower populate routines after the database
' changes so the lists show the new state.
Imports Devart.Data

Partial Public Class CargoLoading
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns the MissionId of the first accepted type-6 mission ending at myICAO whose
    ''' MissionCommodity matches the CargoType of any item in myOnBoardItems. It returns 0 when
    ''' there are no rows or nothing matches. The function has no declared return type, so the
    ''' Integer comes back as Object.
    ''' </summary>
    Public Function check_for_mission()
        Dim foundMission As Boolean = False
        Dim myMissionID As Integer = 0
        Dim dbChk As New SQLite.SQLiteConnection(myPlayerConnectionString)
        dbChk.Open()

        ' The MissionAccepted <> 0 filter leaves out offers the player has not taken.
        Dim cmdChk As New SQLite.SQLiteCommand("SELECT * FROM Mission WHERE MissionEndICAO = @icao and MissionType = 6 AND MissionAccepted <> 0", dbChk)
        cmdChk.Parameters.AddWithValue("@icao", myICAO)
        Dim readerChk As SQLite.SQLiteDataReader

        readerChk = cmdChk.ExecuteReader
        Dim i As Integer = 0
        If readerChk.HasRows = True Then
            Do While readerChk.Read
                i = 0
                ' Exit For stops at the first on-board item that matches, and the Exit Do below
                ' stops reading rows, so the first matching row the reader returns wins.
                For i = 0 To myOnBoardItems.Length - 1
                    If myOnBoardItems(i).CargoType = readerChk("MissionCommodity") Then
                        myMissionID = readerChk("MissionId")
                        foundMission = True
                        Exit For
                    End If
                Next
                If foundMission = True Then
                    Exit Do
                End If
            Loop
        Else

        End If
        dbChk.Close()
        Return myMissionID
    End Function

    ''' <summary>
    ''' myitem is an index into myOnBoardItems, and that item's CargoQuantity is in lbs. OK on the
    ''' dialog sells the fuel, Retry moves it into the local base depot, and Ignore pumps it into
    ''' the aircraft chosen in the dialog.
    ''' </summary>
    Public Sub do_offload_fuel(ByVal myitem)
        Dim hasDepot As Boolean = False
        ' The depot option is offered only when the player owns a base at this airport and that
        ' base has some fuel storage.
        If Base_check_base_owned(myICAO, False) = True Then
            If base_get_fuel_Storage(myICAO) > 0 Then
                hasDepot = True
            Else

            End If
        End If
        Dim iFuelType As Integer = 0
        ' Cargo type 100 is treated as 100LL, and every other type is treated as JetA.
        If myOnBoardItems(myitem).CargoType = 100 Then
            iFuelType = 1 '100LL
        Else
            iFuelType = 2 'JetA
        End If
        Dim offloadDlg As New frmFuelOffload(myICAO, myFleetId, iFuelType)
        offloadDlg.StartPosition = FormStartPosition.CenterParent
        If hasDepot = False Then
            offloadDlg.btnDepot.Enabled = False
        End If
        Dim DialogRes As Windows.Forms.DialogResult = offloadDlg.ShowDialog()
        offloadDlg.Dispose()
        ' These are lbs per USG, used to turn the cargo weight into gallons for the sale and depot
        ' paths.
        Dim GallonMult As Double = 0.0
        If iFuelType = 1 Then
            GallonMult = 6.02
        Else
            GallonMult = 6.7
        End If
        ' For example, 1204 lbs of 100LL divided by 6.02 gives 200 USG. Math.Round rounds to whole
        ' gallons, sending halves to the even number.
        Dim usgVal As Double = Math.Round(myOnBoardItems(myitem).CargoQuantity / GallonMult)
        If DialogRes = Windows.Forms.DialogResult.OK Then
            Dim price = 0.0
            Dim FuelLogString As String = ""
            If iFuelType = 1 Then
                ' A sale earns 90% of the airport's per-USG price. At 5.00 per USG that is 4.50,
                ' and 4.50 × 200 USG = 900 added to company cash.
                price = Airport_Get_100LL_Price_USG(myICAO) * 0.9
                FuelLogString = "Sell Fuel: 100LL, " & usgVal.ToString & " USG at " & myICAO
            Else
                price = Airport_get_JetA_Price_USG(myICAO) * 0.9
                FuelLogString = "Sell Fuel: JetA, " & usgVal.ToString & " USG at " & myICAO
            End If
            price = price * usgVal
            Company_Add_Cash(price)
            ' The finance entry is positive because the company is receiving money.
            finance_add_entry(price, 2, FuelLogString, Now, 0, False, 1)
            Dim dbFuel As New SQLite.SQLiteConnection(myPlayerConnectionString)
            dbFuel.Open()
            ' A sale always removes the whole cargo row.
            Dim cmdFuel As New SQLite.SQLiteCommand("DELETE FROM FleetCargo WHERE FleetCargoId = @cargoId", dbFuel)
            cmdFuel.Parameters.AddWithValue("@cargoId", CStr(myOnBoardItems(myitem).CargoId))
            cmdFuel.ExecuteNonQuery()
            dbFuel.Close()
        ElseIf DialogRes = Windows.Forms.DialogResult.Retry Then
            '100% fuel to depot
            Dim baseAvail As Double = base_get_fuel_Storage_AVAIL(myICAO)
            Dim depotVal As Double = 0
            ' The depot takes no more than its free storage. For example, 200 USG offered with 150
            ' USG free stores 150 USG.
            If usgVal > baseAvail Then
                depotVal = baseAvail
            Else
                depotVal = usgVal
            End If
            Dim dbFuel As New SQLite.SQLiteConnection(myPlayerConnectionString)
            dbFuel.Open()
            Dim cmdFuel As New SQLite.SQLiteCommand("", dbFuel)
            If iFuelType = 1 Then
                cmdFuel.CommandText = "UPDATE Base SET BaseFuelCurrent_100LL = (BaseFuelCurrent_100LL + @depotQuantity) WHERE BaseICAO = @icao"
                cmdFuel.Parameters.AddWithValue("@depotQuantity", depotVal.ToString)
                cmdFuel.Parameters.AddWithValue("@icao", myICAO)
                cmdFuel.ExecuteNonQuery()
            Else
                cmdFuel.CommandText = "UPDATE Base SET BaseFuelCurrent_JetA1 = (BaseFuelCurrent_JetA1 + @depotQuantity) WHERE BaseICAO = @icao"
                cmdFuel.Parameters.AddWithValue("@depotQuantity", depotVal.ToString)
                cmdFuel.Parameters.AddWithValue("@icao", myICAO)
                cmdFuel.ExecuteNonQuery()
            End If
            ' Clearing the parameters keeps the depot update's values from carrying into the next
            ' statement on the same command.
            cmdFuel.Parameters.Clear()
            ' The cargo row is deleted only when all the gallons fit; otherwise the stored amount
            ' is subtracted from it.
            If depotVal = usgVal Then
                cmdFuel.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoId = @cargoId"
                cmdFuel.Parameters.AddWithValue("@cargoId", myOnBoardItems(myitem).CargoId)
                cmdFuel.ExecuteNonQuery()
                cmdFuel.Parameters.Clear()
            Else
                cmdFuel.CommandText = "UPDATE FleetCargo Set FleetCargoQuantity = (FleetCargoQuantity - @depotQuantity) WHERE FleetCargoId = @cargoId"
                ' Gallons are converted back to lbs because FleetCargoQuantity is in lbs. In the
                ' 150 USG 100LL example, 150 × 6.02 = 903 lbs are removed, leaving 301 of 1204.
                cmdFuel.Parameters.AddWithValue("@depotQuantity", depotVal * GallonMult)
                cmdFuel.Parameters.AddWithValue("@cargoId", myOnBoardItems(myitem).CargoId)
                cmdFuel.ExecuteNonQuery()
                cmdFuel.Parameters.Clear()
            End If
            dbFuel.Close()
            populate_all()

        ElseIf DialogRes = Windows.Forms.DialogResult.Ignore Then
            '100% fuel to aircraft
            Dim iFleetId As Integer = offloadDlg.get_FleetId()
            ' This path stays in lbs and is capped by the chosen aircraft's free tank capacity,
            ' not by depot storage.
            Dim fleetAvail As Double = fleet_Get_fuelCapacity_AVAIL_LBS(iFleetId)
            Dim aircraftVal As Double = 0
            If myOnBoardItems(myitem).CargoQuantity > fleetAvail Then
                aircraftVal = fleetAvail
            Else
                aircraftVal = myOnBoardItems(myitem).CargoQuantity
            End If
            Dim dbFuel As New SQLite.SQLiteConnection(myPlayerConnectionString)
            dbFuel.Open()
            Dim cmdFuel As New SQLite.SQLiteCommand("", dbFuel)
            cmdFuel.CommandText = "UPDATE Fleet Set FleetFuelCurrentLBS = (FleetFuelCurrentLBS + @depotQuantity) WHERE FleetId = @fleetId"
            cmdFuel.Parameters.AddWithValue("@depotQuantity", aircraftVal)
            cmdFuel.Parameters.AddWithValue("@fleetId", iFleetId)
            cmdFuel.ExecuteNonQuery()
            cmdFuel.Parameters.Clear()
            ' For example, 500 lbs of cargo with 300 lbs of free tank space adds 300 lbs to the
            ' aircraft and leaves 200 lbs as cargo.
            If aircraftVal = myOnBoardItems(myitem).CargoQuantity Then
                cmdFuel.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoId = @cargoId"
                cmdFuel.Parameters.AddWithValue("@cargoId", myOnBoardItems(myitem).CargoId)
                cmdFuel.ExecuteNonQuery()
                cmdFuel.Parameters.Clear()
            Else
                cmdFuel.CommandText = "UPDATE FleetCargo SET FleetCargoQuantity = (FleetCargoQuantity - @depotQuantity) WHERE FleetCargoId = @cargoId"
                cmdFuel.Parameters.AddWithValue("@depotQuantity", aircraftVal)
                cmdFuel.Parameters.AddWithValue("@cargoId", myOnBoardItems(myitem).CargoId)
                cmdFuel.ExecuteNonQuery()
            End If
            populate_all()
            dbFuel.Close()
        End If
        offloadDlg.Dispose()
        populate_all()

    End Sub
    ''' <summary>
    ''' Opens the ferry loading dialog in mode 0 when Airport is selected and mode 1 otherwise,
    ''' passing the FuelToLoadLbs currently set on the slider. The form is refreshed only when the
    ''' dialog returns OK.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dim Mode As Integer = 0
        If radioAirport.Checked = True Then
            Mode = 0
        Else
            Mode = 1
        End If
        Dim FerryLoadDlg As New frmSDFuelFerryLoading(Mode, myICAO, myFleetId, FuelToLoadLbs)
        FerryLoadDlg.StartPosition = FormStartPosition.CenterParent
        Dim DialogRes As Windows.Forms.DialogResult = FerryLoadDlg.ShowDialog()
        If DialogRes = Windows.Forms.DialogResult.OK Then
            populate_all()
        Else

        End If
        FerryLoadDlg.Dispose()
    End Sub

    ''' <summary>
    ''' The slider value is the total fuel wanted in lbs. This handler turns it into the load
    ''' amount, its cost, the weight margin, unit conversions and an estimated range.
    ''' </summary>
    Private Sub trackFuel_EditValueChanged(sender As Object, e As EventArgs) Handles trackFuel.EditValueChanged
        Try

            FuelToLoadLbs = trackFuel.Value - FuelCurrentLbs
            ' Avail is 110% of MTOW minus empty weight, fuel aboard, cargo, the new fuel and
            ' passenger weight. For example, 3300 − 2000 − 300 − 400 − 200 − 340 gives 60 lbs of
            ' margin.
            Avail = (myFleet.MTOW * 1.1) - myFleet.EmptyWeight - myFleet.FuelCurrentLBS - myFleet.CargoWeightOnBoard - FuelToLoadLbs - PaxWeight
            ' If the new fuel would leave no positive margin, the slider goes back to the last
            ' position that did.
            If Avail <= 0 Then
                trackFuel.Value = previousSilderPosition
            Else
                previousSilderPosition = trackFuel.Value
            End If

            ' FuelToLoadLbs is recalculated after a possible snap-back and floored at 0, so the
            ' cost and labels never show a negative load.
            FuelToLoadLbs = Math.Round(trackFuel.Value - FuelCurrentLbs)
            If FuelToLoadLbs < 0 Then
                FuelToLoadLbs = 0.0
            End If
            ' The cost is lbs × myfuelPrice, so myfuelPrice is a price per lb.
            lblFuelCost.Text = FormatCurrency(FuelToLoadLbs * myfuelPrice, 2)

            Dim GallonsToLoad As Double = 0
            ' AvGas uses 6 lbs/USG and 2.72155 kg/USG, and jet fuel uses 6.7 and 3.075356. For
            ' example, 600 lbs of AvGas is 100 USG, or about 272.2 kg.
            Dim KGsPerGallon As Double = 6
            Dim TotalGallons As Double
            If myFleet.FuelType = FuelTypeEnum.AvGas Then
                GallonsToLoad = FuelToLoadLbs / 6
                KGsPerGallon = 2.72155
                TotalGallons = Math.Round(trackFuel.Value / 6)
            Else
                GallonsToLoad = FuelToLoadLbs / 6.7
                KGsPerGallon = 3.075356
                TotalGallons = Math.Round(trackFuel.Value / 6.7)
            End If
            lblFuelToLoad.Text = "Amount to Load: " & FormatNumber(FuelToLoadLbs, 1) & " Lbs, " &
                                 FormatNumber(GallonsToLoad * KGsPerGallon, 1) & " Kg, " &
                                 FormatNumber(GallonsToLoad, 1) & " USG"

            ' Range is total gallons divided by the burn per hour, times cruise speed. For
            ' example, 60 USG at 10 USG/h and 120 kt gives 720 NM. A zero burn rate is skipped so
            ' there is no division by zero.
            Dim burnRate As Double = myFleet.FuelBurnPerHourUSG
            If burnRate > 0 Then
                Dim Rangevalue As Integer = Math.Round((TotalGallons / burnRate) * myFleet.CruiseSpeed)
                lblEstrange.Text = "Estimated Range: " & FormatNumber(Rangevalue, 0) & " NM"
            Else
                lblEstrange.Text = "Estimated Range: Unknown"
            End If

            Dim kgVal As Double = TotalGallons * KGsPerGallon
            lblTotalFuel.Text = "Total Fuel: " & FormatNumber(trackFuel.EditValue, 1) & " Lbs, " &
                                 FormatNumber(kgVal, 1) & " Kg, " &
                                 FormatNumber(TotalGallons, 1) & " USG"
            update_MTOW_values()
        Catch
            ' Any failure in the slider update is only written to the console, and the labels keep
            ' whatever they showed before.
            Console.WriteLine("Fuel slider loading Exception!")
        End Try
    End Sub

    ''' <summary>
    ''' Loads part of the selected available item, using the quantity chosen in frmSDQuantity, which
    ''' is capped by the item's CargoQuantity. Mission items and cargo type 1001 cannot be split, so
    ''' they are refused here.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If ListBoxControl1.SelectedIndex = -1 Then
            Exit Sub
        Else

        End If
        If myAvailItems(ListBoxControl1.SelectedIndex).CargoMissionId > 0 Then
            MessageBox("Mission items must be loaded as a single package,..", "Cannot split Mission items", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Asterisk)
        Else
            If myAvailItems(ListBoxControl1.SelectedIndex).CargoType = 1001 Then
                MessageBox("Aircraft Parts must be loaded as a single package,..", "Cannot split Aircraft Parts", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Asterisk)
            Else

                Dim quant As Double = 0.0
                Dim quantityDlg As New frmSDQuantity(0, myAvailItems(ListBoxControl1.SelectedIndex).CargoQuantity)
                quantityDlg.StartPosition = FormStartPosition.CenterParent
                quantityDlg.Text = "Choose Commodity Amount"
                quantityDlg.Label1.Text = "Choose Commodity Amount:"
                Dim QuantityDlgRes As Windows.Forms.DialogResult = quantityDlg.ShowDialog
                If QuantityDlgRes = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                Else
                    quant = quantityDlg.getQuantity
                End If
                quantityDlg.Dispose()

                ' After loading, the weight figures are refreshed, and so is the fleet form if it
                ' is open.
                do_load_item(ListBoxControl1.SelectedIndex, quant)
                update_MTOW_values()
                If isMyFleetOpen = True Then
                    myFleetFrm.populate_fleet_Details_from_external()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Depot stock is in USG and is turned into lbs here. In depot mode the slider maximum is the
    ''' fuel on board plus that stock, at most the tank capacity. Airport mode restores the capacity
    ''' maximum and sets the minimum to the fuel on board.
    ''' </summary>
    Private Sub radioDepot_CheckedChanged(sender As Object, e As EventArgs) Handles radioDepot.CheckedChanged
        If radioDepot.Checked = True Then
            ' The depot stock is read for the aircraft's own fuel type.
            Dim baseFuel = base_get_fuel_current(myICAO, fleet_get_fuel_type(myFleetId))
            Dim fuelLbs As Double = 0.0
            ' Fuel type 1 uses 6 lbs/USG and any other type uses 6.7. For example, 50 USG of jet
            ' fuel is 335 lbs.
            If fleet_get_fuel_type(myFleetId) = 1 Then
                fuelLbs = baseFuel * 6
            Else
                fuelLbs = baseFuel * (6.7)
            End If
            lblAvailFuel.Text = "Available: " & fuelLbs.ToString & " lbs  " & FormatNumber(baseFuel, 2) & " USG"
            lblAvailFuel.Visible = True
            ' The slider is reset to its minimum before the maximum changes. With 200 lbs aboard,
            ' 335 lbs in the depot and a 500 lbs tank, 535 is over 500, so the maximum becomes
            ' 500. This branch leaves the minimum unchanged.
            trackFuel.Value = trackFuel.Properties.Minimum
            If FuelCurrentLbs + fuelLbs > FuelCapacityLbs Then
                trackFuel.Properties.Maximum = FuelCapacityLbs
            Else
                trackFuel.Properties.Maximum = FuelCurrentLbs + fuelLbs
            End If
        Else
            lblAvailFuel.Visible = False
            trackFuel.Properties.Maximum = FuelCapacityLbs
            trackFuel.Properties.Minimum = FuelCurrentLbs
            trackFuel.Value = FuelCurrentLbs
        End If
    End Sub

    ''' <summary>
    ''' Commits the load set on the slider. An overload warns only when Avail is below zero, and OK
    ''' continues anyway. Nothing is charged or saved when the rounded load is 0, but the form still
    ''' closes with OK.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        If Avail < 0 Then
            Dim res3 As Windows.Forms.DialogResult = MessageBox("Warning!  This aircraft is overloaded!  Fly at your own risk!!!", "Weight exceeds MTOW!", Windows.Forms.MessageBoxButtons.OKCancel, Windows.Forms.MessageBoxIcon.Exclamation)
            If res3 = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        If Math.Round(FuelToLoadLbs) > 0 Then
            Dim fleetEntry As FleetAircraft = New FleetAircraft(myFleetId)
            If radioAirport.Checked Then
                If fleetEntry.IsVA Then
                    Dim myPlayer As Player = New Player
                    Dim VA As VA_OwnCompany = New VA_OwnCompany(myPlayer.VACompanyID)
                    ' The VA is charged through deduct_landing_fuel_cash with the cost negated.
                    VA.deduct_landing_fuel_cash(FuelToLoadLbs * myfuelPrice * -1, "Fuel Purchase: " & FormatNumber(FuelToLoadLbs, 0) & " lbs of fuel at " & myICAO & " for " & fleetEntry.Desc, myICAO)
                    If isMyVAEventsOpen = True Then
                        myVAEvents.populate_VA_Events()
                    End If
                Else
                    If fleetEntry.IsPersonal Then
                        ' Affordability is checked before any cash is deducted. A failed check
                        ' exits without setting DialogResult, so the form stays open.
                        If Player_Can_Afford(FuelToLoadLbs * myfuelPrice, False) = True Then
                            'do nothing
                        Else
                            DevExpress.XtraEditors.XtraMessageBox.Show("You cannot afford " & FormatNumber(FuelToLoadLbs, 0) & " lbs of fuel!", "Personal Account - Cannot Afford Fuel!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Exit Sub
                        End If
                        player_deduct_cash(FuelToLoadLbs * myfuelPrice)
                        Personal_finance_add_entry(FuelToLoadLbs * myfuelPrice * -1, 2, "Fuel Purchase at " & myICAO & ": " & FormatNumber(FuelToLoadLbs, 0) & " lbs", Now, 1, 0)
                    Else
                        If Company_Can_Afford(FuelToLoadLbs * myfuelPrice) = True Then
                            'do nothing
                        Else
                            DevExpress.XtraEditors.XtraMessageBox.Show("You cannot afford " & FormatNumber(FuelToLoadLbs, 0) & " lbs of fuel!", "Company Cannot Afford Fuel!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Exit Sub
                        End If
                        Company_Deduct_Cash(FuelToLoadLbs * myfuelPrice)
                        finance_add_entry(FuelToLoadLbs * myfuelPrice * -1, 2, "Fuel Purchase at " & myICAO & ": " & FormatNumber(FuelToLoadLbs, 0) & " lbs", Now, 0, False, 1)
                    End If
                End If
            Else
                'ignore cash and charge to base
                Dim loadNum As Double = 0
                ' Depot stock is held in USG, so the load is converted first. For example, 670 lbs
                ' of jet fuel is 100 USG, which is checked against and then subtracted from the
                ' depot.
                If fleetEntry.FuelType = FuelTypeEnum.AvGas Then
                    loadNum = FuelToLoadLbs / 6
                Else
                    loadNum = FuelToLoadLbs / 6.7
                End If
                If loadNum > base_get_fuel_current(myICAO, fleetEntry.FuelType) Then
                    MessageBox("You do not have enough fuel in the depot to refuel this aircraft to the desired amount!", "Not enough fuel!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                Dim dbBase As New SQLite.SQLiteConnection(myPlayerConnectionString)
                dbBase.Open()
                Dim cmdText As String = ""
                If fleetEntry.FuelType = FuelTypeEnum.AvGas Then
                    cmdText = "UPDATE Base SET BaseFuelCurrent_100LL = (BaseFuelCurrent_100LL - @amount) WHERE BaseICAO = @icao"
                Else
                    cmdText = "UPDATE Base SET BaseFuelCurrent_JetA1 = (BaseFuelCurrent_JetA1 - @amount) WHERE BaseICAO = @icao"
                End If
                Dim cmdBase As New SQLite.SQLiteCommand(cmdText, dbBase)
                cmdBase.Parameters.AddWithValue("@amount", loadNum)
                cmdBase.Parameters.AddWithValue("@icao", myICAO)
                cmdBase.ExecuteNonQuery()
                dbBase.Close()
            End If

            Try
                ' The aircraft's new fuel is the current fuel plus the load. A failure here is
                ' ignored, and any cash or depot fuel already deducted stays deducted.
                fleetEntry.setFuelAmount(FuelCurrentLbs + FuelToLoadLbs)
                fleetEntry.Save()
            Catch ex As Exception

            End Try
            If radioAirport.Checked Then
                ' Kilograms for the message are lbs divided by 2.2.
                MessageBox(FormatNumber(FuelToLoadLbs, 0) & " lbs / " & FormatNumber(FuelToLoadLbs / 2.2, 1) & " Kgs Fuel Purchased (" & FormatCurrency(FuelToLoadLbs * myfuelPrice, 2) & ")", "Fuel Loading Complete!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox(FormatNumber(FuelToLoadLbs, 0) & " lbs / " & FormatNumber(FuelToLoadLbs / 2.2, 1) & " Kgs Fuel loaded from Depot", "Fuel Loading Complete!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' These getters let the caller read the load and the starting fuel after the form closes.
    ''' </summary>
    Public Function Get_FuelToLoadLbs() As Double
        Return FuelToLoadLbs
    End Function

    Public Function Get_FuelCurrentLbs() As Double
        Return FuelCurrentLbs
    End Function

    ''' <summary>
    ''' Opens the fleet fuel offload dialog for the aircraft at its current location. The fuel
    ''' position is refreshed afterwards whatever the result, and twice when the result is OK.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Dim ac As FleetAircraft = New FleetAircraft(myFleetId)
        Dim fuelOffloadDlg As New frmFleetOffloadFuel(myFleetId, ac.Location)
        fuelOffloadDlg.StartPosition = FormStartPosition.CenterParent
        Dim offloadRes As Windows.Forms.DialogResult = fuelOffloadDlg.ShowDialog()
        If offloadRes = Windows.Forms.DialogResult.OK Then
            populate_fuel_position()
        Else

        End If
        fuelOffloadDlg.Dispose()
        fuelOffloadDlg = Nothing
        populate_fuel_position()
    End Sub

    ''' <summary>
    ''' After the passenger manifest closes, passenger info, available cargo and fleet cargo are all
    ''' refreshed, whatever the dialog returned.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Dim pManifestDlg As New frmPaxManifest(myFleetId)
        pManifestDlg.StartPosition = FormStartPosition.CenterParent
        pManifestDlg.ShowDialog()
        pManifestDlg.Dispose()
        populate_pax_info()
        populate_available_cargo()
        populate_fleet_cargo()
    End Sub

    ''' <summary>
    ''' Needs a selection in ListBoxControl2. The item is destroyed through do_dump_cargo only after
    ''' the user answers Yes.
    ''' </summary>
    Private Sub DumpCargoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DumpCargoToolStripMenuItem.Click
        If ListBoxControl2.SelectedIndex < 0 Then
            Exit Sub
        Else

        End If
        Dim item As Integer = ListBoxControl2.SelectedIndex
        Dim DialogRes As Windows.Forms.DialogResult = MessageBox("Are you sure you want to dump this cargo item?  It will be irrevocably destroyed!", "Dump Cargo Item?", Windows.Forms.MessageBoxButtons.YesNo, Windows.Forms.MessageBoxIcon.Question)
        If DialogRes = Windows.Forms.DialogResult.Yes Then
            do_dump_cargo(item)
        End If
    End Sub
End Class
