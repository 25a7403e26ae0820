' Schedules and runs passenger sectors for fleet aircraft, reading and writing the Sector and
' Pilot tables of the SQLite database named by myPlayerConnectionString. crew_requirements splits
' one aircraft's sectors, in departure order, into crew duty blocks. It stamps each Sector row
' with a crew number and crew size, opens a crewing dialog per crew, then calls
' pax_check_consistency. pax_check_consistency checks that each sector departs from where the
' previous one arrived and that its crew slots are filled, setting each sector's status.
' process_Pax_Sectors replays every fleet day by day, from its oldest SectorLastProcessed up to
' today, through clsSector.Process. process_Pax_Sectors_TODAY compares today's sectors with the
' current UTC time and moves pilots, aircraft and sectors between Pending, In Flight and flown.
' SectorDepartMins and SectorArrivalMins count minutes from the start of a Monday-based week, and
' SectorDepartDay runs from 1 (Monday) to 7 (Sunday).
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen

Module PaxDevStuff

    ''' <summary>
    ''' One crew duty block built by crew_requirements. CrewRef is the crew number, starting at 1,
    ''' and several blocks can share one CrewRef when the same crew flies again after a rest.
    ''' CrewFlyStartTime and CrewFlyEndTime bound the duty window in the same week-minute units as
    ''' SectorDepartMins. CrewReq is the number of crew members the block needs.
    ''' </summary>
    Structure CrewRoster
        Dim CrewRef As Integer
        Dim CrewReq As Integer
        Dim CrewPreFlyStartTime As Integer
        Dim CrewFlyStartTime As Integer
        Dim CrewFlyEndTime As Integer
        Dim CrewRestUntil As Integer
        Dim Crew1Id As Integer
        Dim Crew1Name As String
        Dim Crew2Id As Integer
        Dim Crew2Name As String
        Dim Crew3Id As Integer
        Dim Crew3Name As String
        Dim Crew4Id As Integer
        Dim Crew4Name As String
    End Structure

    ''' <summary>
    ''' Estimates a sector's duration in minutes by treating distance divided by half the cruise
    ''' speed as hours, then adding 10 minutes. For example, 300 distance units at a cruise speed of
    ''' 200 gives 300 / 100 = 3 hours, which is 180 + 10 = 190 minutes. The Double is rounded to
    ''' Integer on return. A cruise speed of 0 makes the quotient infinite or NaN, and the
    ''' conversion to Integer then throws.
    ''' </summary>
    Public Function Sector_calc_duration(myFleetId As Integer, FromICAO As String, ToICAO As String) As Integer
        ' code from why clsSector does it...
        Dim myFleet As New FleetAircraft(myFleetId)
        Dim myCruisingSpeed As Integer = myFleet.CruiseSpeed
        Dim myDistance As Integer = AirportDistance(FromICAO, ToICAO)
        Dim myDuration As Double = (myDistance / (myCruisingSpeed / 2)) * 60 + 10
        Return myDuration
    End Function


    ''' <summary>
    ''' Starts flying a sector for pilot record 1. It returns False for a zero id, for a missing
    ''' type rating, or when the sector's status is anything other than Pending or No Crew. The
    ''' status case leaves through Exit Function, which also returns False.
    ''' </summary>
    Public Function do_fly_sector(SectorID As Integer) As Boolean
        If SectorID = 0 Then Return False
        Dim mySector As New clsSector(SectorID)
        Dim myFleet As New FleetAircraft(mySector.FleetId)
        Dim myPilot As New Pilot(1)
        If myPilot.CanFlyByFleetId(myFleet.ID) = False Then
            XtraMessageBox.Show("You cannot fly this sector as you do not hold a valid Type Rating for this aircraft", "Not rated on type!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation)
            Return False
        End If
        ' Both allowed statuses fall into the empty Then branch. Every other status, including In
        ' Flight and Flown, reaches the refusal message.
        If mySector.Status = "Pending" Or mySector.Status = "No Crew" Then
        Else
            XtraMessageBox.Show("You can only fly Sectors which are listed as Pending or 'No Crew'!", "Unable to Fly Sector", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Stop)
            Exit Function
        End If
        ' The aircraft is disembarked before Setup_PAX_SECTOR loads this sector.
        myFleet.PAX_do_disembark(True)
        ' now continue on load the flight load
        Setup_PAX_SECTOR(SectorID)
        Return True
    End Function


    ''' <summary>
    ''' Rebuilds the crew plan for one aircraft. It frees pilots tied to the fleet, groups the
    ''' sectors into duty blocks and writes SectorCrewId and SectorCrewNumReq to each sector. It
    ''' then raises every block of a crew to that crew's largest need and opens frmCrewing once per
    ''' crew, unless SkipAssignment is set. It returns False when the fleet has no sectors or a
    ''' crewing dialog is cancelled, and True otherwise.
    ''' </summary>
    Public Function crew_requirements(myFleetId As Integer, SkipAssignment As Boolean) As Boolean
        Dim crewCount As Integer = 0
        Dim crewReq As Integer = 1
        Dim crewRosterIndex As Integer = 0

        Dim currentCrewId As Integer = 0
        ' Holds the crew number and crew size for the sector now being read. The sector's UPDATE
        ' takes its values from these two variables.
        Dim currentCrewReq As Integer = 2

        Dim CrewRoster(0) As CrewRoster

        Dim myFleet As New FleetAircraft(myFleetId)
        ' The base crew size is 1, or 2 for an aircraft with an MTOW above 20000. Longer duties
        ' add to this base.
        If myFleet.MTOW > 20000 Then crewReq = 2

        Using MainDBCon = New SQLiteConnection(myPlayerConnectionString)
            MainDBCon.Open()
            ' Every pilot attached to this aircraft is released before re-rostering. Crews are
            ' therefore assigned afresh by the crewing dialogs further on.
            Dim updateCMD As New SQLiteCommand("UPDATE Pilot SET PilotFleetId = 0, PilotCrewId = 0 WHERE PilotFleetId = @fleetid", MainDBCon)
            updateCMD.Parameters.AddWithValue("@fleetid", myFleetId)
            updateCMD.ExecuteNonQuery()

            ' The greedy grouping below depends on this ascending departure order. Each sector can
            ' only extend a block or follow the latest block of a crew.
            Dim readCMD As New SQLiteCommand("SELECT * FROM Sector WHERE SectorFleetId = @fleetid ORDER BY SectorDepartMins ASC", MainDBCon)
            readCMD.Parameters.AddWithValue("@fleetid", myFleetId)
            Dim dr As SQLiteDataReader = readCMD.ExecuteReader
            ' With no sectors the function leaves here and returns the default False. No dialog or
            ' consistency check runs in this case.
            If dr.HasRows Then
                crewCount = 1
            Else
                dr.Close()
                MainDBCon.Close()
                Exit Function
            End If

            ' The roster starts with one block for crew 1 whose start time is 0. A start of 0
            ' marks the block as not yet seeded.
            ReDim CrewRoster(0)
            CrewRoster(crewRosterIndex).CrewRef = 1
            Dim i As Integer = 0
            Do While dr.Read
                Dim ExistingCrewFound As Boolean = False
                For i = 0 To CrewRoster.Length - 1
                    ' first look for an existing crew assignment to extend
                    If Not CrewRoster(i).CrewFlyStartTime > 0 Then
                        ' Only an unseeded block takes this sector's departure as its start, with
                        ' an 8-hour (480-minute) window. A departure at minute 0 leaves the start
                        ' at 0, so the same block is treated as unseeded again on the next row.
                        CrewRoster(i).CrewFlyStartTime = dr("SectorDepartMins")
                        CrewRoster(i).CrewFlyEndTime = CrewRoster(i).CrewFlyStartTime + 480
                        ' for a start time of 8:00 and end time of 16:00 - turnaround times less than 8 hours, just extend the flight time
                        If CrewRoster(i).CrewFlyStartTime <= dr("SectorDepartMins") And CrewRoster(i).CrewFlyEndTime >= dr("SectorArrivalMins") Then
                            CrewRoster(i).CrewReq = crewReq
                        ElseIf CrewRoster(i).CrewFlyStartTime <= dr("SectorDepartMins") And CrewRoster(i).CrewFlyEndTime + 480 >= dr("SectorArrivalMins") Then
                            CrewRoster(i).CrewReq = crewReq + 1
                            CrewRoster(i).CrewFlyEndTime = CrewRoster(i).CrewFlyEndTime + 480
                        ElseIf CrewRoster(i).CrewFlyStartTime <= dr("SectorDepartMins") And CrewRoster(i).CrewFlyEndTime + 960 >= dr("SectorArrivalMins") Then
                            CrewRoster(i).CrewReq = crewReq + 2
                            CrewRoster(i).CrewFlyEndTime = CrewRoster(i).CrewFlyEndTime + 960
                        End If
                    End If
                    ' A sector joins the first block, in roster order, whose window covers both
                    ' its departure and its arrival. The crew size is then raised, never lowered,
                    ' to this sector's own need: 960 minutes or more adds two and 480 or more adds
                    ' one. For example, a base of 2 and a 600-minute sector gives 3.
                    If CrewRoster(i).CrewFlyStartTime <= dr("SectorDepartMins") And CrewRoster(i).CrewFlyEndTime >= dr("SectorArrivalMins") Then
                        If dr("SectorArrivalMins") - dr("SectorDepartMins") >= 960 Then
                            currentCrewReq = crewReq + 2
                        ElseIf dr("SectorArrivalMins") - dr("SectorDepartMins") >= 480 Then
                            currentCrewReq = crewReq + 1
                        Else
                            currentCrewReq = crewReq
                        End If
                        If currentCrewReq > CrewRoster(i).CrewReq Then CrewRoster(i).CrewReq = currentCrewReq
                        ' The sector goes to the crew that owns the matching block. The UPDATE
                        ' stores the sector's own currentCrewReq, not the block's raised value.
                        currentCrewId = CrewRoster(i).CrewRef
                        ExistingCrewFound = True
                        ' so we need to detect new crew/back-to-back lost crew
                        Exit For
                    End If
                Next

                If ExistingCrewFound = False Then
                    ' No block covers the sector, so each existing crew number is tried in turn. A
                    ' crew number is reused when it has no block with an end time, or when its
                    ' latest block ends at least 960 minutes (16 hours) before this departure.
                    Dim loopIndex As Integer = 1
                    ' existing crew not found - find the next available crew
                    Dim NewCrewFound As Boolean = False
                    ' crewCount is at least 1 at this point, so this loop and the inner scan
                    ' always run. After a full scan, i equals the roster length before growth.
                    For loopIndex = 1 To crewCount
                        Dim LatestEndTime As Integer = 0
                        For i = 0 To CrewRoster.Length - 1
                            ' page through the crew roster and find the latest end time
                            If CrewRoster(i).CrewRef = loopIndex Then
                                If CrewRoster(i).CrewFlyEndTime > LatestEndTime Then LatestEndTime = CrewRoster(i).CrewFlyEndTime
                            End If
                        Next

                        ' we now check the item with the latest end time and see if the "gap" is big enough
                        If LatestEndTime = 0 Then
                            ' Case 0 - no matching crew assignment found
                            crewRosterIndex = crewRosterIndex + 1
                            ' The array grows by one and crewRosterIndex is the new last index.
                            ' Because the finished scan left i equal to the old length,
                            ' CrewRoster(i) in the lines below refers to this new block.
                            ReDim Preserve CrewRoster(crewRosterIndex)
                            CrewRoster(crewRosterIndex).CrewRef = loopIndex
                            CrewRoster(crewRosterIndex).CrewFlyStartTime = dr("SectorDepartMins")
                            CrewRoster(crewRosterIndex).CrewFlyEndTime = CrewRoster(crewRosterIndex).CrewFlyStartTime + 480

                            ' Sectors of 960 minutes or more get a window of 480 + 960 = 1440
                            ' minutes and two extra crew members. Sectors of 480 to 959 minutes
                            ' get 960 minutes and one extra member.
                            If dr("SectorArrivalMins") - dr("SectorDepartMins") >= 960 Then
                                CrewRoster(i).CrewReq = crewReq + 2
                                CrewRoster(i).CrewFlyEndTime = CrewRoster(i).CrewFlyEndTime + 960
                            ElseIf dr("SectorArrivalMins") - dr("SectorDepartMins") >= 480 Then
                                CrewRoster(i).CrewReq = crewReq + 1
                                CrewRoster(i).CrewFlyEndTime = CrewRoster(i).CrewFlyEndTime + 480
                            Else
                                CrewRoster(i).CrewReq = crewReq
                            End If
                            currentCrewReq = CrewRoster(i).CrewReq
                            currentCrewId = loopIndex
                            NewCrewFound = True
                            Exit For
                        ElseIf LatestEndTime + 960 <= dr("SectorDepartMins") Then
                            ' Case 1 - crew end time does not dovetail with start of next sector - add a crew roster item with the new start time
                            crewRosterIndex = crewRosterIndex + 1
                            ' The rest gap is measured from the crew's latest block end. For
                            ' example, an end of 1380 and a departure at 2400 pass the test,
                            ' because 1380 + 960 = 2340 is not after 2400.
                            ReDim Preserve CrewRoster(crewRosterIndex)
                            CrewRoster(crewRosterIndex).CrewRef = loopIndex
                            CrewRoster(crewRosterIndex).CrewFlyStartTime = dr("SectorDepartMins")
                            CrewRoster(crewRosterIndex).CrewFlyEndTime = CrewRoster(crewRosterIndex).CrewFlyStartTime + 480

                            If dr("SectorArrivalMins") - dr("SectorDepartMins") >= 960 Then
                                CrewRoster(i).CrewReq = crewReq + 2
                                CrewRoster(i).CrewFlyEndTime = CrewRoster(i).CrewFlyEndTime + 960
                            ElseIf dr("SectorArrivalMins") - dr("SectorDepartMins") >= 480 Then
                                CrewRoster(i).CrewReq = crewReq + 1
                                CrewRoster(i).CrewFlyEndTime = CrewRoster(i).CrewFlyEndTime + 480
                            Else
                                CrewRoster(i).CrewReq = crewReq
                            End If
                            currentCrewReq = CrewRoster(i).CrewReq
                            currentCrewId = loopIndex
                            NewCrewFound = True
                            Exit For
                        End If
                    Next

                    If NewCrewFound = False Then
                        ' Case 2 - we need a new crew
                        crewCount = crewCount + 1
                        crewRosterIndex = crewRosterIndex + 1
                        ReDim Preserve CrewRoster(crewRosterIndex)
                        CrewRoster(crewRosterIndex).CrewRef = crewCount
                        CrewRoster(crewRosterIndex).CrewFlyStartTime = dr("SectorDepartMins")
                        CrewRoster(crewRosterIndex).CrewFlyEndTime = CrewRoster(crewRosterIndex).CrewFlyStartTime + 480

                        If dr("SectorArrivalMins") - dr("SectorDepartMins") >= 960 Then
                            CrewRoster(i).CrewReq = crewReq + 2
                            CrewRoster(i).CrewFlyEndTime = CrewRoster(i).CrewFlyEndTime + 960
                        ElseIf dr("SectorArrivalMins") - dr("SectorDepartMins") >= 480 Then
                            CrewRoster(i).CrewReq = crewReq + 1
                            CrewRoster(i).CrewFlyEndTime = CrewRoster(i).CrewFlyEndTime + 480
                        Else
                            CrewRoster(i).CrewReq = crewReq
                        End If

                        currentCrewReq = CrewRoster(i).CrewReq
                        currentCrewId = crewCount
                    End If

                    ' Each sector row is updated through its own short-lived connection while dr
                    ' is still reading from MainDBCon.
                    Using updateCrewIDCon = New SQLiteConnection(myPlayerConnectionString)
                        updateCrewIDCon.Open()
                        Dim updateCrewId As New SQLiteCommand("UPDATE Sector SET SectorCrewId = @crewid, SectorCrewNumReq = @crewreq WHERE SectorId = @sectorid", updateCrewIDCon)
                        updateCrewId.Parameters.AddWithValue("@crewid", currentCrewId)
                        updateCrewId.Parameters.AddWithValue("@crewreq", currentCrewReq)
                        updateCrewId.Parameters.AddWithValue("@sectorid", dr("SectorId"))
                        updateCrewId.ExecuteNonQuery()
                        updateCrewIDCon.Close()
                    End Using
                Else
                    ' we have correctly tagged the sector with the crew ID for this sector - update the crewCurrent roster to reflect this
                    Using updateCrewIDCon = New SQLiteConnection(myPlayerConnectionString)
                        updateCrewIDCon.Open()
                        Dim updateCrewId As New SQLiteCommand("UPDATE Sector SET SectorCrewId = @crewid, SectorCrewNumReq = @crewreq WHERE SectorId = @sectorid", updateCrewIDCon)
                        updateCrewId.Parameters.AddWithValue("@crewid", currentCrewId)
                        updateCrewId.Parameters.AddWithValue("@crewreq", currentCrewReq)
                        updateCrewId.Parameters.AddWithValue("@sectorid", dr("SectorId"))
                        updateCrewId.ExecuteNonQuery()
                        updateCrewIDCon.Close()
                    End Using
                End If

            Loop

            MainDBCon.Close()
        End Using

        ' so now the CrewRoster array contains all of the information we need to calculate crew requirements
        ' Any blocks with the same CrewRef need to be checked - the CrewReq of each is raised
        ' to the highest CrewReq found for that CrewRef

        Try
            ' Every block takes the largest CrewReq among all blocks with the same CrewRef. A crew
            ' that needs 3 members on one leg therefore reports 3 for all its blocks. These raised
            ' values stay in the array and are passed to frmCrewing. Any exception in this pass is
            ' swallowed.
            Dim first As Integer = 0
            Dim last As Integer = 0
            For first = 0 To CrewRoster.Length - 1
                ' page through the crew roster record (the first) and update the CrewReq variable for all which share the same crew ref (last)
                Dim tmpRef As Integer = CrewRoster(first).CrewRef
                For last = 0 To CrewRoster.Length - 1
                    If CrewRoster(last).CrewRef = tmpRef Then
                        If CrewRoster(last).CrewReq > CrewRoster(first).CrewReq Then CrewRoster(first).CrewReq = CrewRoster(last).CrewReq
                    End If
                Next
            Next
        Catch

        End Try

        ' All sectors have now been around, all tagged with a reference number
        ' Before we update the pax squawk table with the crew refs, let's check to see who's free
        Dim gotAll As Boolean = True
        Using MainDBCon = New SQLiteConnection(myPlayerConnectionString)
            MainDBCon.Open()
            crewRosterIndex = 0
            ' This loop walks roster entries 0 to crewCount - 1 and reads each entry's CrewRef and
            ' CrewReq. For each sector tagged with that crew, it checks that the first CrewReq
            ' crew slots hold ids above 0. A CrewReq outside 1 to 4 matches no case and leaves
            ' gotAll unchanged.
            For crewRosterIndex = 0 To crewCount - 1
                Dim pCmd = New SQLiteCommand("SELECT * FROM Sector WHERE SectorFleetId = @fleetid and SectorCrewId = @crew", MainDBCon)
                pCmd.Parameters.AddWithValue("@fleetid", myFleetId)
                pCmd.Parameters.AddWithValue("@crew", CrewRoster(crewRosterIndex).CrewRef)
                Dim pdr As SQLiteDataReader = pCmd.ExecuteReader
                If pdr.HasRows Then
                    Do While pdr.Read
                        Select Case CrewRoster(crewRosterIndex).CrewReq
                            Case 1
                                If pdr("SectorCrewId_1") > 0 Then
                                Else
                                    gotAll = False
                                End If
                            Case 2
                                If pdr("SectorCrewId_1") > 0 And pdr("SectorCrewId_2") > 0 Then
                                Else
                                    gotAll = False
                                End If
                            Case 3
                                If pdr("SectorCrewId_1") > 0 And pdr("SectorCrewId_2") > 0 And pdr("SectorCrewId_3") > 0 Then
                                Else
                                    gotAll = False
                                End If
                            Case 4
                                If pdr("SectorCrewId_1") > 0 And pdr("SectorCrewId_2") > 0 And pdr("SectorCrewId_3") > 0 And pdr("SectorCrewId_4") > 0 Then
                                Else
                                    gotAll = False
                                End If
                        End Select
                    Loop
                End If
                pdr.Close()
            Next
            MainDBCon.Close()
        End Using

        Dim cancelled As Boolean = False
        ' gotAll is set to False here. The crew-count message and the crewing dialogs therefore
        ' follow whenever SkipAssignment is False.
        gotAll = False
        If Not gotAll Then
            Dim crewText As String = "crews"
            If crewCount = 1 Then crewText = "crew"
            If Not SkipAssignment Then
                XtraMessageBox.Show("You require " & crewCount.ToString & " " & crewText & " for this schedule", "Crews Required", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
                Dim tmpString As String = ""
                Dim debugIndex As Integer
                For debugIndex = 0 To CrewRoster.Length - 1
                    tmpString = tmpString & CrewRoster(debugIndex).CrewRef & vbTab & CrewRoster(debugIndex).CrewReq.ToString & vbTab & CrewRoster(debugIndex).CrewFlyStartTime & vbTab & CrewRoster(debugIndex).CrewFlyEndTime & vbCrLf
                Next
                Dim outerLoop As Integer = 0
                For outerLoop = 0 To crewCount - 1
                    Dim rosterIndex As Integer = 0
                    ' This finds the first block of crew outerLoop + 1. Every crew number from 1
                    ' to crewCount was given at least one block when it was created, so the search
                    ' stops inside the array.
                    Do While CrewRoster(rosterIndex).CrewRef <> outerLoop + 1
                        rosterIndex = rosterIndex + 1
                    Loop
                    ' frmCrewing receives the aircraft, the crew number, the crew's raised size,
                    ' the total number of crews and this crew's position in the sequence. Any
                    ' result other than OK marks the run as cancelled and skips the remaining
                    ' crews.
                    Dim crewingDialog As New frmCrewing(myFleetId, CrewRoster(rosterIndex).CrewRef, CrewRoster(rosterIndex).CrewReq, crewCount, outerLoop + 1)
                    crewingDialog.StartPosition = FormStartPosition.CenterParent
                    If crewingDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                        cancelled = True
                    End If
                    crewingDialog.Dispose()
                    If cancelled Then Exit For
                Next
            Else

            End If
        End If

        ' The consistency check runs even after a cancel, and it runs non-silently. It can
        ' therefore show its sequencing message and reset sector statuses to No Crew or Pending.
        pax_check_consistency(myFleetId, False)

        If isMyPaxSectorListOpen Then myPaxSectorList.refresh_all_no_filter()

        If cancelled Then Return False
        Return True

    End Function

    ''' <summary>
    ''' Catches up every fleet with passenger sectors. For each fleet it runs the consistency check,
    ''' then steps one day at a time from that fleet's oldest SectorLastProcessed to today's UTC
    ''' midnight. On each day it processes the sectors scheduled for that weekday. It has no
    ''' declared type, so it returns an Object: False if the first query fails, True otherwise.
    ''' </summary>
    Public Function process_Pax_Sectors(Optional ByVal silent As Boolean = True)
        ' first lets see if we have a problem....
        Dim PaxConflict As Boolean = False

        ' first update ALL PAX sectors
        Dim fleetIdLIst As New List(Of Integer)
        Dim fleetListIndex As Integer = 0
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        ' Fleet ids are de-duplicated in memory by a linear search of fleetIdLIst. Each fleet is
        ' therefore processed once, however many sectors it has.
        Dim readCMD As New SQLiteCommand("SELECT SectorFleetId FROM Sector", myConnection)
        Dim dr As SQLiteDataReader
        Try
            dr = readCMD.ExecuteReader
        Catch ex As Exception
            dr = Nothing
            myConnection.Close()
            Return False
        End Try
        If dr.HasRows Then
            Do While dr.Read
                Dim n As Integer = 0
                Dim tmpfleet As Boolean = False
                For n = 0 To fleetIdLIst.Count - 1
                    If fleetIdLIst(n) = dr("SectorFleetId") Then
                        tmpfleet = True
                        Exit For
                    End If
                Next
                If Not tmpfleet Then
                    fleetIdLIst.Add(dr("SectorFleetId"))
                    fleetListIndex = fleetListIndex + 1
                End If
            Loop
        End If
        dr.Close()

        For fleetListIndex = 0 To fleetIdLIst.Count - 1
            Application.DoEvents()
            Console.Write("Fleet ID: " & fleetIdLIst(fleetListIndex).ToString)
            ' now lets check out consistency
            Dim myReturn = pax_check_consistency(fleetIdLIst(fleetListIndex), silent)
            If myReturn <> True Then PaxConflict = True

            ' The smallest SectorLastProcessed gives the first day to replay. A fleet with no rows
            ' starts at the current UTC time, so its day loop does not run.
            readCMD.CommandText = "SELECT SectorLastProcessed FROM Sector WHERE SectorFleetId = @fleetid ORDER BY SectorLastProcessed ASC"
            readCMD.Parameters.Clear()
            readCMD.Parameters.AddWithValue("@fleetid", fleetIdLIst(fleetListIndex))

            Dim StartDate As DateTime
            dr = readCMD.ExecuteReader
            If dr.HasRows Then
                dr.Read()
                StartDate = dr("SectorLastProcessed")
            Else
                StartDate = Now.ToUniversalTime
            End If
            dr.Close()

            ' first off, re-process this starting at the date it was processed last on!

            Dim myDate As DateTime = StartDate
            ' The loop bound is today's UTC date at midnight, rebuilt from a short-date string.
            ' Parsing it therefore follows the current culture's date format. Today itself is left
            ' to process_Pax_Sectors_TODAY.
            Do While myDate < Now.ToUniversalTime.ToShortDateString & " 00:00:00"
                SplashScreenManager.Default.SetWaitFormDescription("Passenger Flights - " & myDate.ToString(ddMM))
                Dim myDayNum As Integer = 0
                ' The weekday is mapped onto the same 1 (Monday) to 7 (Sunday) numbering that
                ' SectorDepartDay and getPaxDay use.
                Select Case myDate.DayOfWeek
                    Case DayOfWeek.Monday : myDayNum = 1
                    Case DayOfWeek.Tuesday : myDayNum = 2
                    Case DayOfWeek.Wednesday : myDayNum = 3
                    Case DayOfWeek.Thursday : myDayNum = 4
                    Case DayOfWeek.Friday : myDayNum = 5
                    Case DayOfWeek.Saturday : myDayNum = 6
                    Case DayOfWeek.Sunday : myDayNum = 7
                End Select

                ' Completed sectors whose last processing is more than two days before the day
                ' being replayed go back to Pending. This lets the weekly schedule fly them again.
                Dim pCommand As New SQLiteCommand("UPDATE Sector SET SectorStatus = 'Pending' WHERE SectorFleetId = @fleetid AND SectorStatus = 'Completed' AND SectorLastProcessed < @mydate", myConnection)
                pCommand.Parameters.AddWithValue("@fleetid", fleetIdLIst(fleetListIndex))
                pCommand.Parameters.AddWithValue("@mydate", myDate.AddDays(-2))
                pCommand.ExecuteNonQuery()
                pCommand = Nothing

                ' Problem sectors...?
                ' DAY 1
                ' Sector A - depart 0600 day 1
                ' Sector B - depart 0700 day 1 arrives 0900 day 1

                Dim mylastProcessedDate As Date = Now.ToUniversalTime

                ' Only sectors not yet processed today are picked. These are the sectors scheduled
                ' for the replayed weekday, plus In Flight sectors that departed on that weekday
                ' or earlier.
                mylastProcessedDate = mylastProcessedDate.ToShortDateString & " 00:00:00"

                Dim updateCMD As New SQLiteCommand("SELECT * FROM Sector WHERE (SectorFleetId = @fleetid AND SectorDepartDay = @myday AND SectorLastProcessed < @procDate) OR (SectorFleetId = @fleetid AND SectorDepartDay <= @myday AND SectorStatus = 'In Flight' AND SectorLastProcessed < @procDate) ORDER BY SectorDepartMins", myConnection)
                updateCMD.Parameters.AddWithValue("@fleetid", fleetIdLIst(fleetListIndex))
                updateCMD.Parameters.AddWithValue("@myday", myDayNum)
                updateCMD.Parameters.AddWithValue("@procDate", mylastProcessedDate)
                Dim mydr As SQLiteDataReader = updateCMD.ExecuteReader
                If mydr.HasRows Then
                    Do While mydr.Read
                        Application.DoEvents()
                        Dim mysector As New clsSector(mydr("SectorId"))
                        Dim mystartDay As Integer = 0
                        ' This converts the week-minute departure into minutes after midnight of
                        ' its own day. For example, Wednesday (day 3) at 07:30 is stored as 2 ×
                        ' 1440 + 450 = 3330, and 3330 − 2880 = 450, so Process receives myDate's
                        ' midnight plus 450 minutes.
                        mystartDay = mydr("SectorDepartMins") - ((mydr("SectorDepartDay") - 1) * 1440)
                        ' The sector's result from Process is not inspected. The second argument
                        ' is True here, whereas the today pass calls Process with False.
                        Dim tmpReturn As Object = mysector.Process(myDate.Date.AddMinutes(mystartDay), True)
                        If Not silent Then MsgBox(mydr("SectorID") & " done")
                    Loop
                End If
                mydr.Close()

                myDate = myDate.AddDays(1)
            Loop
        Next
        myConnection.Close()
        myConnection = Nothing

        If PaxConflict Then
            myMainForm.Show_Problem_alert("Problem with Pax Schedule", "One or more of your pax sectors do not sequence correctly, or you are missing crew assignments!")
        End If


        Console.WriteLine("FIRST PAX CHECK DONE!!!!!!!!!!!!!")


        Return True
    End Function

    ''' <summary>
    ''' Handles only the current UTC weekday. Each Pending or In Flight sector of each fleet is
    ''' placed relative to now. A sector that has not departed is kept Pending. One that is airborne
    ''' puts its crew and aircraft into flight. One that has arrived is processed and its crew is
    ''' released. The function has no declared type and returns False if the fleet query fails, and
    ''' Nothing otherwise.
    ''' </summary>
    Public Function process_Pax_Sectors_TODAY(Optional silent As Boolean = True)
        ' first update ALL PAX sectors
        Dim fleetIdLIst(0) As Integer
        Dim fleetListIndex As Integer = 0
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim readCMD As New SQLiteCommand("SELECT DISTINCT SectorFleetId AS FleetId FROM Sector", myConnection)
        Dim dr As SQLiteDataReader
        Try
            dr = readCMD.ExecuteReader
        Catch ex As Exception
            dr = Nothing
            myConnection.Close()
            Return False
        End Try
        If dr.HasRows Then
            Do While dr.Read
                ReDim Preserve fleetIdLIst(fleetListIndex)
                fleetIdLIst(fleetListIndex) = dr("FleetId")
                fleetListIndex = fleetListIndex + 1
            Loop
        End If
        dr.Close()

        For fleetListIndex = 0 To fleetIdLIst.Length - 1
            ' first look and see if this aircraft has a pax flight needing processed
            Console.WriteLine("FLEET ID: " & fleetIdLIst(fleetListIndex).ToString)
            Dim myDate As Date = Now.ToUniversalTime

            ' This is the same two-day reset of Completed sectors to Pending as in the catch-up
            ' pass, measured from now instead of from a replayed day.
            Dim pCommand As New SQLiteCommand("UPDATE Sector SET SectorStatus = 'Pending' WHERE SectorFleetId = @fleetid AND SectorStatus = 'Completed' AND SectorLastProcessed < @mydate", myConnection)
            pCommand.Parameters.AddWithValue("@fleetid", fleetIdLIst(fleetListIndex))
            pCommand.Parameters.AddWithValue("@mydate", myDate.ToUniversalTime.AddDays(-2))
            pCommand.ExecuteNonQuery()
            pCommand = Nothing

            ' Problem sectors...?
            ' DAY 1
            ' Sector A - depart 0600 day 1
            ' Sector B - depart 0700 day 1 arrives 0900 day 1

            Dim myDayNum As Integer = 0
            Select Case myDate.ToUniversalTime.DayOfWeek
                Case DayOfWeek.Monday : myDayNum = 1
                Case DayOfWeek.Tuesday : myDayNum = 2
                Case DayOfWeek.Wednesday : myDayNum = 3
                Case DayOfWeek.Thursday : myDayNum = 4
                Case DayOfWeek.Friday : myDayNum = 5
                Case DayOfWeek.Saturday : myDayNum = 6
                Case DayOfWeek.Sunday : myDayNum = 7
            End Select
            Console.WriteLine("DAY NUMBER: " & myDate.ToUniversalTime.ToString & ", " & myDayNum)


            ' Only today's Pending and In Flight rows are read. A No Crew or Sequence sector is
            ' never moved into flight or processed here.
            Dim updateCMD As New SQLiteCommand("SELECT * FROM Sector WHERE  SectorFleetId = @fleetid AND SectorDepartDay = @myday AND (SectorStatus = 'Pending' OR SectorStatus = 'In Flight') ORDER BY SectorDepartMins", myConnection)
            updateCMD.Parameters.AddWithValue("@fleetid", fleetIdLIst(fleetListIndex))
            updateCMD.Parameters.AddWithValue("@myday", myDayNum)
            Dim mydr As SQLiteDataReader = updateCMD.ExecuteReader
            If mydr.HasRows Then
                Do While mydr.Read
                    If mydr("SectorLastProcessed") < Now.ToUniversalTime Then
                        Console.WriteLine("Sector ID: " & mydr("SectorId") & " - " & mydr("SectorLastProcessed").ToString & " - " & Now.ToUniversalTime.ToString)

                        ' Everything here is in base-minute units - but the sector could go over midnight (at base) so depart time is relative to the 0000, the duration is relative to the departure time.....
                        ' so if we base EVERYTHING on base-minutes than there's a problem as we have arrival, for example at 10pm, for a flight just after midnight.....
                        Dim mystartDay As Integer = mydr("SectorDepartMins") - ((mydr("SectorDepartDay") - 1) * 1440)
                        ' Both times are measured from midnight of the departure day. An arrival
                        ' past midnight therefore exceeds 1440 and lands on the next calendar day.
                        ' For example, a Tuesday departure at 1440 + 1380 = 2820 with an arrival
                        ' at 2940 gives 1380 and 1500, which is 23:00 today and 01:00 tomorrow.
                        Dim myFinishday As Integer = mydr("SectorArrivalMins") - ((mydr("SectorDepartDay") - 1) * 1440)
                        Dim myDepart As DateTime = Now.ToUniversalTime.ToShortDateString & " 00:00:00"
                        myDepart = myDepart.AddMinutes(mystartDay)
                        Dim myArrive As DateTime = Now.ToUniversalTime.ToShortDateString & " 00:00:00"
                        myArrive = myArrive.AddMinutes(myFinishday)

                        Dim myLastProcessed As DateTime = mydr("SectorLastProcessed")

                        Console.WriteLine("Sector ID: " & mydr("SectorId".ToString) & " - NEEDS CHECKED")

                        ' here we need to check IN or OUT of sector - dep day will be the same as arrival day for today-only flights
                        If myDepart > Now.ToUniversalTime Then
                            ' We haven't Departed yet...
                            Dim mysector As New clsSector(mydr("SectorId"))
                            If mysector.Status = "Flown" Then
                            Else
                                ' A sector that has not departed yet is forced back to Pending
                                ' unless it is already Flown.
                                mysector.Status = "Pending"
                                mysector.Save()
                            End If
                            If Not silent Then
                            End If
                            Console.WriteLine("Sector ID: " & mydr("SectorId".ToString) & " - NOT DEPARTED")
                        ElseIf myDepart < Now.ToUniversalTime And myArrive > Now.ToUniversalTime Then
                            ' So we have already Departed but not yet arrived
                            'Process aircraft, in sector from Crew and disable crews

                            Dim mysector As New clsSector(mydr("SectorId"))
                            If mysector.Status = "Flown" Then

                            ElseIf mysector.Status = "Pending" Then
                                ' first get crew info
                                Dim myCrewIds(3) As Integer
                                ' A null crew slot stays 0, and 0 is treated as an empty slot
                                ' throughout.
                                If Not IsDBNull(mydr("SectorCrewId_1")) Then myCrewIds(0) = mydr("SectorCrewId_1")
                                If Not IsDBNull(mydr("SectorCrewId_2")) Then myCrewIds(1) = mydr("SectorCrewId_2")
                                If Not IsDBNull(mydr("SectorCrewId_3")) Then myCrewIds(2) = mydr("SectorCrewId_3")
                                If Not IsDBNull(mydr("SectorCrewId_4")) Then myCrewIds(3) = mydr("SectorCrewId_4")

                                ' now change all status of the pilots to In Flight
                                Dim myLoop As Integer = 0
                                For myLoop = 0 To 3
                                    If myCrewIds(myLoop) > 0 Then

                                        Dim mypilot As New Pilot(myCrewIds(myLoop))
                                        mypilot.Status = "In Flight"
                                        mypilot.Busy = True
                                        mypilot.FleetId = mydr("SectorFleetId")
                                        mypilot.Save()
                                    End If
                                Next
                                ' now update the aircraft to reflect the fact that it's In Flight
                                Dim myFleet As New FleetAircraft(mydr("SectorFleetId"))
                                myFleet.Status = "In Flight"
                                myFleet.IsFlying = True
                                ' Only filled slots overwrite the aircraft's pilot fields. An
                                ' empty slot leaves whatever pilot the field held before.
                                If myCrewIds(0) > 0 Then myFleet.CurrentPilot = myCrewIds(0)
                                If myCrewIds(1) > 0 Then myFleet.CurrentPilot2 = myCrewIds(1)
                                If myCrewIds(2) > 0 Then myFleet.CurrentPilot3 = myCrewIds(2)
                                If myCrewIds(3) > 0 Then myFleet.CurrentPilot4 = myCrewIds(3)
                                myFleet.Save()
                                If Not silent Then
                                End If
                                ' finally - update the sector status
                                mysector.Status = "In Flight"
                                mysector.Save()

                                Console.WriteLine("Sector ID: " & mydr("SectorId".ToString) & " - IN-FLIGHT")

                            End If

                        ElseIf myDepart < Now.ToUniversalTime And myArrive < Now.ToUniversalTime Then
                            ' just process this sector to FLIGHT RUNS
                            Dim mysector As New clsSector(mydr("SectorId"))
                            If mysector.Status = "Flown" Then
                                ' A Flown sector is only processed. The crew release and job
                                ' counting below run only for sectors that had not reached Flown.
                                Dim myreturn = mysector.Process(Now.ToUniversalTime, False)
                            Else
                                Dim tmpReturn As Object = mysector.Process(Now.ToUniversalTime, False)
                                ' first get crew info
                                Dim myCrewIds(3) As Integer
                                If Not IsDBNull(mydr("SectorCrewId_1")) Then myCrewIds(0) = mydr("SectorCrewId_1")
                                If Not IsDBNull(mydr("SectorCrewId_2")) Then myCrewIds(1) = mydr("SectorCrewId_2")
                                If Not IsDBNull(mydr("SectorCrewId_3")) Then myCrewIds(2) = mydr("SectorCrewId_3")
                                If Not IsDBNull(mydr("SectorCrewId_4")) Then myCrewIds(3) = mydr("SectorCrewId_4")

                                Dim myLoop As Integer = 0
                                For myLoop = 0 To 3
                                    If myCrewIds(myLoop) > 0 Then
                                        Dim mypilot As New Pilot(myCrewIds(myLoop))
                                        ' The pilot's pax job count rises only when the two
                                        ' airports are more than 40 distance units apart. Every
                                        ' pilot in a filled slot is set Idle and not busy either
                                        ' way.
                                        If AirportDistance(mysector.FromICAO, mysector.ToICAO) > 40 Then mypilot.PaxJobsCompleted = mypilot.PaxJobsCompleted + 1
                                        mypilot.Status = "Idle"
                                        mypilot.Busy = False
                                        mypilot.Save()
                                    End If
                                Next

                                If Not silent Then MsgBox(mydr("SectorID") & " done")
                            End If
                            Console.WriteLine("Sector ID: " & mydr("SectorId".ToString) & " -  FLOWN/COMPLETE")
                        End If
                    End If

                Loop
            End If
            mydr.Close()
        Next
        myConnection.Close()
        myConnection = Nothing

        If isMyPaxSectorListOpen Then myPaxSectorList.refresh_all_no_filter()
    End Function


    ''' <summary>
    ''' Walks one aircraft's sectors in departure order and compares each departure airport with the
    ''' previous sector's arrival airport. The function has no declared type and returns True or
    ''' False inside an Object. It returns False if any consecutive pair breaks the chain, and shows
    ''' a message unless silent is set.
    ''' </summary>
    Public Function pax_check_consistency(myFleetId As Integer, silent As Boolean)
        Dim ReturnBoolean As Boolean = True

        Dim mMainDbCon = New SQLiteConnection(myPlayerConnectionString)
        mMainDbCon.Open()
        Dim pCommand = New SQLiteCommand("SELECT * FROM Sector WHERE SectorFleetId = @fleetId ORDER BY SectorDepartMins ASC", mMainDbCon)
        pCommand.Parameters.AddWithValue("@fleetId", myFleetId)
        Dim mDr = pCommand.ExecuteReader
        Dim lastAirport As String = ""
        Do While mDr.Read
            If mDr("SectorStatus") = "Conflict" Then
                Console.WriteLine("Conflict")
            End If
            ' When the sector departs from where the previous one arrived, only its crew is
            ' checked. Sectors that are Flown or Conflict are left untouched.
            If lastAirport <> "" And lastAirport = mDr("SectorFromICAO") Then
                ' check crew status of current sector
                ' if flown or in flight then leave - nothing else to do....
                ' check if the CrewNumReq has a SectorCrewId_# > 0 for each required crew member
                Dim crewYes As Boolean = False
                Dim mySector As New clsSector(mDr("SectorID"))
                If mySector.Status <> "Flown" And mySector.Status <> "Conflict" Then
                    ' The crew is complete when the first SectorCrewNumReq slots hold ids above 0.
                    ' A required count of 0, or one above 4, never counts as complete, so such a
                    ' sector becomes No Crew.
                    If mySector.SectorCrewNumReq > 0 Then
                        If mySector.SectorCrewNumReq = 1 Then
                            If mySector.SectorCrewId_1 > 0 Then crewYes = True
                        ElseIf mySector.SectorCrewNumReq = 2 Then
                            If mySector.SectorCrewId_1 > 0 And mySector.SectorCrewId_2 > 0 Then crewYes = True
                        ElseIf mySector.SectorCrewNumReq = 3 Then
                            If mySector.SectorCrewId_1 > 0 And mySector.SectorCrewId_2 > 0 And mySector.SectorCrewId_3 > 0 Then crewYes = True

                        ElseIf mySector.SectorCrewNumReq = 4 Then
                            If mySector.SectorCrewId_1 > 0 And mySector.SectorCrewId_2 > 0 And mySector.SectorCrewId_3 > 0 And mySector.SectorCrewId_4 > 0 Then crewYes = True
                        End If
                    End If
                    If Not crewYes Then
                        mySector.Status = "No Crew"
                        mySector.Save()
                    Else
                        ' A fully crewed sector leaves Sequence or No Crew for Pending. Other
                        ' statuses such as In Flight or Completed are saved unchanged.
                        If mySector.Status = "Sequence" Or mySector.Status = "No Crew" Then
                            mySector.Status = "Pending"
                        End If
                        mySector.Save()
                    End If
                End If
            ElseIf lastAirport <> "" And lastAirport <> mDr("SectorFromICAO") Then
                ' A break in the chain marks this sector Sequence whatever its current status,
                ' even Flown or In Flight. The whole check then reports False.
                ReturnBoolean = False
                Dim mySector As New clsSector(mDr("SectorID"))
                mySector.Status = "Sequence"
                mySector.Save()
            Else
                ' lastAirport = "" - should only happen to the first sector in the list
                Dim crewYes As Boolean = False
                ' The first sector has no predecessor, so it only gets the crew check. Only
                ' consecutive pairs are compared, and the last arrival is not checked against the
                ' first departure.
                Dim mySector As New clsSector(mDr("SectorID"))
                If mySector.Status <> "Flown" And mySector.Status <> "Conflict" Then
                    If mySector.SectorCrewNumReq > 0 Then
                        If mySector.SectorCrewNumReq = 1 Then
                            If mySector.SectorCrewId_1 > 0 Then crewYes = True
                        ElseIf mySector.SectorCrewNumReq = 2 Then
                            If mySector.SectorCrewId_1 > 0 And mySector.SectorCrewId_2 > 0 Then crewYes = True
                        ElseIf mySector.SectorCrewNumReq = 3 Then
                            If mySector.SectorCrewId_1 > 0 And mySector.SectorCrewId_2 > 0 And mySector.SectorCrewId_3 > 0 Then crewYes = True

                        ElseIf mySector.SectorCrewNumReq = 4 Then
                            If mySector.SectorCrewId_1 > 0 And mySector.SectorCrewId_2 > 0 And mySector.SectorCrewId_3 > 0 And mySector.SectorCrewId_4 > 0 Then crewYes = True
                        End If
                    End If
                    If Not crewYes Then
                        mySector.Status = "No Crew"
                        mySector.Save()
                    Else
                        If mySector.Status = "Sequence" Or mySector.Status = "No Crew" Then
                            mySector.Status = "Pending"
                        End If
                        mySector.Save()
                    End If
                End If
                ' Any other status of the first sector is set to Pending; one In Flight, Conflict
                ' or Completed keeps its state.
                If mySector.Status <> "Sequence" And mySector.Status <> "No Crew" And mySector.Status <> "Flown" And mySector.Status <> "In Flight" And mySector.Status <> "Conflict" And mySector.Status <> "Completed" Then mySector.Status = "Pending"
                mySector.Save()
            End If
            ' The next sector is compared with this arrival airport. An empty SectorToICAO would
            ' make the next sector be handled as if it were first.
            lastAirport = mDr("SectorToICAO")
        Loop
        mDr.Close()
        mMainDbCon.Close()

        ' An open sector list is refreshed so that it shows the statuses just saved.
        If isMyPaxSectorListOpen Then myPaxSectorList.refresh_all_no_filter()

        If ReturnBoolean = False Then
            If Not silent Then XtraMessageBox.Show("Your passenger schedule is not complete - check that departure/arrival points are in the correct sequence and add flights where necessary", "Sectors do not sequence correctly", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation)
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Turns a SectorDepartDay number into a short day name, using the same 1 (Monday) to 7
    ''' (Sunday) numbering as the day mapping in the processing functions. Any other number gives an
    ''' empty string.
    ''' </summary>
    Public Function getPaxDay(num As Integer) As String
        Dim myString As String = ""
        Select Case num
            Case 1 : myString = "Mon"
            Case 2 : myString = "Tue"
            Case 3 : myString = "Wed"
            Case 4 : myString = "Thu"
            Case 5 : myString = "Fri"
            Case 6 : myString = "Sat"
            Case 7 : myString = "Sun"
            Case Else
                myString = ""
        End Select
        Return myString
    End Function

End Module
