' Manages the tracker form's timed background work and mid-flight saving. A one-minute timer posts
' virtual-airline sector status, runs auto-pause near a chosen airport and writes timed autosaves.
' A fleet timer merges the player's parked and flying fleet from the SQLite Fleet table into the
' shared myAC array and passes it to SimConnect creation routines. do_Generate_FS_Aircraft has to
' run before SC_Create_Aircraft, because the latter acts on the Created, inFlight and needsUpdate
' flags the former sets. Each save pairs a SimConnect FlightSave to one fixed .FLT path with a
' one-row Autosave table snapshot; the file also rolls failures from aircraft condition.
Imports System.Runtime.InteropServices
Imports Devart.Data
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors
Imports Microsoft.FlightSimulator.SimConnect

Partial Public Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each tick does up to three independent jobs in order: the VA status post, then auto-pause,
    ''' then autosave. The post sits in its own Try, so a network or web error cannot stop the other
    ''' two.
    ''' </summary>
    Private Sub TimerOneMinute_Tick(sender As Object, e As EventArgs) Handles TimerOneMinute.Tick
        ' A route id of zero or below means no virtual-airline route is active, so nothing is
        ' posted.
        If myAdHocJob.VARouteId <= 0 Then
        Else
            Try
                Console.WriteLine("VA Pax Sector Update tick")
                Dim myPlayer As New Player
                ' The posted body is semicolon-delimited in this order: company id, e-mail,
                ' password, route id and the literal status Flying, with a trailing semicolon.
                Dim myPostString As String = myPlayer.VACompanyID.ToString + ";" + myPlayer.VAEmailAddress + ";" + myPlayer.VAUserPassword + ";" + myAdHocJob.VARouteId.ToString + ";" + "Flying" + ";"
                Dim myret As String = post_text_to_web(VAURL & "VA/POST/VAPAxStat.aspx", myPostString)
            Catch ex As Exception
            End Try
        End If
        If chkAutoPause.Checked Then
            do_auto_pause()
        End If
        ' do_auto_save checks the checkbox again and also checks its own interval, so calling it
        ' every minute only polls; a save happens only when the interval has passed.
        If chkAutoSave.Checked Then do_auto_save()
    End Sub


    ''' <summary>
    ''' Manual trigger for the same merge-and-create pass that TimerShowFleet runs.
    ''' </summary>
    Private Sub SimpleButton3_Click_1(sender As Object, e As EventArgs)
        do_Generate_FS_Aircraft()
    End Sub

    ''' <summary>
    ''' Adds active fleet aircraft that share the player's current fleet location to myAC, then lets
    ''' SC_Create_Aircraft spawn or update them. New fleet ids are appended. Existing entries are
    ''' only flagged needsUpdate when the database now says flying and the entry was parked. Any
    ''' exception is written to the console, and SC_Create_Aircraft is then not called for that
    ''' pass.
    ''' </summary>
    Public Sub do_Generate_FS_Aircraft()
        Try
            Dim myLocFleet As New FleetAircraft(myFleetId)
            Dim conn2 As New SQLiteConnection(myPlayerConnectionString)
            conn2.Open()
            ' FleetId <> @myid keeps the player's own aircraft out of the AI traffic list, and
            ' FleetInactive = 0 drops inactive airframes.
            Dim cmd2 As New SQLiteCommand("SELECT * FROM Fleet WHERE FleetLocation = @loc AND FleetInactive = 0 AND FleetId <> @myid", conn2)
            cmd2.Parameters.AddWithValue("@myid", myFleetId)
            cmd2.Parameters.AddWithValue("@loc", myLocFleet.Location)
            Dim reader2 As SQLite.SQLiteDataReader = cmd2.ExecuteReader
            ' myAC_Cid is the next slot to fill. myAC must already hold at least one element, or
            ' myAC(0) throws into the catch. If the first element has FleetId 0 it is treated as
            ' an empty placeholder and reused. For example, after ReDim myAC(0) the count is 1,
            ' but the first new aircraft still goes to index 0.
            Dim myAC_Cid As Integer = myAC.Count
            If myAC(0).FleetId = 0 Then
                myAC_Cid = 0
            End If
            If reader2.HasRows Then
                While reader2.Read
                    Dim myAC_ExId As Integer = 0
                    Dim Found As Boolean = False
                    Dim myNewAC As Aircraft = New Aircraft(reader2("FleetAircraftId"))
                    ' Aircraft whose type is flagged NoATC are skipped entirely and never reach
                    ' myAC.
                    If myNewAC.NoATC Then
                    Else
                        myAC_ExId = 0
                        ' Linear search by FleetId. Exit For leaves myAC_ExId on the matching
                        ' index, and the update branch below reads that index.
                        For myAC_ExId = 0 To (myAC.Count - 1)
                            If myAC(myAC_ExId).FleetId = reader2("FleetId") Then
                                Found = True
                                Exit For
                            End If

                        Next
                        If Not Found Then 'Aircraft doesn't already exist
                            'Create an instance of the FS aircraft in the array
                            ReDim Preserve myAC(myAC_Cid) 'Increase Array Size By 1
                            ' The ReDim Preserve above grows the array to myAC_Cid + 1 elements
                            ' and keeps existing entries. When myAC_Cid is 0, the size stays the
                            ' same and the placeholder slot is overwritten.
                            myAC(myAC_Cid).FleetId = reader2("FleetId")
                            myAC(myAC_Cid).AircraftType = reader2("FleetFlightSimAircraft")
                            ' Registry is AH followed by the fleet id; for example, fleet 28
                            ' becomes AH28. FleetIsFlying sets inFlight, which decides the branch
                            ' SC_Create_Aircraft takes.
                            myAC(myAC_Cid).Registry = "AH" + reader2("FleetId").ToString
                            If reader2("FleetIsFlying") = True Then
                                myAC(myAC_Cid).inFlight = True
                            Else 'Parked
                                myAC(myAC_Cid).inFlight = False
                            End If
                            myAC(myAC_Cid).Type = 1 'Fleet
                            myAC(myAC_Cid).startICAO = reader2("FleetLocation")
                            myAC_Cid += 1
                        Else 'Aircraft already exists, so check if needs updating
                            ' Only entries with no sector, or with Config 1, can be recreated as
                            ' in-flight traffic. Aircraft flying a scheduled sector in any other
                            ' config are left as they are.
                            Dim tmpA As New FleetAircraft(myAC(myAC_ExId).FleetId)
                            If (Not tmpA.hasSector) Or (tmpA.Config = 1) Then
                                If reader2("FleetIsFlying") = True And Not myAC(myAC_ExId).inFlight Then
                                    myAC(myAC_ExId).needsUpdate = True 'If it is now flying, but previously was parked, then need to update (remove, and recreate)
                                End If
                            End If
                        End If
                    End If
                End While
            End If
            reader2.Close()
            conn2.Close()
            'Add the Aircraft to the FS World
            SC_Create_Aircraft()
        Catch ex As Exception
            Console.WriteLine("AI ATC Error: " + ex.Message)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Walks every myAC entry and calls the SimConnect routine that matches its flags. Each
    ''' iteration has its own empty catch, so one failing aircraft does not stop the rest. Parked
    ''' aircraft get a schedule add or update when they have a sector, plus a parked object on first
    ''' pass. Flying aircraft that are not yet created become in-flight AI when Config is 1 or they
    ''' have no sector; otherwise they get a pax schedule.
    ''' </summary>
    Public Sub SC_Create_Aircraft()
        Dim i As Integer = 0
        For i = 0 To (myAC.Length - 1)
            Try
                Dim myFleetAircraft As New FleetAircraft(myAC(i).FleetId)
                ' needsUpdate comes from do_Generate_FS_Aircraft only when the entry still has
                ' inFlight False, so this inner test holds for those entries. inFlight itself is
                ' not changed here.
                If myAC(i).needsUpdate = True Then
                    If Not myAC(i).inFlight Then
                        SC_Update_InFlight(i)
                    End If
                    ' Clearing the flag means the update runs once per detection and is not
                    ' repeated on every later pass.
                    myAC(i).needsUpdate = False
                Else
                    If Not myAC(i).inFlight Then
                        If myFleetAircraft.hasSector Then
                            If Not myAC(i).Created Then
                                SC_Add_PaxSchedule(i)
                            Else
                                SC_Update_PaxSchedule(i)
                            End If
                        End If
                        ' A parked aircraft with a sector gets both calls on its first pass: the
                        ' pax schedule and the parked object.
                        If Not myAC(i).Created Then
                            SC_Add_Parked(i)
                        End If


                    Else 'Flying
                        If Not myAC(i).Created Then
                            If myFleetAircraft.Config = 1 Or (Not myFleetAircraft.hasSector) Then
                                SC_Add_InFlight(i) 'Not active sector, so make it a flying aircraft
                            Else
                                SC_Add_PaxSchedule(i)
                            End If
                        End If

                    End If
                    myAC(i).needsUpdate = False
                End If
            Catch
            End Try
        Next i
    End Sub

    ''' <summary>
    ''' Returns the SectorIdent of the fleet aircraft's earliest Pending or In Flight sector that
    ''' departs later on the current sim Zulu weekday, or an empty string if there is none. Minutes
    ''' count from Monday 00:00 as (day - 1) * 1440 + hour * 60 + minute. For example, Wednesday
    ''' 10:30 Zulu gives day 3 and 2 * 1440 + 630 = 3510. Only the first row of the ascending
    ''' SectorDepartMins order is read.
    ''' </summary>
    Public Function SC_Pax_Tail_Check(ByVal a As Integer) As String
        Dim myZuluTime As Date = s1.ZuluTime
        Dim myDay As Integer = Weekday(myZuluTime, FirstDayOfWeek.Monday)
        Dim myMinuteOfDay As Double = ((myDay - 1) * 1440) + ((myZuluTime.Hour * 60) + (myZuluTime.Minute))

        Dim conn2 As New SQLiteConnection(myPlayerConnectionString)
        conn2.Open()
        Dim q As String = "SELECT * FROM Sector WHERE SectorFleetId = @fleetid AND SectorDepartDay = @myday AND (SectorStatus = 'Pending' OR SectorStatus = 'In Flight') AND SectorDepartMins > @mymins ORDER BY SectorDepartMins"

        Dim cmd2 As New SQLiteCommand(q, conn2)
        cmd2.Parameters.AddWithValue("@fleetid", a)
        cmd2.Parameters.AddWithValue("@myday", myDay)
        cmd2.Parameters.AddWithValue("@mymins", myMinuteOfDay)
        Dim reader2 As SQLite.SQLiteDataReader = cmd2.ExecuteReader
        Dim out As String = ""
        If reader2.HasRows Then
            reader2.Read()
            out = reader2("SectorIdent")
        End If
        reader2.Close()
        conn2.Close()
        Return out
    End Function
    ''' <summary>
    ''' Repeats the full merge on every tick. Entries already marked Created are not added again,
    ''' but parked aircraft with a sector get SC_Update_PaxSchedule each time.
    ''' </summary>
    Private Sub TimerShowFleet_Tick(sender As Object, e As EventArgs) Handles TimerShowFleet.Tick
        do_Generate_FS_Aircraft()
    End Sub

    ''' <summary>
    ''' Test routine: resets myAC to a single entry for fleet 28 and requests one en-route ATC AI
    ''' aircraft between two set airports, using registration AH999. It then waits up to 10 seconds
    ''' for that entry to be marked Created.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)

        Dim tmp As Integer = 0
        ReDim myAC(0)
        myAC(0).FleetId = 28

        Dim myDepICAO, myDestICAO As String
        Dim myDepTime, myDestTime, myZuluTime As Date
        Dim myDepMinute As Long
        Dim myTimeElapsed As Double
        Dim myStartTime As Double
        Dim myAltitude As Integer


        myZuluTime = s1.ZuluTime
        myDepICAO = "EGPD"
        myDestICAO = "EGPN"

        myDepTime = CDate("2017-02-19 16:00").ToUniversalTime
        myDestTime = CDate("2017-02-19 16:40").ToUniversalTime
        ' myDepMinute is the planned flight length in minutes, taken from the two set times; here
        ' that is 40.
        myDepMinute = DateDiff(DateInterval.Minute, myDepTime, myDestTime)

        'Need to Work out current time against departure time
        myTimeElapsed = DateDiff(DateInterval.Minute, myDepTime, myZuluTime)
        myStartTime = (1 * (1 / ((myDepMinute * myTimeElapsed))))
        ' The start fraction is clamped: values above 0.99 become 0.9, and negative values become
        ' 0. Values from 0.9 to 0.99 pass through unchanged.
        If myStartTime > 0.99 Then myStartTime = 0.9
        If myStartTime < 0 Then myStartTime = 0


        Dim myFleet As New FleetAircraft(28)

        Dim myAircraft As New Aircraft(myFleet.AircraftId)
        myAltitude = myAircraft.get_cruise_alt
        Dim g As String = create_AI_PLN(myDepICAO, myDestICAO, myAltitude, 0)

        currentAC = tmp
        Dim reg As String = "AH999"

        Console.WriteLine()
        fsx_simconnect.AICreateEnrouteATCAircraft(myAircraft.Title, reg, tmp, g, myStartTime, False, myDATA.REQUEST_AC)

        Dim dloop As Integer = 0
        Dim tiim As DateTime = Now
        ' DoEvents keeps window messages, including SimConnect's, being processed while the loop
        ' waits for Created. The loop gives up after 10 seconds.
        Do Until (myAC(tmp).Created = True) Or (tiim.AddSeconds(10) < Now)
            Application.DoEvents()
            dloop += 1
        Loop

        If myAC(tmp).Created Then
            Console.WriteLine("AC EN_ROUTE Created: " & myAC(tmp).ObjectId.ToString & ", AH" + myFleet.ID.ToString + ", " + myFleet.Location)
        Else
            Console.WriteLine("AC Didn't Create EN_ROUTE :AH" & myFleet.ID.ToString & ", " & myFleet.Location)
        End If
    End Sub
    Public Function check_correct_aircraft() As Boolean
        Dim myType As String = s1.atc_model
        Dim myModel As String = s1.atc_type
        ' When the aircraft's Swap flag is set, the values read from atc_model and atc_type are
        ' exchanged before use.
        If myAircraft.Swap Then
            Dim tmp As String = myType
            myType = myModel
            myModel = tmp
        End If
        Return True
    End Function
    ''' <summary>
    ''' Resolves the sim position to an airport ident through find_location. The position is
    ''' accepted if that ident matches either the planned start ICAO or the generated fleet
    ''' aircraft's location.
    ''' </summary>
    Public Function check_correct_location() As Boolean
        Dim myLat As Single = s1.latitude
        Dim myLon As Single = s1.longitude
        Dim myLatLonICAO As String = find_location(myLat, myLon, 1, False)
        If myLatLonICAO <> myStartICAO And myLatLonICAO <> genFleet.Location Then
            Return False
        End If
        Return True
    End Function
    Private Sub do_failure()

    End Sub
    ''' <summary>
    ''' Rolls whether a failure will happen and, if it will, picks the part and the time.
    ''' FailCheck_ALREADY_DONE is set only after a failure has been scheduled. A roll that produces
    ''' no failure, or lands on an already broken part, returns False and leaves the check open for
    ''' another call.
    ''' </summary>
    Public Function do_check_failure() As Boolean
        Dim myVal As Integer = 0
        If FailCheck_ALREADY_DONE Then Return False
        'Calculate a random number from 0 to 100. The higher the LOWER the Chance of failure
        'So based on Aircraft condition, we do the following
        myVal = fn_getRandom(0, 100)
        ' Condition bands set the roll threshold: up to 30 fails at 60 or below, up to 40 at 50,
        ' up to 50 at 40, up to 60 at 25, up to 70 at 15, up to 80 at 10, and above 80 at 2. For
        ' example, condition 55 with a roll of 20 sets hasFailure.
        If myFleet.Condition <= 30 Then
            If myVal <= 60 Then hasFailure = True
        ElseIf myFleet.Condition <= 40 Then
            If myVal <= 50 Then hasFailure = True
        ElseIf myFleet.Condition <= 50 Then
            If myVal <= 40 Then hasFailure = True
        ElseIf myFleet.Condition <= 60 Then
            If myVal <= 25 Then hasFailure = True
        ElseIf myFleet.Condition <= 70 Then
            If myVal <= 15 Then hasFailure = True
        ElseIf myFleet.Condition <= 80 Then
            If myVal <= 10 Then hasFailure = True
        Else
            If myVal <= 2 Then hasFailure = True
        End If

        If Not hasFailure Then
            Return False
        End If

        'At this point, we know something has failed. Now to work out what, and when
        failType = fn_getRandom(0, 15)
        ' failType indexes FailArray. On fixed-gear aircraft (GearIsRetractable 0), types 10 to 12
        ' are re-rolled from 0 to 11, with 10 moved to 13 and 11 moved to 14. The final type is
        ' therefore never 10, 11 or 12 for fixed gear.
        If failType = 10 Or failType = 11 Or failType = 12 Then
            If s1.GearIsRetractable = 0 Then 'If fixed
                'change to another one
                failType = fn_getRandom(0, 11)
                If failType = 10 Then failType = 13
                If failType = 11 Then failType = 14
            End If
        End If

        ' FailArray is split on commas, giving one entry per failure type. A non-zero entry at
        ' failType means that part is already broken, so no new failure is scheduled.
        Dim myFailures As Array = Split(myFleet.FailArray, ",")
        If CBool(myFailures(failType)) <> CBool("0") Then 'Aircraft part is already broken
            Console.WriteLine("ALREADY FAILED: " & failType.ToString)
            Return False
        End If

        ' For types 10 and up, a roll of 30 or below out of 1 to 100 sets failOnTakeOff, and
        ' failTime becomes 9999. Otherwise, as for types below 10, failTime is a random minute
        ' between 15 and the planned flight duration.
        If failType >= 10 Then 'Anytime failures
            Dim myRet As Integer = fn_getRandom(1, 100)
            If myRet <= 30 Then
                failOnTakeOff = True
            Else
                failOnTakeOff = False
            End If
            If Not failOnTakeOff Then 'Fail always occurs after Take-Off and before landing. Check flightplan for overall flight time then set random failure time between 15 and the flight time
                Dim myFlightDuration As Integer = myFleet.getFlightDuration_Mins(myStartICAO, myEndICAO, 1)
                failTime = fn_getRandom(15, myFlightDuration)
            Else
                failTime = 9999
            End If
        Else 'failtype < 10
            Dim myFlightDuration As Integer = myFleet.getFlightDuration_Mins(myStartICAO, myEndICAO, 1)
            failTime = fn_getRandom(15, myFlightDuration)
        End If
        Console.WriteLine("Failure Will Occur: " & failType.ToString + vbTab + failTime.ToString)
        FailCheck_ALREADY_DONE = True
        Return True
    End Function


    ''' <summary>
    ''' Opens the airport chooser as a modal dialog. Only an OK result with a non-empty ident
    ''' replaces the auto-pause target, so cancelling keeps the current text.
    ''' </summary>
    Private Sub btnPauseLookup_Click(sender As Object, e As EventArgs) Handles btnPauseLookup.Click
        Dim myselectICAO As String = ""
        Dim selectAirportFrm As New frmSDAirportChooser(False, False, False, myFleet.ID, 0, "", False)
        selectAirportFrm.StartPosition = FormStartPosition.CenterParent
        Dim ret As DialogResult = selectAirportFrm.ShowDialog()
        If ret = DialogResult.OK Then
            myselectICAO = selectAirportFrm.myICAO
        End If
        selectAirportFrm.Dispose()
        If myselectICAO = "" Then
            Exit Sub
        End If
        txtAutoPauseICAO.Text = myselectICAO
    End Sub

    ''' <summary>
    ''' Changing the checkbox either way re-arms auto-pause, so it can fire again for a new target.
    ''' </summary>
    Private Sub chkAutoPause_CheckedChanged(sender As Object, e As EventArgs) Handles chkAutoPause.CheckedChanged
        didAutoPause = False
    End Sub
    ''' <summary>
    ''' Pauses the sim once when the user aircraft is closer to the chosen airport than
    ''' spinAutoPause, measured in the units distance returns for 'N'. The test is strict: with 20
    ''' in the spinner it fires at 19.5 but not at exactly 20. didAutoPause then blocks repeats
    ''' until the checkbox changes.
    ''' </summary>
    Public Function do_auto_pause()
        If Not didAutoPause Then
            If chkAutoPause.Checked And txtAutoPauseICAO.Text <> "" Then
                Dim myTgtAirport As New Airport(txtAutoPauseICAO.Text)
                Dim myDistance As Double = distance(s1.latitude, s1.longitude, myTgtAirport.Lat, myTgtAirport.Lon, "N"c)
                If myDistance < Convert.ToDouble(spinAutoPause.Value) Then
                    ' The client event is mapped to the sim's PAUSE_ON event just before it is
                    ' sent, each time the pause fires.
                    fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.KEY_PAUSE_ON, "PAUSE_ON")
                    fsx_simconnect.TransmitClientEvent(0UI, EVENT_ID.KEY_PAUSE_ON, 0, GROUP_ID.GROUP_1, SIMCONNECT_EVENT_FLAG.DEFAULT)
                    Mission("Auto-Pause Activated", 20, "AirHauler2 Message", False)
                    didAutoPause = True
                End If
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Saves once more than spinAutoSaveMins minutes have passed since lastFired. lastFired is
    ''' Nothing until the checkbox is turned on, and a Nothing value returns False without saving.
    ''' For example, enabling at minute 0 with 5 in the spinner makes the first tick after minute 5
    ''' save and restart the clock.
    ''' </summary>
    Public Function do_auto_save()
        If chkAutoSave.Checked Then
            If lastFired = Nothing Then Return False
            If Now > lastFired.AddMinutes(spinAutoSaveMins.Value) Then 'Has enough time elapsed since last autosave
                ' The name is appended straight onto myFSPath, so myFSPath needs a trailing path
                ' separator. The Flights folder is created when it is missing.
                If Not System.IO.Directory.Exists(myFSPath & "Flights") Then System.IO.Directory.CreateDirectory(myFSPath & "Flights")
                fsx_simconnect.FlightSave(myFSPath & "Flights" & "\" & "CurrentAH2.FLT", "AH2 In-Progress Flight", "Current AH2 Flight", 0)

                ' The Autosave row stores this same CurrentAH2.FLT path, so every save overwrites
                ' both the file and the row together.
                Autosave_METADATA()
                If chkAutoSaveMsg.Checked Then Mission("Flight Auto-Saved!", 5, "AirHauler2 Message", False)
                lastFired = Now
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Enabling starts the interval clock now; disabling sets lastFired to Nothing, which stops
    ''' do_auto_save from saving.
    ''' </summary>
    Private Sub chkAutoSave_CheckedChanged(sender As Object, e As EventArgs) Handles chkAutoSave.CheckedChanged
        If chkAutoSave.Checked = False Then
            lastFired = Nothing
        Else
            lastFired = Now
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation and refuses while the aircraft is on the ground. It then saves the
    ''' flight, copies AH2.htm to CurrentAH2.htm, writes the Autosave row and exits the application.
    ''' SAVE_QUIT_FLAG and dontasktoclose are set before Application.Exit runs.
    ''' </summary>
    Private Sub btnSaveAndQuit_Click_2(sender As Object, e As EventArgs) Handles btnSaveAndQuit.Click
        Dim ret As DialogResult = MessageBox("Save Flight and Exit AH2 immediately?" & vbNewLine & vbNewLine & "You must resume this flight when you next start AH2", "Save and Exit Mid-Flight?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ret <> DialogResult.Yes Then Exit Sub
        If s1.simOnGround Then
            MessageBox("You cannot save when you're on the ground!", "Aircraft not in-flight", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        SAVE_QUIT_FLAG = True
        If Not System.IO.Directory.Exists(myFSPath & "Flights") Then System.IO.Directory.CreateDirectory(myFSPath & "Flights")
        fsx_simconnect.FlightSave(myFSPath & "Flights" & "\" & "CurrentAH2.FLT", "AH2 In-Progress Flight", "Current AH2 Flight", 0)
        Try
            ' A copy error, such as a missing AH2.htm, is swallowed so that the save and exit
            ' still go ahead.
            FileSystem.FileCopy(myFSPath & "Flights" & "\" & "AH2.htm", myFSPath & "Flights" & "\" & "CurrentAH2.htm")
        Catch ex As Exception
            'Do nothing
        End Try


        If chkAutoSaveMsg.Checked Then Mission("Flight Auto-Saved!", 5, "AirHauler2 Message", False)
        lastFired = Now()
        Autosave_METADATA()
        Try
            dontasktoclose = True
            Application.Exit()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Empties the Autosave table and returns True.
    ''' </summary>
    Public Function Clear_Autosave()
        Dim conn2 As New SQLiteConnection(myPlayerConnectionString)
        conn2.Open()
        Dim q As String = "DELETE FROM Autosave"
        Dim cmd2 As New SQLiteCommand(q, conn2)
        cmd2.ExecuteNonQuery()
        conn2.Close()
        Return True
    End Function
    ''' <summary>
    ''' Replaces the Autosave table with one row for the current flight. The row holds the route,
    ''' the job's pax and income split by cabin, the flight phase, the position and heading from
    ''' sc1Global, pax satisfaction and the fuel tanks. The DELETE runs first on the same command
    ''' and connection, so afterwards the table holds only the new row.
    ''' </summary>
    Public Function Autosave_METADATA()
        Dim conn2 As New SQLiteConnection(myPlayerConnectionString)
        conn2.Open()
        Dim q As String = "DELETE FROM Autosave"
        Dim cmd2 As New SQLiteCommand(q, conn2)
        cmd2.ExecuteNonQuery()

        ' FromICAO/ToICAO and FP_From/FP_To both receive myStartICAO and myEndICAO. PaxNum and
        ' AD_TotalPax both receive TotalPax.
        q = "INSERT INTO Autosave (Timestamp, Path, FromICAO, ToICAO, TOTime, PaxNum, IsPax, IsVA, MissionID, PaxSectorID, VAPaxId, FlightPhase, FleetId, AD_UsedEco, AD_UsedPrem, AD_UsedBus, AD_UsedFirst, AD_TotalPax, AD_IncomeEco, AD_IncomePrem, AD_IncomeBus, AD_IncomeFirst, AD_TotalIncome, AD_PaxWeight, AD_PaxLuggageWeight, Airspeed, Lat, Lon, Alt, FuelTank, Hdg, PaxSat, FP_From, FP_To, LandingTime) VALUES "
        q += " (@timestamp, @path, @fromICAO, @toICAO, @toTime, @paxNum, @isPax, @isVA, @missionId, @paxSectorId, @vaPaxId, @phase, @fleetId, @usedEco, @usedPrem, @usedBus, @usedFirst, @totalPax, @incomeEco, @incomePrem, @incomeBus, @incomeFirst, @totalIncome, @paxWeight, @paxLuggageWeight, @airspeed, @lat, @lon, @alt, @fuelTank, @hdg, @paxSat, @fp_from, @fp_to, @landingTime)"

        cmd2.CommandText = q

        ' The earlier DELETE added no parameters, so the collection starts empty when these are
        ' added to the reused command.
        cmd2.Parameters.AddWithValue("@timestamp", Now)
        cmd2.Parameters.AddWithValue("@path", (myFSPath & "Flights" & "\" & "CurrentAH2.FLT"))
        cmd2.Parameters.AddWithValue("@fromICAO", myStartICAO)
        cmd2.Parameters.AddWithValue("@toICAO", myEndICAO)
        cmd2.Parameters.AddWithValue("@toTime", takeOffTime)
        cmd2.Parameters.AddWithValue("@paxNum", myAdHocJob.TotalPax)
        cmd2.Parameters.AddWithValue("@isPax", isPax)
        cmd2.Parameters.AddWithValue("@isVA", isVA)
        cmd2.Parameters.AddWithValue("@missionId", myMissionId)
        cmd2.Parameters.AddWithValue("@paxSectorId", myAdHocJob.SectorID)
        cmd2.Parameters.AddWithValue("@vaPaxId", myAdHocJob.VARouteId)
        cmd2.Parameters.AddWithValue("@phase", flight_phase)
        cmd2.Parameters.AddWithValue("@fleetId", myFleetId)
        cmd2.Parameters.AddWithValue("@usedEco", myAdHocJob.UsedEco)
        cmd2.Parameters.AddWithValue("@usedPrem", myAdHocJob.UsedPrem)
        cmd2.Parameters.AddWithValue("@usedBus", myAdHocJob.UsedBus)
        cmd2.Parameters.AddWithValue("@usedFirst", myAdHocJob.UsedFirst)
        cmd2.Parameters.AddWithValue("@totalPax", myAdHocJob.TotalPax)
        cmd2.Parameters.AddWithValue("@incomeEco", myAdHocJob.IncomeEco)
        cmd2.Parameters.AddWithValue("@incomePrem", myAdHocJob.IncomePrem)
        cmd2.Parameters.AddWithValue("@incomeBus", myAdHocJob.IncomeBus)
        cmd2.Parameters.AddWithValue("@incomeFirst", myAdHocJob.IncomeFirst)
        cmd2.Parameters.AddWithValue("@totalIncome", myAdHocJob.TotalIncome)
        cmd2.Parameters.AddWithValue("@paxWeight", myAdHocJob.PaxWeight)
        cmd2.Parameters.AddWithValue("@paxLuggageWeight", myAdHocJob.PaxLuggageWeight)
        cmd2.Parameters.AddWithValue("@airspeed", sc1Global.IASx)
        cmd2.Parameters.AddWithValue("@lat", sc1Global.latitudex)
        cmd2.Parameters.AddWithValue("@lon", sc1Global.longitudex)
        cmd2.Parameters.AddWithValue("@alt", sc1Global.altitudex)
        cmd2.Parameters.AddWithValue("@hdg", sc1Global.headingRADx)
        cmd2.Parameters.AddWithValue("@paxSat", Get_Pax_Satisfaction())
        cmd2.Parameters.AddWithValue("@fp_from", myStartICAO)
        cmd2.Parameters.AddWithValue("@fp_to", myEndICAO)
        cmd2.Parameters.AddWithValue("@landingTime", myAdHocJob.landingTime)
        Dim mystring As String = ""
        Dim i As Integer = 0
        ' FuelTank is packed as name;capacity;fuel;;; for each tank. For example, two tanks give
        ' L;100;60;;;R;100;55;;; so any reader has to split on ;;; before splitting on ;.
        For i = 0 To myFuelArray.Count - 1
            mystring += myFuelArray(i).TankName & ";" & myFuelArray(i).TankCapacity & ";" & myFuelArray(i).TankFuel & ";;;"
        Next
        cmd2.Parameters.AddWithValue("@fuelTank", mystring)
        Dim rs As Integer = cmd2.ExecuteNonQuery()
        conn2.Close()
        Return True
    End Function
    Private Sub Button1_Click_1(sender As Object, e As EventArgs)
        do_Generate_FS_Aircraft()
    End Sub


    ''' <summary>
    ''' Stores &amp;H3FFF as the previous mixture for all four engines. It then sends that value to
    ''' the user aircraft with the four MIXTUREn_SET events, using the priority group flag.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Prev_Mixture_1 = &H3FFF
        Prev_Mixture_2 = &H3FFF
        Prev_Mixture_3 = &H3FFF
        Prev_Mixture_4 = &H3FFF
        fsx_simconnect.TransmitClientEvent(SimConnect.SIMCONNECT_OBJECT_ID_USER, EVENT_ID.KEY_MIXTURE1_SET, Prev_Mixture_1, GROUP_ID.GROUP_1, SIMCONNECT_EVENT_FLAG.GROUPID_IS_PRIORITY)
        fsx_simconnect.TransmitClientEvent(SimConnect.SIMCONNECT_OBJECT_ID_USER, EVENT_ID.KEY_MIXTURE2_SET, Prev_Mixture_2, GROUP_ID.GROUP_1, SIMCONNECT_EVENT_FLAG.GROUPID_IS_PRIORITY)
        fsx_simconnect.TransmitClientEvent(SimConnect.SIMCONNECT_OBJECT_ID_USER, EVENT_ID.KEY_MIXTURE3_SET, Prev_Mixture_3, GROUP_ID.GROUP_1, SIMCONNECT_EVENT_FLAG.GROUPID_IS_PRIORITY)
        fsx_simconnect.TransmitClientEvent(SimConnect.SIMCONNECT_OBJECT_ID_USER, EVENT_ID.KEY_MIXTURE4_SET, Prev_Mixture_4, GROUP_ID.GROUP_1, SIMCONNECT_EVENT_FLAG.GROUPID_IS_PRIORITY)

    End Sub

    ''' <summary>
    ''' Copies the flight log to the clipboard, one line per item. An empty log leaves the clipboard
    ''' untouched, because Clipboard.SetText rejects an empty string.
    ''' </summary>
    Private Sub CopyToClipboardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToClipboardToolStripMenuItem.Click
        'Create a list of entries separated by new lines
        Dim mystring As New System.Text.StringBuilder()

        For x = 0 To listFlightLog.Items.Count - 1
            mystring.AppendLine(listFlightLog.Items.Item(x))
        Next

        If mystring.Length > 0 Then Clipboard.SetText(mystring.ToString)
    End Sub

End Class
