' Handles SimConnect callbacks for the flight tracker form and pushes fuel and parked AI aircraft
' back into the simulator. DefWndProc pumps SimConnect when its user window message arrives, and
' that raises the OnRecv handlers on the form's thread, so they can update controls directly. Each
' REQUEST_1 sample is copied raw into sc1Global and converted into SimConnectBased_Functions.s1.
' do_fuel_loading_from_array edits sc1Global and sends it back while lockGlobal blocks incoming
' samples. SC_Add_Parked sets currentAC, asks for a parked aircraft, then pumps events until
' OnRecvAssignedObjectId marks that myAC slot as created.
Imports System.Runtime.InteropServices
Imports Microsoft.FlightSimulator.SimConnect
Imports System.Text
Imports System.Device
Imports Devart.Data.SQLite
Imports System.Speech



Partial Public Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs when the simulator closes. The connection is disposed and set to Nothing, so DefWndProc
    ''' stops calling ReceiveMessage on it. TimerConnect is switched back on here and switched off
    ''' again in simconnect_OnRecvOpen, so it runs only while disconnected.
    ''' </summary>
    Private Sub simconnect_OnRecvQuit(ByVal sender As SimConnect, ByVal data As SIMCONNECT_RECV)
        barText1.Caption = "Disconnected!"
        lblMon.Text = "Ready..."
        StateIndicatorComponent1.StateIndex = 1
        fsx_simconnect.Dispose()
        fsx_simconnect = Nothing
        TimerConnect.Enabled = True
        btnFinishFlightMonitoring.Enabled = True
        btnBuyFuel.Enabled = True
        IS_DISCO = True
    End Sub
    ''' <summary>
    ''' Runs once the connection is accepted. It updates the status controls, stops TimerConnect and
    ''' resets the menu to 0, page 1. In type-rating mode it also shows the flight test
    ''' instructions.
    ''' </summary>
    Private Sub simconnect_OnRecvOpen(ByVal sender As SimConnect, ByVal data As SIMCONNECT_RECV_OPEN)

        If isDebug Then objWriter.WriteLine(Now.ToString & vbTab & "OPEN")
        barText1.Caption = "Connected!"
        StateIndicatorComponent1.StateIndex = 3
        lblMon.Text = "Connected!"
        TimerConnect.Enabled = False
        CurrentMenu = 0
        CurrentMenuPage = 1
        If TypeRatingFlag Then
            Dim msg As New StringBuilder("Welcome to the Flight Test.  Take off then follow the prompts!")
            ' Chr(0) separates the instruction sentences inside the single string that is passed
            ' to show_TR_Menu along with 60.
            msg.Append(Chr(0))
            msg.Append("Do not exceed a pitch angle of 45 degress, or a roll angle of 40 degrees.")
            msg.Append(Chr(0))
            msg.Append("Do not stall, or overspeed.")
            msg.Append(Chr(0))
            msg.Append("If using ATC, request flight following for the general handling section.")


            Dim msg1 As String = (msg.ToString)
            show_TR_Menu(msg1, 60)
        End If

    End Sub
    ''' <summary>
    ''' SimConnect messages are not passed on to the base procedure. ReceiveMessage is called
    ''' instead, and it raises the OnRecv events from inside this call on the UI thread. Every other
    ''' message goes to MyBase.DefWndProc.
    ''' </summary>
    Protected Overrides Sub DefWndProc(ByRef m As Message)
        Try
            If m.Msg = WM_USER_SIMCONNECT Then
                If Not fsx_simconnect Is Nothing Then
                    Try
                        ' Errors from ReceiveMessage are swallowed so that one bad message does
                        ' not break the window procedure. They are not logged anywhere.
                        fsx_simconnect.ReceiveMessage()
                    Catch
                    End Try
                End If
            Else
                MyBase.DefWndProc(m)
            End If
        Catch ex As System.Exception
            Console.WriteLine(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Only EVENT_REMOVED_AIRCRAFT is handled; other add/remove events return at once. The first
    ''' myAC slot whose ObjectId matches the removed object has Created cleared and its id reset to
    ''' 0, which lets SC_Add_Parked spawn that slot again. If no slot matches, nothing changes.
    ''' </summary>
    Private Sub simconnect_OnRecvObjectAddRemove(ByVal sender As SimConnect, ByVal data As SIMCONNECT_RECV_EVENT_OBJECT_ADDREMOVE)
        Dim i As Integer = 0
        Dim myid As Integer = 0
        If data.uEventID <> CUInt(myEVENT.EVENT_REMOVED_AIRCRAFT) Then
            Exit Sub
        End If
        myid = CInt(data.dwData)
        i = 0
        For i = 0 To myAC.Length - 1
            If myAC(i).ObjectId = myid Then
                myAC(i).Created = False
                myAC(i).ObjectId = 0
                Exit For
            End If
        Next



    End Sub
    ''' <summary>
    ''' The returned object id is written into myAC(currentAC), so this depends on SC_Add_Parked
    ''' having set currentAC before it made the request. Setting Created ends SC_Add_Parked's wait
    ''' loop. Request ids other than REQUEST_AC are ignored.
    ''' </summary>
    Private Sub simconnect_OnRecvAssignedObjectId(ByVal sender As SimConnect, ByVal data As SIMCONNECT_RECV_ASSIGNED_OBJECT_ID)

        Dim myCase As UInteger
        myCase = data.dwRequestID
        Select Case myCase
            Case myDATA.REQUEST_AC
                Console.WriteLine("Returned ID! " & data.dwObjectID & ", " & data.dwRequestID & ", " & data.dwID)
                myAC(currentAC).ObjectId = data.dwObjectID
                myAC(currentAC).Created = True
                RCV_Flag = True


        End Select

    End Sub
    Private Sub simconnect_OnRecvSimobjectData(ByVal sender As SimConnect, ByVal data As SIMCONNECT_RECV_SIMOBJECT_DATA)
        ' While lockGlobal is set, samples are dropped completely, so do_fuel_loading_from_array's
        ' edits to sc1Global cannot be overwritten before they are sent.
        If lockGlobal Then Exit Sub
        Select Case CType(data.dwRequestID, DATA_REQUESTS)
            Case DATA_REQUESTS.REQUEST_1

                Dim s1 As Struct1 = CType(data.dwData(0), Struct1)
                ' Samples with latitude and longitude both strictly between 0 and 0.1 are not
                ' copied to s1 or to sc1Global.
                If s1.latitudex > 0 And s1.latitudex < 0.1 And s1.longitudex > 0 And s1.longitudex < 0.1 Then Exit Sub
                ' sc1Global keeps the unconverted struct because do_fuel_loading_from_array sends
                ' it back through SetDataOnSimObject.
                If lockGlobal = False Then sc1Global = CType(data.dwData(0), Struct1)
                'Process the data in s1
                SimConnectBased_Functions.s1.title = s1.Titlex
                SimConnectBased_Functions.s1.FlapPosition = s1.flapsx
                SimConnectBased_Functions.s1.latitude = s1.latitudex
                SimConnectBased_Functions.s1.longitude = s1.longitudex
                SimConnectBased_Functions.s1.altitude = s1.altitudex
                SimConnectBased_Functions.s1.speed = s1.IASx
                SimConnectBased_Functions.s1.gForce = s1.gForcex
                ' Radians to degrees; for example, 1.5708 rad gives about 90. Bank and pitch below
                ' use the same conversion.
                SimConnectBased_Functions.s1.heading = s1.headingRADx * 180 / Math.PI
                ' CInt(True) is -1 in VB, so this and every other flag converted the same way is
                ' -1 when set and 0 when clear, never 1.
                SimConnectBased_Functions.s1.simOnGround = CInt(s1.simOnGroundx <> 0)
                Dim now1 As Date = Now
                ' Today's date from the PC clock at midnight, plus the simulator's local seconds.
                ' For example, 3661 seconds gives 01:01:01 on today's date.
                SimConnectBased_Functions.s1.LocalTime = CDate(now1.ToShortDateString & " 00:00:00").AddSeconds(s1.LocalSecondsx)
                Dim m As String = ""
                m = MonthName(s1.ZuluMonthOfYear.ToString, True)
                ' The Zulu date is built as a "year/month/day" string, parsed by CDate, and then
                ' the Zulu seconds are added to it.
                SimConnectBased_Functions.s1.ZuluTime = CDate(s1.ZuluYear.ToString & "/" & s1.ZuluMonthOfYear.ToString & "/" & s1.ZuluDayOfMonth.ToString).AddSeconds(s1.ZuluSecondsx)
                SimConnectBased_Functions.s1.ZuluDayOfMonth = s1.ZuluDayOfMonth
                SimConnectBased_Functions.s1.ZuluDayOfWeek = s1.ZuluDayOfWeek
                SimConnectBased_Functions.s1.ZuluDayOfYear = s1.ZuluDayOfYear
                SimConnectBased_Functions.s1.ZuluMonthOfYear = s1.ZuluMonthOfYear
                SimConnectBased_Functions.s1.ZuluYear = s1.ZuluYear
                SimConnectBased_Functions.s1.LandingLightOn = CInt(s1.LightLandingx <> 0)
                SimConnectBased_Functions.s1.NumberOfEngines = s1.numberOfEnginesx
                ' Values above 32000 are clamped to 32000 before the CInt conversion.
                If s1.ParkingBreakPosition0_32_x > 32000 Then
                    SimConnectBased_Functions.s1.ParkingBrakePosition = 32000
                Else
                    SimConnectBased_Functions.s1.ParkingBrakePosition = CInt(s1.ParkingBreakPosition0_32_x)
                End If
                SimConnectBased_Functions.s1.GearSpeedExceeded = CInt(s1.GearSpeedExceededx <> 0)
                SimConnectBased_Functions.s1.FlapSpeedExceeded = CInt(s1.FlapSpeedExceededx <> 0)
                SimConnectBased_Functions.s1.Stalled = CInt(s1.StallWarningx <> 0)
                SimConnectBased_Functions.s1.Overspeed = CInt(s1.OverspeedWarningx <> 0)
                ' The per-second rate times 60 gives a per-minute rate; for example, 10 becomes
                ' 600.
                SimConnectBased_Functions.s1.VSI = s1.VerticalSpeedx * 60
                SimConnectBased_Functions.s1.AltAboveGround = s1.AltAboveGroundx
                SimConnectBased_Functions.s1.BankAngle = s1.bankAngleRADx * 180 / Math.PI
                SimConnectBased_Functions.s1.PitchAngle = s1.pitchAngleRADx * 180 / Math.PI
                SimConnectBased_Functions.s1.Engine1On = CInt(s1.Engine1Onx <> 0)
                SimConnectBased_Functions.s1.Engine2On = CInt(s1.Engine2Onx <> 0)
                SimConnectBased_Functions.s1.Engine3On = CInt(s1.Engine3Onx <> 0)
                SimConnectBased_Functions.s1.Engine4On = CInt(s1.Engine4Onx <> 0)
                SimConnectBased_Functions.s1.GearState = CInt(s1.GearHandlePositionx <> 0)
                SimConnectBased_Functions.s1.GearIsRetractable = CInt(s1.GearRetractable <> 0)
                SimConnectBased_Functions.s1.surfaceType = s1.SurfaceTypex
                SimConnectBased_Functions.s1.GroundVel = s1.GroundVelx
                ' A wind direction above 360 is reported as 0. Any other value is truncated by
                ' CInt.
                If s1.WindDirectionx > 360 Then
                    SimConnectBased_Functions.s1.windHeading = 0
                Else
                    SimConnectBased_Functions.s1.windHeading = CInt(s1.WindDirectionx)
                End If
                SimConnectBased_Functions.s1.windSpeed = CInt(s1.WindVelocityx)

                SimConnectBased_Functions.s1.Fuel_Capacity_Center = s1.Fuel_Capacity_Center
                SimConnectBased_Functions.s1.Fuel_Capacity_Center2 = s1.Fuel_Capacity_Center2
                SimConnectBased_Functions.s1.Fuel_Capacity_Center3 = s1.Fuel_Capacity_Center3
                SimConnectBased_Functions.s1.Fuel_Capacity_Left_Main = s1.Fuel_Capacity_Left_Main
                SimConnectBased_Functions.s1.Fuel_Capacity_Left_Aux = s1.Fuel_Capacity_Left_Aux
                SimConnectBased_Functions.s1.Fuel_Capacity_Left_Tip = s1.Fuel_Capacity_Left_Tip
                SimConnectBased_Functions.s1.Fuel_Capacity_Right_Main = s1.Fuel_Capacity_Right_Main
                SimConnectBased_Functions.s1.Fuel_Capacity_Right_Aux = s1.Fuel_Capacity_Right_Aux
                SimConnectBased_Functions.s1.Fuel_Capacity_Right_Tip = s1.Fuel_Capacity_Right_Tip
                SimConnectBased_Functions.s1.Fuel_Capacity_External1 = s1.Fuel_Capacity_External1
                SimConnectBased_Functions.s1.Fuel_Capacity_External2 = s1.Fuel_Capacity_External2
                SimConnectBased_Functions.s1.Fuel_Quantity_Center = s1.Fuel_Quantity_Center
                SimConnectBased_Functions.s1.Fuel_Quantity_Center2 = s1.Fuel_Quantity_Center2
                SimConnectBased_Functions.s1.Fuel_Quantity_Center3 = s1.Fuel_Quantity_Center3
                SimConnectBased_Functions.s1.Fuel_Quantity_Left_Main = s1.Fuel_Quantity_Left_Main
                SimConnectBased_Functions.s1.Fuel_Quantity_Left_Aux = s1.Fuel_Quantity_Left_Aux
                SimConnectBased_Functions.s1.Fuel_Quantity_Left_Tip = s1.Fuel_Quantity_Left_Tip
                SimConnectBased_Functions.s1.Fuel_Quantity_Right_Main = s1.Fuel_Quantity_Right_Main
                SimConnectBased_Functions.s1.Fuel_Quantity_Right_Aux = s1.Fuel_Quantity_Right_Aux
                SimConnectBased_Functions.s1.Fuel_Quantity_Right_Tip = s1.Fuel_Quantity_Right_Tip
                SimConnectBased_Functions.s1.Fuel_Quantity_External1 = s1.Fuel_Quantity_External1
                SimConnectBased_Functions.s1.Fuel_Quantity_External2 = s1.Fuel_Quantity_External2
                SimConnectBased_Functions.s1.Fuel_Total_Quantity_Gallons = s1.Fuel_Total_Quantity_Gallons
                SimConnectBased_Functions.s1.Fuel_Weight_Per_Gallon = s1.Fuel_Weight_Per_Gallon
                ' Total weight is derived from the two fields just copied; for example, 100
                ' gallons at 6.7 per gallon gives 670.
                SimConnectBased_Functions.s1.Fuel_Total_Quantity_Lbs = SimConnectBased_Functions.s1.Fuel_Total_Quantity_Gallons * SimConnectBased_Functions.s1.Fuel_Weight_Per_Gallon

                SimConnectBased_Functions.s1.PayloadStationCount = CInt(s1.PayloadStationCount)
                SimConnectBased_Functions.s1.Pay1 = s1.Pay1
                SimConnectBased_Functions.s1.Pay2 = s1.Pay2
                SimConnectBased_Functions.s1.Pay3 = s1.Pay3
                SimConnectBased_Functions.s1.Pay4 = s1.Pay4
                SimConnectBased_Functions.s1.Pay5 = s1.Pay5
                SimConnectBased_Functions.s1.Pay6 = s1.Pay6
                SimConnectBased_Functions.s1.Pay7 = s1.Pay7
                SimConnectBased_Functions.s1.Pay8 = s1.Pay8
                SimConnectBased_Functions.s1.Pay9 = s1.Pay9
                SimConnectBased_Functions.s1.Pay10 = s1.Pay10
                SimConnectBased_Functions.s1.Pay11 = s1.Pay11
                SimConnectBased_Functions.s1.Pay12 = s1.Pay12
                SimConnectBased_Functions.s1.Pay13 = s1.Pay13
                SimConnectBased_Functions.s1.Pay14 = s1.Pay14
                SimConnectBased_Functions.s1.Pay15 = s1.Pay15

                ' Debug only: logs g-force, vertical speed per minute, the on-ground, stall and
                ' overspeed flags, and bank and pitch to objWriter.
                If isDebug Then
                    Dim msg1 As String = s1.gForcex.ToString & ", " & (s1.VerticalSpeedx * 60).ToString & ", " & (s1.simOnGroundx <> 0).ToString & ", " & (SimConnectBased_Functions.s1.Stalled <> 0).ToString & ", " & (SimConnectBased_Functions.s1.Overspeed <> 0).ToString & ", B: " & SimConnectBased_Functions.s1.BankAngle.ToString & ", P:" & SimConnectBased_Functions.s1.PitchAngle.ToString
                    objWriter.WriteLine(Now.ToString & vbTab & "DATA Recv" & vbTab & msg1)
                End If
            Case Else
                ' Any other request id is shown in the status bar instead of being processed.
                barText1.Caption = "Unknown request ID: " + Convert.ToString(data.dwRequestID)
        End Select
    End Sub
    Function do_fuel_updateWhileRunning(myExtFuelArray) As Object
        Return True
    End Function
    ''' <summary>
    ''' Writes the tank quantities from myFuelArray into sc1Global and sends the whole struct to the
    ''' user aircraft. Nothing is sent when is_XP is set.
    ''' </summary>
    Function do_fuel_loading_from_array() As Object
        ' lockGlobal stops simconnect_OnRecvSimobjectData from replacing sc1Global during the
        ' edit. The Finally block clears it even if the send throws.
        lockGlobal = True
        Try
        If Not is_XP Then


            Dim fuel_weight_per_gallon As Single


            fuel_weight_per_gallon = sc1Global.Fuel_Weight_Per_Gallon

            Dim cntrExt As Integer = 0
            For cntrExt = 0 To myFuelArray.Count - 1
                ' Only a positive TankFuel changes a tank. A zero or negative entry, or an
                ' unmatched TankName, leaves the value from the last sample in place. If a name
                ' appears twice, the later entry wins.
                If myFuelArray(cntrExt).TankFuel > 0 Then
                    Select Case myFuelArray(cntrExt).TankName
                        Case "Center1" : sc1Global.Fuel_Quantity_Center = CSng(myFuelArray(cntrExt).TankFuel)
                        Case "Center2" : sc1Global.Fuel_Quantity_Center2 = CSng(myFuelArray(cntrExt).TankFuel)
                        Case "Center3" : sc1Global.Fuel_Quantity_Center3 = CSng(myFuelArray(cntrExt).TankFuel)
                        Case "LeftMain" : sc1Global.Fuel_Quantity_Left_Main = CSng(myFuelArray(cntrExt).TankFuel)
                        Case "RightMain" : sc1Global.Fuel_Quantity_Right_Main = CSng(myFuelArray(cntrExt).TankFuel)
                        Case "LeftAux" : sc1Global.Fuel_Quantity_Left_Aux = CSng(myFuelArray(cntrExt).TankFuel)
                        Case "RightAux" : sc1Global.Fuel_Quantity_Right_Aux = CSng(myFuelArray(cntrExt).TankFuel)
                        Case "LeftTip" : sc1Global.Fuel_Quantity_Left_Tip = CSng(myFuelArray(cntrExt).TankFuel)
                        Case "RightTip" : sc1Global.Fuel_Quantity_Right_Tip = CSng(myFuelArray(cntrExt).TankFuel)
                        Case "External1" : sc1Global.Fuel_Quantity_External1 = CSng(myFuelArray(cntrExt).TankFuel)
                        Case "External2" : sc1Global.Fuel_Quantity_External2 = CSng(myFuelArray(cntrExt).TankFuel)
                    End Select
                End If
            Next
            ' Every field of sc1Global is sent, not just fuel; the fields that were not edited
            ' carry the values from the last received sample.
            If Not is_XP Then fsx_simconnect.SetDataOnSimObject(DEFINITIONS.Struct1, SimConnect.SIMCONNECT_OBJECT_ID_USER, SIMCONNECT_DATA_SET_FLAG.DEFAULT, sc1Global)

            ' record_fuel_levels runs only after the send has been issued.
            record_fuel_levels()


        End If
        Finally
            lockGlobal = False
        End Try
        ' fuelLoaded is set even when is_XP skipped loading. If an exception escapes the Try, this
        ' line is not reached.
        fuelLoaded = True
        Return True
    End Function
    ''' <summary>
    ''' Asks the simulator to create a parked ATC aircraft for myAC(a) and waits up to about two
    ''' seconds for its object id.
    ''' </summary>
    Function SC_Add_Parked(a As Integer) As Object
        Try
            With myAC(a)
                ' currentAC has to be set before the request, because
                ' simconnect_OnRecvAssignedObjectId writes the returned id into that slot.
                currentAC = a
                RCV_Flag = False
                ' Returns False without making a request when the slot is already created or has
                ' FleetId 0.
                If .Created = True Or .FleetId = 0 Then Return False
                Dim spawnLatLon As SIMCONNECT_DATA_INITPOSITION
                spawnLatLon = New SIMCONNECT_DATA_INITPOSITION
                Dim fleet As New FleetAircraft(CInt(.FleetId))
                Dim myNewConfig As New Aircraft(CInt(fleet.AircraftId))
                Console.WriteLine("Request! " & a.ToString)
                Dim tailNumber As String = ""
                ' The tail number comes from SC_Pax_Tail_Check. If that is empty, fleet.Registry
                ' is used, and if that is also empty, the fallback below is used.
                tailNumber = SC_Pax_Tail_Check(fleet.ID)
                If tailNumber = "" Then tailNumber = fleet.Registry
                ' The fallback is the company ident followed by the fleet ID, cut to 6 characters;
                ' for example, "ABC" and 1234 give "ABC123".
                If tailNumber = "" Then tailNumber = Trim(Strings.Left(companyAirlineIdent & fleet.ID.ToString, 6))

                fsx_simconnect.AICreateParkedATCAircraft(myNewConfig.Title, tailNumber, fleet.Location, myDATA.REQUEST_AC)

                Dim ctr As Integer = 0
                Dim dateToAbort As Date
                dateToAbort = Now
                ' DoEvents keeps the window procedure running, so DefWndProc can dispatch the
                ' assigned-id message that sets .Created. The loop ends once Created is true or
                ' two seconds have passed.
                Do Until (Not .Created = False Or dateToAbort.AddSeconds(2) < Now)
                    Application.DoEvents()
                    ctr = ctr + 1
                Loop



                If .Created Then
                    Console.WriteLine("AC Created: " & myAC(a).ObjectId.ToString & ", " & tailNumber & " (" & fleet.ID & ") , " & fleet.Location)
                Else
                    Console.WriteLine("AC Didn't Create :AH " & fleet.ID.ToString & ", " & fleet.Location)
                End If
            End With
        Catch ex As Exception
            ' Errors are only written to the console, and execution falls through to Return True.
            Console.WriteLine("Add Parked Error: " & ex.Message)
        End Try
        ' True is returned both when creation succeeded and when it failed after the request; only
        ' an early exit returns False.
        Return True
    End Function

End Class
