' Drives a form that reads the user's current aircraft from the simulator over SimConnect and
' imports it as a new aircraft record. A timer keeps trying to open the connection. Once it is
' open, a per-frame data request fills the shared s1 snapshot in SimConnectBased_Functions through
' the simobject-data handler, which drops frames while TimerFSUIPCProcess is disabled or
' lockGlobal is set. SimpleButton1 copies that snapshot into the form, derives cruise,
' consumption, range and price, and asks a web page for missing passenger and range figures. It
' then stops the timer, so the snapshot freezes. SimpleButton3 validates the boxes, saves the
' aircraft with its fuel and cargo rows to SQLite, and posts the result back to the web page.
Imports Microsoft.FlightSimulator.SimConnect
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Devart.Data.SQLite


''' <summary>
''' Form class. The SimConnect session is bound to Me.Handle and pumped from DefWndProc, so every
''' callback below runs on this form's UI thread and can touch controls directly.
''' </summary>
Public Class MFS_ACF_Import
    ''' <summary>
    ''' Per-object record for simulator traffic kept in myAC. In this form, ObjectId and Created are
    ''' the only fields changed. They are set when the simulator assigns an id for REQUEST_AC and
    ''' cleared when an object-removed event names that id.
    ''' </summary>
    Public Structure SC_Aircraft
        Public FleetId As Integer
        Public AircraftType As String
        Public Registry As String
        Public Created As Boolean
        Public ObjectId As UInt32
        Public Type As Integer
        Public Lat As Double
        Public Lon As Double
        Public Alt As Double
        Public Heading As Double
        Public startICAO As String
        Public endICAO As String
        Public StartTime As DateTime
        Public EndTime As DateTime
        Public inFlight As Boolean
        Public AI_DetailId As Integer    ' links to the AI_Aircraft_Detail table - will tell me if aircraft is a real one or not!
        Public needsUpdate As Boolean   ' flag to force an update to SC 
    End Structure

    ''' <summary>
    ''' Starts with one element, index 0. The assigned-id handler writes to myAC(currentAC), so
    ''' currentAC has to point at an existing slot or that write throws.
    ''' </summary>
    Public myAC() As SC_Aircraft = New SC_Aircraft(0) {}
    Public currentAC As Integer = 0

    ''' <summary>
    ''' Set to True when the simulator returns an object id for REQUEST_AC.
    ''' </summary>
    Private RCV_Flag As Boolean = False

