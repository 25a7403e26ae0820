Partial Public Class CargoLoading
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' fleetId is the aircraft to load. With overridePosCheck the aircraft is treated as standing at
    ''' fromICAO. missionId and vaJobId pick mission or VA cargo, and paxDepart is the planned
    ''' departure time sent to SimBrief (an unset Date means now).
    ''' </summary>
    Public Sub New(ByVal fleetId As Integer, ByVal paxLoaded As Boolean, ByVal overridePosCheck As Boolean, ByVal fromICAO As String,
                   ByVal missionId As Integer, ByVal isVAJob As Boolean, ByVal vaJobId As Integer,
                   Optional ByVal isTypeRating As Boolean = False, Optional ByVal paxDepart As Date = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        myFleetId = fleetId
        ' The fuel panel and the fuel slider read this aircraft; Load keeps a local copy of its own.
        myFleet = New FleetAircraft(fleetId)
        hasPax = paxLoaded
        OverrideLoc = overridePosCheck
        myNewLoc = fromICAO
        myMissionId = missionId
        isVA = isVAJob
        myVAJobId = vaJobId
        isType = isTypeRating
        myPaxDepart = paxDepart
    End Sub

    ''' <summary>
    ''' Checked luggage in lbs of the passengers on board, as populate_pax_info found it. A function
    ''' rather than a property, because a property Luggage would clash with get_Luggage; callers
    ''' read it as mc.Luggage all the same.
    ''' </summary>
    Public Function Luggage() As Double
        Return myLuggage
    End Function

    ''' <summary>
    ''' Reloads the aircraft and every panel of the form from the database, keeping the fuel
    ''' chosen on the slider.
    ''' </summary>
    Public Sub populate_all()
        Dim chosenFuel As Integer = trackFuel.Value
        myFleet = New FleetAircraft(myFleetId)
        populate_pax_info()
        populate_available_cargo()
        populate_fleet_cargo()
        populate_fuel_position()
        trackFuel.Value = chosenFuel
        update_MTOW_values()
        check_transfer()
    End Sub

    ''' <summary>
    ''' Ramp weight is empty weight, cargo on board, passengers with luggage, fuel on board and the
    ''' fuel chosen on the slider. Avail is what is left of MTOW and goes red below zero, which is
    ''' what the Ok button warns about.
    ''' </summary>
    Public Sub update_MTOW_values()
        Dim asText = Function(lbs As Double) FormatNumber(lbs, 0) & " lbs, " & FormatNumber(lbs / 2.2, 1) & " Kg"

        OnBoard = Fleet_Get_Cargo_Onboard(myFleetId)
        myCargoWeight = OnBoard
        Dim rampWeight As Double = emptyWeight + OnBoard + PaxWeight + FuelCurrentLbs + FuelToLoadLbs
        Avail = MTOW - rampWeight

        Me.lblEmpty.Text = asText(emptyWeight)
        Me.lblOnboard.Text = asText(OnBoard)
        Me.lblRampWeight.Text = asText(rampWeight)
        Me.lblAvail.Text = asText(Avail)
        If Avail < 0 Then
            Me.lblAvail.ForeColor = Color.Red
        Else
            Me.lblAvail.ForeColor = myForeColour
        End If
    End Sub

    ''' <summary>
    ''' Moves quantity of the available item at index myitem onto the aircraft as a FleetCargo row
    ''' that keeps the item's route, job, mission, VA job, condition and elapsed time. Base cargo is
    ''' taken off the airport's stock; a part (type 1001) is marked as in transit so it leaves the
    ''' airport's list until it is unloaded. VA cargo is only recorded on the aircraft.
    ''' </summary>
    Public Sub do_load_item(ByVal myitem As Integer, ByVal quantity As Double)
        If myitem < 0 Or quantity <= 0 Then Exit Sub
        Dim item As CargoItems = myAvailItems(myitem)
        If quantity > item.CargoQuantity Then quantity = item.CargoQuantity

        Dim toICAO As String = item.CargoToICAO
        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("", conn)

        If item.CargoType = 1001 Then
            ' A part has no destination of its own; it travels to where the aircraft is going.
            If myToICAO <> "" Then toICAO = myToICAO Else toICAO = myICAO
            cmd.CommandText = "UPDATE OwnedPart SET OwnedPartTransitToICAO = @to WHERE OwnedPartId = @id"
            cmd.Parameters.AddWithValue("@to", toICAO)
            cmd.Parameters.AddWithValue("@id", item.CargoOtherId)
            cmd.ExecuteNonQuery()
        ElseIf item.CargoId > 0 Then
            cmd.CommandText = "UPDATE BaseCargo SET BaseCargoQuantity = (BaseCargoQuantity - @quantity) WHERE BaseCargoId = @id"
            cmd.Parameters.AddWithValue("@quantity", quantity)
            cmd.Parameters.AddWithValue("@id", item.CargoId)
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
            cmd.CommandText = "DELETE FROM BaseCargo WHERE BaseCargoId = @id AND BaseCargoQuantity <= 0"
            cmd.Parameters.AddWithValue("@id", item.CargoId)
            cmd.ExecuteNonQuery()
        End If

        cmd.Parameters.Clear()
        cmd.CommandText = "INSERT INTO FleetCargo (FleetCargoFleetId, FleetCargoFromICAO, FleetCargoToICAO, FleetCargoOtherId, FleetCargoCommodId, FleetCargoCommodDesc, FleetCargoQuantity, FleetCargoLoadedBy, FleetCargoLoadPrice, FleetCargoCondition, FleetCargoJobId, FleetCargoMissionId, FleetCargoVAJobId, FleetCargoTimeElapsed) " &
            "VALUES (@fleetId, @from, @to, @otherId, @commodId, @desc, @quantity, 1, 0, @condition, @jobId, @missionId, @vaJobId, @timeElapsed)"
        cmd.Parameters.AddWithValue("@fleetId", myFleetId)
        cmd.Parameters.AddWithValue("@from", If(item.CargoFromICAO, ""))
        cmd.Parameters.AddWithValue("@to", If(toICAO, ""))
        cmd.Parameters.AddWithValue("@otherId", item.CargoOtherId)
        cmd.Parameters.AddWithValue("@commodId", item.CargoType)
        cmd.Parameters.AddWithValue("@desc", item.CargoTypeDesc)
        cmd.Parameters.AddWithValue("@quantity", quantity)
        cmd.Parameters.AddWithValue("@condition", item.CargoCondition)
        cmd.Parameters.AddWithValue("@jobId", item.CargoJobId)
        cmd.Parameters.AddWithValue("@missionId", item.CargoMissionId)
        cmd.Parameters.AddWithValue("@vaJobId", item.CargoVAJobId)
        cmd.Parameters.AddWithValue("@timeElapsed", item.TimeElapsed)
        cmd.ExecuteNonQuery()
        conn.Close()

        populate_all()

        If isMyBasesOpen = True Then
            myBases.populate_base_Details()
        End If
        If isMyOverviewOpen = True Then
            myOverview.populate_all()
        End If
        If item.CargoType = 1001 And isMyConstructionOpen = True Then
            myConstruction.populate_owned_parts()
        End If
    End Sub

    ''' <summary>
    ''' "Load >" puts the whole of the chosen item on the aircraft.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If ListBoxControl1.SelectedIndex = -1 Then Exit Sub
        do_load_item(ListBoxControl1.SelectedIndex, myAvailItems(ListBoxControl1.SelectedIndex).CargoQuantity)
        update_MTOW_values()
        If isMyFleetOpen = True Then
            myFleetFrm.populate_fleet_Details_from_external()
        End If
    End Sub

    ''' <summary>
    ''' "&lt; Unload" takes the chosen item off the aircraft at this airport.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        do_unload_Item(ListBoxControl2.SelectedIndex)
        update_MTOW_values()
    End Sub
End Class
