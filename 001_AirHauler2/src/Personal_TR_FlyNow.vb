' Runs a type-rating test flight for a fleet aircraft. It first shows the cargo loading dialog. It
' then builds a one-waypoint route at the departure airport and gives the aircraft a position if
' it has none, using a gate, a runway or the airport coordinates. Next it writes flight plan and
' briefing files for the detected simulator and charges the fee to the personal or company
' account. Finally it starts the simulator, or shows a network dialog, and opens a flight tracker.
' Files are written before the fee is charged, so a refused payment still leaves them on disk.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors


Module Personal_TR_FlyNow

    ''' <summary>
    ''' When True, this forces the network-mode dialog path even if the global isWideFS is False.
    ''' </summary>
    Private LOCAL_WIDEFS As Boolean = False
    ''' <summary>
    ''' Gate ID chosen for this flight, reset to 0 on each call; 0 means no gate was found. It is
    ''' passed to the PLN_X and FLT builders.
    ''' </summary>
    Private myGate As Integer
    Private myRoute As Array

    ''' <summary>
    ''' Returns False when the cargo dialog is not confirmed, funds are short or declined, or the
    ''' simulator fails to load. Returns True once the tracker has been shown. The function has no
    ''' declared type, so Exit Function returns Nothing.
    ''' </summary>
    Public Function do_TR_Fly_Now(ByVal myFromICAO As String,
                               ByVal myTOICAO As String,
                               ByVal myFleetid As Integer,
                               ByVal myCharge As Double)

        ' Captured before any dialog and passed to the FLT builders as the flight start time.
        Dim myStartTime As DateTime = Now()
        Dim Repositioning = False
        Dim UsedDistance As Double
        Dim myOrigICAO As String

        ' Keeps the departure ICAO so it can be chosen as the reposition origin further down.
        myOrigICAO = myFromICAO

        'Cargo Loading dialogue
        Dim dlg1 As New CargoLoading(myFleetid, False, False, "", 0, False, 0, True, DateTime.MinValue)

        ' These buttons are disabled before the dialog opens, so they cannot be pressed in this
        ' flow.
        dlg1.SimpleButton1.Enabled = False
        dlg1.SimpleButton2.Enabled = False
        dlg1.SimpleButton3.Enabled = False

        dlg1.StartPosition = FormStartPosition.CenterParent

        Dim DialogResult As DialogResult

        DialogResult = dlg1.ShowDialog()
        ' The result is read before Dispose, so disposing does not lose the user's choice.
        dlg1.Dispose()


        ' Any result other than OK exits before any file, position or cash change.
        If DialogResult <> Windows.Forms.DialogResult.OK Then
            Return False
        End If

        ' Built from the fleet ID after the dialog closes, then passed to the plan builders and to
        ' the tracker.
        Dim myFuelArray = CargoJobFlyNow.populate_fuel_array(myFleetid)
        Dim myCargoArray = CargoJobFlyNow.populate_Cargo_array(myFleetid)

        'Get Fuel data


        UsedDistance = 8000

        ' The route holds only the departure airport, as Type 0, at that airport's coordinates.
        Dim myTempRoute(0) As waypoint
        myTempRoute(0).Ident = myFromICAO
        Dim TempAp As New Airport(myFromICAO)
        myTempRoute(0).Type = 0
        myTempRoute(0).Lat = TempAp.Lat
        myTempRoute(0).Lon = TempAp.Lon

        ' A fixed distance that every plan builder below receives.
        UsedDistance = 8000

        'Get squadron home

        myGate = 0

        Dim myFleetAircraft As New FleetAircraft(myFleetid)

        ' Runs only when the stored position is exactly 0,0. An aircraft that already has
        ' coordinates skips the placement step.
        If myFleetAircraft.Lat = 0 And myFleetAircraft.Lon = 0 Then
            Dim tempConnection As New SQLiteConnection(myStaticConnectionString)
            Dim tempCommand As SQLiteCommand
            Dim tempReader As SQLiteDataReader

            'Does it have a gate?
            tempConnection.Open()

            ' Picks a random non-fuel gate at this airport, matched by airport ID rather than
            ' ICAO.
            tempCommand = New SQLiteCommand("SELECT GateId FROM Gate WHERE GateType <> 'Fuel'  AND GateAirport = @id ORDER BY RANDOM()", tempConnection)

            tempCommand.Parameters.AddWithValue("@id", TempAp.ID)

            tempReader = tempCommand.ExecuteReader

            ' Only the first row of the random order is used.
            If tempReader.HasRows Then
                tempReader.Read()
                myGate = tempReader("GateId")
            End If

            tempReader.Close()

            ' With no gate, the same command is reused for the runway lookup. The parameters are
            ' cleared because the old @id would otherwise stay attached.
            If myGate = 0 Then

                tempCommand.Parameters.Clear()
                tempCommand.CommandText = "SELECT * FROM Runway WHERE RunwayAirportICAO = @icao ORDER BY RANDOM()"
                tempCommand.Parameters.AddWithValue("@icao", myFromICAO)
                tempReader = tempCommand.ExecuteReader

                If tempReader.HasRows Then

                    tempReader.Read()

                    myFleetAircraft.Lat = tempReader("RunwayLat")
                    myFleetAircraft.Lon = tempReader("RunwayLon")
                    myFleetAircraft.Heading = tempReader("RunwayHeading")

                    ' Persists the runway threshold position and heading so later loads of this
                    ' aircraft see it.
                    myFleetAircraft.Save()

                End If

                tempReader.Close()
            End If

            ' Still 0,0 means no runway row was found either, so the airport's own coordinates are
            ' used as a last resort.
            If myFleetAircraft.Lat = 0 And myFleetAircraft.Lon = 0 Then
                Dim TempAp2 As New Airport(myFromICAO)

                myFleetAircraft.Lon = TempAp2.Lon
                myFleetAircraft.Lat = TempAp2.Lat
                myFleetAircraft.Save()
            End If

            tempConnection.Close()

        End If

        'Create FLT file for new b-plane

        Dim tempRouteCounter As Integer = 0

        'Sort out fltplan file

        Dim myRepositionFrom As String = ""

        If myFromICAO = myOrigICAO Then
            myRepositionFrom = myFromICAO
        Else
            myRepositionFrom = myOrigICAO
        End If

        Dim myBooleanFromCargo As Boolean = False

        'Create flt and pln files
        If Not is_MFS Then
            ' Neither MFS nor XP writes the PLN, PLN_X and FLT files plus two briefings. XP writes
            ' an XP FLT and the AH2.htm briefing. MFS writes only the AH2.htm briefing.
            If Not is_XP Then

                Dim okpln As Boolean = create_BLANK_PLN(myRepositionFrom, myTOICAO, myTempRoute, UsedDistance, myBooleanFromCargo)
                ' A failed blank PLN ends the function before any charge is made.
                If okpln = False Then
                    Exit Function
                End If

                create_BLANK_PLN_X(myRepositionFrom, myTOICAO, myTempRoute, UsedDistance, myGate, myBooleanFromCargo)

                create_FLT(myRepositionFrom, myTOICAO, myFleetid, myGate, myFuelArray, myCargoArray, myStartTime, myTempRoute, UsedDistance, myBooleanFromCargo, True)

                'Need to create HTML plan for GW Route; can use HTML version for 2020  create_briefing 	
                create_briefing(myRepositionFrom, myTOICAO, myCargoArray, myTempRoute, myBooleanFromCargo, "", False, False)

                'Create FS9 version				
                Dim file As String = "FlightPlan\AH2.htm"
                Dim okfs9 As Boolean = create_briefing(myFromICAO, myTOICAO, myCargoArray, myRoute, False, file, False, False)
            Else

                'XP FLT

                create_XP_FLT(myRepositionFrom, myTOICAO, myFleetid, myGate, myFuelArray, myCargoArray, myStartTime, myTempRoute, UsedDistance, True, False)

                Dim okfs9 As Boolean = False
                Dim file As String = "FlightPlan\AH2.htm"

                okfs9 = create_briefing(myFromICAO, myTOICAO, myCargoArray, myRoute, False, file, False, False)
            End If
        Else

            'MFS
            Dim file As String = "FlightPlan\AH2.htm"
            Dim okfs9 As Boolean = create_briefing(myOrigICAO, myTOICAO, myCargoArray, myRoute, False, file, False, False)

        End If


        'deduct cash
        Dim myFleetAC As New FleetAircraft(myFleetid)

        'Is this a personal aircraft?
        If myFleetAC.IsPersonal Then

            ' A personal aircraft is paid from the player's cash when possible. Otherwise the user
            ' may fund it from company cash.
            If Player_Can_Afford(myCharge, False) Then
                player_deduct_cash(myCharge)
                Personal_finance_add_entry((myCharge * -1.0), 14, "Type Rating Test: " & myFleetAC.FlightSimType, Now(), 1, 0)
            Else
                If Company_Can_Afford(myCharge) Then
                    ' On Yes, the charge moves from company to player and is then deducted. For a
                    ' 5000 charge, the company loses 5000 (ledger code 17), while the player gains
                    ' 5000 and pays 5000 (personal code 14), so the player's net balance is
                    ' unchanged.
                    If XtraMessageBox.Show("You do not have enough money in your personal account to fund this type rating, however" & vbNewLine & "you Company has enough funds.  Transfer required amount to Personal account, and pay?", "Not enough cash!", Windows.Forms.MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then

                        'Transfer and deduct money
                        Company_Deduct_Cash(myCharge)
                        player_add_cash(myCharge)
                        finance_add_entry((myCharge * -1.0), 17, "Payment To Personal Account", Now(), 0, False, 1)
                        player_deduct_cash(myCharge)

                        'Create Ledger entry
                        Personal_finance_add_entry((myCharge * -1.0), 14, "Type Rating Test: " & myFleetAC.FlightSimType, Now(), 1, 0)
                    Else
                        Return False
                    End If
                Else
                    XtraMessageBox.Show("You do not have enough money in your personal account to fund this type rating!", "Not enough cash!", Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If
            End If
        Else
            'This is a company aircraft
            If Company_Can_Afford(myCharge) Then
                ' A company aircraft is charged only to the company, with ledger code 14.
                Company_Deduct_Cash(myCharge)
                finance_add_entry((myCharge * -1.0), 14, "Type Rating Test: " & myFleetAC.FlightSimType, Now(), 0, False, 1)
            Else
                XtraMessageBox.Show("You do not have enough money in your company account to fund this type rating!", "Not enough cash!", Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If
        End If

        'Load into FS
        If isWideFS = False And LOCAL_WIDEFS = False Then
            'Standard FS

            If load_FLIGHT_SIM("") = False Then
                'Not loaded; exit
                Return False
            End If
        Else

            'WideFS or Network

            Dim myEntryLead As Integer = 0
            ' Despite the name, this holds the aircraft's current fuel in US gallons.
            Dim myDensity As Double = 0
            ' Per-gallon weights: AvGas uses 6.02 lb and 2.72 kg, and any other fuel type uses 6.7
            ' lb and 3.07 kg.
            Dim myFuelLbsGal As Double = 6.02
            Dim myFuelKgsGal As Double = 2.72

            If myFleetAircraft.FuelType <> FuelTypeEnum.AvGas Then
                myFuelLbsGal = 6.7
                myFuelKgsGal = 3.07
            End If

            'Latest FS Aircraft entry
            Dim myFleetAircraft2 As New FleetAircraft(myFleetAircraft.ID)
            ' The aircraft is re-read so the fuel shown reflects the latest saved entry.
            myDensity = myFleetAircraft2.FuelCurrentUSG

            Dim tempNMD As New NetworkModeDialog

            tempNMD.StartPosition = FormStartPosition.CenterScreen
            tempNMD.txtAircraft.Text = myFleetAircraft.FlightSimType & ", " & myFleetAircraft.Desc
            tempNMD.txtDep.Text = myFromICAO
            tempNMD.txtTime.Text = "User Selectable - no specific time required"

            Dim myArr As String = myTOICAO

            tempNMD.txtArr.Text = myArr
            ' For example, 100 USG of AvGas shows as 602 Lbs, 100 USG and 272 Kgs.
            tempNMD.txtFuel.Text = FormatNumber((myDensity * myFuelLbsGal), 0) & " Lbs " & vbNewLine & vbNewLine & FormatNumber(myDensity, 0) & " USG" & vbNewLine & vbNewLine & FormatNumber((myDensity * myFuelKgsGal), 0) & " Kgs"
            tempNMD.txtPayload.Text = "None"
            tempNMD.ShowDialog()
            tempNMD.Dispose()
        End If

        If is_XP = False Then
            ' With modalToggle True, the tracker is shown modeless and kept in the shared
            ' variable. Otherwise it blocks until closed and is then disposed, so this function
            ' returns only after the flight.
            myFlightTracker = New frmFlightTrackerSimConnect(myFleetid, myFleetAircraft.Location, myFuelArray, Repositioning, Now().ToUniversalTime, 0, True, 0, False, myFleetAircraft.Location, False)
            myFlightTracker.StartPosition = FormStartPosition.CenterParent

            If modalToggle = True Then
                myFlightTracker.Show() 'Modeless
            Else
                myFlightTracker.ShowDialog() 'Modal
                myFlightTracker.Dispose()
            End If

        Else

            myFlightTrackerXP = New frmFlightTracker_XP(myFleetid, myFleetAircraft.Location, myFuelArray, Repositioning, Now().ToUniversalTime, 0, True, 0, False, myFleetAircraft.Location, False)
            myFlightTrackerXP.StartPosition = FormStartPosition.CenterParent
            If modalToggle = True Then
                myFlightTrackerXP.Show() 'Modeless
            Else
                myFlightTrackerXP.ShowDialog() 'Modal
                myFlightTrackerXP.Dispose()
            End If

        End If

        ' Open map views are redrawn so the aircraft's current position is shown on them.
        If isMyOverviewOpen = True Then
            myOverview.redraw_map(False)
        End If

        If isMyOpsOpen = True Then
            myOps.redraw_map()
        End If

        If isMyFleetOpen = True Then
            myFleetFrm.redraw_map()
        End If

        Return True

    End Function

    ''' <summary>
    ''' Route point type passed to the plan builders. Only Ident, Type, Lat and Lon are filled in
    ''' here.
    ''' </summary>
    Public Structure waypoint
        Public Ident As String
        Public Lat As Double
        Public Lon As Double
        Public [Type] As Integer
        Public Elev As Double
        Public Bearing As Double
        Public Distance As Double
    End Structure

End Module