#Region "AH2 Final Values to Pass to Write Procedures"
    ''' <summary>
    ''' Values captured by SimpleButton1_Click and read by SimpleButton3_Click when the aircraft
    ''' record is built. They stay 0 until SimpleButton1 has been pressed.
    ''' </summary>
    Private FINAL_MTOW As Integer = 0
    Private FINAL_EmptyWeight As Integer = 0
    Private FINAL_FuelType As Integer = 0
    Private FINAL_FuelCap As Double = 0
    ''' <summary>
    ''' Becomes 1 when the simulator reports exactly 6.0 lb per gallon, and 2 otherwise. It chooses
    ''' the divisor for a guessed consumption, multiplies the price, and is saved as FuelType.
    ''' </summary>
    Private myFuelType As Integer = 1
    ''' <summary>
    ''' Price figure computed in SimpleButton1_Click, shown as currency in lblCostNew and saved as
    ''' CostNew.
    ''' </summary>
    Private price As Single
    ''' <summary>
    ''' Total tank capacity in gallons, used as the numerator of the range estimate.
    ''' </summary>
    Private fuelMax As Double
    Private FINAL_NUM_ENG As Integer = 0
    ''' <summary>
    ''' Set when consumption had to be estimated from MTOW. SimpleButton3_Click then asks the user
    ''' to confirm before saving.
    ''' </summary>
    Private rangeGuess As Boolean = False
#End Region
#Region "Simconnect Variables"
    ''' <summary>
    ''' Live session, or Nothing while disconnected. TimerConnect_Tick creates it, OnRecvQuit
    ''' disposes it, and DefWndProc treats Nothing as "nothing to pump".
    ''' </summary>
    Dim fsx_simconnect As SimConnect          ' to use simconnect as object for connection.

    ''' <summary>
    ''' Window message id handed to the SimConnect constructor. The library posts it to this form's
    ''' handle when replies are waiting, and DefWndProc reacts to it.
    ''' </summary>
    Const WM_USER_SIMCONNECT As Integer = &H402

#End Region

#Region "Helper Structures"
    ''' <summary>
    ''' Client event ids. Each member's position is the numeric id sent to the simulator.
    ''' OnRecvEvent also turns ids back into these member names, so reordering or renaming members
    ''' changes both the mappings and which branch handles an event.
    ''' </summary>
    Private Enum EVENT_ID
        EVENT_FLAPSup
        EVENT_FLAPSdn
        EVENT_COM1co
        EVENT_COM1SBset
        EVENT_XPONDer
        EVENT_NAV1OBS
        EVENT_APon
        EVENT_APoff
        EVENT_LIGHTSset
        EVENT_MENU_1
        EVENT_MISSION_TEXT
        EVENT_INPUT
        EVENT_ZuluMins
        EVENT_ZuluHours
        EVENT_ZuluDay
        EVENT_ZuluYear
        EVENT_SIM_PAUSED
        EVENT_SimStart
        KEY_PAUSE_ON
        KEY_MIXTURE1_SET
        KEY_MIXTURE2_SET
        KEY_MIXTURE3_SET
        KEY_MIXTURE4_SET
        KEY_MIXTURE_RICH
    End Enum

    ''' <summary>
    ''' Single notification group holding the Zulu hour and minute events and the hotkey event.
    ''' </summary>
    Private Enum GROUP_ID
        GROUP_1
    End Enum

    Private Enum INPUT_ID
        INPUT_1
    End Enum

    ''' <summary>
    ''' Data definition ids. Struct1 is the block read every frame and written back by the fuel
    ''' loader; MixStruct is registered for mixture writes.
    ''' </summary>
    Private Enum DEFINITIONS
        Struct1
        MixStruct
    End Enum

    ''' <summary>
    ''' REQUEST_1 tags the per-frame user-aircraft data handled in OnRecvSimobjectData; REQUEST_2
    ''' tags the system-state query in Button1_Click.
    ''' </summary>
    Private Enum DATA_REQUESTS
        REQUEST_1
        REQUEST_2
    End Enum

    Private Enum ACSTATE
        AircraftLoaded
    End Enum


    ''' <summary>
    ''' Ids subscribed to the ObjectAdded and ObjectRemoved system events. Their values 0 and 1
    ''' overlap the first two EVENT_ID members, so the id is read in the context of the handler it
    ''' arrives at. The add/remove handler matches on EVENT_REMOVED_AIRCRAFT's value 1.
    ''' </summary>
    Public Enum myEVENT
        EVENT_ADDED_AIRCRAFT
        EVENT_REMOVED_AIRCRAFT
    End Enum


    ''' <summary>
    ''' Request ids for traffic objects. The assigned-object-id handler matches REQUEST_AC and no
    ''' other value.
    ''' </summary>
    Public Enum myDATA
        REQUEST_AC
        ASSIGN_FP
        REQUEST_INFO
        REQUEST_INFO_2
    End Enum

    ''' <summary>
    ''' Receives one REQUEST_1 frame. Sequential layout fills the fields in declaration order. That
    ''' order has to follow the datum order given to AddToDataDefinition in TimerConnect_Tick, and
    ''' each 256-character ByValTStr string lines up with a STRING256 datum. The same struct is sent
    ''' back to the simulator by do_fuel_loading_from_array.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)>
    Public Structure Struct1                                    ' add a nice struct to Simconnect and send Data from AH2 to flight sim (position,heading..)

        Public flapsx As Single
        Public altitudex As Single
        Public IASx As Single
        Public com1x As Single
        Public com1sbx As Single
        Public xponderx As Single
        Public nav1obsx As Single
        Public aponoffx As Single
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=256)>
        Public Titlex As String
        Public simOnGroundx As Single
        ''' <summary>
        ''' Integer field, because NUMBER OF ENGINES is requested as INT32; the other numeric datums
        ''' are FLOAT32 and land in Single fields.
        ''' </summary>
        Public numberOfEnginesx As Integer
        Public Engine1Onx As Single
        Public Engine2Onx As Single
        Public Engine3Onx As Single
        Public Engine4Onx As Single
        Public AltAboveGroundx As Single
        Public latitudex As Single
        Public longitudex As Single
        ''' <summary>
        ''' Arrives in radians and is converted to degrees before it is stored in s1.
        ''' </summary>
        Public headingRADx As Single
        Public bankAngleRADx As Single
        Public pitchAngleRADx As Single
        Public gForcex As Single
        Public MaxgForcex As Single
        Public MingForcex As Single
        ''' <summary>
        ''' Multiplied by 60 when it is copied into s1.VSI.
        ''' </summary>
        Public VerticalSpeedx As Single
        Public StallWarningx As Single
        Public OverspeedWarningx As Single
        Public LightLandingx As Single
        Public GroundVelx As Single
        Public SurfaceTypex As Single
        ''' <summary>
        ''' Seconds since midnight, added to the Zulu date fields to build s1.ZuluTime.
        ''' </summary>
        Public ZuluSecondsx As Single
        Public LocalSecondsx As Single
        ''' <summary>
        ''' Capped at 32000 when it is copied into s1.
        ''' </summary>
        Public ParkingBreakPosition0_32_x As Single
        Public FlapSpeedExceededx As Single
        Public GearSpeedExceededx As Single
        Public GearHandlePositionx As Single
        Public GearRetractable As Single
        Public WindVelocityx As Single
        Public WindDirectionx As Single
        Public ZuluDayOfMonth As Single
        Public ZuluDayOfYear As Single
        Public ZuluYear As Single
        Public ZuluMonthOfYear As Single
        Public ZuluDayOfWeek As Single
        Public Fuel_Capacity_Center As Single
        Public Fuel_Capacity_Center2 As Single
        Public Fuel_Capacity_Center3 As Single
        Public Fuel_Capacity_Left_Main As Single
        Public Fuel_Capacity_Left_Aux As Single
        Public Fuel_Capacity_Left_Tip As Single
        Public Fuel_Capacity_Right_Main As Single
        Public Fuel_Capacity_Right_Aux As Single
        Public Fuel_Capacity_Right_Tip As Single
        Public Fuel_Capacity_External1 As Single
        Public Fuel_Capacity_External2 As Single
        Public Fuel_Quantity_Center As Single
        Public Fuel_Quantity_Center2 As Single
        Public Fuel_Quantity_Center3 As Single
        Public Fuel_Quantity_Left_Main As Single
        Public Fuel_Quantity_Left_Aux As Single
        Public Fuel_Quantity_Left_Tip As Single
        Public Fuel_Quantity_Right_Main As Single
        Public Fuel_Quantity_Right_Aux As Single
        Public Fuel_Quantity_Right_Tip As Single
        Public Fuel_Quantity_External1 As Single
        Public Fuel_Quantity_External2 As Single
        ''' <summary>
        ''' A value of exactly 6.0 selects fuel type 1 in SimpleButton1_Click; any other value
        ''' selects type 2.
        ''' </summary>
        Public Fuel_Weight_Per_Gallon As Single
        Public Fuel_Total_Quantity_Gallons As Single
        Public IS_SLEW_ALLOWED As Boolean
        ''' <summary>
        ''' Feet per second. The import multiplies it by 0.59 for both the cruise and the range
        ''' figures.
        ''' </summary>
        Public EstCruise As Single
        Public MaxWeight As Single
        Public EmptyWeight As Single

        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=256)>
        Public ATC_TYPE As String

        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=256)>
        Public ATC_MODEL As String
        ''' <summary>
        ''' Pounds per hour. It is divided by Fuel_Weight_Per_Gallon to get gallons per hour.
        ''' </summary>
        Public FuelFlowHr As Single
        Public DM_82 As Single
        Public DM_83 As Single
        Public DM_84 As Single
        Public DM_85 As Single
    End Structure


    ''' <summary>
    ''' Four integer mixture values registered for writes under DEFINITIONS.MixStruct.
    ''' </summary>
    Public Structure MixStruct

        Public mix1 As Integer
        Public mix2 As Integer
        Public mix3 As Integer
        Public mix4 As Integer
    End Structure

#End Region

#Region "Get SIM Data Actions"

    ''' <summary>
    ''' Latest raw frame, kept for write-back. OnRecvSimobjectData replaces it on each accepted
    ''' frame unless lockGlobal is set. do_fuel_loading_from_array edits its fuel quantities and
    ''' sends the whole struct back to the user aircraft.
    ''' </summary>
    Public sc1Global As New Struct1

    ' The following section will attempt to get all the data from FSUIPC etc of the currently running aircraft , leaving more to search for at the more cursory level.
    Private Sub simconnect_OnRecvQuit(sender As SimConnect, data As SIMCONNECT_RECV)

        ' The simulator ended the session. The form returns to its waiting state, and the
        ' connection is disposed and cleared, so the next TimerConnect tick takes the create
        ' branch rather than the dispose branch.
        barText1.Caption = "Disconnected!"
        lblMon.Text = "Ready..."
        StateIndicatorComponent1.StateIndex = 1
        fsx_simconnect.Dispose()
        fsx_simconnect = Nothing
        TimerConnect.Enabled = True  ' flip to connect again after a bit...

    End Sub

    Private Sub simconnect_OnRecvState(sender As SimConnect, data As SIMCONNECT_RECV_SYSTEM_STATE)


    End Sub

    Private Sub simconnect_OnRecvOpen(sender As SimConnect, data As SIMCONNECT_RECV_OPEN)

        ' if we get connected...
        barText1.Caption = "Connected!"
        ' The simulator acknowledged the open. Status shows connected, SimpleButton1 to
        ' SimpleButton3 become usable, and TimerConnect stops so no further create attempts run.
        StateIndicatorComponent1.StateIndex = 0
        lblMon.Text = "Connected!"
        TimerConnect.Enabled = False
        SimpleButton1.Enabled = True
        SimpleButton2.Enabled = True
        SimpleButton3.Enabled = True

    End Sub

    ''' <summary>
    ''' Pumps SimConnect. The library's notification message makes ReceiveMessage dispatch waiting
    ''' replies to the handlers registered in TimerConnect_Tick, on the UI thread. That message is
    ''' not passed on to the base procedure; every other message is. Exceptions from ReceiveMessage,
    ''' or from any handler it calls, are written to the console and swallowed, so the window keeps
    ''' running.
    ''' </summary>
    Protected Overrides Sub DefWndProc(ByRef m As System.Windows.Forms.Message)

        Try
            If m.Msg = WM_USER_SIMCONNECT Then

                ' Covers the period between disposal in OnRecvQuit and the next successful
                ' connection, when the field is Nothing.
                If Not fsx_simconnect Is Nothing Then
                    fsx_simconnect.ReceiveMessage()
                End If
            Else
                MyBase.DefWndProc(m)
            End If
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
    End Sub

    ' This handles the Add/Remove of AI/MP Traffic to Sc
    Private Sub simconnect_OnRecvObjectAddRemove(ByVal sender As SimConnect, ByVal data As SIMCONNECT_RECV_EVENT_OBJECT_ADDREMOVE)

        ' an aircraft has been REMOVED from the simulator
        Dim x As Integer = 0
        Dim objID As Integer = 0
        ' Only removals are processed; an add, or any other id, returns at once.
        If data.uEventID <> CUInt(myEVENT.EVENT_REMOVED_AIRCRAFT) Then
            Exit Sub
        End If

        ' dwData carries the simulator's object id. Only the first slot whose ObjectId equals it
        ' is released: Created is cleared and ObjectId is reset to 0, which marks the slot free.
        objID = data.dwData
        For x = 0 To myAC.Length - 1
            If myAC(x).ObjectId = objID Then
                ' aircraft needs removing...
                myAC(x).Created = False
                myAC(x).ObjectId = 0
                Exit For
            End If
        Next
    End Sub

    Private Sub simconnect_OnRecvAssignedObjectId(ByVal sender As SimConnect, ByVal data As SIMCONNECT_RECV_ASSIGNED_OBJECT_ID)

        ' if we have an object ID returned we can continue (This block saves to ObjectId for AC)
        Select Case data.dwRequestID
            ' The returned id goes into the slot chosen by currentAC, and that slot is marked
            ' created. currentAC therefore has to be set to the target slot before the creation
            ' request is sent.
            Case myDATA.REQUEST_AC
                System.Console.WriteLine("Returned ID! " & data.dwObjectID & ", " & data.dwRequestID & ", " & data.dwID)
                myAC(currentAC).ObjectId = data.dwObjectID
                myAC(currentAC).Created = True
                RCV_Flag = True

        End Select
    End Sub

    ' Main Procedure to ask SC for the Data we need
    Private Sub simconnect_OnRecvSimobjectData(sender As SimConnect, data As SIMCONNECT_RECV_SIMOBJECT_DATA)

        ' Frames are dropped while TimerFSUIPCProcess is disabled. SimpleButton1_Click stops that
        ' timer, which freezes s1 and sc1Global at the values shown on the form.
        If Not TimerFSUIPCProcess.Enabled Then

            Exit Sub
        End If
        ' do_fuel_loading_from_array raises lockGlobal while it edits sc1Global, so incoming
        ' frames cannot overwrite the edited fuel quantities before they are written back.
        If lockGlobal Then
            Exit Sub
        End If
        Select Case data.dwRequestID

            Case DATA_REQUESTS.REQUEST_1

                ' The frame is unpacked twice. sc1x is the local copy that every s1 field is read
                ' from; sc1Global keeps a separate copy for write-back.
                Dim sc1x As New Struct1
                sc1x = CType(data.dwData(0), Struct1)

                If Not lockGlobal Then
                    sc1Global = CType(data.dwData(0), Struct1)
                End If

                ' A position strictly inside (0, 0.1) for both latitude and longitude is treated
                ' as an unusable frame, and the s1 update is skipped. For example, 0.05/0.03 is
                ' dropped, while 0/0 or 0.1/0.05 pass. By this point sc1Global has already been
                ' replaced with that frame.
                If sc1x.latitudex > 0 And sc1x.latitudex < 0.1 And sc1x.longitudex > 0 And sc1x.longitudex < 0.1 Then
                    Exit Sub
                End If

                ' Console trace of the values the import figures are built from.
                Console.WriteLine("Cruise: " + sc1Global.EstCruise.ToString)
                Console.WriteLine("MAX CAP: " + sc1Global.MaxWeight.ToString)
                Console.WriteLine("Empty: " + sc1Global.EmptyWeight.ToString)
                Console.WriteLine("Fuel Flow Hr: " + sc1Global.FuelFlowHr.ToString)

                Console.WriteLine("82: " + sc1Global.DM_82.ToString)
                Console.WriteLine("83: " + sc1Global.DM_83.ToString)
                Console.WriteLine("84: " + sc1Global.DM_84.ToString)
                Console.WriteLine("85: " + sc1Global.DM_85.ToString)

                ' Copies the frame into the shared s1 snapshot in SimConnectBased_Functions.
                ' SimpleButton1_Click, SimpleButton3_Click and SimpleButton4_Click all read from
                ' s1.
                SimConnectBased_Functions.s1.title = sc1x.Titlex
                SimConnectBased_Functions.s1.atc_type = sc1x.ATC_TYPE
                SimConnectBased_Functions.s1.atc_model = sc1x.ATC_MODEL
                SimConnectBased_Functions.s1.FlapPosition = sc1x.flapsx
                SimConnectBased_Functions.s1.latitude = sc1x.latitudex
                SimConnectBased_Functions.s1.longitude = sc1x.longitudex
                SimConnectBased_Functions.s1.altitude = sc1x.altitudex
                SimConnectBased_Functions.s1.speed = sc1x.IASx
                SimConnectBased_Functions.s1.gForce = sc1x.gForcex
                ' Radians to degrees: 1.5708 rad becomes about 90.
                SimConnectBased_Functions.s1.heading = sc1x.headingRADx * 180 / Math.PI
                ' Bool datums arrive as FLOAT32. CBool maps 0 to False and any nonzero value to
                ' True, and the same holds for the other CBool copies below.
                SimConnectBased_Functions.s1.simOnGround = CBool(sc1x.simOnGroundx)
                Dim dtNow = Now
                ' Local time is today's date on this computer at midnight plus the simulator's
                ' local seconds, so 45000 seconds gives 12:30:00. The date part comes from the PC,
                ' not from the simulator.
                SimConnectBased_Functions.s1.LocalTime = CDate(dtNow.ToShortDateString & " 00:00:00").AddSeconds(sc1x.LocalSecondsx)
                Dim myMonthName As String = ""
                myMonthName = MonthName(CInt(sc1x.ZuluMonthOfYear.ToString), True)
                ' Builds year/month/day text from the three Zulu fields, lets CDate parse it under
                ' the current culture, then adds the Zulu seconds since midnight.
                SimConnectBased_Functions.s1.ZuluTime = CDate(sc1x.ZuluYear.ToString & "/" & sc1x.ZuluMonthOfYear.ToString & "/" & sc1x.ZuluDayOfMonth.ToString).AddSeconds(sc1x.ZuluSecondsx)
                SimConnectBased_Functions.s1.ZuluDayOfMonth = sc1x.ZuluDayOfMonth
                SimConnectBased_Functions.s1.ZuluDayOfWeek = sc1x.ZuluDayOfWeek
                SimConnectBased_Functions.s1.ZuluDayOfYear = sc1x.ZuluDayOfYear
                SimConnectBased_Functions.s1.ZuluMonthOfYear = sc1x.ZuluMonthOfYear
                SimConnectBased_Functions.s1.ZuluYear = sc1x.ZuluYear
                SimConnectBased_Functions.s1.LandingLightOn = CBool(sc1x.LightLandingx)
                SimConnectBased_Functions.s1.NumberOfEngines = sc1x.numberOfEnginesx
                ' Brake position readings above 32000 are stored as 32000; readings at or below it
                ' pass through.
                If sc1x.ParkingBreakPosition0_32_x > 32000 Then
                    SimConnectBased_Functions.s1.ParkingBrakePosition = 32000
                Else
                    SimConnectBased_Functions.s1.ParkingBrakePosition = sc1x.ParkingBreakPosition0_32_x
                End If
                SimConnectBased_Functions.s1.GearSpeedExceeded = CBool(sc1x.GearSpeedExceededx)
                SimConnectBased_Functions.s1.FlapSpeedExceeded = CBool(sc1x.FlapSpeedExceededx)
                SimConnectBased_Functions.s1.Stalled = CBool(sc1x.StallWarningx)
                SimConnectBased_Functions.s1.Overspeed = CBool(sc1x.OverspeedWarningx)
                ' Scaled by 60: a raw 10 becomes 600.
                SimConnectBased_Functions.s1.VSI = sc1x.VerticalSpeedx * 60
                SimConnectBased_Functions.s1.AltAboveGround = sc1x.AltAboveGroundx
                SimConnectBased_Functions.s1.BankAngle = sc1x.bankAngleRADx * 180 / Math.PI
                SimConnectBased_Functions.s1.PitchAngle = sc1x.pitchAngleRADx * 180 / Math.PI
                SimConnectBased_Functions.s1.Engine1On = CBool(sc1x.Engine1Onx)
                SimConnectBased_Functions.s1.Engine2On = CBool(sc1x.Engine2Onx)
                SimConnectBased_Functions.s1.Engine3On = CBool(sc1x.Engine3Onx)
                SimConnectBased_Functions.s1.Engine4On = CBool(sc1x.Engine4Onx)
                SimConnectBased_Functions.s1.GearState = CBool(sc1x.GearHandlePositionx)
                SimConnectBased_Functions.s1.GearIsRetractable = CBool(sc1x.GearRetractable)
                SimConnectBased_Functions.s1.surfaceType = sc1x.SurfaceTypex
                SimConnectBased_Functions.s1.GroundVel = sc1x.GroundVelx
                ' A wind direction above 360 is stored as 0; 360 itself and lower values pass
                ' through unchanged.
                If sc1x.WindDirectionx > 360 Then
                    SimConnectBased_Functions.s1.windHeading = 0
                Else
                    SimConnectBased_Functions.s1.windHeading = sc1x.WindDirectionx
                End If
                SimConnectBased_Functions.s1.windSpeed = sc1x.WindVelocityx
                ' Fuel Section 
                SimConnectBased_Functions.s1.Fuel_Capacity_Center = sc1x.Fuel_Capacity_Center
                SimConnectBased_Functions.s1.Fuel_Capacity_Center2 = sc1x.Fuel_Capacity_Center2
                SimConnectBased_Functions.s1.Fuel_Capacity_Center3 = sc1x.Fuel_Capacity_Center3
                SimConnectBased_Functions.s1.Fuel_Capacity_Left_Main = sc1x.Fuel_Capacity_Left_Main
                SimConnectBased_Functions.s1.Fuel_Capacity_Left_Aux = sc1x.Fuel_Capacity_Left_Aux
                SimConnectBased_Functions.s1.Fuel_Capacity_Left_Tip = sc1x.Fuel_Capacity_Left_Tip
                SimConnectBased_Functions.s1.Fuel_Capacity_Right_Main = sc1x.Fuel_Capacity_Right_Main
                SimConnectBased_Functions.s1.Fuel_Capacity_Right_Aux = sc1x.Fuel_Capacity_Right_Aux
                SimConnectBased_Functions.s1.Fuel_Capacity_Right_Tip = sc1x.Fuel_Capacity_Right_Tip
                SimConnectBased_Functions.s1.Fuel_Capacity_External1 = sc1x.Fuel_Capacity_External1
                SimConnectBased_Functions.s1.Fuel_Capacity_External2 = sc1x.Fuel_Capacity_External2
                ' Total capacity is the sum of all eleven tank capacities, built up over four
                ' statements: three centre, three left, three right and two external.
                ' SimpleButton1_Click shows it, uses it as fuelMax for range, and saves it as
                ' MaxFuelGallons.
                SimConnectBased_Functions.s1.fuel_total_capacity = sc1x.Fuel_Capacity_Center + sc1x.Fuel_Capacity_Center2 + sc1x.Fuel_Capacity_Center3
                SimConnectBased_Functions.s1.fuel_total_capacity = SimConnectBased_Functions.s1.fuel_total_capacity + sc1x.Fuel_Capacity_Left_Main + sc1x.Fuel_Capacity_Left_Aux + sc1x.Fuel_Capacity_Left_Tip
                SimConnectBased_Functions.s1.fuel_total_capacity = SimConnectBased_Functions.s1.fuel_total_capacity + sc1x.Fuel_Capacity_Right_Main + sc1x.Fuel_Capacity_Right_Aux + sc1x.Fuel_Capacity_Right_Tip
                SimConnectBased_Functions.s1.fuel_total_capacity = SimConnectBased_Functions.s1.fuel_total_capacity + sc1x.Fuel_Capacity_External1 + sc1x.Fuel_Capacity_External2
                SimConnectBased_Functions.s1.Fuel_Quantity_Center = sc1x.Fuel_Quantity_Center
                SimConnectBased_Functions.s1.Fuel_Quantity_Center2 = sc1x.Fuel_Quantity_Center2
                SimConnectBased_Functions.s1.Fuel_Quantity_Center3 = sc1x.Fuel_Quantity_Center3
                SimConnectBased_Functions.s1.Fuel_Quantity_Left_Main = sc1x.Fuel_Quantity_Left_Main
                SimConnectBased_Functions.s1.Fuel_Quantity_Left_Aux = sc1x.Fuel_Quantity_Left_Aux
                SimConnectBased_Functions.s1.Fuel_Quantity_Left_Tip = sc1x.Fuel_Quantity_Left_Tip
                SimConnectBased_Functions.s1.Fuel_Quantity_Right_Main = sc1x.Fuel_Quantity_Right_Main
                SimConnectBased_Functions.s1.Fuel_Quantity_Right_Aux = sc1x.Fuel_Quantity_Right_Aux
                SimConnectBased_Functions.s1.Fuel_Quantity_Right_Tip = sc1x.Fuel_Quantity_Right_Tip
                SimConnectBased_Functions.s1.Fuel_Quantity_External1 = sc1x.Fuel_Quantity_External1
                SimConnectBased_Functions.s1.Fuel_Quantity_External2 = sc1x.Fuel_Quantity_External2
                SimConnectBased_Functions.s1.Fuel_Total_Quantity_Gallons = sc1x.Fuel_Total_Quantity_Gallons
                SimConnectBased_Functions.s1.Fuel_Weight_Per_Gallon = sc1x.Fuel_Weight_Per_Gallon
                ' Fuel weight in pounds is total gallons times pounds per gallon, so 100 gal at
                ' 6.7 gives 670 lb.
                SimConnectBased_Functions.s1.Fuel_Total_Quantity_Lbs = SimConnectBased_Functions.s1.Fuel_Total_Quantity_Gallons * SimConnectBased_Functions.s1.Fuel_Weight_Per_Gallon
                SimConnectBased_Functions.s1.MaxGrossWeight = sc1x.MaxWeight
                SimConnectBased_Functions.s1.EmptyWeight = sc1x.EmptyWeight
                SimConnectBased_Functions.s1.FuelFlowPerHourInLbs = sc1x.FuelFlowHr
                SimConnectBased_Functions.s1.EstCruiseFPS = sc1x.EstCruise
                ' Lets pending window messages run from inside this handler. Those messages
                ' include the SimConnect notification, so DefWndProc can be entered again before
                ' this frame's handler returns.
                Application.DoEvents()
            Case Else
                ' Any other request id that reaches this handler is shown in the status bar.
                barText1.Caption = "Unknown request ID: " & Convert.ToString(data.dwRequestID)
        End Select


    End Sub

#End Region
    Public Function do_fuel_updateWhileRunning(myExtFuelArray)

    End Function


#Region "Write to Sim Loop"
    ' Sends MFS Updates 

    Private Sub simconnect_OnRecvException(sender As SimConnect, Data As SIMCONNECT_RECV_EXCEPTION)
        ' Exceptions reported by the simulator for earlier calls are written to the console with
        ' their exception code and nothing else.
        Console.WriteLine("EXC:    " + Data.dwException.ToString)
    End Sub

    Private Sub simconnect_OnRecvEvent(sender As SimConnect, data As SIMCONNECT_RECV_EVENT)

        ' Event ids are turned into EVENT_ID names and dispatched by string comparison. Renaming
        ' an EVENT_ID member therefore changes which branch handles it.
        Console.WriteLine("OnRecvEvent: " + CType(data.uEventID, EVENT_ID).ToString)
        Try

            If CType(data.uEventID, EVENT_ID).ToString = "EVENT_MENU_1" Then
                ' For the menu event, a dwData of 65536 returns at once. Any other value blocks
                ' the UI thread for 200 ms, during which no window or SimConnect messages are
                ' processed.
                If data.dwData = 65536 Then
                    Exit Sub
                End If
                Threading.Thread.Sleep(200)
            ElseIf CType(data.uEventID, EVENT_ID).ToString = "EVENT_MENU_1" Then

                If data.dwData = 65536 Then
                    Exit Sub
                End If
                Threading.Thread.Sleep(200)
            ElseIf CType(data.uEventID, EVENT_ID).ToString = "EVENT_INPUT" Then

            ElseIf CType(data.uEventID, EVENT_ID).ToString = "EVENT_SIM_PAUSED" Then
                ' Pause system event: dwData 1 sets s1.Paused to 1, and any other value sets it to
                ' 0.
                If data.dwData = 1 Then
                    SimConnectBased_Functions.s1.Paused = 1
                    Console.WriteLine("Paused")
                Else
                    SimConnectBased_Functions.s1.Paused = 0
                    Console.WriteLine("Running")
                End If
            ElseIf CType(data.uEventID, EVENT_ID).ToString = "EVENT_SimStart" Then
                ' SimStart system event: dwData 1 sets s1.SimStart to 1, and any other value sets
                ' it to 0.
                If data.dwData = 1 Then
                    SimConnectBased_Functions.s1.SimStart = 1
                    Console.WriteLine("SimStarted")
                Else
                    SimConnectBased_Functions.s1.SimStart = 0
                    Console.WriteLine("SimStopped")
                End If
            End If
        Catch

        End Try


    End Sub
#End Region

    Private TrafficLightState As Integer = 2

#Region "Connect to Sim"
    ''' <summary>
    ''' Becomes True after a create pass in TimerConnect_Tick completes. It is set False at load, on
    ''' a COMException and on the dispose branch; OnRecvQuit leaves it as it is.
    ''' </summary>
    Public Is_Connected As Boolean = False
    ''' <summary>
    ''' Stamped with Now when a connection setup finishes.
    ''' </summary>
    Private lastFired As DateTime

    ''' <summary>
    ''' Builds the whole session in one pass: open, handlers, event mappings, the Struct1 data
    ''' definition, the per-frame request, the hotkey input, then UI state. Replies are dispatched
    ''' later from DefWndProc, so every handler attached in this pass is in place before the first
    ''' reply is handled.
    ''' </summary>
    Private Sub TimerConnect_Tick(sender As Object, e As EventArgs) Handles TimerConnect.Tick

        ' routine to try and connect to FS, if it can't or we get disconnected, then try again after a bit.
        barText1.Caption = "Attempting to Connect to FS!"
        ' A new connection is built only when none exists. If one does exist, it is disposed
        ' and dropped here, and the next tick builds a new one.
        If fsx_simconnect Is Nothing = True Then

            ' A COMException from any call in this block lands in the catch. If the constructor
            ' itself succeeded, the field is already set, so the next tick takes the dispose
            ' branch and the tick after that tries a fresh connection.
            Try

                ' the constructor is similar to SimConnect_Open in the native API
                fsx_simconnect = New SimConnect("AH2", Me.Handle, WM_USER_SIMCONNECT, Nothing, 0)
                AddHandler fsx_simconnect.OnRecvOpen, New SimConnect.RecvOpenEventHandler(AddressOf simconnect_OnRecvOpen)
                AddHandler fsx_simconnect.OnRecvQuit, New SimConnect.RecvQuitEventHandler(AddressOf simconnect_OnRecvQuit)
                AddHandler fsx_simconnect.OnRecvSystemState, New SimConnect.RecvSystemStateEventHandler(AddressOf simconnect_OnRecvState)
                ' Maps client ids to the simulator's Zulu setter events. Only the hour and minute
                ' ids are put into GROUP_1, each added as non-maskable.
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.EVENT_ZuluDay, "ZULU_DAY_SET")
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.EVENT_ZuluYear, "ZULU_YEAR_SET")
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.EVENT_ZuluMins, "ZULU_MINUTES_SET")
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.EVENT_ZuluHours, "ZULU_HOURS_SET")
                fsx_simconnect.AddClientEventToNotificationGroup(GROUP_ID.GROUP_1, EVENT_ID.EVENT_ZuluHours, False)
                fsx_simconnect.AddClientEventToNotificationGroup(GROUP_ID.GROUP_1, EVENT_ID.EVENT_ZuluMins, False)

                ' Pause and SimStart notifications arrive in OnRecvEvent, which sets s1.Paused and
                ' s1.SimStart.
                fsx_simconnect.SubscribeToSystemEvent(EVENT_ID.EVENT_SIM_PAUSED, "Pause")
                fsx_simconnect.SubscribeToSystemEvent(EVENT_ID.EVENT_SimStart, "SimStart")

                ' ObjectRemoved and ObjectAdded notifications go to the add/remove handler
                ' attached further down.
                fsx_simconnect.SubscribeToSystemEvent(myEVENT.EVENT_REMOVED_AIRCRAFT, "ObjectRemoved")
                fsx_simconnect.SubscribeToSystemEvent(myEVENT.EVENT_ADDED_AIRCRAFT, "ObjectAdded")

                '
                ' Note the last parameter is the datum, I add in this (not so efficient) manner so I can VIEWS the elements.
                '
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "TRAILING EDGE FLAPS LEFT PERCENT", "degrees", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 0)
                ' Datum ids run from 0 to 74 in call order, and that call order is the order in
                ' which values are packed into each frame. It has to match the Struct1 field
                ' order, so a new datum needs a matching field inserted at the same position in
                ' Struct1.
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "Indicated Altitude", "feet", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 1)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "Airspeed Indicated", "knots", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 2)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "COM ACTIVE FREQUENCY:1", "MHz", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 3)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "COM STANDBY FREQUENCY:1", "MHz", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 4)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "TRANSPONDER CODE:1", "Enum", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 5)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "NAV OBS:1", "degrees", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 6)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "AUTOPILOT MASTER", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 7)
                ' Text datums take an empty unit string; STRING256 fills the 256-character Titlex
                ' field. ATC TYPE and ATC MODEL below follow the same pattern.
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "Title", "", SIMCONNECT_DATATYPE.STRING256, 0.0F, 8)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "SIM ON GROUND", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 9)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "NUMBER OF ENGINES", "", SIMCONNECT_DATATYPE.INT32, 0.0F, 10)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "GENERAL ENG COMBUSTION:1", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 11)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "GENERAL ENG COMBUSTION:2", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 12)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "GENERAL ENG COMBUSTION:3", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 13)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "GENERAL ENG COMBUSTION:4", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 14)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PLANE ALT ABOVE GROUND", "feet", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 15)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PLANE LATITUDE", "degrees", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 16)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PLANE LONGITUDE", "degrees", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 17)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PLANE HEADING DEGREES MAGNETIC", "Radians", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 18)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PLANE BANK DEGREES", "Radians", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 19)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PLANE PITCH DEGREES", "Radians", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 20)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "G FORCE", "GForce", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 21)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "MAX G FORCE", "GForce", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 22)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "MIN G FORCE", "GForce", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 23)
                ' Requested in feet; OnRecvSimobjectData multiplies it by 60 for s1.VSI.
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "VERTICAL SPEED", "Feet", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 24)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "STALL WARNING", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 25)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "OVERSPEED WARNING", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 26)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "LIGHT LANDING", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 27)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "GROUND VELOCITY", "knots", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 28)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "SURFACE TYPE", "Enum", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 29)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ZULU TIME", "Second", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 30)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "LOCAL TIME", "Second", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 31)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "BRAKE PARKING POSITION", "Position", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 32)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FLAP SPEED EXCEEDED", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 33)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "GEAR SPEED EXCEEDED", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 34)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "GEAR HANDLE POSITION", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 35)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "IS GEAR RETRACTABLE", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 36)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "AMBIENT WIND VELOCITY", "knots", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 37)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "AMBIENT WIND DIRECTION", "degrees", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 38)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ZULU DAY OF MONTH", "number", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 39)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ZULU DAY OF YEAR", "number", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 40)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ZULU YEAR", "number", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 41)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ZULU MONTH OF YEAR", "number", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 42)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ZULU DAY OF WEEK", "number", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 43)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK CENTER CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 44)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK CENTER2 CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 45)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK CENTER3 CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 46)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK LEFT MAIN CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 47)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK LEFT AUX CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 48)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK LEFT TIP CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 49)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK RIGHT MAIN CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 50)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK RIGHT AUX CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 51)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK RIGHT TIP CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 52)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK EXTERNAL1 CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 53)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK EXTERNAL2 CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 54)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK CENTER QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 55)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK CENTER2 QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 56)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK CENTER3 QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 57)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK LEFT MAIN QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 58)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK LEFT AUX QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 59)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK LEFT TIP QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 60)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK RIGHT MAIN QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 61)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK RIGHT AUX QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 62)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK RIGHT TIP QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 63)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK EXTERNAL1 QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 64)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK EXTERNAL2 QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 65)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL WEIGHT PER GALLON", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 66)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TOTAL QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 67)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "IS SLEW ALLOWED", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 68)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ESTIMATED CRUISE SPEED", "Feet per second", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 69)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "MAX GROSS WEIGHT", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 70)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "EMPTY WEIGHT", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 71)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ATC TYPE", "", SIMCONNECT_DATATYPE.STRING256, 0.0F, 72)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ATC MODEL", "", SIMCONNECT_DATATYPE.STRING256, 0.0F, 73)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ESTIMATED FUEL FLOW", "Pounds per hour", SIMCONNECT_DATATYPE.FLOAT32, 0.0F, 74)


                ' Register each Event
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.KEY_MIXTURE1_SET, "MIXTURE1_SET")
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.KEY_MIXTURE2_SET, "MIXTURE2_SET")
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.KEY_MIXTURE3_SET, "MIXTURE3_SET")
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.KEY_MIXTURE4_SET, "MIXTURE4_SET")

                ' Get Simulator Structure (Read)
                fsx_simconnect.RegisterDataDefineStruct(Of Struct1)(DEFINITIONS.Struct1)

                ' Register Simulator Structure (Write)
                fsx_simconnect.RegisterDataDefineStruct(Of MixStruct)(DEFINITIONS.MixStruct)

                AddHandler fsx_simconnect.OnRecvSimobjectData, New SimConnect.RecvSimobjectDataEventHandler(AddressOf simconnect_OnRecvSimobjectData)

                ' Asks for the Struct1 block of the user aircraft on every visual frame. Replies
                ' come back tagged REQUEST_1 to OnRecvSimobjectData, which is attached just above.
                fsx_simconnect.RequestDataOnSimObject(DATA_REQUESTS.REQUEST_1, DEFINITIONS.Struct1, SimConnect.SIMCONNECT_OBJECT_ID_USER, SIMCONNECT_PERIOD.VISUAL_FRAME, SIMCONNECT_DATA_REQUEST_FLAG.DEFAULT, 0, 0, 0)
                AddHandler fsx_simconnect.OnRecvEvent, New SimConnect.RecvEventEventHandler(AddressOf simconnect_OnRecvEvent)
                AddHandler fsx_simconnect.OnRecvException, New SimConnect.RecvExceptionEventHandler(AddressOf simconnect_OnRecvException)

                ' This is Data Driven for AI and Multiplayer - Ported from AH1.  Raised with AddRemove Aircraft
                AddHandler fsx_simconnect.OnRecvEventObjectAddremove, New SimConnect.RecvEventObjectAddremoveEventHandler(AddressOf simconnect_OnRecvObjectAddRemove)
                ' Catch AI Aircraft Loio
                AddHandler fsx_simconnect.OnRecvAssignedObjectId, New SimConnect.RecvAssignedObjectIdEventHandler(AddressOf simconnect_OnRecvAssignedObjectId)

                ' EVENT_INPUT is a private client event (empty sim event name) in GROUP_1, and the
                ' group priority is set one below the library's default constant. The key
                ' combination is built from the two configured shortcuts joined by "+" and raises
                ' EVENT_INPUT. Input group INPUT_1 is then switched on with state 1.
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.EVENT_INPUT, "")
                fsx_simconnect.AddClientEventToNotificationGroup(GROUP_ID.GROUP_1, EVENT_ID.EVENT_INPUT, False)
                fsx_simconnect.SetNotificationGroupPriority(GROUP_ID.GROUP_1, SimConnect.SIMCONNECT_GROUP_PRIORITY_DEFAULT - 1)
                fsx_simconnect.MapInputEventToClientEvent(INPUT_ID.INPUT_1, Module_Setup_Environment.HotkeyShortcut1 + "+" + Module_Setup_Environment.HotkeyShortcut2, EVENT_ID.EVENT_INPUT, 0, VariantType.Null, 0, False)
                fsx_simconnect.SetInputGroupState(INPUT_ID.INPUT_1, 1)


                ' if we get connected...
                barText1.Caption = "Connected!"
                ' Setup finished without a COMException. Status moves to connected, TimerConnect
                ' stops, and TimerFSUIPCProcess starts, which opens the gate in
                ' OnRecvSimobjectData.
                Is_Connected = True
                StateIndicatorComponent1.StateIndex = 3
                TimerConnect.Enabled = False
                'call the FSUIPC Process and run it every 2 seconds (shorter might be an idea if I can...)
                TimerFSUIPCProcess.Interval = 2000
                TimerFSUIPCProcess.Enabled = True

                lastFired = Now()

            Catch ex As COMException
                ' The simulator could not be reached. The form is marked disconnected and the
                ' frame gate is closed by stopping TimerFSUIPCProcess. TimerConnect keeps running,
                ' so the attempt repeats on its next tick.
                barText1.Caption = "Waiting to Connect"
                StateIndicatorComponent1.StateIndex = 1
                Is_Connected = False
                TimerFSUIPCProcess.Enabled = False
                Exit Sub
            End Try
        Else
            Is_Connected = False
            fsx_simconnect.Dispose()
            fsx_simconnect = Nothing
        End If
    End Sub

