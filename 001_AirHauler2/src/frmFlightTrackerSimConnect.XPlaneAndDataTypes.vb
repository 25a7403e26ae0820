' Starts flight tracking when the sim is X-Plane, reads its telemetry over UDP, and writes fuel
' and payload into a SimConnect sim. It also declares the enums and structures used for SimConnect
' data definitions and flight records. Initial_XP_TimerConnect waits about three seconds. It then
' either sets the start time for a new flight or restores the flight phase and ad-hoc job fields
' from the Autosave table, and finally starts the processing, weather, position and traffic
' timers. BackgroundWorker1 polls a UdpClient and passes each datagram, as an ASCII string,
' through ProgressChanged to XP_Parse_S1_Data, which fills the shared s1 record on the UI thread.
' set_fuel_MFS_test spreads a fuel amount over the tanks in a fixed order, then writes the fuel
' and payload data to the user aircraft.
Imports System.Math
Imports Devart.Data.SQLite
Imports GMap.NET
Imports GMap.NET.WindowsForms.Markers
Imports Microsoft.FlightSimulator.SimConnect
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGauges.Core.Model
Imports System.Net.Sockets
Imports System.Text
Imports System.Net
Imports System.ComponentModel
Imports System.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False at once when the sim is not X-Plane, so no timers start. Otherwise it always
    ''' returns True after enabling the timers, whichever of the disco, new-flight or resume paths
    ''' ran.
    ''' </summary>
    Public Function Initial_XP_TimerConnect()
        If Not is_XP Then
            Return False
        End If
        If Not IS_DISCO Then
            Try

                If isWideFS Then
                    If preventFlightLoadViaSimConnect = True Then
                    Else
                    End If
                Else
                    If LoadFLTFromPath = True Then
                    End If

                End If

            Catch
            End Try
            ' Three one-second pauses with DoEvents between them, so the form keeps repainting
            ' during the roughly three-second wait.
            For count = 0 To 2
                Try
                    Threading.Thread.Sleep(1000)
                Catch
                End Try
                Application.DoEvents()
            Next
            ' A new flight only sets the sim clock, and only when not running over WideFS. A
            ' resumed flight restores its state from the player database instead.
            If MY_IS_RESUME = False Then
                If Not isWideFS Then set_time(StartTime)
            ElseIf MY_IS_RESUME = True Then
                ' Opens the player database. Only the first Autosave row is read.
                Dim myPlayerConn As New SQLiteConnection(myPlayerConnectionString)
                myPlayerConn.Open()
                Dim myCmd2 As SQLiteCommand = New SQLiteCommand("SELECT * FROM Autosave", myPlayerConn)
                Dim myReader2 As SQLiteDataReader = myCmd2.ExecuteReader
                ' An empty Autosave table restores nothing, but the connection is still closed and
                ' fuel levels are still recorded below.
                If Not myReader2.HasRows Then
                Else
                    myReader2.Read()
                    ' Each Item value is converted implicitly to the field's type, so a NULL or
                    ' mistyped column throws here.
                    flight_phase = myReader2.Item("FlightPhase")


                    myAdHocJob.FromICAO = myReader2.Item("FromICAO")
                    myAdHocJob.ToICAO = myReader2.Item("ToICAO")
                    myAdHocJob.FleetId = myReader2.Item("FleetId")
                    myAdHocJob.takeOffTime = myReader2.Item("TOTime")
                    myAdHocJob.TotalIncome = myReader2.Item("AD_TotalIncome")
                    myAdHocJob.TotalPax = myReader2.Item("AD_TotalPax")
                    myAdHocJob.UsedEco = myReader2.Item("AD_UsedEco")
                    myAdHocJob.UsedPrem = myReader2.Item("AD_UsedPrem")
                    myAdHocJob.UsedBus = myReader2.Item("AD_UsedBus")
                    myAdHocJob.UsedFirst = myReader2.Item("AD_UsedFirst")
                    myAdHocJob.SectorID = myReader2.Item("PaxSectorId")
                    myAdHocJob.IncomeEco = myReader2.Item("AD_IncomeEco")
                    myAdHocJob.IncomePrem = myReader2.Item("AD_IncomePrem")
                    myAdHocJob.IncomeBus = myReader2.Item("AD_IncomeBus")
                    myAdHocJob.IncomeFirst = myReader2.Item("AD_IncomeFirst")
                    myAdHocJob.landingTime = myReader2.Item("LandingTime")
                    ' A resumed flight hides fuel buying and finish tracking and shows lblNoLoad,
                    ' the same UI state the disco branch sets.
                    btnBuyFuel.Visible = False
                    btnFinishFlightMonitoring.Visible = False
                    lblNoLoad.Visible = True
                End If
                myReader2.Close()
                myPlayerConn.Close()
                ' Fuel levels are captured after the database is closed, on both the resume path
                ' and the disco path.
                record_fuel_levels()
            Else
            End If
        Else ' if disco then...
            btnBuyFuel.Visible = False
            btnFinishFlightMonitoring.Visible = False
            lblNoLoad.Visible = True
            record_fuel_levels()
        End If


        ' The processing timer fires every 2000 ms. The position timer below keeps whatever
        ' interval it already has.
        TimerFSUIPCProcess.Interval = 2000
        TimerFSUIPCProcess.Enabled = True
        If AH_Generate_Weather = True Then
            TimerWeather.Interval = 60000 '1 minute update
            TimerWeather.Enabled = True
        End If

        TimerUpdatePosition.Enabled = True

        ' Marks the current time in lastFired as the reference point once tracking starts.
        lastFired = Now
        ' Sim traffic is generated once before the fleet timer starts refreshing it.
        If showFSTraffic Then
            do_Generate_FS_Aircraft()
            TimerShowFleet.Enabled = True
        End If
        Return True
    End Function


    ''' <summary>
    ''' Runs on a worker thread. UI controls are touched only through Invoke or BeginInvoke, and
    ''' received text goes to the UI by ReportProgress.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)

        Dim bDone As Boolean = False

        ' Binds to listenPort. RemoteIpEndPoint is passed ByRef to Receive, which overwrites it
        ' with each sender's address.
        Dim client As New UdpClient(listenPort)
        Dim RemoteIpEndPoint As New IPEndPoint(HostIP, listenPort)

        Try

            ' bDone stays False, so the loop ends only through cancellation or an exception.
            While (bDone = False)



                ' Cancellation is checked once per pass. The Finally block closes the socket on
                ' every way out, including errors, which are shown to the user.
                If BackgroundWorker1.CancellationPending Then
                    e.Cancel = True
                    client.Close()
                    Exit While
                Else

                    ' Is_Connected is set True on each pass and set back to False when no data is
                    ' queued. Its value therefore reflects the most recent poll.
                    Is_Connected = True
                    ' Checking Available first keeps Receive from blocking, so a cancellation
                    ' request is still seen while the sim is silent.
                    If client.Available > 0 Then
                        Dim receiveBytes As [Byte]() = client.Receive(RemoteIpEndPoint)
                        Dim returnData As String = Encoding.ASCII.GetString(receiveBytes, 0, receiveBytes.Length)
                        ' The percentage argument is unused (0). The decoded text travels in
                        ' UserState.
                        worker.ReportProgress(0, returnData)
                    Else
                        Is_Connected = False
                        ' Invoke waits for the UI thread to set state index 1 before the loop
                        ' continues.
                        Me.Invoke(Sub() StateIndicatorComponent1.StateIndex = 1)
                    End If

                End If
            End While
        Catch ex As Exception
            ' BeginInvoke shows the error without blocking the worker, so the Finally block can
            ' close the socket straight away.
            Me.BeginInvoke(Sub() MsgBox(ex.Message))
        Finally
            client.Close()

        End Try
    End Sub

    ''' <summary>
    ''' Raised on the UI thread. It stops feeding data to the parser once cancellation has been
    ''' requested.
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(sender As Object,
                                                      e As ProgressChangedEventArgs) Handles _
        BackgroundWorker1.ProgressChanged
        If BackgroundWorker1.CancellationPending = False Then
            XP_Parse_S1_Data(e.UserState.ToString)

        End If
        ' Forces a repaint after each datagram, so the UI does not wait for the message loop.
        Update()
    End Sub

    ''' <summary>
    ''' Expects one comma-separated record with at least 31 fields, read by position. A record whose
    ''' first field is "99" only clears the title. Returns False, leaving s1 unchanged, while
    ''' lockGlobal is set.
    ''' </summary>
    Public Function XP_Parse_S1_Data(mystr As String)
        If lockGlobal = True Then Return False
        'Check to see if it comes from parked or in flight function
        Dim data1 As String() = Split(mystr, ",")
        If data1(0) = "99" Then
            s1.title = ""
        Else
            s1.FlapPosition = 0
            ' Strings are converted implicitly to each s1 field's type, so a non-numeric field
            ' throws InvalidCastException.
            s1.latitude = data1(1)
            s1.longitude = data1(2)
            s1.altitude = data1(3)
            s1.speed = data1(4)
            s1.gForce = data1(5)
            s1.heading = data1(6)
            s1.simOnGround = data1(7)
            s1.ElapsedTime = data1(8)
            s1.AltAboveGround = data1(9)
            s1.BankAngle = data1(10)
            s1.PitchAngle = data1(11)
            s1.VSI = data1(12)
            s1.Paused = data1(13)
            ' Wind values are parsed as Double and then rounded with CInt, which uses banker's
            ' rounding (for example "12.5" becomes 12 and "13.5" becomes 14).
            s1.windHeading = CInt(CDbl(data1(14)))
            s1.windSpeed = CInt(CDbl(data1(15)))
            s1.LandingLightOn = CBool(data1(16))
            s1.NumberOfEngines = data1(17)
            s1.GroundVel = data1(18)
            s1.Fuel_Total_Quantity_Lbs = CDbl(data1(19))
            ' One flag in field 20 switches all four engines on or off together.
            If data1(20) = True Then
                s1.Engine1On = True
                s1.Engine2On = True
                s1.Engine3On = True
                s1.Engine4On = True
            Else
                s1.Engine1On = False
                s1.Engine2On = False
                s1.Engine3On = False
                s1.Engine4On = False
            End If
            s1.GearIsRetractable = data1(21)
            s1.surfaceType = data1(22)
            ' Remaps the raw surface code from field 22 through a fixed table into the values
            ' s1.surfaceType holds for the other sims. Any code not listed becomes 0.
            Select Case s1.surfaceType
                Case 159
                    s1.surfaceType = 3
                Case 160
                    s1.surfaceType = 4
                Case 161
                    s1.surfaceType = 0
                Case 162
                    s1.surfaceType = 1
                Case 163
                    s1.surfaceType = 12
                Case 164
                    s1.surfaceType = 14
                Case 165
                    s1.surfaceType = 4
                Case 166
                    s1.surfaceType = 0
                Case 167
                    s1.surfaceType = 1
                Case 168
                    s1.surfaceType = 12
                Case 169
                    s1.surfaceType = 4
                Case 170
                    s1.surfaceType = 0
                Case 171
                    s1.surfaceType = 2
                Case 172
                    s1.surfaceType = 2
                Case Else
                    s1.surfaceType = 0
            End Select
            'Convert lbs to gallons.
            If genFleet.FuelType = 1 Then
                ' Converts pounds to gallons with a fixed factor. For example, 1000 lbs gives 160
                ' gallons when FuelType is 1 and 150 gallons otherwise.
                s1.Fuel_Total_Quantity_Gallons = s1.Fuel_Total_Quantity_Lbs * 0.16
                s1.Fuel_Weight_Per_Gallon = 6 'Avgas
            Else
                s1.Fuel_Total_Quantity_Gallons = s1.Fuel_Total_Quantity_Lbs * 0.15
                s1.Fuel_Weight_Per_Gallon = 6.7 'Jet 
            End If
            Dim tmpToday As Date = Now
            ' Local time is today's midnight plus field 8 in seconds, the same field used for
            ' ElapsedTime. For example, 3600 gives 01:00:00 today.
            s1.LocalTime = CDate(tmpToday.ToShortDateString & " 00:00:00").AddSeconds(CInt(data1(8)))
            Dim myLocalDateStr As String = ""
            ' Zulu time is assembled as current year/field 26/field 27 field 23:field 24:field 25
            ' and parsed by CDate under the current culture.
            s1.ZuluTime = CDate(Now.Year & "/" & data1(26) & "/" & data1(27) & " " & data1(23) & ":" & data1(24) & ":" & data1(25))
            s1.localX = data1(28)
            s1.localY = data1(29)
            s1.localZ = data1(30)

            'For X-Plane set the following values to zero.
            s1.GearSpeedExceeded = 0
            s1.FlapSpeedExceeded = 0
            s1.Stalled = 0
            s1.Overspeed = 0
            s1.GearState = 32000 'Temporary Hack

        End If
        Return True

    End Function


    ''' <summary>
    ''' Pads the text to at least 255 characters with spaces and sends it as one ASCII datagram to
    ''' sendPort on the local machine. Longer text is sent whole. Always returns True.
    ''' </summary>
    Public Function XP_send_via_udp(mytext)
        ' Using disposes the socket after the single send. Connect on UDP only sets the default
        ' destination and does no handshake.
        Using client As New UdpClient()
        Dim sendBytes As [Byte]()
        sendBytes = {}

        Dim sIP As IPAddress

        Dim port As Integer
        sIP = IPAddress.Parse("127.0.0.1")
        port = sendPort
        client.Connect(sIP, port)
        Dim mystr As String = mytext.padright(255)
        sendBytes = Encoding.ASCII.GetBytes(mystr)
        Dim bytesSent As Integer = client.Send(sendBytes, sendBytes.Length)
        End Using

        Return True
    End Function

    ''' <summary>
    ''' Closes the form only when the user answers Yes.
    ''' </summary>
    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim result As DialogResult = Helper_functions_fn.MessageBox("Warning - if you Quit, the flight may not be tracked properly.  Use 'Finish Tracking' unless the Sim has crashed and you want to refly this flight.", "Quit Flight Tracking?", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If result = DialogResult.Yes Then Close()
    End Sub

    Private Sub SimpleButton3_Click_2(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Pushes the fleet's current fuel in US gallons into the sim, together with the payload.
        set_fuel_MFS_test(myFleet.FuelCurrentUSG)
    End Sub



    ''' <summary>
    ''' Members take values from 0 in declared order, so inserting or reordering members changes the
    ''' numeric IDs.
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
    ''' Used as SimConnect data definition IDs. set_fuel_MFS_test passes FuelStruct and
    ''' PayloadStruct with their matching structures, so each ID must keep pairing with the layout
    ''' defined for it.
    ''' </summary>
    Private Enum DEFINITIONS
        Struct1
        MixStruct
        FuelStruct
        PayloadStruct
    End Enum

    Private Enum DATA_REQUESTS
        REQUEST_1
    End Enum

    Private Enum GROUP_ID
        GROUP_1
    End Enum

    Private Enum INPUT_ID
        INPUT_1
    End Enum

    ''' <summary>
    ''' One Int32 per partial-panel instrument or system.
    ''' </summary>
    Public Structure FailStruct
        Public Partial_Panel_ADF As Int32
        Public Partial_Panel_Airspeed As Int32
        Public Partial_Panel_Altimeter As Int32
        Public Partial_Panel_Attitude As Int32
        Public Partial_Panel_Comm As Int32
        Public Partial_Panel_Electrical As Int32
        Public Partial_Panel_Heading As Int32
        Public Partial_Panel_Transponder As Int32
        Public Partial_Panel_Nav As Int32
        Public Partial_Panel_Pitot As Int32
        Public Partial_Panel_Vacuum As Int32
    End Structure

    ''' <summary>
    ''' Four mixture values as Integers, one per engine.
    ''' </summary>
    Public Structure MixStruct
        Public mix1 As Integer
        Public mix2 As Integer
        Public mix3 As Integer
        Public mix4 As Integer
    End Structure

    ''' <summary>
    ''' VB structures use sequential layout, so field order and the Single type define the block
    ''' sent for DEFINITIONS.FuelStruct.
    ''' </summary>
    Public Structure FuelStruct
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
    End Structure


    ''' <summary>
    ''' Fifteen Single station weights, filled in order from the payload array in set_fuel_MFS_test.
    ''' </summary>
    Public Structure PayloadStruct
        Public Station1 As Single
        Public Station2 As Single
        Public Station3 As Single
        Public Station4 As Single
        Public Station5 As Single
        Public Station6 As Single
        Public Station7 As Single
        Public Station8 As Single
        Public Station9 As Single
        Public Station10 As Single
        Public Station11 As Single
        Public Station12 As Single
        Public Station13 As Single
        Public Station14 As Single
        Public Station15 As Single
    End Structure


    ''' <summary>
    ''' Fills tanks in order: center, center2, center3, mains, aux, tips, externals. Each pair is
    ''' split evenly when the remainder fits, otherwise each side is filled to capacity. For
    ''' example, with no center tanks, mains of 20+20 and aux of 10+10, 50 gallons gives mains of
    ''' 20/20 and aux of 5/5.
    ''' </summary>
    Public Function set_fuel_MFS_test(FuelAmountUSG As Double) As Boolean
        Try

            Dim myFuelStruct As New FuelStruct
            ' CInt rounds the amount to whole gallons before splitting (52.5 becomes 52), so the
            ' tanks receive whole-gallon totals.
            Dim fuel_qty_gallons As Double = CInt(FuelAmountUSG)
            If sc1Global.Fuel_Capacity_Center > 0 And fuel_qty_gallons > 0 Then
                ' The comparison is strict, so fuel exactly equal to capacity takes the Else
                ' branch, fills the tank and leaves 0.
                If sc1Global.Fuel_Capacity_Center > fuel_qty_gallons Then
                    myFuelStruct.Fuel_Quantity_Center = fuel_qty_gallons
                    fuel_qty_gallons = fuel_qty_gallons - fuel_qty_gallons 'Fuel is all gone.
                Else
                    myFuelStruct.Fuel_Quantity_Center = sc1Global.Fuel_Capacity_Center
                    fuel_qty_gallons = fuel_qty_gallons - sc1Global.Fuel_Capacity_Center
                End If
            End If


            If sc1Global.Fuel_Capacity_Center2 > 0 And fuel_qty_gallons > 0 Then
                If sc1Global.Fuel_Capacity_Center2 > fuel_qty_gallons Then
                    myFuelStruct.Fuel_Quantity_Center2 = fuel_qty_gallons
                    fuel_qty_gallons = fuel_qty_gallons - fuel_qty_gallons 'Fuel is all gone.
                Else
                    myFuelStruct.Fuel_Quantity_Center2 = sc1Global.Fuel_Capacity_Center2
                    fuel_qty_gallons = fuel_qty_gallons - sc1Global.Fuel_Capacity_Center2
                End If
            End If


            If sc1Global.Fuel_Capacity_Center3 > 0 And fuel_qty_gallons > 0 Then
                If sc1Global.Fuel_Capacity_Center3 > fuel_qty_gallons Then
                    myFuelStruct.Fuel_Quantity_Center3 = fuel_qty_gallons
                    fuel_qty_gallons = fuel_qty_gallons - fuel_qty_gallons 'Fuel is all gone.
                Else
                    myFuelStruct.Fuel_Quantity_Center3 = sc1Global.Fuel_Capacity_Center3
                    fuel_qty_gallons = fuel_qty_gallons - sc1Global.Fuel_Capacity_Center3
                End If
            End If

            Dim MainFuelQntyCap As Double = sc1Global.Fuel_Capacity_Left_Main + sc1Global.Fuel_Capacity_Right_Main
            ' A pair with zero capacity still enters the Else branch when fuel remains. It assigns
            ' 0 and subtracts nothing, so the remainder passes to the next pair.
            If fuel_qty_gallons > 0 Then
                If MainFuelQntyCap > fuel_qty_gallons Then
                    If fuel_qty_gallons > 0 Then
                        myFuelStruct.Fuel_Quantity_Left_Main = fuel_qty_gallons / 2
                        myFuelStruct.Fuel_Quantity_Right_Main = fuel_qty_gallons / 2
                        fuel_qty_gallons = fuel_qty_gallons - fuel_qty_gallons

                    End If
                Else
                    myFuelStruct.Fuel_Quantity_Left_Main = sc1Global.Fuel_Capacity_Left_Main
                    fuel_qty_gallons = fuel_qty_gallons - sc1Global.Fuel_Capacity_Left_Main
                    myFuelStruct.Fuel_Quantity_Right_Main = sc1Global.Fuel_Capacity_Right_Main
                    fuel_qty_gallons = fuel_qty_gallons - sc1Global.Fuel_Capacity_Right_Main

                End If
            End If

            Dim AuxFuelQntyCap As Double = sc1Global.Fuel_Capacity_Left_Aux + sc1Global.Fuel_Capacity_Right_Aux
            If fuel_qty_gallons > 0 Then
                If AuxFuelQntyCap > fuel_qty_gallons Then
                    If fuel_qty_gallons > 0 Then
                        myFuelStruct.Fuel_Quantity_Left_Aux = fuel_qty_gallons / 2
                        myFuelStruct.Fuel_Quantity_Right_Aux = fuel_qty_gallons / 2
                        fuel_qty_gallons = fuel_qty_gallons - fuel_qty_gallons

                    End If
                Else
                    myFuelStruct.Fuel_Quantity_Left_Aux = sc1Global.Fuel_Capacity_Left_Aux
                    fuel_qty_gallons = fuel_qty_gallons - sc1Global.Fuel_Capacity_Left_Aux
                    myFuelStruct.Fuel_Quantity_Right_Aux = sc1Global.Fuel_Capacity_Right_Aux
                    fuel_qty_gallons = fuel_qty_gallons - sc1Global.Fuel_Capacity_Right_Aux

                End If
            End If


            Dim TipFuelQntyCap As Double = sc1Global.Fuel_Capacity_Left_Tip + sc1Global.Fuel_Capacity_Right_Tip
            If fuel_qty_gallons > 0 Then
                If TipFuelQntyCap > fuel_qty_gallons Then
                    If fuel_qty_gallons > 0 Then
                        myFuelStruct.Fuel_Quantity_Left_Tip = fuel_qty_gallons / 2
                        myFuelStruct.Fuel_Quantity_Right_Tip = fuel_qty_gallons / 2
                        fuel_qty_gallons = fuel_qty_gallons - fuel_qty_gallons

                    End If
                Else
                    myFuelStruct.Fuel_Quantity_Left_Tip = sc1Global.Fuel_Capacity_Left_Tip
                    fuel_qty_gallons = fuel_qty_gallons - sc1Global.Fuel_Capacity_Left_Tip
                    myFuelStruct.Fuel_Quantity_Right_Tip = sc1Global.Fuel_Capacity_Right_Tip
                    fuel_qty_gallons = fuel_qty_gallons - sc1Global.Fuel_Capacity_Right_Tip

                End If
            End If


            Dim ExternalFuelQntyCap As Double = sc1Global.Fuel_Capacity_External1 + sc1Global.Fuel_Capacity_External2
            ' Any fuel left after the external tanks is not placed in any tank.
            If fuel_qty_gallons > 0 Then
                If ExternalFuelQntyCap > fuel_qty_gallons Then
                    If fuel_qty_gallons > 0 Then
                        myFuelStruct.Fuel_Quantity_External1 = fuel_qty_gallons / 2
                        myFuelStruct.Fuel_Quantity_External2 = fuel_qty_gallons / 2
                        fuel_qty_gallons = fuel_qty_gallons - fuel_qty_gallons

                    End If
                Else
                    myFuelStruct.Fuel_Quantity_External1 = sc1Global.Fuel_Capacity_External1
                    fuel_qty_gallons = fuel_qty_gallons - sc1Global.Fuel_Capacity_External1
                    myFuelStruct.Fuel_Quantity_External2 = sc1Global.Fuel_Capacity_External2
                    fuel_qty_gallons = fuel_qty_gallons - sc1Global.Fuel_Capacity_External2

                End If


            End If
            ' Fuel is written to the user aircraft before the payload.
            fsx_simconnect.SetDataOnSimObject(DEFINITIONS.FuelStruct, _
                                      SimConnect.SIMCONNECT_OBJECT_ID_USER, _
                                      SIMCONNECT_DATA_SET_FLAG.DEFAULT, myFuelStruct)


            Dim myPayloadStruct As New PayloadStruct
            ' Starts the shared-station count from the aircraft's payload station count.
            Dim numberOfEngines As Integer = s1.PayloadStationCount
            Dim stationCount As Integer = numberOfEngines
            Dim pay1Eng, pay2Eng As Boolean
            'Check for all 170's
            pay1Eng = False
            pay2Eng = False
            ' Stations 1 and 2 holding 170 are left out of the shared load and keep 170.
            If s1.Pay1 = 170 Then
                pay1Eng = True
                stationCount = stationCount - 1
            End If

            If s1.Pay2 = 170 Then
                pay2Eng = True
                stationCount = stationCount - 1
            End If


            'Let's set the mass per station
            Dim payLoadWeight As Double = myFleet.CargoWeightOnBoard + myFleet.PaxWeightOnBoard

            ' Divides cargo plus passenger weight evenly. For example, with 4 stations, station 1
            ' at 170 and 900 on board, stations 2 to 4 each get 900 / 3 = 300.
            Dim PayPerStation As Double = payLoadWeight / stationCount
            ' The Integer array rounds each station's share on assignment. Elements past the
            ' station count stay 0.
            Dim myPayloadArray(15) As Integer
            Dim myCnt1 As Integer = 0
            Dim numberofPayStations As Integer = numberOfEngines - 1
            For myCnt1 = 0 To numberofPayStations

                If myCnt1 = 0 And pay1Eng = True Then
                    myPayloadArray(myCnt1) = 170
                ElseIf myCnt1 = 1 And pay2Eng = True Then
                    myPayloadArray(myCnt1) = 170
                Else
                    myPayloadArray(myCnt1) = PayPerStation
                End If
            Next
            ' Only the first 15 elements are copied into the structure.
            myPayloadStruct.Station1 = myPayloadArray(0)
            myPayloadStruct.Station2 = myPayloadArray(1)
            myPayloadStruct.Station3 = myPayloadArray(2)
            myPayloadStruct.Station4 = myPayloadArray(3)
            myPayloadStruct.Station5 = myPayloadArray(4)
            myPayloadStruct.Station6 = myPayloadArray(5)
            myPayloadStruct.Station7 = myPayloadArray(6)
            myPayloadStruct.Station8 = myPayloadArray(7)
            myPayloadStruct.Station9 = myPayloadArray(8)
            myPayloadStruct.Station10 = myPayloadArray(9)
            myPayloadStruct.Station11 = myPayloadArray(10)
            myPayloadStruct.Station12 = myPayloadArray(11)
            myPayloadStruct.Station13 = myPayloadArray(12)
            myPayloadStruct.Station14 = myPayloadArray(13)
            myPayloadStruct.Station15 = myPayloadArray(14)
            fsx_simconnect.SetDataOnSimObject(DEFINITIONS.PayloadStruct, _
                                  SimConnect.SIMCONNECT_OBJECT_ID_USER, _
                                  SIMCONNECT_DATA_SET_FLAG.DEFAULT, myPayloadStruct)
        Catch ex As Exception
            ' Any failure in either write is shown to the user, and the function still returns
            ' True.
            MsgBox(ex.Message)
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Shows the MSFS tips dialog modally, centred on its parent, only when the sim is MSFS and the
    ''' MSFS_Check setting is False. The result is ignored, the dialog is disposed, and the function
    ''' returns True.
    ''' </summary>
    Public Function check_msfs_warning_dialog()
        If is_MFS Then
            If Env_Load_bool("MSFS_Check", False) = False Then
                Dim myDialog As New frmSDMSFS_Tips()
                myDialog.StartPosition = FormStartPosition.CenterParent
                Dim dialogresult As DialogResult = myDialog.ShowDialog
                myDialog.Dispose()
            End If
        End If
        Return True
    End Function


    Public Structure JobRecord
        Dim Id As Integer
        Dim JobId As Double
        Dim FromICAO As String
        Dim ToICAO As String
        Dim Distance As String
        Dim CargoDesc As String
        Dim Expiry As String
    End Structure
    ''' <summary>
    ''' One waypoint: its target position, altitude limit and allowed distance, plus whether and
    ''' when it was reached.
    ''' </summary>
    Public Structure MissionWaypointStruct
        Dim Id As Integer
        Dim Number As Integer
        Dim Reached As Boolean
        Dim ReachedTime As Date
        Dim ReachedAlt As Double
        Dim Passed As Boolean
        Dim M_Lat As Double
        Dim M_Lon As Double
        Dim M_MaxAlt As Double
        Dim M_MaxDistance As Integer

    End Structure
    ''' <summary>
    ''' Running state for a mission: current waypoint, time allowed and elapsed, and counts of AGL
    ''' and lights limit breaches with their flags.
    ''' </summary>
    Public Structure MissionData

        Public id As Integer
        Public type As Integer
        Public CurrWP As Integer
        Public flag As Boolean
        Public completionFlag As Boolean
        Public arrivedFlag As Boolean
        Public timeAllowed As Integer
        Public failFlag As Boolean
        Public fromICAO As String
        Public toICAO As String
        Public timeElapsed As Integer
        Public lightsOff As Boolean
        Public MaxAGL As Double
        Public AGLBusts As Integer
        Public LightsBusts As Integer
        Public IsAGLBustedFlag As Boolean
        Public IsLightsBusted As Boolean
        Public LastEventTime As Date
        Public LastMessageTime As Date
    End Structure
    ''' <summary>
    ''' One sampled point of the flown track, giving position, speed and altitude.
    ''' </summary>
    Structure FlightBreadcrumb
        Public lat As Double
        Public lon As Double
        Public speed As Double
        Public alt As Double
    End Structure


    ''' <summary>
    ''' One aircraft placed in the sim for the traffic display: its route, times, position and
    ''' SimConnect object.
    ''' </summary>
    Structure SC_Aircraft
        Dim FleetId As Integer
        Dim AircraftType As String
        Dim Registry As String
        Dim Created As Boolean
        ''' <summary>
        ''' SimConnect object IDs are unsigned 32-bit values, hence UInteger.
        ''' </summary>
        Dim ObjectId As UInteger
        Dim Type As Integer
        Dim Lat As Double
        Dim Lon As Double
        Dim Alt As Double
        Dim Heading As Double
        Dim startICAO As String
        Dim endICAO As String
        Dim StartTime As Date
        Dim EndTime As Date
        Dim inFlight As Boolean
        Dim AI_DetailId As Integer
        Dim needsUpdate As Boolean


    End Structure

End Class
