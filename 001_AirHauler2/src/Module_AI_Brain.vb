Module Module_AI_Brain

    ''' <summary>
    ''' Runs one think pass, at the current time, for every pilot whose PilotId is above 1. Returns
    ''' True if any of them reported being busy with a task.
    ''' </summary>
    Public Function AI_Think() As Boolean
        Dim mybool As Boolean = False

        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Pilot WHERE PilotId > 1", myconn)
        Dim dr As Devart.Data.SQLite.SQLiteDataReader = mycmd.ExecuteReader
        While dr.Read
            If do_AI_think(dr.Item("PilotId"), Now) = True Then mybool = True
        End While

        Return mybool

    End Function

    ''' <summary>
    ''' Catches up from the earliest pending AI task or job assignment to Now. Returns False only
    ''' when both AI_Task and AI_Job are empty, and True after any replay.
    ''' </summary>
    Public Function AI_Initial_Think() As Boolean
        Console.WriteLine("AI Initial Think")
        Dim mydate As Date
        Dim mypilot As Integer
        Dim mybool As Boolean = False

        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM AI_Task ORDER BY AI_TaskETA ASC", myconn)
        Dim dr As Devart.Data.SQLite.SQLiteDataReader = mycmd.ExecuteReader

        If dr.HasRows = True Then
            dr.Read()
            mydate = dr.Item("AI_TaskETA")
            mypilot = dr.Item("AI_TaskPilot")
            mybool = True
        End If
        dr.Close()

        If mybool = False Then
            mycmd.CommandText = "SELECT * FROM AI_Job ORDER BY AI_Job_AssignedAt ASC"
            dr = mycmd.ExecuteReader
            If dr.HasRows Then
                dr.Read()
                mydate = dr.Item("AI_Job_AssignedAt")
                mypilot = dr.Item("AI_Job_PilotId")
                mybool = True
            End If
            dr.Close()
        Else
            mycmd.CommandText = "SELECT * FROM AI_Job ORDER BY AI_Job_AssignedAt ASC"
            dr = mycmd.ExecuteReader
            If dr.HasRows Then
                While dr.Read
                    ' Only a job assigned before the earliest task ETA replaces the start time and
                    ' pilot.
                    If dr.Item("AI_Job_AssignedAt") < mydate Then
                        mydate = dr.Item("AI_Job_AssignedAt")
                        mypilot = dr.Item("AI_Job_PilotId")
                        mybool = True
                    End If
                End While
            End If
            dr.Close()
        End If

        If mybool = False Then
            myconn = Nothing
            Return False

        End If

        ' This replays missed time. It starts at the earliest pending task ETA or job assignment,
        ' and each pass runs one pilot's think at that simulated time instead of Now.
        Do Until mydate >= Now
            'determine / process procedure
            Console.WriteLine("AI Proc: " & mydate.ToString & vbTab & mypilot)

            If do_AI_think(mypilot, mydate) = True Then

            End If

            mycmd.CommandText = "SELECT * FROM AI_Task ORDER BY AI_TaskETA ASC"
            dr = mycmd.ExecuteReader
            If dr.HasRows Then
                dr.Read()
                ' The next step is one minute past the earliest queued ETA, and it handles only
                ' the pilot who owns that task. The replay stops once this reaches Now, or when no
                ' task remains.
                mydate = CDate(dr.Item("AI_TaskETA")).AddMinutes(1)
                mypilot = dr.Item("AI_TaskPilot")
            Else
                mydate = Now
            End If
            dr.Close()


        Loop

        myconn.Close()
        myconn = Nothing

        Return True


    End Function

    ''' <summary>
    ''' Runs one pilot. It processes due tasks, re-times to the pilot's next task or oldest job,
    ''' then acts on their lowest AI_Job row: activity 0 flies a cargo job, 1 handles maintenance,
    ''' and 99 does nothing. Returns False when task processing returns False, when there is no job,
    ''' when a job is closed, or when a load or unload task was just queued. Otherwise it returns
    ''' True.
    ''' </summary>
    Public Function do_AI_think(ByVal myPilotId As Integer, ByVal mytime As Date) As Boolean
        'returns true, if they are doing a task, false if not

        If AI_Process_Tasks(myPilotId, mytime) = False Then
            Return False
        End If


        '2) Task Checking

        'Does the pilot have a task waiting?
        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM AI_Task WHERE AI_TaskPilot = @mypilot ORDER BY AI_TaskETA ASC", myconn)
        mycmd.Parameters.AddWithValue("@mypilot", myPilotId)
        Dim dr As Devart.Data.SQLite.SQLiteDataReader = mycmd.ExecuteReader

        If dr.HasRows = True Then
            dr.Read()
            ' With a task queued, time moves to that task's ETA, which can be later than the time
            ' passed in.
            mytime = dr.Item("AI_TaskETA")
        Else
            'find next ETA of next Job
            Dim myconn3 As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            myconn3.Open()
            Dim mycmd3 As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM AI_Job WHERE AI_Job_PilotId = @pilotid ORDER BY AI_Job_AssignedAt ASC", myconn3)
            mycmd3.Parameters.AddWithValue("@pilotid", myPilotId)
            Dim dr3 As Devart.Data.SQLite.SQLiteDataReader = mycmd3.ExecuteReader
            If dr3.HasRows Then
                While dr3.Read
                    ' With no task queued, time can only move back, to the oldest job assignment
                    ' before the passed time.
                    If dr3.Item("AI_Job_AssignedAt") < mytime Then
                        mytime = dr3.Item("AI_Job_AssignedAt")
                    End If
                End While
            End If
            dr3.Close()
            myconn3.Close()
        End If
        dr.Close()

        'delete all existing Activity Process: AI_TaskType = 9999 
        mycmd = New Devart.Data.SQLite.SQLiteCommand("DELETE FROM AI_Task WHERE AI_TaskType = 9999 and AI_TaskPilot = @pilotId", myconn)
        mycmd.Parameters.AddWithValue("@pilotId", myPilotId)
        mycmd.ExecuteNonQuery()

        myconn.Close()

        'process tasks up to current time, without recursion
        If AI_Process_Tasks(myPilotId, mytime) = False Then
            Return False
        End If

        '3) Begin AI Job Management
        '3 A) If they are in an activity / at a base- (specific for bases ??
        '3 AA) If a job has not been checked for previously (done first time)
        '3 AAA) If no Fleet is assigned, then pick up first fleet
        '3 AB) If at the location
        '3 ABA) If Onboard, skip / if not onboard begin job
        '3 AC) If not at the location, get there using a 'leg' of the job that is most efficient logistically
        '3 AD) If a fleet is being usesd, and the current LakpFlight is complete, then use the next fleet / 
        '3 AF) If no more legs are available, re-check job - same source and destination, start again

        'they are ready for a job


        Dim myconn2 As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn2.Open()
        Dim mycmd2 As New Devart.Data.SQLite.SQLiteCommand("", myconn2)
        Dim myjobid As Integer = 0
        Dim mylocation As String
        Dim myfleetid As Integer = 0
        Dim myactivity As Integer = 0

        myactivity = AI_get_current_Activity(myPilotId)
        ' Activity comes from the pilot's lowest AI_JobId row, so only that row drives the pilot.
        If myactivity = 0 Then 'Fly Leg
            myjobid = AI_get_current_Job_id(myPilotId)

            ' With no AI_Job row the pilot is set Idle, unless Busy, in which case the status is
            ' left as it is.
            If myjobid = 0 Then
                'They have no job, set them to idle
                Dim p1 As New Pilot(myPilotId)
                If p1.Busy = False Then
                    p1.Status = "Idle"
                    p1.Save()
                End If

                myconn2.Close()
                myconn2 = Nothing
                Return False
            End If

            'Get Current Fleet Id
            myfleetid = AI_get_Fleet_for_JobId(myjobid, myPilotId)

            'Is job completed?
            If AI_check_job_complete(myjobid) = True Then
                'mark as complete, increment JobsCompleted / remove job from AI_Job Table
                mycmd2.Parameters.Clear()
                mycmd2.CommandText = "SELECT AI_Job_Delivered FROM AI_Job WHERE AI_Job_JobId = @jobId AND AI_Job_PilotId = @pilotId"
                mycmd2.Parameters.AddWithValue("@jobId", myjobid)
                mycmd2.Parameters.AddWithValue("@pilotId", myPilotId)
                Dim myvar As Object = mycmd2.ExecuteScalar
                ' JobsCompleted goes up only if an unload was queued for this job and pilot,
                ' because AI_check_offload_Cargo is what sets AI_Job_Delivered. A job that ends
                ' without one is removed with no credit. With no row, ExecuteScalar gives Nothing,
                ' which passes IsDBNull and converts to 0, so there is no credit either.
                If IsDBNull(myvar) = False Then
                    If CInt(myvar) > 0 Then
                        Dim p1 As New Pilot(myPilotId)
                        p1.JobsCompleted += 1
                        p1.Save()
                    End If
                End If

                ' This DELETE reuses the @jobId and @pilotId parameters still bound from the
                ' SELECT above, so it removes only this pilot's row for this job. Clearing the
                ' parameters between the two statements would leave the DELETE without values.
                mycmd2.CommandText = "DELETE FROM AI_Job WHERE AI_Job_JobId = @jobId AND AI_Job_PilotId = @pilotId"
                mycmd2.ExecuteNonQuery()

                myconn2.Close()
                myconn2 = Nothing
                Return False

            End If

            'check location
            If pilot_Get_location(myPilotId) = fleet_getLocation(myfleetid) Then
                'They are in position with their fleet
            Else
                'They are not in position, need to go to the aircraft
                'What time will ETA be?
                AI_3A_pilot_travel_to(myPilotId, fleet_getLocation(myfleetid), mytime)
                myconn2.Close()
                myconn2 = Nothing
                Return True
            End If


            'Get Aircraft
            mycmd2.CommandText = "SELECT FleetCurrentPilot, FleetCurrentPilot2 FROM Fleet WHERE FleetId = @fleetId"
            mycmd2.Parameters.Clear()
            mycmd2.Parameters.AddWithValue("@fleetId", myfleetid)

            Dim f1 As New FleetAircraft(myfleetid)

            ' Holding either seat counts as having the aircraft.
            If f1.CurrentPilot = myPilotId Or f1.CurrentPilot2 = myPilotId Then
                'Then we know that they are the current pilot and can move on to the loading / position phase

            Else

                ' A nonzero CurrentPilot that is not this pilot means the aircraft is taken, so
                ' the pilot waits and the pass ends with True. A free aircraft is claimed only in
                ' the first seat.
                If f1.CurrentPilot <> 0 And Not f1.CurrentPilot = myPilotId Then
                    'end the AI THink here
                    myconn2.Close()
                    myconn2 = Nothing
                    Return True
                End If

                AI_3C_pilot_Get_aircraft(myPilotId, myfleetid)

            End If

            'Are we at the start location?
            If pilot_Get_location(myPilotId) = CargoJob_get_StartICAO(myjobid) Then
                'Yes at start location, check off loading any cargo from the job explicitly
                If AI_check_offload_Cargo(myPilotId, myfleetid, pilot_Get_location(myPilotId), mytime) = True Then
                    myconn2.Close()
                    myconn2 = Nothing
                    Return False
                End If

                'Check loading any Cargo from the start location to this job
                If AI_check_load_cargo_job(myPilotId, myfleetid, myjobid, mytime) = True Then
                    myconn2.Close()
                    myconn2 = Nothing
                    Return False
                End If

                'is this job does not have any cargo onboard, then 
                If AI_job_cargo_onboard(myFleetid, myJobid) = True Then
                    'Yes then we are ok to move along
                    AI_4C_Position_to(myPilotId, myfleetid, CargoJob_get_EndICAO(myJobid), mytime)
                Else
                    'No Cargo on board for this job at this location
                    'Get location with biggest cargo that is current and go there
                    Dim mynextlocation As String = ""
                    ' The job's start airport is preferred while cargo remains there; otherwise
                    ' the airport holding the largest remaining quantity for this job is chosen.
                    ' If no cargo remains anywhere, the pilot stays put.
                    mycmd2 = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM BaseCargo WHERE BaseCargoJobId = @jobId AND BaseCargoQuantity > 0 AND BaseCargoICAO = @icao ORDER BY BaseCargoQuantity DESC", myconn2)
                    mycmd2.Parameters.AddWithValue("@jobId", myjobid)
                    mycmd2.Parameters.AddWithValue("@icao", CargoJob_get_StartICAO(myjobid))
                    dr = mycmd2.ExecuteReader
                    If dr.HasRows = True Then
                        mynextlocation = CargoJob_get_StartICAO(myjobid)
                    End If
                    dr.Close()
                    If mynextLocation = "" Then
                        'there is no cargo at the job start icao
                        mycmd2.CommandText = "SELECT * FROM BaseCargo WHERE BaseCargoJobId = @jobId AND BaseCargoQuantity > 0 ORDER BY BaseCargoQuantity DESC"
                        dr = mycmd2.ExecuteReader
                        If dr.HasRows = True Then
                            dr.Read()
                            mynextLocation = dr.Item("BaseCargoICAO")
                        Else
                            'What do we do when there is no Cargo at this base??
                            'just leave the pilot ready for a newer job

                        End If
                        dr.Close()
                    End If
                    If mynextLocation <> "" Then
                        'Confirm that it is is line for the next job
                        'and where they need to be at the ETA at this location
                        'If Pilot and fleet are in postion?
                        If pilot_Get_location(myPilotId) = mynextLocation And fleet_getLocation(myfleetid) = mynextLocation Then
                            'check for re-loading cargo
                            If AI_check_load_cargo_job(myPilotId, myfleetid, myjobid, mytime) = True Then
                                myconn2.Close()
                                myconn2 = Nothing
                                Return False
                            End If
                        Else
                            'Go to the location - set the Altetd to the additional time spent onboard getting here ??
                            AI_4C_Position_to(myPilotId, myfleetid, mynextLocation, mytime)
                        End If
                    Else
                        'This means there is no cargo available for this job at this time
                        'Just leave the pilot sitting here
                    End If
                End If

            ElseIf pilot_Get_location(myPilotId) = CargoJob_get_EndICAO(myJobid) Then
                'yes at end location, check offloading cargo from link job
                If AI_check_offload_Cargo(myPilotId, myFleetid, pilot_Get_location(myPilotId), mytime) = True Then
                    myconn2.Close()
                    myconn2 = Nothing
                    Return False
                End If

                'Check and Set to load any cargo at the link job start location
                Dim mynextlocation As String = ""
                mycmd2 = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM BaseCargo WHERE BaseCargoJobId = @jobId AND BaseCargoQuantity > 0 AND BaseCargoICAO = @icao ORDER BY BaseCargoQuantity DESC", myconn2)
                mycmd2.Parameters.AddWithValue("@jobId", myjobid)
                mycmd2.Parameters.AddWithValue("@icao", CargoJob_get_StartICAO(myjobid))
                dr = mycmd2.ExecuteReader
                If dr.HasRows = True Then
                    mynextlocation = CargoJob_get_StartICAO(myjobid)
                End If
                dr.Close()
                If mynextLocation = "" Then
                    'there is no cargo at the job start icao
                    mycmd2.CommandText = "SELECT * FROM BaseCargo WHERE BaseCargoJobId = @jobId AND BaseCargoQuantity > 0 ORDER BY BaseCargoQuantity DESC"
                    dr = mycmd2.ExecuteReader
                    If dr.HasRows = True Then
                        dr.Read()
                        mynextLocation = dr.Item("BaseCargoICAO")
                    Else
                        'What do we do when there is no Cargo at this base??
                        'just leave the pilot ready for a newer job

                    End If
                    dr.Close()
                End If
                If mynextLocation <> "" Then
                    'Confirm that it is is line for the next job
                    'and where they need to be at the ETA at this location
                    'If Pilot and fleet are in postion?
                    If pilot_Get_location(myPilotId) = mynextLocation And fleet_getLocation(myfleetid) = mynextLocation Then
                        'check for re-loading cargo
                        If AI_check_load_cargo_job(myPilotId, myfleetid, myjobid, mytime) = True Then
                            myconn2.Close()
                            myconn2 = Nothing
                            Return False
                        End If
                    Else
                        'Go to the location - set the Altetd to the additional time spent onboard getting here ??
                        AI_4C_Position_to(myPilotId, myfleetid, mynextLocation, mytime)
                    End If
                Else
                    'This means there is no cargo available for this job at this time
                    'Just leave the pilot sitting here
                End If


            Else

                'Is there any cargo that needs to be unloaded at this location for this 'FLIGHT' ??
                If AI_check_offload_Cargo(myPilotId, myFleetid, pilot_Get_location(myPilotId), mytime) = True Then
                    myconn2.Close()
                    myconn2 = Nothing
                    Return False
                End If

                'is this job does not have any cargo onboard, then 
                If AI_job_cargo_onboard(myFleetid, myJobid) = True Then
                    'Yes then we are ok to move along
                    AI_4C_Position_to(myPilotId, myfleetid, CargoJob_get_EndICAO(myJobid), mytime)
                Else
                    'No Cargo on board for this job at this location
                    'Get location with biggest cargo that is current and go there
                    Dim mynextlocation As String = ""
                    mycmd2 = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM BaseCargo WHERE BaseCargoJobId = @jobId AND BaseCargoQuantity > 0 AND BaseCargoICAO = @icao ORDER BY BaseCargoQuantity DESC", myconn2)
                    mycmd2.Parameters.AddWithValue("@jobId", myjobid)
                    mycmd2.Parameters.AddWithValue("@icao", CargoJob_get_StartICAO(myjobid))
                    dr = mycmd2.ExecuteReader
                    If dr.HasRows = True Then
                        mynextlocation = CargoJob_get_StartICAO(myjobid)
                    End If
                    dr.Close()
                    If mynextLocation = "" Then
                        'there is no cargo at the job start icao
                        mycmd2.CommandText = "SELECT * FROM BaseCargo WHERE BaseCargoJobId = @jobId AND BaseCargoQuantity > 0 ORDER BY BaseCargoQuantity DESC"
                        dr = mycmd2.ExecuteReader
                        If dr.HasRows = True Then
                            dr.Read()
                            mynextLocation = dr.Item("BaseCargoICAO")
                        Else
                            'What do we do when there is no Cargo at this base??
                            'just leave the pilot ready for a newer job

                        End If
                        dr.Close()
                    End If
                    If mynextLocation <> "" Then
                        'Confirm that it is is line for the next job
                        'and where they need to be at the ETA at this location
                        'If Pilot and fleet are in postion?
                        If pilot_Get_location(myPilotId) = mynextLocation And fleet_getLocation(myfleetid) = mynextLocation Then
                            'check for re-loading cargo
                            If AI_check_load_cargo_job(myPilotId, myfleetid, myjobid, mytime) = True Then
                                myconn2.Close()
                                myconn2 = Nothing
                                Return False
                            End If
                        Else
                            'Go to the location - set the Altetd to the additional time spent onboard getting here ??
                            AI_4C_Position_to(myPilotId, myfleetid, mynextLocation, mytime)
                        End If
                    Else
                        'This means there is no cargo available for this job at this time
                        'Just leave the pilot sitting here
                    End If
                End If
            End If

        ElseIf myactivity = 1 Then   'Maintenance\Repairs
            'returns true, if they are doing a task, false if not
            myjobid = AI_get_current_JobRef(myPilotId)

            'Need a different method that use on LakpFlight - Leg for repairs---
            '3 ABB) Get the Amount of Repairs (fleet.Condition)
            '3 ABB) An A Check should repair less damage than a C Check
            'A - 10% - B - 20% C - 40%
            myfleetid = AI_get_current_FleetId(myPilotId)

            'are we ready to get on with the repairs?
            mylocation = AI_get_current_Activity_Dest(myPilotId)

            'Is this aircraft at the base?
            If pilot_Get_location(myPilotId) = fleet_getLocation(myfleetid) Then
            Else
                'They are not in position, need to go to the aircraft
                'What time will ETA be?
                AI_3A_pilot_travel_to(myPilotId, fleet_getLocation(myfleetid), mytime)
                myconn2.Close()
                myconn2 = Nothing
                Return True
            End If

            'They must be in the location with the aircraft
            'Get Aircraft if they are not the current
            mycmd2.CommandText = "SELECT FleetCurrentPilot FROM Fleet WHERE FleetId = " & myfleetid.ToString
            Dim myvar As Object = mycmd2.ExecuteScalar
            ' A NULL or zero FleetCurrentPilot means the aircraft is free, and this pilot takes
            ' it.
            If IsDBNull(myvar) = False Then
                If myvar = myPilotId Then
                Else
                    'there is another pilot using the aircraft - not the current one.
                    If myvar > 0 Then
                        'Another pilot has the aircraft, quit here, wait until finished
                        myconn2.Close()
                        myconn2 = Nothing
                        Return True
                    Else
                        'The Aircraft is free, so put them on the job
                        AI_3C_pilot_Get_aircraft(myPilotId, myfleetid)

                    End If

                End If
            Else
                'they can take the aircraft
                AI_3C_pilot_Get_aircraft(myPilotId, myfleetid)

            End If

            'The fleet Is still in Position?, and repairs are still not complete?
            If pilot_Get_location(myPilotId) = mylocation And fleet_getLocation(myfleetid) = mylocation Then

                'Set the AI Finished, set a SELFDESTRUCT Record
                Dim mycmd4 As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM AI_Job WHERE AI_JobId = @id", myconn2)
                mycmd4.Parameters.AddWithValue("@id", myjobid)
                mycmd4.ExecuteNonQuery()
                myconn2.Close()
                myconn2 = Nothing
                Return True

            Else
                'Need to re-travel to the location
                AI_4C_Position_to(myPilotId, myfleetid, mylocation, mytime)
                myconn2.Close()
                myconn2 = Nothing
                Return True
            End If


        ElseIf myactivity = 99 Then      'Fuel Refueling

        End If

        myconn2.Close()
        myconn2 = Nothing

        Return True
    End Function

    Function AI_3A_pilot_travel_to(ByVal mypilot As Integer, ByVal myicao As String, ByVal myTime As Date) As Boolean

        'Add Task
        Dim traveltime As Integer = 0

        ' Both the travel time and the logged departure use the pilot's location as it is before
        ' the task is written.
        traveltime = AI_get_travel_time(pilot_Get_location(mypilot), myicao)
        Dim myloc As String = pilot_Get_location(mypilot)
        Dim sql As String = ""
        sql = "INSERT INTO AI_Task (AI_TaskPilot,AI_TaskType, AI_TaskETD, AI_TaskETA, AI_TaskFrom, AI_TaskTo, AI_TaskFleet, AI_TaskJobId, AI_TaskDesc) VALUES "
        sql &= "(@pilot, @type, @ETD, @ETA, @From, @To, @FleetId, @JobId, @Desc)"

        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand(sql, myconn)
        mycmd.Parameters.AddWithValue("@pilot", mypilot)
        mycmd.Parameters.AddWithValue("@type", 4)        'Travel
        mycmd.Parameters.AddWithValue("@ETD", DateAdd(DateInterval.Minute, 2, myTime))
        ' ETD is two minutes after myTime. AIFactor scales traveltime inside AI_get_travel_time
        ' and also this sum. For example, at AIFactor 1 a 600-mile trip gives 110 minutes, so the
        ' ETA is myTime plus 112.
        mycmd.Parameters.AddWithValue("@ETA", DateAdd(DateInterval.Minute, (2 + traveltime) * AIFactor, myTime)) 'change this to relate to the status
        mycmd.Parameters.AddWithValue("@From", myloc)
        mycmd.Parameters.AddWithValue("@To", myicao)
        ' Travel is not tied to an aircraft or a job, so both are stored as 0.
        mycmd.Parameters.AddWithValue("@FleetId", 0)
        mycmd.Parameters.AddWithValue("@JobId", 0)
        mycmd.Parameters.AddWithValue("@Desc", "Travel to " & myicao)

        mycmd.ExecuteNonQuery()

        myconn.Close()
        myconn = Nothing

        'Change Pilot Status
        Dim p1 As New Pilot(mypilot)
        p1.Status = "Travelling to " & myicao
        p1.Save()

        ai_add_log(mypilot, myloc, "Departed " & myloc & " for " & myicao, DateAdd(DateInterval.Minute, 2, myTime))

        Return True
    End Function

    ''' <summary>
    ''' Sets only FleetCurrentPilot; FleetCurrentPilot2 is not changed.
    ''' </summary>
    Function AI_3C_pilot_Get_aircraft(ByVal pilotid As Object, ByVal fleetid As Object) As Boolean
        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE Fleet SET FleetCurrentPilot = @pilotId WHERE FleetId = @fleetId", myconn)
        mycmd.Parameters.AddWithValue("@pilotId", pilotid)
        mycmd.Parameters.AddWithValue("@fleetId", fleetid)
        mycmd.ExecuteNonQuery()

        myconn.Close()
        myconn = Nothing

        Return True
    End Function
    ''' <summary>
    ''' Prepares and queues a positioning flight of myFleet to myICAO. Scheduled maintenance, then
    ''' repairs, then loading of matching jobs each take priority and end the call without a flight.
    ''' Returns True when a flight, maintenance or repair is queued, and False when loading was
    ''' queued.
    ''' </summary>
    Function AI_4C_Position_to(ByVal myPilot As Integer, ByVal myFleet As Integer, ByVal myICAO As String, ByVal myTime As Date)
        'so the pilot is ready to fly the pre planned route - they have aircraft, they are at the location

        '2) ReCheck?
        '2 A) Need to reCheck the Rating of the pilot for this aircraft category

        ' These have to be kept current at every stop, 
        '3) Set a task to go from location to location. Task is added as new Leg - Type 5 - Position to XXXX

        Dim mypilotid As New Pilot(myPilot)
        Dim myfleetId As New FleetAircraft(myFleet)

        'Check - 5 - Maintenance for the next leg, make it into its own leg if required.

        If myfleetId.Check_Maintenance_AI > 0 Then

            AI_Maintenance(myPilot, myFleet, mypilotid.Location, myTime, myfleetId.Check_Maintenance_AI) 'use current, not new

            Return True
        End If


        ' The repair threshold is PRepair scaled by skill mod PSM3; for example, PRepair 60 with a
        ' mod of 0.9 repairs below condition 54. Any failed system also triggers repairs.
        Dim myrepairlimit As Single = mypilotid.PRepair
        Dim myTest As Double = mypilotid.GetSkillMod("PSM3", True, False)
        myrepairlimit *= myTest

        If myfleetId.Condition < myrepairlimit Or myfleetId.check_Aircraft_has_failures = True Then
            'Here, we will do a repair task using the current 
            AI_4X_Perform_Repairs(myPilot, myFleet, mypilotid.Location, myTime)

            Return True
        End If

        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("", myconn)

        'Check if the Aircraft has some Passengers Onblard for this leg?
        'Add check for onboard cargo, with meta instructions
        mycmd.Parameters.Clear()
        ' Before departure, cargo is loaded for any uncompleted job of this pilot running exactly
        ' from here to myICAO. The first load that gets queued stops the flight for this pass.
        mycmd.CommandText = "SELECT AI_Job.AI_JobId, AI_Job.AI_Job_JobId, AI_Job.AI_Job_PilotId, CargoJobs.JobFromICAO, CargoJobs.JobToICAO FROM AI_Job INNER JOIN CargoJobs ON AI_Job.AI_Job_JobId = CargoJobs.JobId WHERE AI_Job.AI_Job_PilotId = @pilotId  AND CargoJobs.JobFromICAO = @fromIcao AND CargoJobs.JobToICAO = @toIcao AND CargoJobs.JobCompleted = 0"
        mycmd.Parameters.AddWithValue("@fromIcao", mypilotid.Location)
        mycmd.Parameters.AddWithValue("@toIcao", myICAO)
        mycmd.Parameters.AddWithValue("@pilotId", myPilot)


        Dim dr4 As Devart.Data.SQLite.SQLiteDataReader = mycmd.ExecuteReader
        If dr4.HasRows = True Then
            While dr4.Read
                If dr4.Item("AI_JobId") > 0 Then
                    Dim myjobId As Object = dr4.Item("AI_Job_JobId")
                    If AI_check_load_cargo_job(myPilot, myFleet, myjobId, myTime) = True Then
                        dr4.Close()
                        myconn.Close()
                        myconn = Nothing
                        Return False
                    End If
                Else
                End If
            End While
            dr4.Close()
        Else
            dr4.Close()
        End If

        '3) Set a task to go from location to location. Task is added as new Leg - Type 5 - Position to XXXX
        'set ETA's to allow for 'total load time'...
        '5 A) Calculate how long it will take to fly from current location to destination

        Dim flightTime As Integer = 0
        flightTime = AI_get_FLIGHT_time(mypilotid.Location, myICAO, myFleet, myPilot)

        'Set the timings on -- AIFactor better number needed
        myTime = DateAdd(DateInterval.Minute, 10, myTime)

        Dim sql5 As String = ""
        sql5 = "INSERT INTO AI_Task (AI_TaskPilot,AI_TaskType, AI_TaskETD, AI_TaskETA, AI_TaskFrom, AI_TaskTo, AI_TaskFleet, AI_TaskJobId, AI_TaskDesc) VALUES "
        sql5 &= "(@pilot, @type, @ETD, @ETA, @From, @To, @Fleet, @JobId, @Desc)"

        mycmd.Parameters.Clear()
        mycmd.CommandText = sql5
        mycmd.Parameters.AddWithValue("@pilot", myPilot)
        mycmd.Parameters.AddWithValue("@type", 5)       'Position to ICAO Leg
        mycmd.Parameters.AddWithValue("@ETD", DateAdd(DateInterval.Minute, 2, myTime))
        mycmd.Parameters.AddWithValue("@ETA", DateAdd(DateInterval.Minute, 2 + (flightTime * AIFactor), myTime)) 'this needs to add time for cargo loading
        mycmd.Parameters.AddWithValue("@From", mypilotid.Location)
        mycmd.Parameters.AddWithValue("@To", myICAO)
        mycmd.Parameters.AddWithValue("@Fleet", myFleet)
        mycmd.Parameters.AddWithValue("@JobId", 0)
        mycmd.Parameters.AddWithValue("@Desc", "Position to " & myICAO & " in " & myfleetId.Desc)

        mycmd.ExecuteNonQuery()
        myconn.Close()
        myconn = Nothing

        ' The aircraft is marked as flying toward myICAO at queue time, before its ETD.
        myfleetId.IsFlying = True
        myfleetId.Destination = myICAO
        myfleetId.Save()
        mypilotid.Status = "Position to " & myICAO & " in " & myfleetId.Desc
        mypilotid.Save()

        ' The co-pilot gets a status and a log line but no task of their own.
        If myfleetId.CurrentPilot2 > 0 Then
            Dim mypilot2 As New Pilot(myfleetId.CurrentPilot2)
            mypilot2.Status = "Position to " & myICAO & " in " & myfleetId.Desc & " as Co-Pilot"
            mypilot2.Save()

            ai_add_log(mypilot2.ID, mypilot2.Location, "Departed " & mypilot2.Location & " for " & myICAO & " in " & myfleetId.Desc & " as Co-Pilot", DateAdd(DateInterval.Minute, 2, myTime))
        End If

        ai_add_log(myPilot, mypilotid.Location, "Departed " & mypilotid.Location & " for " & myICAO & " in " & myfleetId.Desc, DateAdd(DateInterval.Minute, 2, myTime))


        Return True
    End Function


    ''' <summary>
    ''' True if the fleet carries any quantity above zero for the job. No rows, or only rows at
    ''' zero, give False.
    ''' </summary>
    Public Function AI_job_cargo_onboard(ByVal myFleetId As Object, ByVal myJobId As Object) As Boolean
        Dim myreturn As Boolean = False

        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoFleetId = @fleetId AND FleetCargoJobId = @jobId", myconn)
        mycmd.Parameters.AddWithValue("@fleetId", myFleetId)
        mycmd.Parameters.AddWithValue("@jobId", myJobId)
        Dim dr As Devart.Data.SQLite.SQLiteDataReader = mycmd.ExecuteReader
        While dr.Read
            If dr.Item("FleetCargoQuantity") > 0 Then
                myreturn = True
            End If
        End While

        dr.Close()
        myconn.Close()
        myconn = Nothing

        Return myreturn

    End Function

    ''' <summary>
    ''' Queues a 30-minute, skill-adjusted loading task at the pilot's current airport and moves the
    ''' job's cargo from base to aircraft. Returns True only if a task was queued.
    ''' </summary>
    Function AI_check_load_cargo_job(ByVal myPilotId As Object, ByVal myFleetId As Object, ByVal myJobId As Object, ByVal mytime As Object) As Boolean

        'check for cargo loading at this location for his fleet size/ Job

        Dim myPilot As New Pilot(myPilotId)
        Dim myFleet As New FleetAircraft(myFleetId)
        'The location has been selected by the calling routine
        'set myICAO as pilot location at the time
        Dim myicao As String = myPilot.Location
        Dim cargobool As Boolean = False

        Dim maxPayload As Integer = fleet_Get_Cargo_Capacity(myFleetId)
        ' A cargo capacity of zero or less never loads and never queues a task.
        If maxPayload > 0 Then
        Else
            'this is a pax only flight
            Return False
        End If

        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        ' SUM over no rows is NULL, which leaves cargobool False.
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT Sum(BaseCargoQuantity) FROM BaseCargo WHERE BaseCargoJobId  = @jobid And BaseCargoICAO = @icao", myconn)
        mycmd.Parameters.AddWithValue("@jobid", myJobId)
        mycmd.Parameters.AddWithValue("@icao", myicao)
        Dim myvar As Object = mycmd.ExecuteScalar

        If IsDBNull(myvar) = False Then
            If CDbl(myvar) > 0 Then
                cargobool = True
            End If
        End If

        'Is there more cargo than will fit on the Fleet?
        Dim myamt As Double = 0
        If IsDBNull(myvar) = False Then
            ' The amount is capped at capacity: 5000 waiting with capacity 3000 loads 3000 and
            ' leaves 2000 at the base. Cargo already onboard is not counted against capacity.
            If myvar >= maxPayload Then
                myamt = maxPayload
            Else
                myamt = CInt(myvar)            'assume all onboard
            End If
        End If
        myamt = CInt(myamt)

        Dim cj1 As New CargoJob(myJobId)
        Dim myduration As Integer = 30

        Dim mytest As Double = myPilot.GetSkillMod("PSC1", True, False)
        ' myduration is an Integer, so the scaled value is rounded on assignment; a mod of 0.85
        ' gives 25.5, stored as 26.
        myduration *= mytest

        ' Cargo is put on the aircraft and taken off the base as soon as the loading task is
        ' queued, not when its ETA passes. AI_job_cargo_onboard therefore reports it from this
        ' moment.
        If cargobool = True Then
            'If there is cargo, do the loading task
            Dim sql As String = ""
            sql = "INSERT INTO AI_Task (AI_TaskPilot,AI_TaskType, AI_TaskETD, AI_TaskETA, AI_TaskFrom, AI_TaskTo, AI_TaskFleet, AI_TaskJobId, AI_TaskDesc) VALUES "
            sql &= "(@pilot, @type, @ETD, @ETA, @From, @To, @Fleet, @JobId, @Desc)"

            Dim mycmd2 As New Devart.Data.SQLite.SQLiteCommand(sql, myconn)
            mycmd2.Parameters.AddWithValue("@pilot", myPilotId)
            mycmd2.Parameters.AddWithValue("@type", 1)    ' cargo load
            mycmd2.Parameters.AddWithValue("@ETD", DateAdd(DateInterval.Minute, 2, CDate(mytime)))
            mycmd2.Parameters.AddWithValue("@ETA", DateAdd(DateInterval.Minute, (2 + myduration) * AIFactor, CDate(mytime)))
            mycmd2.Parameters.AddWithValue("@From", myPilot.Location)
            mycmd2.Parameters.AddWithValue("@To", myPilot.Location)
            mycmd2.Parameters.AddWithValue("@Fleet", myFleetId)
            ' The load task carries JobId 0; only the unload task carries the job id.
            mycmd2.Parameters.AddWithValue("@JobId", 0)   'jobid was moved to be updated below??
            mycmd2.Parameters.AddWithValue("@Desc", "Cargo Loading")

            mycmd2.ExecuteNonQuery()

            myPilot.Status = "Cargo Loading at " & myPilot.Location & " - " & cj1.CargoDesc & " (" & cj1.ToICAO & ")"
            myPilot.Save()

            If myFleet.PilotsRequired > 1 Then
                If myFleet.CurrentPilot2 > 0 Then
                    Dim mypilot2 As New Pilot(myFleet.CurrentPilot2)
                    mypilot2.Status = "Cargo Loading at " & myPilot.Location
                    mypilot2.Save()
                End If
            End If

            ''slam in the fleet cargo record, reduce the basecargo 
            mycmd.CommandText = "INSERT INTO FleetCargo (FleetCargoFleetId, FleetCargoFromICAO, FleetCargoToICAO, FleetCargoOtherId, FleetCargoCommodId, FleetCargoCommodDesc, FleetCargoQuantity, FleetCargoLoadedBy, FleetCargoLoadPrice, FleetCargoCondition, FleetCargoJobId) VALUES (@FleetId, @FromICAO, @ToICAO, @OtherId, @CommodId, @CommodDesc, @Quantity, @LoadedBy, @LoadPrice, @Condition, @JobId)"
            ' Set parameters in the SQL Command object
            mycmd.Parameters.Add("@FleetId", Devart.Data.SQLite.SQLiteType.Integer).Value = myFleetId
            mycmd.Parameters.Add("@FromICAO", Devart.Data.SQLite.SQLiteType.Char).Value = cj1.FromICAO
            mycmd.Parameters.Add("@ToICAO", Devart.Data.SQLite.SQLiteType.Char).Value = cj1.ToICAO
            mycmd.Parameters.Add("@OtherId", Devart.Data.SQLite.SQLiteType.Integer).Value = 0
            mycmd.Parameters.Add("@CommodId", Devart.Data.SQLite.SQLiteType.Integer).Value = cj1.CargoType
            mycmd.Parameters.Add("@CommodDesc", Devart.Data.SQLite.SQLiteType.Char).Value = cj1.CargoDesc
            mycmd.Parameters.Add("@Quantity", Devart.Data.SQLite.SQLiteType.Double).Value = myamt
            mycmd.Parameters.Add("@LoadedBy", Devart.Data.SQLite.SQLiteType.Integer).Value = myPilotId
            mycmd.Parameters.Add("@LoadPrice", Devart.Data.SQLite.SQLiteType.Double).Value = 0
            mycmd.Parameters.Add("@Condition", Devart.Data.SQLite.SQLiteType.Integer).Value = 100
            mycmd.Parameters.Add("@JobId", Devart.Data.SQLite.SQLiteType.Integer).Value = cj1.ID

            ' Execute the SQL command
            mycmd.ExecuteNonQuery()

            ' Tidy up
            mycmd.Dispose()

            mycmd2.Parameters.Clear()
            ' The loaded amount is subtracted from every BaseCargo row that matches this airport
            ' and job.
            mycmd2.CommandText = "UPDATE BaseCargo SET BaseCargoQuantity = (BaseCargoQuantity - @quantity) WHERE BaseCargoICAO = @icao AND BaseCargoJobId = @jobid"
            mycmd2.Parameters.AddWithValue("@quantity", myamt)
            mycmd2.Parameters.AddWithValue("@icao", myPilot.Location)
            mycmd2.Parameters.AddWithValue("@jobid", myJobId)
            mycmd2.ExecuteNonQuery()
            mycmd2.Parameters.Clear()
            ' This removes every emptied BaseCargo row in the table, for all jobs and airports,
            ' not only the row just loaded from.
            mycmd2.CommandText = "DELETE FROM BaseCargo WHERE BaseCargoQuantity <= 0"
            mycmd2.ExecuteNonQuery()

            ai_add_log(myPilot.ID, myPilot.Location, "Loading Cargo: " & myamt & " " & cj1.CargoDesc, DateAdd(DateInterval.Minute, 2, CDate(mytime)))

        End If

        myconn.Close()
        myconn = Nothing

        Return cargobool

    End Function


    ''' <summary>
    ''' Queues one unload task for the first FleetCargo row on this fleet that is bound for myICAO
    ''' with a job id and a quantity above zero. Returns True if it queued one. Other cargo for this
    ''' airport waits for a later call.
    ''' </summary>
    Function AI_check_offload_Cargo(ByVal mypilotid As Object, ByVal fleetid As Object, ByVal myICAO As Object, ByVal mytime As Object) As Boolean
        'This function checks for cargo to offload based upon the task for the current job
        'Only does a single job off load

        'because it is check offload, this will only run once the jobid is in the fleet cargo table
        'if the cargo has not been loaded in the past, then it will not get to the offload stage as the ICAO will not be the same

        Dim mypilot As New Pilot(mypilotid)
        Dim myfleet As New FleetAircraft(fleetid)
        Dim myreturn As Boolean = False

        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()

        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoToICAO = @icao And FleetCargoFleetid = @fleetId AND FleetCargoJobId > 0", myconn)
        mycmd.Parameters.AddWithValue("@icao", myICAO)
        mycmd.Parameters.AddWithValue("@fleetId", fleetid)
        Dim dr As Devart.Data.SQLite.SQLiteDataReader
        Dim myjobid As Integer = 0
        Dim mycargodesc As String = ""

        dr = mycmd.ExecuteReader
        While dr.Read

            ' Only the first row with a quantity is taken, and the loop stops there.
            If dr.Item("FleetCargoQuantity") > 0 Then
                myjobid = dr.Item("FleetCargoJobId")
                mycargodesc = dr.Item("FleetCargoCommodDesc")
                myreturn = True
                Exit While
            End If
        End While

        dr.Close()
        myconn.Close()
        myconn = Nothing

        Dim myduration As Double = 20
        Dim mytest As Double = mypilot.GetSkillMod("PSC1", True, False)
        ' The result is rounded to whole minutes; a mod of 0.85 gives 17.
        myduration = CInt(myduration * mytest)

        If myreturn = True Then
            Dim sql As String = ""
            sql = "INSERT INTO AI_Task (AI_TaskPilot,AI_TaskType, AI_TaskETD, AI_TaskETA, AI_TaskFrom, AI_TaskTo, AI_TaskFleet, AI_TaskJobId, AI_TaskDesc) VALUES "
            sql &= "(@pilot, @type, @ETD, @ETA, @From, @To, @FleetId, @JobId, @Desc)"


            'Add Task for Cargo Unloading
            Dim myconn2 As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            myconn2.Open()
            Dim mycmd2 As New Devart.Data.SQLite.SQLiteCommand(sql, myconn2)
            mycmd2.Parameters.AddWithValue("@pilot", mypilotid)
            mycmd2.Parameters.AddWithValue("@type", 3)    '3 - Cargo Unload
            mycmd2.Parameters.AddWithValue("@ETD", DateAdd(DateInterval.Minute, 2, CDate(mytime)))
            mycmd2.Parameters.AddWithValue("@ETA", DateAdd(DateInterval.Minute, (2 + myduration) * AIFactor, CDate(mytime)))
            mycmd2.Parameters.AddWithValue("@From", mypilot.Location)
            mycmd2.Parameters.AddWithValue("@To", mypilot.Location)
            mycmd2.Parameters.AddWithValue("@FleetId", fleetid)
            mycmd2.Parameters.AddWithValue("@JobId", myjobid)
            mycmd2.Parameters.AddWithValue("@Desc", "Cargo Un-Loading at " & mypilot.Location & " - " & mycargodesc)
            mycmd2.ExecuteNonQuery()

            'Update the ai_job table -  set deliveredto current amount - at the time of the task being processed
            Dim myconn3 As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            myconn3.Open()
            ' Delivered is flagged as soon as the unload task is queued, not when it finishes.
            ' This flag is the only thing that lets the job-complete path in do_AI_think add to
            ' JobsCompleted.
            Dim mycmd3 As New Devart.Data.SQLite.SQLiteCommand("UPDATE AI_Job SET AI_Job_Delivered = 1 WHERE AI_Job_JobId = @jobId AND AI_Job_PilotId = @pilotId", myconn3)
            mycmd3.Parameters.AddWithValue("@jobId", myjobid)
            mycmd3.Parameters.AddWithValue("@pilotId", mypilotid)
            mycmd3.ExecuteNonQuery()
            myconn2.Close()
            myconn3.Close()

            mypilot.Status = "Cargo Un-Loading at " & mypilot.Location & " - " & mycargodesc
            mypilot.Save()

            If myfleet.PilotsRequired > 1 Then
                If myfleet.CurrentPilot2 > 0 Then
                    Dim mypilot2 As New Pilot(myfleet.CurrentPilot2)
                    mypilot2.Status = "Cargo Un-Loading at " & mypilot.Location
                    mypilot2.Save()
                End If
            End If

        End If

        Return myreturn

    End Function


    ''' <summary>
    ''' This and the getters below read the pilot's lowest AI_JobId row. With no row, ExecuteScalar
    ''' returns Nothing, which an Integer function returns as 0.
    ''' </summary>
    Public Function AI_get_current_JobRef(ByVal pilotId As Integer) As Integer

        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT AI_JobId From AI_Job WHERE AI_JOb_PilotId = @pilot ORDER BY AI_JobId ASC", myconn)
        mycmd.Parameters.AddWithValue("@pilot", pilotId)
        Dim myvar As Object = mycmd.ExecuteScalar
        myconn.Close()

        If IsDBNull(myvar) = False Then
            Return myvar
        Else
            Return 0
        End If

    End Function

    Public Function AI_get_current_Activity(ByVal pilotId As Integer) As Integer

        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT AI_Job_Activity From AI_Job WHERE AI_JOb_PilotId = @pilot ORDER BY AI_JobId ASC", myconn)
        mycmd.Parameters.AddWithValue("@pilot", pilotId)
        Dim myvar As Object = mycmd.ExecuteScalar
        myconn.Close()

        If IsDBNull(myvar) = False Then
            Return myvar
        Else
            Return 0
        End If

    End Function

    Public Function AI_get_current_FleetId(ByVal pilotId As Integer) As Integer

        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT AI_Job_FleetId From AI_Job WHERE AI_JOb_PilotId = @pilot ORDER BY AI_JobId ASC", myconn)
        mycmd.Parameters.AddWithValue("@pilot", pilotId)
        Dim myvar As Object = mycmd.ExecuteScalar
        myconn.Close()

        If IsDBNull(myvar) = False Then
            Return myvar
        Else
            Return 0
        End If

    End Function

    ''' <summary>
    ''' With no row this returns Nothing. A NULL destination returns "0", because the 0 is converted
    ''' to String.
    ''' </summary>
    Public Function AI_get_current_Activity_Dest(ByVal pilotId As Integer) As String

        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT AI_Job_Activity_Destination From AI_Job WHERE AI_JOb_PilotId = @pilot ORDER BY AI_JobId ASC", myconn)
        mycmd.Parameters.AddWithValue("@pilot", pilotId)
        Dim myvar As Object = mycmd.ExecuteScalar
        myconn.Close()

        If IsDBNull(myvar) = False Then
            Return myvar
        Else
            Return 0
        End If

    End Function

    Public Function AI_get_current_Job_id(ByVal pilotId As Integer) As Integer

        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT AI_Job_JObID From AI_Job WHERE AI_JOb_PilotId = @pilot ORDER BY AI_JobId ASC", myconn)
        mycmd.Parameters.AddWithValue("@pilot", pilotId)
        Dim myvar As Object = mycmd.ExecuteScalar
        myconn.Close()

        If IsDBNull(myvar) = False Then
            Return myvar
        Else
            Return 0
        End If

    End Function

    ''' <summary>
    ''' True when the job is flagged completed, when its weight equals the delivered amount, or when
    ''' no CargoJobs row exists. In that last case the caller removes an AI_Job row that points at a
    ''' missing job.
    ''' </summary>
    Public Function AI_check_job_complete(ByVal jobId As Integer) As Boolean

        Dim i As Boolean = False

        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM CargoJobs WHERE JobId = @jobid", myconn)
        mycmd.Parameters.AddWithValue("@jobid", jobId)

        Dim dr As Devart.Data.SQLite.SQLiteDataReader = mycmd.ExecuteReader

        'determine if this job has cargo offloaded at this location - no more needs to be delivered?
        If dr.HasRows = True Then
            dr.Read()
            'Is the job "completed?"
            If dr.Item("JobCompleted") = 1 Then
                'Yes, only flag setting
                i = True
            End If
            ' Only an exact match counts; delivering more than JobWeightLBS does not.
            If dr.Item("JobWeightLBS") = dr.Item("JobDelivered") Then
                i = True
            End If
        Else
            'False Job Id 
            i = True
        End If
        dr.Close()
        myconn.Close()
        myconn = Nothing
        Return i
    End Function

    Function AI_get_travel_time(ByVal fromICAO As String, ByVal toICAO As String) As Integer

        'Calculates how long the pilot will take to get from one airport to another
        Dim mydistance As Double = 0
        Dim mytime As Integer = 0

        mydistance = AirportDistance(fromICAO, toICAO)      'in miles

        ' This assumes 400 miles per hour plus 20 minutes of overhead; 600 miles gives 90 + 20 =
        ' 110 minutes before AIFactor. The Integer assignment rounds.
        mytime = (mydistance / 400) * 60 + 20

        mytime = Math.Round(mytime * AIFactor)       'in minutes

        Return mytime
    End Function

    Function AI_get_FLIGHT_time(ByVal fromICAO As String, ByVal toICAO As String, ByVal fleetId As Integer, ByVal pilotId As Integer) As Integer

        'Calculates how long the pilot will take to get from one airport to another in a specific fleet
        Dim mydistance As Double = 0
        Dim mytime As Integer = 0

        mydistance = AirportDistance(fromICAO, toICAO)      'in miles

        Dim fa1 As New FleetAircraft(fleetId)
        Dim fs As Double = fa1.CruiseSpeed

        ' Uses the aircraft's cruise speed plus 30 minutes; 300 miles at 150 gives 150 minutes
        ' before skill and AIFactor. A cruise speed of 0 with a nonzero distance makes the
        ' division infinite, and the Integer assignment throws OverflowException.
        mytime = (mydistance / fs) * 60 + 30             'in minutes

        'Apply Skill Mod here !!
        Dim p1 As New Pilot(pilotId)
        Dim fm As Double = p1.GetSkillMod("PSA4", True, False)
        ' The PSA4 mod scales the time before AIFactor does, and each step rounds to whole
        ' minutes.
        mytime = Math.Round((mytime * fm))

        mytime = Math.Round(mytime * AIFactor)       'in minutes

        Return mytime
    End Function

    ''' <summary>
    ''' Books scheduled check myType (1 is A, 2 is B, 3 is C) at the pilot's airport. It charges
    ''' cash, adds a finance entry and queues task type 29 + myType, that is 30 to 32. A type of 0
    ''' does nothing. Any other nonzero type queues a zero-length task with an empty description at
    ''' no cost.
    ''' </summary>
    Public Function AI_Maintenance(ByVal myPilot As Integer, ByVal myFleet As Integer, ByVal myICAO As String, ByVal myTime As Date, ByVal myType As Integer)
        If myType = 0 Then
            Return True
        End If

        'We need to Set a JOB for the Maintenance
        'Returns true, if they are doing a task, false if not
        Dim mysql As String = ""
        Dim pilot1 As New Pilot(myPilot)
        Dim fleet1 As New FleetAircraft(myFleet)
        Dim mycost As Integer = 0
        Dim myminutes As Integer = 0
        Dim mydesc As String = ""

        ' For example, a PurchaseCost of 1,000,000 gives an A check of 2,000, a B of 5,000 and a C
        ' of 8,000.
        Select Case myType
            Case 1      '"A Check", "B Check", "C Check"
                mydesc = "A Check - " & fleet1.Desc & ", " & fleet1.Location
                myminutes = 60
                mycost = Math.Round(fleet1.PurchaseCost * 0.002)      'how to calc the cost of the scheduled maintenance item
            Case 2
                mydesc = "B Check - " & fleet1.Desc & ", " & fleet1.Location
                myminutes = 120
                mycost = Math.Round(fleet1.PurchaseCost * 0.005)      'how to calc the cost of the scheduled maintenance item
            Case 3
                mydesc = "C Check - " & fleet1.Desc & ", " & fleet1.Location
                myminutes = 240
                mycost = Math.Round(fleet1.PurchaseCost * 0.008)      'how to calc the cost of the scheduled maintenance item
        End Select

        'SKILL MOD

        'uses skill mod PSM2
        Company_Deduct_Cash(mycost)
        finance_add_entry(mycost * -1, 17, fleet1.Desc & " at " & fleet1.Location & " - A Check", Now, 0, False, 1) 'category 17- aircraft purchase/mainenance

        ' Cash was already deducted above, so PSM2 changes only the duration. The scaled mycost is
        ' not used after this.
        Dim mytest As Double = pilot1.GetSkillMod("PSM2", True, False)
        mycost *= mytest
        myminutes *= mytest

        mysql = ""
        mysql = "INSERT INTO AI_Task (AI_TaskPilot,AI_TaskType, AI_TaskETD, AI_TaskETA, AI_TaskFrom, AI_TaskTo, AI_TaskFleet, AI_TaskJobId, AI_TaskDesc) VALUES "
        mysql &= "(@pilot, @type, @ETD, @ETA, @From, @To, @FleetId, @JobId, @Desc)"

        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand(mysql, myconn)
        mycmd.Parameters.AddWithValue("@pilot", myPilot)
        mycmd.Parameters.AddWithValue("@type", 29 + myType)
        mycmd.Parameters.AddWithValue("@ETD", DateAdd(DateInterval.Minute, 2, myTime))
        ' With a mod of 1 and AIFactor 1, a C check ends 242 minutes after myTime.
        mycmd.Parameters.AddWithValue("@ETA", DateAdd(DateInterval.Minute, (myminutes + 2) * AIFactor, myTime)) 'change this to relate to the status
        mycmd.Parameters.AddWithValue("@From", pilot1.Location)
        mycmd.Parameters.AddWithValue("@To", pilot1.Location)
        mycmd.Parameters.AddWithValue("@FleetId", myFleet)
        mycmd.Parameters.AddWithValue("@JobId", 0)
        mycmd.Parameters.AddWithValue("@Desc", mydesc)
        mycmd.ExecuteNonQuery()
        myconn.Close()

        Return True

    End Function

    ''' <summary>
    ''' Charges for and queues a repair (task type 40) that brings condition back to 100 and fixes
    ''' every failed system. With condition at 100 or above and nothing failed, it does nothing and
    ''' returns True.
    ''' </summary>
    Function AI_4X_Perform_Repairs(ByVal myPilot, ByVal myFleet, ByVal myICAO, ByVal myTime) As Object
        'So we know that either:
        '   A) the pilot is at a base ( something fleet (not etensibility 40A?) 
        ' - like fleet is independent of base .... 
        '   B) the pilot has started a leg with a fleet that has had it's condition change to below the tolerance
        '   C) The condition has changed durin a leg

        ' Should the condition go below the limit in any of the 3 cases, then add a repair job??

        ' need to check that the condition is below a limit
        ' need to determine which areas are in a failed state

        ' we have skill mods for the lengths of repairs
        ' The Skill to increase FROM mx of 3 to less maintenance due

        Dim mysql As String = ""
        Dim pilot1 As New Pilot(myPilot)
        Dim fleet1 As New FleetAircraft(myFleet)

        Dim mycost As Integer = 0
        Dim myminutes As Integer = 0
        Dim mydesc As String = ""

        ' The caller triggers this at its own repair threshold, but the repair always covers the
        ' full gap to 100.
        If fleet1.Condition < 100 Or fleet1.check_Aircraft_has_failures = True Then

            ' For example, condition 85 gives 15%, which is 300 minutes, and a cost of 15 × 0.5%
            ' of CostNew, so 15,000 for a CostNew of 200,000.
            Dim myrepairLevel As Integer = 100 - fleet1.Condition
            mydesc = "Repair Aircraft"

            'A repair of 01% used to say "undefined" need to debug at a latr time
            If myrepairLevel > 0 Then
                mydesc &= " (" & myrepairLevel & "%)"
            End If

            'need to add a repair section here for how many hours 
            myminutes = myrepairLevel * 20

            Dim myaircraft As New Aircraft(fleet1.AircraftId)

            'Calculate the Total Cost Bases on Repair Percentage
            mycost = Math.Round(myrepairLevel * (myaircraft.CostNew * 0.005))

            'add in the cost and the delay of the repairs according to failed items
            Dim j As Integer = 0
            ' Index 14 has no cost case but still adds 20 minutes and its REPAIR_LIST name when it
            ' has failed.
            For j = 0 To 14
                If fleet1.check_failure(j) = 1 Then
                    Select Case j
                        Case 0 'Tires (Mainwheel)
                            mycost += fleet1.get_Aircraft_Category_Multiplier() * 5000
                        Case 1 'Tires (Tailwheel)
                            mycost += fleet1.get_Aircraft_Category_Multiplier() * 5000
                        Case 2 ' 'Brakes - can be a maint - Maintenance Item?
                            mycost += fleet1.get_Aircraft_Category_Multiplier() * 5000
                        Case 3 'Tires (P. Bushes)
                            mycost += fleet1.get_Aircraft_Category_Multiplier() * 5000
                        Case 4 ' 'Engine - Costing of Engine repairs
                            mycost += fleet1.get_Aircraft_Category_Multiplier() * 10000
                        Case 5 'Comms
                            mycost += fleet1.get_Aircraft_Category_Multiplier() * 5000
                        Case 6 'Nav1
                            mycost += fleet1.get_Aircraft_Category_Multiplier() * 5000
                        Case 7 'ADF1
                            mycost += fleet1.get_Aircraft_Category_Multiplier() * 10000
                        Case 8 'ILS1
                            mycost += fleet1.get_Aircraft_Category_Multiplier() * 10000
                        Case 9 'Comms2
                            mycost += fleet1.get_Aircraft_Category_Multiplier() * 12000
                        Case 10 'Nav2
                            mycost += fleet1.get_Aircraft_Category_Multiplier() * 12000
                        Case 11 'ADF2
                            mycost += fleet1.get_Aircraft_Category_Multiplier() * 12000
                        Case 12 'ILS2
                            mycost += fleet1.get_Aircraft_Category_Multiplier() * 15000
                        Case 13 'Pitot Static
                            mycost += fleet1.get_Aircraft_Category_Multiplier() * 15000
                    End Select
                    ' Each failed item adds 20 minutes, whatever it costs.
                    myminutes += 20
                    mydesc &= ", " & REPAIR_LIST(j)
                End If
            Next

            'SKILL MOD
            'uses skill mod PSM2
            Dim mytest As Double = pilot1.GetSkillMod("PSM2", True, False)
            ' Unlike AI_Maintenance, PSM2 here scales both cost and time before anything is
            ' charged.
            mycost *= mytest
            myminutes *= mytest

            'If the fleet is located at their current base, then reduce the cost of the repairs

            If Base_check_base_owned(fleet1.Location, False) Then
                Dim myMod As Single = 0.7
                Select Case fleet1.NumExamples
                    Case 2
                        myMod = 0.6
                    Case 3
                        myMod = 0.55
                    Case 4
                        myMod = 0.5
                    Case Is > 4
                        myMod = 0.4
                    Case Else
                End Select
                mycost = mycost * myMod
            End If

            ' The full cost is charged when the task is queued, not when it completes.
            Company_Deduct_Cash(mycost)
            finance_add_entry(mycost * -1, 17, mydesc & " " & fleet1.Desc & " at " & fleet1.Location, Now, 0, False, 1) 'category 17- aircraft purchase/mainenance

            mysql = ""
            mysql = "INSERT INTO AI_Task (AI_TaskPilot,AI_TaskType, AI_TaskETD, AI_TaskETA, AI_TaskFrom, AI_TaskTo, AI_TaskFleet, AI_TaskJobId, AI_TaskDesc) VALUES "
            mysql &= "(@pilot, @type, @ETD, @ETA, @From, @To, @FleetId, @JobId, @Desc)"

            Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            myconn.Open()
            Dim mycmd As New Devart.Data.SQLite.SQLiteCommand(mysql, myconn)
            mycmd.Parameters.AddWithValue("@pilot", myPilot)
            mycmd.Parameters.AddWithValue("@type", 40)      'Repair/Maintenance
            mycmd.Parameters.AddWithValue("@ETD", DateAdd(DateInterval.Minute, 2, CDate(myTime)))
            mycmd.Parameters.AddWithValue("@ETA", DateAdd(DateInterval.Minute, (myminutes + 2) * AIFactor, CDate(myTime))) 'change this to relate to the status
            mycmd.Parameters.AddWithValue("@From", pilot1.Location)
            mycmd.Parameters.AddWithValue("@To", pilot1.Location)
            mycmd.Parameters.AddWithValue("@FleetId", myFleet)
            mycmd.Parameters.AddWithValue("@JobId", 0)
            mycmd.Parameters.AddWithValue("@Desc", mydesc & " " & fleet1.Desc & " at " & myICAO)

            mycmd.ExecuteNonQuery()
            myconn.Close()

            Dim fleet2 As New FleetAircraft(myFleet)
            fleet2.Status = "Undergoing Repairs"
            fleet2.Save()

        End If

        Return True

    End Function

End Module