#End Region


#Region "Form Load "


    Private Sub MFS_ACF_Import_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Starts with indicator state 2 and connection attempts switched on. The first attempt
        ' happens on TimerConnect's first tick, not during load.
        StateIndicatorComponent1.StateIndex = 2
        Is_Connected = False
        TimerConnect.Enabled = True ' enable connection attempts...

    End Sub

#End Region

    Private fuelLoaded As Boolean = False
    ''' <summary>
    ''' Runs every 2000 ms after a connection and only re-enables SimpleButton1. Its Enabled state
    ''' is what OnRecvSimobjectData checks before accepting frames.
    ''' </summary>
    Private Sub TimerFSUIPCProcess_Tick(sender As Object, e As EventArgs) Handles TimerFSUIPCProcess.Tick

        SimpleButton1.Enabled = True

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click


        ' The production of this data will set the following variables to be used in the Aircraft Entry form.  This one has been
        ' altered to only bring back enough to make the Aircraft CST work.  It is not intended to load the plane for flight.
        ' Needs to be renamed - refer to Loader version from other Simulators for the whole hog...
        ListBoxControl1.Items.Clear()
        ' Reads the current s1 snapshot into the listing, the FINAL_* fields and the editable
        ' boxes, then derives cruise, consumption, range and price. Web figures are applied only
        ' where a box holds "0". At the end it stops TimerFSUIPCProcess, so the snapshot that
        ' SimpleButton3_Click saves matches what the user saw.
        With ListBoxControl1.Items
            .Add("TITLE: " & vbTab & SimConnectBased_Functions.s1.title)
            .Add("NUM ENG: " & vbTab & SimConnectBased_Functions.s1.NumberOfEngines)
            .Add("ATC TYPE: " & vbTab & SimConnectBased_Functions.s1.atc_type)
            .Add("ATC MODEL: " & vbTab & SimConnectBased_Functions.s1.atc_model)
            .Add("FUEL CAP (GAL): " & vbTab & SimConnectBased_Functions.s1.fuel_total_capacity)
            .Add("FUEL WPG: " & vbTab & SimConnectBased_Functions.s1.Fuel_Weight_Per_Gallon)
            .Add("MAX GROSS: " & vbTab & SimConnectBased_Functions.s1.MaxGrossWeight)
            .Add("EMPTY WE: " & vbTab & SimConnectBased_Functions.s1.EmptyWeight)
            .Add("EST Cruise (Ft/sec): " & vbTab & SimConnectBased_Functions.s1.EstCruiseFPS)
            .Add("EST Fuel Flow (lb/Hr): " & vbTab & SimConnectBased_Functions.s1.FuelFlowPerHourInLbs)
        End With
        Dim myFullTitle As String
        Dim myTitle As String
        Dim myModel As String
        Dim myType As String
        ' Exact Single comparison: only a reported 6.0 lb/gal gives type 1, while 6.01 or 6.7 give
        ' type 2.
        If SimConnectBased_Functions.s1.Fuel_Weight_Per_Gallon = 6.0 Then
            myFuelType = 1
        Else
            myFuelType = 2
        End If
        FINAL_FuelType = myFuelType
        ' The Single weights are converted to Integer with round-half-to-even, so 1234.5 becomes
        ' 1234 and 1235.5 becomes 1236.
        FINAL_EmptyWeight = SimConnectBased_Functions.s1.EmptyWeight
        FINAL_MTOW = SimConnectBased_Functions.s1.MaxGrossWeight
        FINAL_NUM_ENG = SimConnectBased_Functions.s1.NumberOfEngines
        FINAL_FuelCap = SimConnectBased_Functions.s1.fuel_total_capacity

        myFullTitle = SimConnectBased_Functions.s1.title
        myFullTitle = Replace(myFullTitle, "TT:ATCCOM.AC_MODEL_", "")

        lblAircraft.Text = SimConnectBased_Functions.s1.title
        txtDesc.Text = SimConnectBased_Functions.s1.title
        ' Type box: strips the two listed prefixes from atc_type. If "TT:ATC" is still present,
        ' the box keeps its text and is opened for editing. Otherwise it receives the cleaned text
        ' and is locked.
        myTitle = SimConnectBased_Functions.s1.atc_type
        myTitle = Replace(myTitle, "TT:ATCCOM.AC_MODEL_", "")
        myTitle = Replace(myTitle, "AIRCRAFT.UI_MANUFACTURER", "")
        If InStr(myTitle, "TT:ATC") > 0 Then
            txtType.Enabled = True
        Else
            txtType.Text = myTitle
            txtType.Enabled = False
        End If
        ' Manufacturer comes from atc_model after removing both prefix spellings and the ".0.text"
        ' suffix. If the raw value contains "TT:ATC", the cleaned text is used only when
        ' non-empty, and it also fills an empty type box. Otherwise it goes straight into the
        ' manufacturer box.
        myModel = SimConnectBased_Functions.s1.atc_model
        myModel = Replace(myModel, "TT:ATCCOM.AC_MODEL_", "")
        myModel = Replace(myModel, "TT:ATCCOM.AC_MODEL ", "")
        myModel = Replace(myModel, ".0.text", "")
        ' InStr returns a 1-based position, and any nonzero position counts as True in this test.
        If InStr(SimConnectBased_Functions.s1.atc_model, "TT:ATC") Then

            If myModel <> "" Then
                txtManu.Text = myModel
                If txtType.Text = "" Then
                    txtType.Text = myModel
                End If
            End If
        Else
            txtManu.Text = myModel
        End If
        ' Cruise is EstCruiseFPS times 0.59, rounded to Integer: 250 ft/s gives 147.5, stored as
        ' 148.
        Dim out2 As Integer = SimConnectBased_Functions.s1.EstCruiseFPS * 0.59
        txtCruise.Text = out2.ToString
        Dim myFuelFlowHr As Single
        myFuelFlowHr = SimConnectBased_Functions.s1.FuelFlowPerHourInLbs
        fuelMax = SimConnectBased_Functions.s1.fuel_total_capacity
        Dim myConsumption As Double
        ' Gallons per hour is lb per hour divided by lb per gallon, rounded to 2 places, so 1200 /
        ' 6.7 gives 179.1. A zero flow gives 0 and triggers the guess below. A nonzero flow with
        ' zero lb per gallon gives infinity, which does not trigger it.
        myConsumption = System.Math.Round((SimConnectBased_Functions.s1.FuelFlowPerHourInLbs / SimConnectBased_Functions.s1.Fuel_Weight_Per_Gallon), 2)

        ' Some aircraft do not return Fuel Flow data.  In these cases, make up a best guess.
        If myConsumption = 0 Then
            ' MTOW bands in lb pick a pounds-per-hour guess: under 10000 gives 50, under 50000
            ' gives 500, under 100000 gives 2000, under 200000 gives 6000, under 400000 gives
            ' 7000, under 500000 gives 9000, and 500000 or more gives 10000.
            If FINAL_MTOW < 10000 Then
                myConsumption = 50
            ElseIf FINAL_MTOW >= 10000 And FINAL_MTOW < 50000 Then
                myConsumption = 500
            ElseIf FINAL_MTOW >= 50000 And FINAL_MTOW < 100000 Then
                myConsumption = 2000
            ElseIf FINAL_MTOW >= 100000 And FINAL_MTOW < 200000 Then
                myConsumption = 6000
            ElseIf FINAL_MTOW >= 200000 And FINAL_MTOW < 400000 Then
                myConsumption = 7000
            ElseIf FINAL_MTOW >= 400000 And FINAL_MTOW < 500000 Then
                myConsumption = 9000
            ElseIf FINAL_MTOW >= 500000 Then
                myConsumption = 10000
            Else
                myConsumption = 5000
            End If
            rangeGuess = True
            ' Pounds are converted to gallons at 6.7 lb/gal for fuel type 2 and 6 for type 1,
            ' rounded half-to-even to whole gallons. For MTOW 30000 the guess is 500 lb: 74.6
            ' rounds to 75 for type 2, and 83.3 rounds to 83 for type 1.
            If FINAL_FuelType = 2 Then
                myConsumption = System.Math.Round(myConsumption / 6.7)
            Else
                myConsumption = System.Math.Round(myConsumption / 6)
            End If


            txtConsumption.Text = myConsumption.ToString
        Else
            txtConsumption.Text = myConsumption.ToString

        End If
        ' Range is capacity divided by gallons per hour, times cruise ft/s times 0.59, using the
        ' unrounded cruise. For example, 500 gal, 75 gal/h and 250 ft/s give 6.667 × 147.5, about
        ' 983. A zero capacity gives 0, which lets the web lookup below supply the range.
        Dim outRange As Integer = (fuelMax / myConsumption) * (SimConnectBased_Functions.s1.EstCruiseFPS * 0.59)
        txtRange.Text = outRange.ToString
        ' calculate the CostNew figure
        ' formula for 747 is 150000000*(maxGrossWeight/758000)^0.45)
        ' formula for EMB is 20000000 * (Emptyweight/16650)^1.15
        Dim myGrossWeight As Double
        Dim myGrossWeight2 As Single
        ' Subtracting empty weight and adding it back yields MaxGrossWeight as a Single. The price
        ' therefore depends on maximum gross weight and fuel type alone.
        myGrossWeight = SimConnectBased_Functions.s1.MaxGrossWeight - SimConnectBased_Functions.s1.EmptyWeight
        myGrossWeight2 = myGrossWeight + SimConnectBased_Functions.s1.EmptyWeight
        ' A fuel type of 0 is priced as type 2.
        If myFuelType = 0 Then
            myFuelType = 2
        End If
        Dim myBaseWeight As Single
        ' Price is 200000 × fuel type × (MaxGross / 2391)^1.15, rounded to whole units. For 23910
        ' lb with type 2, 10^1.15 is about 14.13, giving roughly 5,650,000.
        myBaseWeight = myGrossWeight2 / 2391
        price = CInt(200000 * myFuelType * (Math.Abs(myBaseWeight) ^ 1.15))
        lblCostNew.Text = FormatCurrency(price, 0)
        Dim afterError As Boolean = False
        Dim returnedFleet As String = ""

        If afterError = False Then

            Try
                ' Posts description, manufacturer and type, joined by ";", to the fleet lookup
                ' page under VAURL. Any failure leaves returnedFleet empty, and the lookup steps
                ' below are skipped.
                returnedFleet = post_text_to_web(VAURL & "VA/getFleetData.aspx", txtDesc.Text & ";" & txtManu.Text & ";" & txtType.Text & ";")

            Catch
            End Try
        End If

        If afterError = False Then
            Try
                If returnedFleet <> "" Then
                    ' The reply is split on ";". Field 4 (zero-based) is a passenger count,
                    ' applied only while the passenger box holds exactly "0". A reply with fewer
                    ' than five fields throws here, and the catch skips the rest of the lookup.
                    Dim retStringArray() As String = Split(returnedFleet, ";")
                    If retStringArray(4) <> "" Then

                        If txtPax.Text = "0" Then
                            txtPax.Text = CStr(CInt(retStringArray(4)))
                        End If
                    End If
                    Dim y As Integer = 0
                    If returnedFleet <> "" Then
                        Dim retStringArray2() As String = Split(returnedFleet, ";")

                        ' Field 6 fills the range box only when that box holds "0" and the field
                        ' is numeric. Integer.Parse throws on a decimal such as 850.5, and the
                        ' catch then ignores it.
                        If IsNumeric(retStringArray2(6)) = True Then
                            ' now we try and evaluate the range...
                            If txtRange.Text = "0" Then
                                txtRange.Text = Integer.Parse(retStringArray2(6)).ToString
                            End If
                        End If
                    End If


                End If
            Catch ex As System.Exception
            End Try


        End If
        ' From here on OnRecvSimobjectData discards frames. s1 keeps the values the save step will
        ' use until a new connection restarts TimerFSUIPCProcess.
        TimerFSUIPCProcess.Enabled = False

    End Sub
    ''' <summary>
    ''' Toggled by SimpleButton4_Click to record whether the manufacturer and type sources are
    ''' exchanged; its value is saved with the aircraft.
    ''' </summary>
    Private swap As Boolean = False
    ''' <summary>
    ''' True for the duration of do_fuel_loading_from_array, which keeps frame updates away from
    ''' sc1Global.
    ''' </summary>
    Private lockGlobal As Boolean = False

