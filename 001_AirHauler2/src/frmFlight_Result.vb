''' <summary>
''' Windows form that reports a finished flight made of one or more sectors. The constructor stores
''' the sector array and fleet id, and the Load handler reads them. For each sector, Load lists the
''' takeoff, in-flight and touchdown details in the list box and sums the sector times. It then
''' shows the final airport and the last landing, and appends the whole list to a text file under
''' FlightLogs. The file name is built from the first departure and the last arrival.
''' </summary>
Public Class frmFlight_Result

    ''' <summary>
    ''' The constructor replaces this one-element placeholder; Load loops over every element, so
    ''' each must be a populated sector.
    ''' </summary>
    Dim myFlight(0) As FlightSector
    Dim myFleetRef As Integer

    Private Sub frmFlight_Result_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tFlightTime As Integer = 0
        Dim i As Integer = 0
        Dim myLastICAO As String = ""
        Dim myTDDesc As String = ""
        Dim mySurface As String = ""
        Dim myStartICAO As String = ""

        For i = 0 To myFlight.Length - 1

            With Me.ListBoxControl1
                .Items.Add("Sector " & i.ToString & " -----------------------")
                .Items.Add("From: " & myFlight(i).startICAO)
                ' Keeps the first non-empty departure code, which becomes the start of the log
                ' file name.
                If myStartICAO = "" Then
                    myStartICAO = myFlight(i).startICAO
                End If
                .Items.Add("To: " & myFlight(i).endICAO)
                .Items.Add("TO Time: " & myFlight(i).TOTime.ToString)
                .Items.Add("TD Time: " & myFlight(i).TDTime.ToString)
                .Items.Add("TO Fuel: " & myFlight(i).FuelTO.ToString)
                .Items.Add("TD Fuel: " & myFlight(i).FuelTD.ToString)
                .Items.Add("Max Alt (ft): " & myFlight(i).MaxAlt.ToString)
                .Items.Add("Max Pitch: " & myFlight(i).MaxPitch.ToString)
                .Items.Add("Max Roll: " & myFlight(i).MaxRoll.ToString)
                .Items.Add("Max Speed (kts): " & myFlight(i).MaxSpeed.ToString)
                .Items.Add("Min G: " & myFlight(i).minGForce)
                .Items.Add("Min G Exceeded: " & myFlight(i).minGExceeded)
                .Items.Add("Max G: " & myFlight(i).maxGForce)
                .Items.Add("Max G Exceeded: " & myFlight(i).maxGExceeded)
                .Items.Add("Stall: " & myFlight(i).Stall.ToString)
                .Items.Add("Overspeed: " & myFlight(i).Overspeed.ToString)
                .Items.Add("Num Pax: " & myFlight(i).NumPax.ToString)
                .Items.Add("Pax Satisfaction: " & myFlight(i).PaxSat.ToString)

                .Items.Add("Landing Description: " & myFlight(i).TDDesc)
                .Items.Add("Landing Geardown: " & myFlight(i).TDGearDown.ToString)
                .Items.Add("Landing Surface: " & myFlight(i).Surface)
                .Items.Add("Surface Damage: " & myFlight(i).SurfaceDamage)
                .Items.Add("Landing Damage: " & myFlight(i).VARS_landing_damage.ToString)
                .Items.Add("Landing VSI: " & myFlight(i).TDVSI.ToString)
                .Items.Add("Landing Speed: " & myFlight(i).TDSpeed)
                .Items.Add("Landing Pitch: " & myFlight(i).TDPitch)
                .Items.Add("Landing Roll: " & myFlight(i).TDRoll)
                .Items.Add("Landing Heading: " & myFlight(i).TDHeading)
                .Items.Add("Landing Windspeed: " & myFlight(i).TDWindSpeed)
                .Items.Add("Landing Wind Direction: " & myFlight(i).TDWindHeading)

                ' Whole minutes between takeoff and touchdown, added across sectors; a sector from
                ' 10:05 to 11:20 adds 75.
                tFlightTime += DateDiff(DateInterval.Minute, myFlight(i).TOTime, myFlight(i).TDTime)

                ' These are overwritten on each pass, so after the loop they hold the last
                ' sector's values.
                myLastICAO = myFlight(i).endICAO
                myTDDesc = myFlight(i).TDDesc
                mySurface = myFlight(i).Surface

            End With
        Next

        'Flight Timer
        Dim totalDuration As New TimeSpan(0, tFlightTime, 0)
        ' The TimeSpan normalises the minute total, so 1500 minutes shows as 01:01:00
        ' (days:hours:minutes, each padded to two digits).
        Dim prefix As Char = "0"
        Me.txtFlightTime.Text = totalDuration.Days.ToString().PadLeft(2, prefix) _
           & ":" _
           & totalDuration.Hours.ToString().PadLeft(2, prefix) _
           & ":" _
           & totalDuration.Minutes.ToString.PadLeft(2, prefix)

        ' Falls back to the fleet record's location when the last sector has no arrival code.
        If myLastICAO = "" Then myLastICAO = fleet_getLocation(myFleetRef)

        Me.txtLocation.Text = myLastICAO
        Dim myAirport As New Airport(myLastICAO)
        Me.txtLocationSub.Text = myAirport.Name & ", " & myAirport.City

        ' Shown when the last sector recorded no touchdown description.
        If myTDDesc = "" Then myTDDesc = "N/A"
        Me.txtLanding.Text = myTDDesc
        Me.txtLandingPerformanceSub.Text = mySurface

        'Copy to log
        If Not IO.Directory.Exists(myAppPath & "\FlightLogs") Then IO.Directory.CreateDirectory(myAppPath & "\FlightLogs")

        Dim myAircraft As New FleetAircraft(myFleetRef)
        Try
            ' The time part uses HHmmss without colons because colons are not allowed in Windows
            ' file names; seconds keep repeated logs of the same route apart.
            Dim strFile As String = myStartICAO & " - " & myLastICAO & " " & Now.ToString("yyyy-MM-dd HHmmss") & ".txt"
            Console.WriteLine(strFile)

            ' Opened in append mode, so an existing file with the same name is extended rather
            ' than replaced.
            Using objWrite As New IO.StreamWriter(myAppPath & "\FlightLogs\" & strFile, True)

            objWrite.WriteLine("Aircraft Desc: " & myAircraft.Desc)
            objWrite.WriteLine("Aircraft Type: " & myAircraft.FlightSimType)
            objWrite.WriteLine("Sim: " & myFSVer)
            objWrite.WriteLine("Timestamp: " & Now.ToString("MM/dd/yyyy HH:mm:ss"))

            ' Copies the list box line by line, so the log matches the screen; the sector loop
            ' must have filled the list first.
            For i = 0 To ListBoxControl1.Items.Count - 1
                objWrite.WriteLine(ListBoxControl1.Items(i).ToString)
            Next

            objWrite.Close()
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both arguments are untyped; myFlightData must be a FlightSector array and myFleetId an
    ''' integer, or the assignments below fail at run time.
    ''' </summary>
    Sub New(ByVal myFlightData, ByVal myFleetId)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myFlight = myFlightData
        myFleetRef = myFleetId

    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

    End Sub


End Class
