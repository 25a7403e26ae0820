' Places and steers AI aircraft in the simulator for fleet aircraft that should be airborne now,
' and runs a staged in-flight type-rating check. Each SC_ function opens its own SQLite connection
' and reads the first matching row for myAC(a), either an AI_Task leg or today's passenger Sector.
' It works out how much of the leg has been flown, writes a flight plan with create_AI_PLN, then
' creates an en-route ATC aircraft or gives a plan to an existing object through fsx_simconnect.
' Each then sets currentAC and polls myAC(a).Created for up to ten seconds, so that flag must be
' set by other code while Application.DoEvents runs. check_TYPE_RATING_Data moves through stages
' kept in the TypeRating* form fields, doing one stage's check per call.
Imports Devart.Data.SQLite
Imports Microsoft.FlightSimulator.SimConnect


Imports System.Runtime.InteropServices

Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors

Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports GMap.NET.WindowsForms.ToolTips

Imports GMap.NET.MapProviders
Imports sc = System.Speech.Synthesis


Partial Public Class frmFlightTrackerSimConnect
    Inherits XtraForm

#Region "Fields"

#End Region

    ''' <summary>
    ''' Spawns the AI aircraft for slot a partway along its earliest AI_Task (by ETD). Its position
    ''' on the plan is the share of the scheduled flight time that has passed in sim Zulu time. When
    ''' the fleet has no task, nothing happens beyond closing the reader and connection. It always
    ''' returns True, even when creation times out, so callers must read myAC(a).Created instead.
    ''' </summary>
    Function SC_Add_InFlight(a As Integer)

        Dim conn As New SQLiteConnection(myPlayerConnectionString)
        conn.Open()

        Dim cmd1 As New SQLiteCommand("SELECT * FROM AI_Task WHERE AI_TaskFleet = @myfleetid ORDER BY AI_TaskETD ASC", conn)
        cmd1.Parameters.AddWithValue("@myfleetid", myAC(a).FleetId)
        ' Only the first row is used, and ORDER BY AI_TaskETD ASC makes that the earliest
        ' scheduled task for this fleet.
        Dim dr1 As SQLiteDataReader = cmd1.ExecuteReader

        If dr1.HasRows = True Then

            dr1.Read()

            Dim myDDepartICAO
            Dim myDArriveICAO
            Dim myStart As Date
            Dim myEnd As Date

            Dim currentDateTime As Date = s1.ZuluTime

            myDDepartICAO = dr1("AI_TaskFrom")
            myDArriveICAO = dr1("AI_TaskTo")

            ' ToUniversalTime treats a date of unspecified kind as local time. So the stored ETD
            ' and ETA are taken as local and shifted to UTC before they are measured against
            ' s1.ZuluTime.
            myStart = CDate(dr1("AI_TaskETD")).ToUniversalTime
            myEnd = CDate(dr1("AI_TaskETA")).ToUniversalTime

            '--REQUESTS TO CREATE

            Dim myXTime As Double = 0

            ' Worked example: ETD 10:00, ETA 12:00 and sim time 11:30 give 120 total minutes and
            ' 90 elapsed, so the fraction is 90 / 120 = 0.75. DateDiff counts minute boundaries
            ' crossed, so seconds are ignored.
            myXTime = DateDiff(DateInterval.Minute, myStart, myEnd)
            Dim myYTime As Double = 0

            myYTime = DateDiff(DateInterval.Minute, myStart, currentDateTime)

            myXTime = (1 / myXTime) * myYTime
            ' A fraction above 0.99 (for example 119 / 120 = 0.992) is pulled back to 0.9. A sim
            ' time before ETD gives a negative value, which is raised to 0 so the aircraft starts
            ' at the beginning of the plan.
            If myXTime > 0.99 Then myXTime = 0.9
            If myXTime < 0 Then myXTime = 0

            Dim thisFleet As New FleetAircraft(myAC(a).FleetId)
            Dim thisAircraft As New Aircraft(thisFleet.AircraftId)

            'get cruise altitude
            Dim cruiseAlt As Integer = (thisAircraft.get_cruise_alt)

            Dim strPLNFilename As String = create_AI_PLN(myDDepartICAO, myDArriveICAO, cruiseAlt, 0)
            Dim myTitle As String = thisAircraft.Title
            currentAC = a

            Dim myIdent As String = ""
            ' myIdent starts empty, so the fleet registry is tried first. If that is also empty,
            ' the ident becomes the company airline ident followed by the fleet ID, cut to six
            ' characters and trimmed; e.g. ident ABC with fleet ID 1234 gives ABC123.
            If myIdent = "" Then myIdent = thisFleet.Registry
            If myIdent = "" Then myIdent = Trim(Strings.Left(companyAirlineIdent & thisFleet.ID.ToString, 6))

            System.Console.WriteLine()
            ' The arguments are the aircraft title, the ident, a as the flight number, the plan
            ' file, the flown fraction, False for touch-and-go, and REQUEST_AC as the request ID.
            fsx_simconnect.AICreateEnrouteATCAircraft(myTitle, myIdent, a, strPLNFilename, myXTime, False, myDATA.REQUEST_AC)

            Dim i As Integer = 0
            Dim myDateStart As DateTime = Now

            ' Busy-waits up to ten seconds for the Created flag. Application.DoEvents lets queued
            ' window messages be processed during the wait, so code on this thread that sets
            ' Created can run; nothing in this method sets it.
            Do Until myAC(a).Created = True Or myDateStart.AddSeconds(10) < Now
                i = i + 1
                Application.DoEvents()
            Loop

            ' A timeout only writes a log line; the task row is not changed.
            If myAC(a).Created = True Then
                System.Console.WriteLine("AC EN_ROUTE Created: " & myAC(a).ObjectId.ToString & ", AH" & thisFleet.ID.ToString & ", " & thisFleet.Location)
            Else
                System.Console.WriteLine("AC Didn't Create EN_ROUTE :AH" & thisFleet.ID.ToString & ", " & thisFleet.Location)
            End If

        End If

        dr1.Close()

        conn.Close()

        Return True

    End Function

    ''' <summary>
    ''' Gives a new flight plan to the existing simulator object myAC(a).ObjectId for the fleet's
    ''' earliest AI_Task, instead of creating an aircraft. It reads and builds the plan in the same
    ''' steps as SC_Add_InFlight. It marks the slot inFlight only if Created is True when the
    ''' ten-second wait ends, and it always returns True.
    ''' </summary>
    Function SC_Update_InFlight(a As Integer)

        Dim conn As New SQLiteConnection(myPlayerConnectionString)
        conn.Open()

        Dim cmd1 As New SQLiteCommand("SELECT * FROM AI_Task WHERE AI_TaskFleet = @myfleetid ORDER BY AI_TaskETD ASC", conn)
        cmd1.Parameters.AddWithValue("@myfleetid", myAC(a).FleetId)
        Dim dr1 As SQLiteDataReader = cmd1.ExecuteReader

        If dr1.HasRows = True Then

            dr1.Read()

            Dim myDDepartICAO
            Dim myDArriveICAO
            Dim myStart As Date
            Dim myEnd As Date
            Dim currentDateTime As Date = s1.ZuluTime

            myDDepartICAO = dr1("AI_TaskFrom")
            myDArriveICAO = dr1("AI_TaskTo")

            myStart = CDate(dr1("AI_TaskETD")).ToUniversalTime
            myEnd = CDate(dr1("AI_TaskETA")).ToUniversalTime

            Dim myXTime As Double = 0

            myXTime = DateDiff(DateInterval.Minute, myStart, myEnd)
            Dim myYTime As Double = 0

            myYTime = DateDiff(DateInterval.Minute, myStart, currentDateTime)

            myXTime = (1 / myXTime) * myYTime
            If myXTime > 0.99 Then myXTime = 0.9
            If myXTime < 0 Then myXTime = 0

            Dim thisFleet As New FleetAircraft(myAC(a).FleetId)
            Dim thisAircraft As New Aircraft(thisFleet.AircraftId)

            'get cruise altitude
            Dim cruiseAlt As Integer = (thisAircraft.get_cruise_alt)

            Dim strPLNFilename As String = create_AI_PLN(myDDepartICAO, myDArriveICAO, cruiseAlt, 0)
            currentAC = a

            Dim myIdent As String = ""
            If myIdent = "" Then myIdent = thisFleet.Registry
            If myIdent = "" Then myIdent = Trim(Strings.Left(companyAirlineIdent & thisFleet.ID.ToString, 6))

            System.Console.WriteLine()
            ' AISetAircraftFlightPlan addresses the aircraft by object ID, so ObjectId must
            ' already hold the ID of an object created earlier.
            fsx_simconnect.AISetAircraftFlightPlan(myAC(a).ObjectId, strPLNFilename, myDATA.REQUEST_AC)

            Dim i As Integer = 0
            Dim myDateStart As DateTime = Now

            Do Until myAC(a).Created = True Or myDateStart.AddSeconds(10) < Now
                i = i + 1
                Application.DoEvents()
            Loop

            ' Created is the same flag the add functions wait on. When it is already True from an
            ' earlier creation, the wait loop exits at once and this branch runs.
            If myAC(a).Created = True Then
                System.Console.WriteLine("AC Flightplan Assigned: " & myAC(a).ObjectId.ToString & ", AH" & thisFleet.ID.ToString & ", " & thisFleet.Location)
                myAC(a).inFlight = True
            Else
                System.Console.WriteLine("AC Didn't Assign Flightplan: AH" & thisFleet.ID.ToString & ", " & thisFleet.Location)
            End If

        End If

        dr1.Close()

        conn.Close()

        Return True

    End Function

    ''' <summary>
    ''' Spawns the AI aircraft for slot a on today's earliest passenger Sector whose departure time
    ''' has been reached and whose status is Pending or In Flight. It does so only while sim Zulu
    ''' time lies strictly between that sector's departure and arrival; otherwise it logs a NOT YET
    ''' line. It always returns True.
    ''' </summary>
    Function SC_Add_PaxSchedule(a As Integer)

        'ADD AI AIRCRAFT ON PAX ROUTE
        Dim currentDateTime As Date = s1.ZuluTime
        ' Weekday with Monday as the first day gives Monday = 1 through Sunday = 7, and xMins
        ' counts minutes since Monday 00:00. Example: Wednesday 14:30 gives xDay 3 and xMins = 2 ×
        ' 1440 + 870 = 3750.
        Dim xDay As Integer = Weekday(currentDateTime, FirstDayOfWeek.Monday)
        Dim xMins As Double = ((xDay - 1) * 1440) + (currentDateTime.Hour * 60) + currentDateTime.Minute

        Dim conn As New SQLiteConnection(myPlayerConnectionString)
        conn.Open()

        ' SectorDepartMins uses the same week-minute scale, so the <= @mymins test keeps only
        ' sectors whose departure has been reached. Ordering by it makes the first row the
        ' earliest.
        Dim cmd1 As New SQLiteCommand("SELECT * FROM Sector WHERE SectorFleetId = @fleetid AND SectorDepartDay = @myday AND (SectorStatus = 'Pending' OR SectorStatus = 'In Flight') AND SectorDepartMins <= @mymins ORDER BY SectorDepartMins", conn)
        cmd1.Parameters.AddWithValue("@fleetid", myAC(a).FleetId)
        cmd1.Parameters.AddWithValue("@myday", xDay)
        cmd1.Parameters.AddWithValue("@mymins", xMins)
        Dim dr1 As SQLiteDataReader = cmd1.ExecuteReader

        If dr1.HasRows = True Then

            dr1.Read()

            Dim myDDepartICAO
            Dim myDArriveICAO
            Dim myStart As Date
            Dim myEnd As Date
            Dim currentZuluTime As Date = s1.ZuluTime

            myDDepartICAO = dr1("SectorFromICAO")
            myDArriveICAO = dr1("SectorToICAO")

            Dim myDDepartMins As Integer
            ' Subtracting the start of the departure day turns week-minutes back into minutes
            ' after midnight; e.g. departure 3720 on day 3 gives 3720 − 2880 = 840, which is
            ' 14:00. Arrival is also offset by the departure day, so an arrival after midnight
            ' exceeds 1440 and AddMinutes below carries it into the next date.
            myDDepartMins = (dr1("SectorDepartMins") - ((dr1("SectorDepartDay") - 1) * 1440))
            Dim myDArriveMins As Integer
            myDArriveMins = (dr1("SectorArrivalMins") - ((dr1("SectorDepartDay") - 1) * 1440))

            Dim myDetpDate As Date
            ' Midnight of the sim date is built by formatting the date as a string and parsing it
            ' back, and both steps use the current culture. Unlike the AI_Task path, no UTC
            ' conversion is applied: sector minutes are used directly as sim Zulu time.
            myDetpDate = CDate(currentDateTime.ToShortDateString & " 00:00:00").AddMinutes(myDDepartMins)
            Dim myDArriveDate As Date
            myDArriveDate = CDate(currentDateTime.ToShortDateString & " 00:00:00").AddMinutes(myDArriveMins)

            myStart = myDetpDate
            myEnd = myDArriveDate

            ' Both bounds are strict, so at exactly the departure or arrival minute the aircraft
            ' is not created.
            If s1.ZuluTime > myDetpDate And s1.ZuluTime < myDArriveDate Then

                '--REQUESTS TO CREATE

                Dim myXTime As Double = 0

                myXTime = DateDiff(DateInterval.Minute, myStart, myEnd)
                Dim myYTime As Double = 0

                myYTime = DateDiff(DateInterval.Minute, myStart, currentZuluTime)

                myXTime = (1 / myXTime) * myYTime
                If myXTime > 0.99 Then myXTime = 0.9
                If myXTime < 0 Then myXTime = 0

                Dim thisFleet As New FleetAircraft(myAC(a).FleetId)
                Dim thisAircraft As New Aircraft(thisFleet.AircraftId)

                'get cruise altitude
                Dim cruiseAlt As Integer = (thisAircraft.get_cruise_alt)

                Dim strPLNFilename As String = create_AI_PLN(myDDepartICAO, myDArriveICAO, cruiseAlt, 0)
                Dim myTitle As String = thisAircraft.Title
                currentAC = a

                ' The sector's own ident is used first. The registry, then the company ident plus
                ' fleet ID, are used only when it is empty.
                Dim myIdent As String = dr1("SectorIdent")
                If myIdent = "" Then myIdent = thisFleet.Registry
                If myIdent = "" Then myIdent = Trim(Strings.Left(companyAirlineIdent & thisFleet.ID.ToString, 6))

                System.Console.WriteLine()
                fsx_simconnect.AICreateEnrouteATCAircraft(myTitle, myIdent, a, strPLNFilename, myXTime, False, myDATA.REQUEST_AC)

                Dim i As Integer = 0
                Dim myDateStart As DateTime = Now

                Do Until myAC(a).Created = True Or myDateStart.AddSeconds(10) < Now
                    i = i + 1
                    Application.DoEvents()
                Loop

                ' Unlike SC_Add_InFlight, a successful passenger creation also sets inFlight.
                If myAC(a).Created = True Then
                    myAC(a).inFlight = True
                    System.Console.WriteLine("AC PAX EN ROUTE Created: " & myAC(a).ObjectId.ToString & ", " & myIdent & " (AH" & thisFleet.ID.ToString & "), " & thisFleet.Location)
                Else
                    System.Console.WriteLine("AC Didn't Create PAX EN_ROUTE :" & myIdent & " (AH" & thisFleet.ID.ToString & "), " & thisFleet.Location)
                End If

            Else
                Dim thisFleet As New FleetAircraft(myAC(a).FleetId)
                System.Console.WriteLine("AC NOT YET : (AH" & thisFleet.ID.ToString & "), " & thisFleet.Location & ", " & myStart.ToString & ", " & s1.ZuluTime.ToString)
            End If

        End If

        dr1.Close()

        conn.Close()

        Return True

    End Function

    ''' <summary>
    ''' Passenger-schedule version of SC_Update_InFlight. It picks today's sector exactly as
    ''' SC_Add_PaxSchedule does and, inside the departure-to-arrival window, sends the new plan to
    ''' the existing object. It also logs when no sector matches, and it always returns True.
    ''' </summary>
    Function SC_Update_PaxSchedule(a As Integer)

        Dim currentDateTime As Date = s1.ZuluTime
        Dim xDay As Integer = Weekday(currentDateTime, FirstDayOfWeek.Monday)
        Dim xMins As Double = ((xDay - 1) * 1440) + (currentDateTime.Hour * 60) + currentDateTime.Minute

        Dim conn As New SQLiteConnection(myPlayerConnectionString)
        conn.Open()

        Dim cmd1 As New SQLiteCommand("SELECT * FROM Sector WHERE SectorFleetId = @fleetid AND SectorDepartDay = @myday AND (SectorStatus = 'Pending' OR SectorStatus = 'In Flight') AND SectorDepartMins <= @mymins ORDER BY SectorDepartMins", conn)
        cmd1.Parameters.AddWithValue("@fleetid", myAC(a).FleetId)
        cmd1.Parameters.AddWithValue("@myday", xDay)
        cmd1.Parameters.AddWithValue("@mymins", xMins)
        Dim dr1 As SQLiteDataReader = cmd1.ExecuteReader

        If dr1.HasRows = True Then

            dr1.Read()

            Dim myDDepartICAO
            Dim myDArriveICAO
            Dim myStart As Date
            Dim myEnd As Date
            Dim currentZuluTime As Date = s1.ZuluTime

            myDDepartICAO = dr1("SectorFromICAO")
            myDArriveICAO = dr1("SectorToICAO")

            Dim myDDepartMins As Integer
            myDDepartMins = (dr1("SectorDepartMins") - ((dr1("SectorDepartDay") - 1) * 1440))
            Dim myDArriveMins As Integer
            myDArriveMins = (dr1("SectorArrivalMins") - ((dr1("SectorDepartDay") - 1) * 1440))

            Dim myDetpDate As Date
            myDetpDate = CDate(currentDateTime.ToShortDateString & " 00:00:00").AddMinutes(myDDepartMins)
            Dim myDArriveDate As Date
            myDArriveDate = CDate(currentDateTime.ToShortDateString & " 00:00:00").AddMinutes(myDArriveMins)

            myStart = myDetpDate
            myEnd = myDArriveDate

            If s1.ZuluTime > myDetpDate And s1.ZuluTime < myDArriveDate Then

                Dim myXTime As Double = 0

                myXTime = DateDiff(DateInterval.Minute, myStart, myEnd)
                Dim myYTime As Double = 0

                myYTime = DateDiff(DateInterval.Minute, myStart, currentZuluTime)

                myXTime = (1 / myXTime) * myYTime
                If myXTime > 0.99 Then myXTime = 0.9
                If myXTime < 0 Then myXTime = 0

                Dim thisFleet As New FleetAircraft(myAC(a).FleetId)
                Dim thisAircraft As New Aircraft(thisFleet.AircraftId)

                'get cruise altitude
                Dim cruiseAlt As Integer = (thisAircraft.get_cruise_alt)

                Dim strPLNFilename As String = create_AI_PLN(myDDepartICAO, myDArriveICAO, cruiseAlt, 0)
                currentAC = a

                Dim myIdent As String = dr1("SectorIdent")
                If myIdent = "" Then myIdent = thisFleet.Registry
                If myIdent = "" Then myIdent = Trim(Strings.Left(companyAirlineIdent & thisFleet.ID.ToString, 6))

                System.Console.WriteLine()
                ' The plan goes to ObjectId; the ident worked out above appears only in the log
                ' lines.
                fsx_simconnect.AISetAircraftFlightPlan(myAC(a).ObjectId, strPLNFilename, myDATA.REQUEST_AC)

                Dim i As Integer = 0
                Dim myDateStart As DateTime = Now

                Do Until myAC(a).Created = True Or myDateStart.AddSeconds(10) < Now
                    i = i + 1
                    Application.DoEvents()
                Loop

                If myAC(a).Created = True Then
                    myAC(a).inFlight = True
                    System.Console.WriteLine("AC PAX EN ROUTE FPL Assigned: " & myAC(a).ObjectId.ToString & ", " & myIdent & " (AH" & thisFleet.ID.ToString & "), " & thisFleet.Location)
                Else
                    System.Console.WriteLine("AC Didn't Assign PAX EN_ROUTE FPL :" & myIdent & " (AH" & thisFleet.ID.ToString & "), " & thisFleet.Location)
                End If

            Else
                Dim thisFleet As New FleetAircraft(myAC(a).FleetId)
                System.Console.WriteLine("AC - FPL NOT YET : (AH" & thisFleet.ID.ToString & "), " & thisFleet.Location & ", " & myStart.ToString & ", " & s1.ZuluTime.ToString)
            End If

        Else
            System.Console.WriteLine("Pax Sectors - No returns: " & myAC(a).FleetId.ToString)
        End If

        dr1.Close()

        conn.Close()

        Return True

    End Function

    ''' <summary>
    ''' Runs one step of the type-rating check per call, chosen by TypeRatingStage. The stages are:
    ''' climb to a target, three turn-and-level tasks with heading tolerances narrowing from 10 to 5
    ''' to 3 degrees, land, then taxi and park. Nothing happens while TypeRatingFlag is False. Each
    ''' stage change clears Ding and Menu so the next stage plays its chime and shows its menu once,
    ''' while Mission is sent again on every call.
    ''' </summary>
    Function check_TYPE_RATING_Data()

        If TypeRatingFlag = True Then

            If TypeRatingDing = False Then
                fn_play_ding()
                TypeRatingDing = True
            End If

            If TypeRatingStage = 0 Then

                ' The climb target is chosen once, while TypeRatingAlt is still 0, and kept across
                ' calls. The random draw is in hundreds of feet, its range is set by MTOW, and it
                ' is added to the current altitude; e.g. MTOW 80000 and a draw of 50 at 1200 ft
                ' give 5000 + 1200 = 6200 ft.
                If TypeRatingAlt = 0 Then

                    Dim myTmpAlt

                    If myFleet.MTOW < 50000 Then
                        myTmpAlt = fn_getRandom(28, 35)
                    ElseIf myFleet.MTOW < 150000 Then
                        myTmpAlt = fn_getRandom(42, 58)
                    Else
                        myTmpAlt = fn_getRandom(55, 80)
                    End If

                    TypeRatingAlt = (myTmpAlt * 100) + s1.altitude

                End If

                If TypeRatingMenu = False Then
                    show_TR_Menu("Climb to " & TypeRatingAlt.ToString & "ft indicated", 15)
                    TypeRatingMenu = True
                End If

                Mission("Climb to " & TypeRatingAlt.ToString & "ft indicated", 0, "AirHauler2 Message", False)

                ' Stage 0 only needs the target to be reached or passed; it has no upper bound and
                ' no heading check.
                If s1.altitude >= TypeRatingAlt Then
                    TypeRatingStage += 1
                    TypeRatingDing = False
                    TypeRatingMenu = False
                    TypeRatingHeading = fn_getRandom(0, 359)
                End If

            ElseIf TypeRatingStage = 1 Then

                Mission("Turn onto heading " & TypeRatingHeading.ToString.PadLeft(3, "0") & " and level out at " & TypeRatingAlt.ToString & "ft indicated", 0, "AirHauler2 Message", False)

                If TypeRatingMenu = False Then
                    show_TR_Menu("Turn onto heading " & TypeRatingHeading.ToString.PadLeft(3, "0") & " and level out at " & TypeRatingAlt.ToString & "ft indicated", 15)
                    TypeRatingMenu = True
                End If

                ' Stage 1 tolerance is within 100 ft of the target and within 10 degrees of the
                ' heading, both bounds exclusive; the heading wraps past 360.
                If s1.altitude > (TypeRatingAlt - 100) And s1.altitude < (TypeRatingAlt + 100) And HeadingDiff(s1.heading, TypeRatingHeading) < 10 Then
                    TypeRatingStage += 1
                    TypeRatingDing = False
                    TypeRatingMenu = False
                    ' The next target moves by (draw − 6) × 100 ft. With draws from 1 to 15 that
                    ' is −500 to +900 ft; e.g. a draw of 3 lowers it by 300 ft.
                    TypeRatingAlt = TypeRatingAlt + ((fn_getRandom(1, 15) - 6) * 100)
                    TypeRatingHeading = fn_getRandom(0, 359)
                End If

            ElseIf TypeRatingStage = 2 Then

                If TypeRatingMenu = False Then
                    show_TR_Menu("Turn onto heading " & TypeRatingHeading.ToString.PadLeft(3, "0") & " and level out at " & TypeRatingAlt.ToString & "ft indicated", 15)
                    TypeRatingMenu = True
                End If

                Mission("Turn onto heading " & TypeRatingHeading.ToString.PadLeft(3, "0") & " and level out at " & CInt(TypeRatingAlt).ToString & "ft indicated", 0, "AirHauler2 Message", False)

                ' Same ±100 ft window as stage 1, but the heading must be within 5 degrees.
                If s1.altitude > (TypeRatingAlt - 100) And s1.altitude < (TypeRatingAlt + 100) And HeadingDiff(s1.heading, TypeRatingHeading) < 5 Then
                    TypeRatingStage += 1
                    TypeRatingDing = False
                    TypeRatingMenu = False
                    ' Here the shift is (draw − 10) × 100 ft, so draws from 1 to 20 give −900 to
                    ' +1000 ft.
                    TypeRatingAlt = TypeRatingAlt + ((fn_getRandom(1, 20) - 10) * 100)
                    TypeRatingHeading = fn_getRandom(0, 359)
                End If

            ElseIf TypeRatingStage = 3 Then

                If TypeRatingMenu = False Then
                    show_TR_Menu("Turn onto heading " & TypeRatingHeading.ToString.PadLeft(3, "0") & " and level out at " & TypeRatingAlt.ToString & "ft indicated", 15)
                    TypeRatingMenu = True
                End If

                Mission("Turn onto heading " & TypeRatingHeading.ToString.PadLeft(3, "0") & " and level out at " & CInt(TypeRatingAlt).ToString & "ft indicated", 0, "AirHauler2 Message", False)

                ' The tightest heading tolerance, 3 degrees. No new target is set because the next
                ' stage is the landing.
                If s1.altitude > (TypeRatingAlt - 100) And s1.altitude < (TypeRatingAlt + 100) And HeadingDiff(s1.heading, TypeRatingHeading) < 3 Then
                    TypeRatingStage += 1
                    TypeRatingDing = False
                    TypeRatingMenu = False
                End If

            ElseIf TypeRatingStage = 4 Then

                ' Stage 4 moves on as soon as simOnGround reports True. Until then, the landing
                ' instruction naming TRDepartureICAO is shown.
                If s1.simOnGround = True Then

                    ' Ding stays True on this step, so entering stage 5 plays no chime.
                    TypeRatingStage += 1

                Else

                    If TypeRatingMenu = False Then
                        show_TR_Menu("Land at departure airport. (" & TRDepartureICAO & ")" & newLineChar & "OK landing or better required!", 15)
                        TypeRatingMenu = True
                    End If

                    Mission("Land at departure airport. (" & TRDepartureICAO & ")" & newLineChar & "OK landing or better required!", 0, "AirHauler2 Message", False)

                End If

            ElseIf TypeRatingStage = 5 Then

                ' Stage 5 is the last state handled here; nothing in this method moves past it or
                ' clears TypeRatingFlag.
                Mission("Landed - Taxi & Park", 0, "AirHauler2 Message", False)

            End If

        End If

        Return True

    End Function

End Class