#Region "Load Array"
#End Region
#Region "do fuel loading"

    ''' <summary>
    ''' Tank name and fuel pairs read by do_fuel_loading_from_array; they have to be filled in
    ''' before that function runs.
    ''' </summary>
    Private myFuelArray As FuelArray()

    Public Function do_fuel_loading_from_array()

        ' Copies each entry with positive TankFuel into the matching quantity field of sc1Global
        ' by tank name, then sends the whole sc1Global block to the user aircraft. Tanks with zero
        ' fuel, or names not listed, keep the quantity from the last frame. When is_XP is True
        ' nothing is written, but fuelLoaded is still set and True is still returned.
        lockGlobal = True
        If Not is_XP Then
            Dim myGPW As Single = sc1Global.Fuel_Weight_Per_Gallon
            Dim i As Integer = 0
            For i = 0 To myFuelArray.Count() - 1
                If myFuelArray(i).TankFuel > 0 Then
                    Select Case myFuelArray(i).TankName
                        Case "Center1"
                            sc1Global.Fuel_Quantity_Center = myFuelArray(i).TankFuel
                        Case "Center2"
                            sc1Global.Fuel_Quantity_Center2 = myFuelArray(i).TankFuel
                        Case "Center3"
                            sc1Global.Fuel_Quantity_Center3 = myFuelArray(i).TankFuel
                        Case "LeftMain"
                            sc1Global.Fuel_Quantity_Left_Main = myFuelArray(i).TankFuel
                        Case "RightMain"
                            sc1Global.Fuel_Quantity_Right_Main = myFuelArray(i).TankFuel
                        Case "LeftAux"
                            sc1Global.Fuel_Quantity_Left_Aux = myFuelArray(i).TankFuel
                        Case "RightAux"
                            sc1Global.Fuel_Quantity_Right_Aux = myFuelArray(i).TankFuel
                        Case "LeftTip"
                            sc1Global.Fuel_Quantity_Left_Tip = myFuelArray(i).TankFuel
                        Case "RightTip"
                            sc1Global.Fuel_Quantity_Right_Tip = myFuelArray(i).TankFuel
                        Case "External1"
                            sc1Global.Fuel_Quantity_External1 = myFuelArray(i).TankFuel
                        Case "External2"
                            sc1Global.Fuel_Quantity_External2 = myFuelArray(i).TankFuel
                        Case Else

                    End Select
                End If

            Next
            ' Fuel Section - We have to do the writes here...
            If Not is_XP Then

                ' Sends the block under the Struct1 definition, so fields other than fuel carry
                ' the values of the last accepted frame.
                fsx_simconnect.SetDataOnSimObject(DEFINITIONS.Struct1, SimConnect.SIMCONNECT_OBJECT_ID_USER, Nothing, sc1Global)

            End If


        End If
        ' Releases the frame gate and marks that a load pass ran.
        lockGlobal = False
        fuelLoaded = True
        Return True

    End Function

#End Region

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        ' Saves the imported aircraft in this order: confirm a guessed consumption, reject a
        ' duplicate, validate the boxes, check passenger plausibility, save the Aircraft object,
        ' add fuel and cargo rows for its new ID, then report to the web page and close with OK.
        ' Every failed check exits before Save is called.
        If rangeGuess = True Then
            ' Cancel returns to the form so the estimated values can be corrected by hand.
            If MessageBox("The simulator did not provide the fuel consumption figure - Are you SURE the values are correct?" + vbCrLf + "Press Cancel to check and enter manually if required! (Before AH2 saves them!)", "Data not provided by Sim!", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        Dim bypass As Boolean = False
        ' Save the new aircraft to DB and hydrate the form details --- (1)
        Dim ExSQLiteConn As New Devart.Data.SQLite.SQLiteConnection(Module_Setup_Environment.myStaticConnectionString)
        ExSQLiteConn.Open()
        ' A row with the same title, manufacturer and type, version 'MFS' and a positive
        ' AircraftId counts as already imported. The title compared is the simulator title in
        ' lblAircraft, while the description box is what gets saved as Title.
        Dim SQL_Compare As New SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftTitle = @title AND AircraftManufacturer = @manu AND AircraftType = @Type AND AircraftFSVersion = 'MFS'", ExSQLiteConn)


        SQL_Compare.Parameters.AddWithValue("@title", lblAircraft.Text)
        SQL_Compare.Parameters.AddWithValue("@manu", txtManu.Text)
        SQL_Compare.Parameters.AddWithValue("@Type", txtType.Text)
        Dim SQLiteAC_Reader As SQLiteDataReader = SQL_Compare.ExecuteReader
        If SQLiteAC_Reader.HasRows Then
            While SQLiteAC_Reader.Read

                If SQLiteAC_Reader.Item("AircraftId") > 0 Then
                    bypass = True
                End If

            End While
        End If

        ExSQLiteConn.Close()

        If bypass = True Then ' aircraft already exists - don't import!
            MessageBox("You have already imported this Aircraft into AirHauler2!  Please edit the details from the Aircraft Management Screen rather than import again here!", "Aircraft Already Imported!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If txtRange.Text = "" Then
            XtraMessageBox.Show("You must enter a number (greater than zero) for Range!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Uses IsNumeric, then CInt with rounding: "0.4" rounds to 0 and is rejected, while "0.6"
        ' rounds to 1 and passes. OrElse stops CInt from running on non-numeric text. The cruise
        ' and consumption checks below work the same way.
        If IsNumeric(txtRange.Text) = False OrElse CInt(txtRange.Text) = 0 Then
            XtraMessageBox.Show("You must enter a number (greater than zero) for Range!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If txtCruise.Text = "" Then
            XtraMessageBox.Show("You must enter a number (greater than zero) for Cruise Speed!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If IsNumeric(txtCruise.Text) = False OrElse CInt(txtCruise.Text) = 0 Then
            XtraMessageBox.Show("You must enter a number (greater than zero) for Cruise Speed!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If txtConsumption.Text = "" Then
            XtraMessageBox.Show("You must enter a number (greater than zero) for Fuel Consumption!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If IsNumeric(txtConsumption.Text) = False OrElse CInt(txtConsumption.Text) = 0 Then
            XtraMessageBox.Show("You must enter a number (greater than zero) for Fuel Consumption!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If txtVfe.Text = "" Then
            XtraMessageBox.Show("You must enter a speed for Vfe - Flap Extended Max Speed!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Vfe only has to be numeric here, so 0 passes.
        If IsNumeric(txtVfe.Text) = False Or txtVfe.Text = "" Then
            XtraMessageBox.Show("You must enter a speed for Vfe - Flap Extended Max Speed!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If txtDesc.Text = "" Then
            XtraMessageBox.Show("You must enter Description/Title for this Aircraft!", "Description Required!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If txtType.Text = "" Then
            XtraMessageBox.Show("You must enter a Type for this Aircraft!", "Type Required!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If txtManu.Text = "" Then
            XtraMessageBox.Show("You must enter a Manufacturer for this Aircraft!", "Manufacturer Required!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If txtVle.Text = "" Then
            XtraMessageBox.Show("You must enter a speed for Vle - Gear Extended Max Speed!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If IsNumeric(txtVle.Text) = False Then
            XtraMessageBox.Show("You must enter a speed for Vle - Gear Extended Max Speed!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Catches negative ranges that passed the zero test: "-5" is numeric and nonzero but is
        ' stopped here.
        If CInt(txtRange.Text) <= 0 Then
            XtraMessageBox.Show("You must enter the range (greater than zero), in nautical miles, of this aircraft!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If IsNumeric(txtPax.Text) = False Then
            XtraMessageBox.Show("You must enter a number for Max Passengers!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' A Max Pax of 0 needs an explicit Yes; any other answer stops the save.
        If CInt(txtPax.Text) = 0 Then
            If MessageBox("You have set this aircraft's Max Pax value to zero.  This means you will never be able to configure it with passenger seats." & vbCrLf & vbCrLf & "If you want to use this aircraft for passenger Ops in the future, please set to a non-zero value" & vbCrLf & vbCrLf & "Do you wish to continue with a Zero Max Passenger value?", "Max Passengers set to Zero?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' do nothing
            Else
                Exit Sub
            End If
        End If

        ' extra check to see if maybe too many passengers, do plausibility check of EmptyWeight / MaxPax
        If (FINAL_EmptyWeight / CInt(txtPax.Text)) < 350 Then

            ' The save is refused when empty weight per seat is below 350 lb. For example, 7000 lb
            ' with 25 seats gives 280 and is refused, while 20 seats gives 350 and passes. With 0
            ' seats, the / operator yields infinity, or NaN when empty weight is also 0. Neither
            ' is below 350, so a confirmed zero passes.
            MessageBox("This aircraft has an unrealistic number of Passengers for its Weight.  Please enter an accurate value!", "Unrealistic Pax Numbers - Possible Exploit!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Title comes from the description box and ConfigTitle from the simulator title. Cargo
        ' capacity is MTOW minus empty weight in a single cargo position, with one fuel station,
        ' and Swap carries SimpleButton4's state.
        Dim newAircraft As New Aircraft
        With newAircraft
            .Title = txtDesc.Text
            .CostNew = price
            .FuelType = myFuelType
            .MaxWeight = FINAL_MTOW
            .EmptyWeight = FINAL_EmptyWeight
            ' Consumption keeps its decimals here, but it is sent as an Integer in the web report
            ' below.
            .FuelBurnPerHourUSG = CDbl(txtConsumption.Text)
            .Range = CInt(txtRange.Text)
            .MaxPax = CInt(txtPax.Text)
            .Type = txtType.Text
            .CruiseSpeed = CInt(txtCruise.Text)
            .Manufacturer = txtManu.Text
            .UIVar = "Default"
            .MaxFuelGallons = FINAL_FuelCap
            .FlapDamageSpeed = CInt(txtVfe.Text)
            .GearDamageSpeed = CInt(txtVle.Text)
            .CargoPositions = 1
            .TotalCargoCapacity = FINAL_MTOW - FINAL_EmptyWeight
            .FuelStations = 1
            .NumEngines = FINAL_NUM_ENG
            .IsDefault = False
            .IsDeluxe = False
            .FSVersion = "MFS"
            .ConfigTitle = lblAircraft.Text
            .ReqNetworkedMode = False
            .NoATC = False
            .Swap = swap
        End With
        newAircraft.Save()

        ' Save gives newAircraft its ID, which keys the fuel and cargo rows that follow.
        Dim myNewAircraftId As Integer = newAircraft.ID
        ' save the fuel tank entries...
        ExSQLiteConn = New Devart.Data.SQLite.SQLiteConnection(Module_Setup_Environment.myStaticConnectionString)
        ExSQLiteConn.Open()
        ' One parameterised insert is reused per tank. The initial LeftMain and 10.0 values are
        ' placeholders replaced before each execute. Only tanks with capacity above 0 get a row,
        ' and that row holds the tank's capacity. An aircraft that reports no capacity in any tank
        ' gets no fuel rows.
        Dim SQLStartFuel As New Devart.Data.SQLite.SQLiteCommand("INSERT INTO Aircraft_Fuel (Aircraft_Fuel_Aircraft, Aircraft_Fuel_Station, Aircraft_Fuel_Amount) VALUES (@aircraft, @station, @amount)", ExSQLiteConn)
        SQLStartFuel.Parameters.AddWithValue("@aircraft", myNewAircraftId)
        SQLStartFuel.Parameters.AddWithValue("@station", "LeftMain")
        SQLStartFuel.Parameters.AddWithValue("@amount", 10.0)
        If SimConnectBased_Functions.s1.Fuel_Capacity_Center > 0.0 Then
            SQLStartFuel.Parameters("@station").Value = "Center1"
            SQLStartFuel.Parameters("@amount").Value = SimConnectBased_Functions.s1.Fuel_Capacity_Center
            SQLStartFuel.ExecuteNonQuery()
        End If
        If SimConnectBased_Functions.s1.Fuel_Capacity_Center2 > 0.0 Then
            SQLStartFuel.Parameters("@station").Value = "Center2"
            SQLStartFuel.Parameters("@amount").Value = SimConnectBased_Functions.s1.Fuel_Capacity_Center2
            SQLStartFuel.ExecuteNonQuery()
        End If
        If SimConnectBased_Functions.s1.Fuel_Capacity_Center3 > 0.0 Then
            SQLStartFuel.Parameters("@station").Value = "Center3"
            SQLStartFuel.Parameters("@amount").Value = SimConnectBased_Functions.s1.Fuel_Capacity_Center3
            SQLStartFuel.ExecuteNonQuery()
        End If
        If SimConnectBased_Functions.s1.Fuel_Capacity_Left_Main > 0.0 Then
            SQLStartFuel.Parameters("@station").Value = "LeftMain"
            SQLStartFuel.Parameters("@amount").Value = SimConnectBased_Functions.s1.Fuel_Capacity_Left_Main
            SQLStartFuel.ExecuteNonQuery()
        End If
        If SimConnectBased_Functions.s1.Fuel_Capacity_Left_Aux > 0.0 Then
            SQLStartFuel.Parameters("@station").Value = "LeftAux"
            SQLStartFuel.Parameters("@amount").Value = SimConnectBased_Functions.s1.Fuel_Capacity_Left_Aux
            SQLStartFuel.ExecuteNonQuery()
        End If
        If SimConnectBased_Functions.s1.Fuel_Capacity_Left_Tip > 0.0 Then
            SQLStartFuel.Parameters("@station").Value = "LeftTip"
            SQLStartFuel.Parameters("@amount").Value = SimConnectBased_Functions.s1.Fuel_Capacity_Left_Tip
            SQLStartFuel.ExecuteNonQuery()
        End If
        If SimConnectBased_Functions.s1.Fuel_Capacity_Right_Main > 0.0 Then
            SQLStartFuel.Parameters("@station").Value = "RightMain"
            SQLStartFuel.Parameters("@amount").Value = SimConnectBased_Functions.s1.Fuel_Capacity_Right_Main
            SQLStartFuel.ExecuteNonQuery()
        End If
        If SimConnectBased_Functions.s1.Fuel_Capacity_Right_Aux > 0.0 Then
            SQLStartFuel.Parameters("@station").Value = "RightAux"
            SQLStartFuel.Parameters("@amount").Value = SimConnectBased_Functions.s1.Fuel_Capacity_Right_Aux
            SQLStartFuel.ExecuteNonQuery()
        End If
        If SimConnectBased_Functions.s1.Fuel_Capacity_Right_Tip > 0.0 Then
            SQLStartFuel.Parameters("@station").Value = "RightTip"
            SQLStartFuel.Parameters("@amount").Value = SimConnectBased_Functions.s1.Fuel_Capacity_Right_Tip
            SQLStartFuel.ExecuteNonQuery()
        End If
        If SimConnectBased_Functions.s1.Fuel_Capacity_External1 > 0.0 Then
            SQLStartFuel.Parameters("@station").Value = "External1"
            SQLStartFuel.Parameters("@amount").Value = SimConnectBased_Functions.s1.Fuel_Capacity_External1
            SQLStartFuel.ExecuteNonQuery()
        End If
        If SimConnectBased_Functions.s1.Fuel_Capacity_External2 > 0.0 Then
            SQLStartFuel.Parameters("@station").Value = "External2"
            SQLStartFuel.Parameters("@amount").Value = SimConnectBased_Functions.s1.Fuel_Capacity_External2
            SQLStartFuel.ExecuteNonQuery()
        End If
        ' Parameters are cleared, and the same command is repointed to insert one cargo row at
        ' station 0 with weight 0.
        SQLStartFuel.Parameters.Clear()
        SQLStartFuel.CommandText() = "INSERT INTO Aircraft_Cargo (Aircraft_Cargo_Aircraft, Aircraft_Cargo_Station, Aircraft_Cargo_Weight) VALUES (@id, 0, 0)"
        SQLStartFuel.Parameters.AddWithValue("@id", myNewAircraftId)
        SQLStartFuel.ExecuteNonQuery()
        ExSQLiteConn.Close()

        ' Reports the saved aircraft to the fleet page as ";"-joined values: title, manufacturer,
        ' type, passengers, consumption, cruise, range, Vle, Vfe and engines. Integer fields pass
        ' through CInt, so a consumption of 179.1 is sent as 179. The reply is not examined.
        Dim returnedFleet = post_text_to_web(VAURL & "VA/putFleetSub.aspx", newAircraft.Title & ";" & newAircraft.Manufacturer & ";" & newAircraft.Type & ";" & CInt(txtPax.Text).ToString & ";" & CInt(txtConsumption.Text).ToString & ";" & CInt(txtCruise.Text).ToString & ";" & CDbl(txtRange.Text).ToString & ";" & CInt(txtVle.Text) & ";" & CInt(txtVfe.Text) & ";" & newAircraft.NumEngines.ToString)
        MessageBox("Aircraft Imported Successfully!", "Aircraft Imported!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Setting DialogResult closes the form when it was opened with ShowDialog, and the caller
        ' receives OK.
        Me.DialogResult = DialogResult.OK


    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' Toggles which cleaned simulator string feeds which box. With swap False, the cleaned
        ' atc_type goes to the manufacturer box and the cleaned atc_model to the type box, then
        ' swap becomes True. The next press rebuilds the boxes the way SimpleButton1_Click does
        ' and sets swap back to False.
        If swap = False Then
            Dim myTitle As String
            Dim myModel As String
            myTitle = SimConnectBased_Functions.s1.atc_type
            myTitle = Replace(myTitle, "TT:ATCCOM.AC_MODEL_", "")
            myTitle = Replace(myTitle, "AIRCRAFT.UI_MANUFACTURER", "")
            ' When "TT:ATC" survives cleaning, the type box is opened for editing and the
            ' manufacturer box is left unchanged.
            If InStr(myTitle, "TT:ATC") > 0 Then
                txtType.Enabled = True

            Else
                txtManu.Text = myTitle
            End If
            myModel = SimConnectBased_Functions.s1.atc_model
            myModel = Replace(myModel, "TT:ATCCOM.AC_MODEL_", "")
            myModel = Replace(myModel, "TT:ATCCOM.AC_MODEL ", "")
            myModel = Replace(myModel, ".0.text", "")
            ' If the raw model contains "TT:ATC", it fills the type box only when cleaning left
            ' some text; otherwise the cleaned model replaces the type directly.
            If InStr(SimConnectBased_Functions.s1.atc_model, "TT:ATC") Then

                If myModel <> "" Then
                    txtType.Text = myModel

                End If
            Else
                txtType.Text = myModel
            End If
            swap = True
        Else
            Dim myTitle As String
            Dim myModel As String
            myTitle = SimConnectBased_Functions.s1.atc_type
            myTitle = Replace(myTitle, "TT:ATCCOM.AC_MODEL_", "")
            myTitle = Replace(myTitle, "AIRCRAFT.UI_MANUFACTURER", "")
            ' Same type-box rule as SimpleButton1_Click: opened for editing if "TT:ATC" remains,
            ' otherwise filled and locked.
            If InStr(myTitle, "TT:ATC") > 0 Then
                txtType.Enabled = True
            Else
                txtType.Text = myTitle
                txtType.Enabled = False
            End If
            myModel = SimConnectBased_Functions.s1.atc_model
            myModel = Replace(myModel, "TT:ATCCOM.AC_MODEL_", "")
            myModel = Replace(myModel, "TT:ATCCOM.AC_MODEL ", "")
            myModel = Replace(myModel, ".0.text", "")

            If InStr(SimConnectBased_Functions.s1.atc_model, "TT:ATC") Then

                If myModel <> "" Then
                    txtManu.Text = myModel
                    If txtType.Text = "" Then
                        txtType.Text = myModel
                    End If
                End If
            Else
                txtManu.Text = myModel
            End If
            swap = False
        End If

    End Sub

    ''' <summary>
    ''' Asks the simulator for the "AircraftLoaded" system state under REQUEST_2; the reply goes to
    ''' simconnect_OnRecvState. It needs an open connection, because fsx_simconnect is used
    ''' directly.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        ' test Aircraft State for on ground
        fsx_simconnect.RequestSystemState(DATA_REQUESTS.REQUEST_2, "AircraftLoaded")

        Dim myAcFileName As String

    End Sub
End Class
