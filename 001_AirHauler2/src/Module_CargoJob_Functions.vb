' Manages cargo jobs stored in the player's SQLite database: assigning a job to an AI-flown fleet
' aircraft, staging job and mission goods as BaseCargo rows, detecting delivery, settling pay and
' reputation, cancelling, and handing a job to the virtual airline. Each function opens its own
' connection from myPlayerConnectionString and closes it before it returns, so the functions can
' be called on their own. Goods travel as BaseCargo rows. CargoJob_Move_JobGoods_to_BaseCargo
' creates them at the job's origin, process_jobs_missons_VAJobs_for_airport finds rows sitting at
' their destination, and CargoJob_check_job_completed adds their quantities to JobDelivered,
' deletes them and settles the job once the full weight is in. AI_Job rows link a job to the pilot
' flying it, and they are removed when a job completes, is cancelled or moves to the VA. After
' changes, open forms are repopulated, mostly through Refresh_screens.
Imports GMap.NET.WindowsForms
Imports System.Data
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraGrid
Imports Microsoft.VisualBasic
Imports Devart
Imports Devart.Common
Imports Devart.Data
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports System.Web

Module Module_CargoJob_Functions

    'Cargo Jobs***************************************************************************************************************************
    Function do_assign_job_to_Ai(ByVal myJobId As Integer)
        ' Assigns a job to an AI crew interactively. It checks expiry, lets the user pick a fleet
        ' aircraft, makes sure every seat that PilotsRequired calls for is filled, and checks the
        ' destination runway. It then records an AI_Job row, marks the job in progress and stages
        ' its goods. It returns False on a zero id, a cancelled dialog or a failed check, and True
        ' only after all writes. The return type is not declared, so callers receive a boxed
        ' Boolean.
        If myJobId = 0 Then
            do_assign_job_to_Ai = False
            Exit Function
        End If
        Dim tempbool As DialogResult
        Dim tempint As Integer = 0
        ' The job is loaded once; only its Expiry and ToICAO are used below.
        Dim CurrentJob As New CargoJob(myJobId)

        'check if job has expired
        If CurrentJob.Expiry < Now Then
            ' Expired jobs are refused before any dialog opens, so nothing is written for them.
            MessageBox("This job has now expired, and cannot be assigned.  Please cancel the job.", "Job Expired!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            do_assign_job_to_Ai = False
            Exit Function
        End If
        Dim tempint2 As Integer = 0
        Dim tempint3 As Integer = 0
        Dim aiSkillMod As Single = 1
        Dim tempbool2 As Boolean


        'choose aircraft
        Dim myfrmFleetChooser As New frmSDFleetChooser2(0, 0, True, "", False, False, True, 0)
        myfrmFleetChooser.StartPosition = FormStartPosition.CenterParent
        ' The chooser is modal, and its selection is read only after OK. A selected id of 0 is
        ' treated like a cancel, but no message is shown.
        tempbool = myfrmFleetChooser.ShowDialog()
        If tempbool <> DialogResult.OK Then
            myfrmFleetChooser.Dispose()
            do_assign_job_to_Ai = False
            Exit Function
        End If
        tempint = myfrmFleetChooser.GetSelectedId
        myfrmFleetChooser.Dispose()
        If tempint = 0 Then
            do_assign_job_to_Ai = False
            Exit Function
        End If
        ' From here tempint holds the fleet id, and it is later written as AI_Job_FleetId.
        Dim myFleetAircraft As New FleetAircraft(tempint)

        tempbool2 = True
        ' The destination airport is loaded up front for the runway check further down.
        Dim tempAirport As New Airport(CurrentJob.ToICAO)

        Dim pilotsAssigned As Boolean = False

        ' pilotsAssigned becomes True only when every required seat is filled: both CurrentPilot
        ' and CurrentPilot2 when more than one pilot is needed, or CurrentPilot alone when exactly
        ' one is. For a PilotsRequired of 0 or less it stays False, so the chooser is still shown.
        If myFleetAircraft.PilotsRequired > 1 Then
            If myFleetAircraft.CurrentPilot > 0 And myFleetAircraft.CurrentPilot2 > 0 Then
                pilotsAssigned = True
            End If
        ElseIf myFleetAircraft.PilotsRequired = 1 Then
            If myFleetAircraft.CurrentPilot > 0 Then
                pilotsAssigned = True
            End If
        End If
        'choose pilot(s)
        If pilotsAssigned = False Then
            ' The chooser gets the fleet id and the job id. Its last argument is 0 for the captain
            ' pick; the co-pilot pick below passes the captain's id instead.
            Dim myfrmAIPilotChooser As New frmSDAIPilotChooser(tempint, myJobId, True, 0)
            myfrmAIPilotChooser.StartPosition = FormStartPosition.CenterParent
            tempbool = myfrmAIPilotChooser.ShowDialog()
            If tempbool <> DialogResult.OK Then
                myfrmAIPilotChooser.Dispose()
                MessageBox("You can not accept jobs unless the aircraft has an assigned pilot!", "Job not assigned to AI", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                do_assign_job_to_Ai = False
                Exit Function
            End If
            tempint2 = myfrmAIPilotChooser.GetSelectedId
            myfrmAIPilotChooser.Dispose()
            If tempint2 = 0 Then
                do_assign_job_to_Ai = False
                Exit Function
            End If
            ' A co-pilot is asked for only when the aircraft needs more than one pilot. For
            ' single-pilot aircraft tempint3 stays 0.
            If myFleetAircraft.PilotsRequired > 1 Then
' Each pass builds a fresh chooser because the previous one has already been disposed.
TryAgain:
                myfrmAIPilotChooser = New frmSDAIPilotChooser(tempint, myJobId, True, tempint2)
                myfrmAIPilotChooser.LabelControl1.Text = "Choose Co-Pilot"
                myfrmAIPilotChooser.StartPosition = FormStartPosition.CenterParent
                tempbool = myfrmAIPilotChooser.ShowDialog()
                If tempbool <> DialogResult.OK Then
                    myfrmAIPilotChooser.Dispose()
                    do_assign_job_to_Ai = False
                    Exit Function
                End If
                tempint3 = myfrmAIPilotChooser.GetSelectedId
                If tempint3 = 0 Then
                    myfrmAIPilotChooser.Dispose()
                    MessageBox("This aircraft requires two pilots!  You can not accept jobs unless the aircraft is fully crewed!", "Job not assigned to AI", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    do_assign_job_to_Ai = False
                    Exit Function
                End If
                ' Picking the captain again as co-pilot (for example 7 and 7) clears tempint3 and
                ' jumps back to TryAgain. The dialog repeats until a different pilot is chosen, or
                ' the user cancels or picks nothing.
                If tempint3 = tempint2 Then
                    myfrmAIPilotChooser.Dispose()
                    MessageBox("This pilot is already assigned to this aircraft!", "Cannot assign twice!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    tempint3 = 0
                    GoTo TryAgain
                End If
                myfrmAIPilotChooser.Dispose()
            End If
        Else
            ' When the crew is already complete, the existing pilots are reused as they are, and
            ' no chooser appears.
            tempint2 = myFleetAircraft.CurrentPilot
            tempint3 = myFleetAircraft.CurrentPilot2
        End If

        'set current pilots
        If myFleetAircraft.CurrentPilot <> tempint2 Then
            myFleetAircraft.CurrentPilot = tempint2
            myFleetAircraft.Save()
        End If
        If myFleetAircraft.CurrentPilot2 <> tempint3 Then
            myFleetAircraft.CurrentPilot2 = tempint3
            myFleetAircraft.Save()
        End If

        'check for skills

        aiSkillMod = 1
        ' Only the captain's skill is consulted; the co-pilot does not affect the runway check.
        Dim tempPilot As New Pilot(tempint2)
        ' skillval scales the runway requirement. With runway_required 1200 and a mod of 0.9 the
        ' longest runway must be at least 1080, so 1100 passes and 1000 fails. The message shows
        ' the unscaled requirement.
        Dim skillval As Double = tempPilot.GetSkillMod("PSA3", True, False)

        'check for runway limits
        If tempAirport.LongestRunway < myFleetAircraft.runway_required * skillval Then
            ' The crew saved above stays on the aircraft even when this check refuses the job.
            MessageBox("The runway at " & CurrentJob.ToICAO & " is too short for this aircraft to operate into (for an AI pilot).", "Runway too short! (" & FormatNumber(myFleetAircraft.runway_required, 0) & "m required!)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            do_assign_job_to_Ai = False
            Exit Function
        End If

        'add data to AI_Job
        Dim SQLconn As New SQLiteConnection(myPlayerConnectionString)
        SQLconn.Open()
        Dim JobAlreadyAssigned As Boolean = False
        ' The duplicate check is keyed on both pilot and job, so the same job with a different
        ' captain is not caught here.
        Dim SQLcommand12 As New SQLiteCommand("SELECT * FROM AI_Job WHERE AI_Job_PilotId = @pilotId AND AI_Job_JobId = @jobId", SQLconn)
        SQLcommand12.Parameters.AddWithValue("@pilotId", tempint2)
        SQLcommand12.Parameters.AddWithValue("@jobId", myJobId)
        Dim SQLreader12 As SQLiteDataReader
        SQLreader12 = SQLcommand12.ExecuteReader
        If SQLreader12.HasRows Then
            Do While SQLreader12.Read
                ' Any matching row with a positive AI_JobId marks the job as already assigned.
                If SQLreader12.Item("AI_JobId") > 0 Then
                    JobAlreadyAssigned = True
                End If
            Loop
        End If
        SQLreader12.Close()

        'check if job has already been assigned to this pilot
        If JobAlreadyAssigned = True Then
            MessageBox("This job is already assigned to this pilot!", "Already Assigned!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            SQLconn.Close()
            do_assign_job_to_Ai = False
            Exit Function
        End If

        ' Only the captain is written to AI_Job. AI_Job_Activity starts at 0, and the assignment
        ' is stamped with the current time.
        Dim SQLcommand As New SQLiteCommand("INSERT INTO AI_Job (AI_Job_Activity, AI_Job_JobId, AI_Job_FleetId, AI_Job_PilotId, AI_Job_AssignedAt) VALUES (@ActivityId, @JobId, @FleetId, @PilotId, @assignedAt)", SQLconn)
        SQLcommand.Parameters.Add("@ActivityId", DbType.Int32).Value = 0
        SQLcommand.Parameters.Add("@JobId", DbType.Int32).Value = myJobId
        SQLcommand.Parameters.Add("@FleetId", DbType.Int32).Value = tempint
        SQLcommand.Parameters.Add("@PilotId", DbType.Int32).Value = tempint2
        SQLcommand.Parameters.AddWithValue("@assignedAt", Now)
        SQLcommand.ExecuteNonQuery()

        'update job info
        Dim SQLcommand2 As New SQLiteCommand("UPDATE CargoJobs SET JobInProgress = 1, JobStatus = 3, JobIsAI = 1, JobCurrentPilot = @myPilotId WHERE JobId = @myJobId", SQLconn)
        SQLcommand2.Parameters.AddWithValue("@myPilotId", tempint2)
        SQLcommand2.Parameters.AddWithValue("@myJobId", myJobId)
        SQLcommand2.ExecuteNonQuery()

        ' The connection is closed before the helper calls below, which open their own.
        SQLconn.Close()

        'move job goods to base cargo
        CargoJob_Move_JobGoods_to_BaseCargo(myJobId)
        ' AI processing for the captain runs only after every row above has been written.
        do_AI_think(tempint2, Now)
        do_assign_job_to_Ai = True
    End Function

    ''' <summary>
    ''' Settles cargo that has arrived at myICAO: BaseCargo rows located there whose destination is
    ''' myICAO, empty or NULL. Job rows lead to a completion check, and type-1 missions lead to a
    ''' mission check. Completion checks run with silent left at its default, so their sounds and
    ''' dialogs can appear. The function returns True whether or not anything was found.
    ''' </summary>
    Function process_jobs_missons_VAJobs_for_airport(ByVal myICAO As String, ByVal myPilotId As Integer, Optional ByVal isSilent As Boolean = False)

        Dim SQLconn As New SQLiteConnection(myPlayerConnectionString)
        SQLconn.Open()

        'get all jobs missions VAJobs within base cargo where delivery is complete
        Dim SQLcommand As New SQLiteCommand("SELECT * FROM BaseCargo WHERE BaseCargoICAO = @icao AND (BaseCargoToICAO = @icao OR BaseCargoToICAO = '' OR BaseCargoToICAO IS NULL)", SQLconn)
        ' A Nothing ICAO is sent as an empty string rather than a NULL parameter.
        SQLcommand.Parameters.AddWithValue("@icao", If(myICAO, ""))
        Dim SQLreader As SQLiteDataReader = SQLcommand.ExecuteReader()

        If SQLreader.HasRows Then
            ' A job can have several BaseCargo rows at the same airport. One completion call per
            ' job is enough because that call consumes all of the job's rows there. For example,
            ' rows of 300 and 200 for job 12 lead to one call that delivers 500.
            Dim doneJobIds As New List(Of Integer)
            Do While SQLreader.Read
                ' The job id is tested first, then the mission id, then the VA job id; a row is
                ' handled by the first positive one. The VA job branch takes no action.
                If SQLreader("BaseCargoJobId") > 0 Then
                    'do a job completion
                    If doneJobIds.Contains(CInt(SQLreader("BaseCargoJobId"))) = False Then
                        doneJobIds.Add(CInt(SQLreader("BaseCargoJobId")))
                        ' No second pilot is passed, and the current time serves as the delivery
                        ' time.
                        CargoJob_check_job_completed(SQLreader("BaseCargoJobId"), myPilotId, 0, Now)
                    End If

                ElseIf SQLreader("BaseCargoMissionId") > 0 Then
                    'do a mission completion
                    If Mission_get_type(SQLreader("BaseCargoMissionId")) = 1 Then
                        mission_check_job_completed(SQLreader("BaseCargoMissionId"), myPilotId, Now, False)
                    End If
                ElseIf SQLreader("BaseCargoVAJobId") > 0 Then
                    'do a VAJob completion
                End If
            Loop
        Else
        End If

        SQLreader.Close()
        SQLconn.Close()
        SQLconn = Nothing

        process_jobs_missons_VAJobs_for_airport = True
    End Function
    ''' <summary>
    ''' Returns True only when the job row exists and JobInProgress is non-NULL and nonzero. A
    ''' missing row or a NULL value gives False.
    ''' </summary>
    Function CargoJob_check_InProgress(ByVal id As Integer) As Boolean
        CargoJob_check_InProgress = False

        Dim SQLconn As New SQLiteConnection(myPlayerConnectionString)
        SQLconn.Open()
        Dim SQLcmd As New SQLiteCommand("SELECT JobInProgress FROM CargoJobs WHERE JobId = @myid", SQLconn)
        SQLcmd.Parameters.AddWithValue("@myid", id)
        Dim myobj As Object = SQLcmd.ExecuteScalar
        If IsNothing(myobj) = False Then
            If IsDBNull(myobj) = False Then
                If CBool(myobj) = True Then
                    CargoJob_check_InProgress = True
                End If
            End If
        End If
        SQLconn.Close()
    End Function

    ''' <summary>
    ''' Adds the job's BaseCargo rows at its destination to JobDelivered and deletes those rows.
    ''' Once JobWeightLBS minus JobDelivered reaches 0 or less, it closes the job: the job passes if
    ''' delivered by JobExpiry with condition at least 80, and fails otherwise. Closing records the
    ''' fee, pilot stats, reputation, logs and a VA update. It returns True only when the job is
    ''' fully delivered; partial deliveries return False after being counted.
    ''' </summary>
    Function CargoJob_check_job_completed(ByVal jobID As Integer, ByVal pilotID As Integer, ByVal pilotID2 As Integer, ByVal myTime As Date, Optional ByVal silent As Boolean = False, Optional ByVal FleetCargoId As Integer = 0) As Boolean
        CargoJob_check_job_completed = False
        Dim myJobFeeFinal As Double
        Dim myJobFromICAO As String
        Dim myJobToICAO As String
        Dim myJobDesc As String
        Dim myJobCondition As Double
        Dim myquantity As Double
        If jobID = 0 Then
            CargoJob_check_job_completed = False
            Exit Function
        End If
        Dim mypilot As New Pilot(pilotID)
        Dim SQLconn As New SQLiteConnection(myPlayerConnectionString)
        SQLconn.Open()

        Dim SQLcommand As New SQLiteCommand("", SQLconn)

        Dim tempstr As String

        ' The destination is read first so that only cargo at the destination counts as delivered;
        ' rows elsewhere are left alone.
        SQLcommand.CommandText = "SELECT JobToICAO FROM CargoJobs WHERE JobID = " & jobID.ToString
        tempstr = SQLcommand.ExecuteScalar

        Dim SQLcommand5 As New SQLiteCommand("SELECT * FROM BaseCargo WHERE BaseCargoICAO = @icao AND BaseCargoJobId = " & jobID & " AND BaseCargoQuantity > 0", SQLconn)
        ' A missing job yields Nothing from ExecuteScalar, which is sent as an empty string here.
        SQLcommand5.Parameters.AddWithValue("@icao", If(tempstr, ""))
        Dim SQLreader5 As SQLiteDataReader
        SQLreader5 = SQLcommand5.ExecuteReader()
        Dim totalAmount As Double = 0
        Dim myCondition As Integer = 0
        While SQLreader5.Read
            ' The WHERE clause already fixes BaseCargoJobId, so jobID keeps the same value after
            ' this assignment.
            jobID = SQLreader5("BaseCargoJobID")
            totalAmount = SQLreader5("BaseCargoQuantity")
            myCondition = SQLreader5("BaseCargoCondition")
            ' Each row is added to JobDelivered and then deleted, so it is counted once. With
            ' JobWeightLBS 1000 and rows of 600 and 400, JobDelivered rises by 1000 and both rows
            ' disappear.
            If totalAmount > 0 Then

                SQLcommand.CommandText = "UPDATE CargoJobs SET JobDelivered = (JobDelivered + @quantity) WHERE JobId = @jobId"
                SQLcommand.Parameters.AddWithValue("@quantity", totalAmount)
                SQLcommand.Parameters.AddWithValue("@jobId", jobID)
                SQLcommand.ExecuteNonQuery()
                ' The same command object is reused for the DELETE, so the UPDATE's parameters are
                ' cleared first.
                SQLcommand.Parameters.Clear()

                SQLcommand.CommandText = "DELETE FROM BaseCargo WHERE BaseCargoId = @baseCargoId"
                SQLcommand.Parameters.AddWithValue("@baseCargoId", SQLreader5("BaseCargoId"))
                SQLcommand.ExecuteNonQuery()
            End If
        End While
        SQLreader5.Close()

        ' Remaining weight: 1000 - 1000 = 0 completes the job, while 1000 - 600 = 400 stops early.
        ' CInt rounds, so a remainder of 0.4 becomes 0 and also counts as complete.
        Dim newCmd As New SQLiteCommand("SELECT (JobWeightLBS - JobDelivered) FROM CargoJobs WHERE JobID = @jobId", SQLconn)
        newCmd.Parameters.AddWithValue("@jobId", jobID)
        Dim myObject As Object = newCmd.ExecuteScalar
        ' A NULL remainder returns False with nothing settled.
        If Not IsDBNull(myObject) Then
            If CInt(myObject) <= 0 Then
                CargoJob_check_job_completed = True
            End If
        Else
            'something has gone wrong
            SQLconn.Close()
            SQLconn = Nothing
            Exit Function
        End If
        ' A partial delivery ends here. The delivered quantity stays recorded and the consumed
        ' rows stay deleted.
        If CargoJob_check_job_completed = False Then
            SQLconn.Close()
            SQLconn = Nothing
            Exit Function
        End If

        ' An ID of 0 means no job row was loaded. In that case, if FleetCargoId is given, the
        ' route, description and quantity come from that FleetCargo row, and the fee and condition
        ' keep their default 0.
        Dim myJob As New CargoJob(jobID)
        If myJob.ID = 0 Then
            If FleetCargoId > 0 Then
                'check if cargo was dropped at a mission

                newCmd.Parameters.Clear()
                newCmd.CommandText = "SELECT * FROM FleetCargo WHERE FleetCargoId = @fleetCargoId"
                newCmd.Parameters.AddWithValue("@fleetCargoId", FleetCargoId)
                SQLreader5 = newCmd.ExecuteReader
                SQLreader5.Read()

                'get fromICAO, toICAO, description and quantity from FleetCargo
                myJobFromICAO = SQLreader5("FleetCargoFromICAO")
                myJobToICAO = SQLreader5("FleetCargoToICAO")
                myJobDesc = SQLreader5("FleetCargoCommodDesc")
                myquantity = SQLreader5("FleetCargoQuantity")
                SQLreader5.Close()

            End If
        Else
            ' Condition is used as a percentage of the fee below, and quantity is the job's full
            ' weight, not the amount in this delivery.
            myJobFeeFinal = myJob.Fee
            myJobCondition = myJob.Condition
            myquantity = myJob.WeightLBS
            myJobFromICAO = myJob.FromICAO
            myJobToICAO = myJob.ToICAO
            myJobDesc = myJob.CargoDesc
        End If

        'run job passed/failed
        Dim jobPassed As Boolean
        Dim myStr As String = ""
        newCmd.Parameters.Clear()
        newCmd.CommandText = "SELECT JobExpiry FROM CargoJobs WHERE JobID = @jobId"
        newCmd.Parameters.AddWithValue("@jobId", jobID)
        ' Expiry is re-read from CargoJobs rather than taken from myJob.
        Dim JobExpiry As Date = newCmd.ExecuteScalar
        ' With expiry at 12:00, delivery at 11:59 with condition 85 passes, and condition 79 fails
        ' with "Condition < 80%". Delivery at 12:01 fails with "Late Delivery" whatever the
        ' condition.
        If JobExpiry >= myTime Then
            jobPassed = True
            If myJobCondition < 80 Then
                jobPassed = False
                myStr = "Condition < 80%"
            End If
        Else
            jobPassed = False
            myStr = "Late Delivery"
        End If

        'delete job from AI_Job
        newCmd.Parameters.Clear()
        ' AI_Job links for this job are removed for every pilot, on both outcomes.
        newCmd.CommandText = "DELETE FROM AI_Job WHERE AI_Job_JobId = @jobId"
        newCmd.Parameters.AddWithValue("@jobId", jobID)
        newCmd.ExecuteNonQuery()

        'if fail
        If jobPassed = False Then
            ' A failed job still records a condition-scaled fee: 5000 at condition 70 stores 3500
            ' as JobFeePaid with JobStatus 2. Company_Add_Cash is not called on this branch.
            Dim jobFailedFee As Double = (myJobFeeFinal / 100) * myJobCondition
            Dim SQLcommand6 As New SQLiteCommand("UPDATE CargoJobs SET JobCompleted = 1, JobStatus = 2, JobCompletedBy = @pilotId, JobCompletedAt = @myDate, JobFeePaid = @myFeePaid WHERE JobID = @jobId", SQLconn)
            SQLcommand6.Parameters.AddWithValue("@pilotId", pilotID)
            SQLcommand6.Parameters.Add("@myDate", DbType.DateTime).Value = myTime
            SQLcommand6.Parameters.Add("@myFeePaid", DbType.Double).Value = jobFailedFee
            SQLcommand6.Parameters.AddWithValue("@jobId", jobID)
            SQLcommand6.ExecuteNonQuery()

            ' Both crew members get a failure counted when a second pilot id is supplied.
            Dim tempPilot As New Pilot(pilotID)
            tempPilot.JobsFailed += 1
            tempPilot.Save()
            If pilotID2 > 0 Then
                Dim tempPilot2 As New Pilot(pilotID2)
                tempPilot2.JobsFailed += 1
                tempPilot2.Save()
            End If

            ' Pilot id 1 takes the Rep_CargoJobFail path with no log, sound or dialog. Every other
            ' id gets Rep_CargoJobFailAI, an AI log entry and, unless silent, a sound and dialog.
            If pilotID = 1 Then
                Company_add_rep(Rep_CargoJobFail, 1, myTime, "", "Job Failed - " & myStr, False)
            Else
                Company_add_rep(Rep_CargoJobFailAI, 1, myTime, "", "Job Failed - " & myStr, False)
                ' The detailed log text is built only when the description and both ICAOs are set;
                ' otherwise a bare message is logged.
                If IsNothing(myJobDesc) = False And IsNothing(myJobFromICAO) = False And IsNothing(myJobToICAO) = False Then
                    ai_add_log(pilotID, pilot_Get_location(pilotID), "Job Failed!  " & myquantity.ToString & " " & myJobDesc.ToString & " from " & myJobFromICAO & " to " & myJobToICAO, myTime)
                Else
                    ai_add_log(pilotID, pilot_Get_location(pilotID), "Job Failed!", myTime)
                End If
                If silent = False Then
                    Fn_play_Sound("crowdboo")
                    XtraMessageBox.Show("Job FAILED!", "Job FAILED!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If
            ' A positive UD5 sends "UD5;0;1;" to the VA endpoint; the success branch sends
            ' "UD5;1;0;". The response is read but not acted on.
            If myJob.UD5 > 0 Then
                Dim str As String = myJob.UD5 & ";0;1;"
                Dim str2 As String = post_text_to_web(VAURL & "VA/POST/UniJobUpdate.aspx", str)
                If str2 = "OK" Then
                End If
            End If
            SQLconn.Close()
            SQLconn = Nothing
            ' Screens are refreshed only after the connection is closed.
            Refresh_screens()
            Exit Function
        Else
            ' Pay is scaled by condition: 5000 at condition 90 gives 4500. For ids above 1 it is
            ' then multiplied by the PSC3 mod of the pilot loaded at entry, so a mod of 1.1 gives
            ' 4950. Ids of 1 or below are not scaled.
            Dim jobFeeFinal As Double = (myJobFeeFinal / 100) * myJobCondition
            If pilotID > 1 Then
                Dim mySkillMod As Double = mypilot.GetSkillMod("PSC3", False, False)
                jobFeeFinal = jobFeeFinal * mySkillMod
            End If

            Dim SQLcommand6 As New SQLiteCommand("UPDATE CargoJobs SET JobCompleted = 1, JobStatus = 1, JobCompletedBy = @pilotId, JobCompletedAt = @myDate, JobFeePaid = @myFeePaid WHERE JobID = @jobId", SQLconn)
            SQLcommand6.Parameters.AddWithValue("@pilotId", pilotID)
            SQLcommand6.Parameters.Add("@myDate", DbType.DateTime).Value = myTime
            SQLcommand6.Parameters.Add("@myFeePaid", DbType.Double).Value = jobFeeFinal
            SQLcommand6.Parameters.AddWithValue("@jobId", jobID)
            SQLcommand6.ExecuteNonQuery()

            ' The same amount stored as JobFeePaid is added to company cash and written to the
            ' finance log.
            Company_Add_Cash(jobFeeFinal)
            finance_add_entry(jobFeeFinal, 10, "Cargo Job: " & myquantity.ToString & " lbs of " & myJobDesc & " from " & myJobFromICAO, myTime, pilotID, False, 1)

            Dim tempPilot As New Pilot(pilotID)
            ' JobsCompleted is counted only when AirportDistance between origin and destination
            ' exceeds 40. Save and Check_Rank run either way.
            If AirportDistance(myJobFromICAO, myJobToICAO) > 40 Then
                tempPilot.JobsCompleted += 1
            End If
            tempPilot.Save()
            tempPilot.Check_Rank(False)
            If pilotID2 > 0 Then
                Dim tempPilot2 As New Pilot(pilotID2)
                If AirportDistance(myJobFromICAO, myJobToICAO) > 40 Then
                    tempPilot2.JobsCompleted += 1
                End If
                tempPilot2.Save()
                tempPilot2.Check_Rank(False)
            End If

            ' Pilot 1 gets the base Rep_CargoJobSuccess and an achievements check. Other pilots
            ' get Rep_CargoJobSuccessAI scaled by their PSC4 mod, plus an AI log entry.
            If pilotID = 1 Then
                Company_add_rep(Rep_CargoJobSuccess, 1, myTime, myJobToICAO, "Job Passed!  " & myquantity.ToString & " " & myJobDesc.ToString & " from " & myJobFromICAO & " to " & myJobToICAO, False)
                Check_Achievements()
            Else
                Dim mySkillMod2 As Double = mypilot.GetSkillMod("PSC4", False, False)
                Company_add_rep(Rep_CargoJobSuccessAI * mySkillMod2, 1, myTime, myJobToICAO, "Job Passed!  " & myquantity.ToString & " " & myJobDesc.ToString & " from " & myJobFromICAO & " to " & myJobToICAO, False)
                ai_add_log(pilotID, pilot_Get_location(pilotID), "Job Passed!  " & myquantity.ToString & " " & myJobDesc.ToString & " from " & myJobFromICAO & " to " & myJobToICAO, myTime)
            End If
            ' Only a non-silent completion plays the sound, shows the dialog and repopulates
            ' accepted jobs at once. Refresh_screens repopulates them again in every case.
            If silent = False Then
                Fn_play_Sound("crowdcheer")
                XtraMessageBox.Show("Job Completed!", "Job Completed!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                myMainForm.pop_accepted_jobs()
            End If
            If myJob.UD5 > 0 Then
                Dim str As String = myJob.UD5 & ";1;0;"
                Dim str2 As String = post_text_to_web(VAURL & "VA/POST/UniJobUpdate.aspx", str)
                If str2 = "OK" Then
                End If
            End If
            SQLconn.Close()
            SQLconn = Nothing
            Refresh_screens()
            Exit Function
        End If


    End Function
    ''' <summary>
    ''' Repopulates each jobs, finance and company form whose open flag is set. The main form's
    ''' accepted-jobs list is repopulated unconditionally.
    ''' </summary>
    Function Refresh_screens()
        If isMyAvailCargoJobsOpen = True Then
            myAvailCargoJobs.populate_jobs()
        End If
        If isMyCompanyFinanceOpen = True Then
            myCompanyFinance.populate_all()
        End If
        If isMyCompanyInfoOpen = True Then
            myCompanyInfo.populate_company_info()
            myCompanyInfo.populate_rep_chart()
        End If
        If isMyOverviewOpen = True Then
        End If
        myMainForm.pop_accepted_jobs()
    End Function
    Function CargoJob_get_StartICAO(ByVal myJobId As Integer) As String
        ' These getters each read one CargoJobs column through fn_GetDBVar, with the id
        ' concatenated into the WHERE text, and convert the returned string to the declared type.
        Dim myStr As String = fn_GetDBVar("p", "CargoJobs", "JobFromICAO", "JobId = " & myJobId.ToString)
        CargoJob_get_StartICAO = myStr
    End Function
    Function CargoJob_get_EndICAO(ByVal myJobId As Integer) As String
        Dim myStr As String = fn_GetDBVar("p", "CargoJobs", "JobToICAO", "JobId = " & myJobId.ToString)
        CargoJob_get_EndICAO = myStr
    End Function
    Function CargoJob_get_Amount(ByVal myJobId As Integer) As Double
        ' This returns the remaining weight, JobWeightLBS minus JobDelivered, not the job's total
        ' weight.
        Dim myStr As String = fn_GetDBVar("p", "CargoJobs", "(JobWeightLBS - JobDelivered) AS JobAmount", "JobId = " & myJobId.ToString)
        CargoJob_get_Amount = myStr
    End Function
    Function CargoJob_get_Delivered(ByVal myJobId As Integer) As Double
        Dim myStr As String = fn_GetDBVar("p", "CargoJobs", "JobDelivered", "JobId = " & myJobId.ToString)
        CargoJob_get_Delivered = myStr
    End Function
    Function CargoJob_get_CommodId(ByVal myjobID As Integer) As Integer
        Dim myStr As String = fn_GetDBVar("p", "CargoJobs", "JobCargo", "jobId = " & myjobID.ToString)
        CargoJob_get_CommodId = CInt(myStr)
    End Function
    Function CargoJob_get_CommodDesc(ByVal myjobId As Integer) As String
        Dim myStr As String = fn_GetDBVar("p", "CargoJobs", "JobCargoDesc", "jobId = " & myjobId.ToString)
        CargoJob_get_CommodDesc = myStr.ToString
    End Function
    ''' <summary>
    ''' Copies the mission's first row into a new BaseCargo row at MissionStartICAO. The row starts
    ''' at condition 100, not in transit, with no elapsed time. It always returns True.
    ''' </summary>
    Function Mission_Move_MissionGoods_to_BaseCargo(ByVal myMissionId As Integer) As Boolean
        'for all mission_cargo where mission_id = myMissionId - create a base_cargo entry - return bool

        'Get basecargo info
        Dim SQLconn As New SQLiteConnection(myPlayerConnectionString)
        SQLconn.Open()
        Dim SQLcommand As New SQLiteCommand("SELECT * FROM Mission WHERE MissionId = " & myMissionId.ToString, SQLconn)
        Dim SQLreader As SQLiteDataReader = SQLcommand.ExecuteReader
        SQLreader.Read()
        Dim SQLcommand2 As New SQLiteCommand("INSERT INTO BaseCargo (BaseCargoICAO, BaseCargoFromICAO, BaseCargoToICAO, BaseCargoQuantity, BaseCargoType, BaseCargoTypeDesc, BaseCargoJobId, BaseCargoMissionId, BaseCargoCondition, BaseCargoTimeElapsed, BaseCargoInTransit) VALUES (@ICAO, @FromICAO, @ToICAO, @Quantity, @Type, @TypeDesc, @Id, @MissionId, 100, 0, 0)", SQLconn)
        SQLcommand2.Parameters.Add("@ICAO", SQLiteType.Text).Value = SQLreader("MissionStartICAO")
        SQLcommand2.Parameters.Add("@FromICAO", SQLiteType.Text).Value = SQLreader("MissionStartICAO")
        SQLcommand2.Parameters.Add("@ToICAO", SQLiteType.Text).Value = SQLreader("MissionEndICAO")
        SQLcommand2.Parameters.Add("@Quantity", SQLiteType.Integer).Value = SQLreader("MissionQuantity")
        SQLcommand2.Parameters.Add("@Type", SQLiteType.Long).Value = SQLreader("MissionCommodity")
        ' The description is looked up from Commod by the mission's commodity id rather than
        ' stored on the mission.
        Dim tempCommod As New Commod(SQLreader("MissionCommodity"), "")
        SQLcommand2.Parameters.Add("@TypeDesc", SQLiteType.Text).Value = tempCommod.Desc
        ' BaseCargoJobId is written as 0, so process_jobs_missons_VAJobs_for_airport skips its job
        ' branch and treats the row as mission cargo.
        SQLcommand2.Parameters.Add("@Id", SQLiteType.Long).Value = 0
        SQLcommand2.Parameters.Add("@MissionId", SQLiteType.Long).Value = SQLreader("MissionId")
        Dim intReturn As Integer = SQLcommand2.ExecuteNonQuery
        SQLreader.Close()
        SQLconn.Close()

        Return True
    End Function
    ''' <summary>
    ''' Adds the mission's suggested aircraft to the fleet at the mission's start ICAO. It returns
    ''' False with a message when that Aircraft no longer loads, and True otherwise.
    ''' </summary>
    Function Mission_Move_Aircraft(ByVal myMissionId As Integer) As Boolean
        'create ferry order
        Dim myMission As New Mission(myMissionId)

        'Create Aircraft 
        'fleetCargoID param is zero also full_load is true -- meaning the mssion goods will be loaded onto the aircraft when it is collected by the pilot
        Dim myAircraft As New Aircraft(myMission.SuggestedAC)
        If myAircraft.ID > 0 Then
            Dim myAircraftFleetId As Integer = myAircraft.Add_to_Fleet(myMission.StartICAO, 0, Now, myMission.CommodityLimit, myMissionId, True, False)
        Else
            MessageBox("Ferry aircraft data no longer exists!  Did you remove it from Aircraft Management?", "Accept Mission", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Mission_Move_Aircraft = False
            Exit Function
        End If

        'if Fleet populated - populate it
        If isMyFleetOpen = True Then
            myFleetFrm.populate_all()
        End If
        If isMyPersonalOpen = True Then
            myPersonalFrm.populate_fleet()
        End If
        Mission_Move_Aircraft = True
    End Function
    ''' <summary>
    ''' Cancels an accepted job after confirmation. It removes the job's AI_Job links, its CargoJobs
    ''' row and its BaseCargo rows, detaches any FleetCargo rows, and applies Rep_CargoJobCancel. It
    ''' returns a boxed Boolean: False on a zero id, a declined prompt or a job that was never
    ''' accepted.
    ''' </summary>
    Function CargoJob_Cancel(ByVal myid As Integer)
        If myid = 0 Then
            CargoJob_Cancel = False
            Exit Function
        End If
        Dim tempdlr As DialogResult
        tempdlr = XtraMessageBox.Show("Are you sure you want to cancel this job?", "Cancel Job?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If tempdlr <> DialogResult.Yes Then
            CargoJob_Cancel = False
            Exit Function
        End If
        Dim SQLconn As New SQLiteConnection(myPlayerConnectionString)
        SQLconn.Open()
        Dim SQLcommand As New SQLiteCommand("SELECT JobInProgress FROM CargoJobs WHERE JobId = " & myid, SQLconn)
        Dim tempbool As Boolean
        tempbool = SQLcommand.ExecuteScalar
        ' A job that was never accepted (JobInProgress 0) is refused, so only accepted jobs cost
        ' reputation.
        If tempbool = False Then
            XtraMessageBox.Show("This job has not been accepted!", "Can't Cancel", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            SQLconn.Close()
            SQLconn = Nothing
            CargoJob_Cancel = False
            Exit Function
        End If

        Dim SQLcommand2 As New SQLiteCommand("DELETE FROM AI_Job WHERE AI_Job_JobId = " & myid.ToString, SQLconn)
        SQLcommand2.ExecuteNonQuery()

        SQLcommand2.CommandText = "DELETE FROM CargoJobs WHERE JobId = " & myid.ToString
        SQLcommand2.ExecuteNonQuery()
        SQLcommand2.CommandText = "DELETE FROM BaseCargo WHERE BaseCargoJobId = " & myid.ToString
        SQLcommand2.ExecuteNonQuery()
        ' Cargo already loaded on an aircraft is kept, but its FleetCargoJobId is set to 0 so it
        ' no longer points at the deleted job.
        SQLcommand2.CommandText = "UPDATE FleetCargo SET FleetCargoJobId = 0 WHERE FleetCargoJobId = " & myid.ToString
        SQLcommand2.ExecuteNonQuery()

        Company_add_rep(Rep_CargoJobCancel, 1, Now, "", "Cancelled Job", False)

        SQLconn.Close()
        SQLconn = Nothing
        XtraMessageBox.Show("Job Cancelled!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
        CargoJob_Cancel = True
    End Function
    ''' <summary>
    ''' Moves a job to the player's VA. The confirmation text depends on InProgress, and the move is
    ''' refused while any FleetCargo row references the job. A VAJobs is filled from the CargoJobs
    ''' row, and local rows are deleted only if SaveToVA returns True. It returns True whenever it
    ''' reaches the end, including when saving failed; False comes only from a zero id, a declined
    ''' prompt or loaded cargo.
    ''' </summary>
    Function JOBS_do_transfer_to_VA(ByVal myid)
        If myid = 0 Then
            JOBS_do_transfer_to_VA = False
            Exit Function
        End If
        Dim myJob As New CargoJob(myid)
        If myJob.InProgress = False Then
            If XtraMessageBox.Show("Accept and transfer this Job to your VA?", "Transfer to VA?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                JOBS_do_transfer_to_VA = False
                Exit Function
            End If
        Else
            If XtraMessageBox.Show("Transfer this Job to your VA?", "Transfer to VA?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                JOBS_do_transfer_to_VA = False
                Exit Function
            End If
        End If

        ' Check that all cargo is unloaded
        Dim SQLconn As New SQLiteConnection(myPlayerConnectionString)
        SQLconn.Open()

        Dim SQLcmdVAID As New SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoJobId = @jobId", SQLconn)
        SQLcmdVAID.Parameters.AddWithValue("@jobId", myid)

        Dim SQLreaderVAID As SQLiteDataReader = SQLcmdVAID.ExecuteReader()
        Dim fcOnBoard As Boolean = False
        If SQLreaderVAID.HasRows = True Then
            ' Any FleetCargo row for the job, whatever its quantity, blocks the transfer.
            While SQLreaderVAID.Read
                fcOnBoard = True
            End While
        End If
        SQLreaderVAID.Close()

        If fcOnBoard = True Then
            MessageBox("You cannot transfer a job to a VA while Cargo is loaded on your aircraft.  Please unload the cargo and then transfer.", "Cannot transfer job with cargo loaded", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            SQLconn.Close()
            JOBS_do_transfer_to_VA = False
            Exit Function
        End If

        Dim myVAJob As New VAJobs

        Dim SQLcommand3 As New SQLiteCommand("SELECT * FROM CargoJobs WHERE JobId = " & myid.ToString, SQLconn)
        Dim SQLreader2 As SQLiteDataReader = SQLcommand3.ExecuteReader
        ' The Player object supplies VACompanyID, which becomes the VA job's AirlineId.
        Dim i As New Player

        If SQLreader2.HasRows Then
            SQLreader2.Read()

            myVAJob.Cargo = SQLreader2("JobCargoDesc")
            myVAJob.CargoId = SQLreader2("JobCargo")
            myVAJob.Completed = False
            ' Distance is computed from the two ICAOs. QuantityDelivered starts at 0 and
            ' QuantityRemaining at the full JobWeightLbs, whatever JobDelivered held locally.
            myVAJob.Distance = AirportDistance(SQLreader2("JobFromICAO"), SQLreader2("JobToICAO"))
            myVAJob.FromICAO = SQLreader2("JobFromICAO")
            myVAJob.ToICAO = SQLreader2("JobToICAO")
            myVAJob.JobFee = SQLreader2("JobFee")
            myVAJob.Expiry = SQLreader2("JobExpiry")
            myVAJob.Quantity = SQLreader2("JobWeightLbs")
            myVAJob.QuantityDelivered = 0
            myVAJob.QuantityRemaining = SQLreader2("JobWeightLbs")
            myVAJob.AirlineId = i.VACompanyID
            ' City names are optional and are copied only when not NULL.
            If IsDBNull(SQLreader2("JobFromCity")) = False Then
                myVAJob.FromCity = SQLreader2("JobFromCity")
            End If
            If IsDBNull(SQLreader2("JobToCity")) = False Then
                myVAJob.ToCity = SQLreader2("JobToCity")
            End If
        End If

        SQLreader2.Close()

        ' Local AI_Job, CargoJobs and BaseCargo rows are deleted only after the VA save succeeds;
        ' on failure the job stays local.
        If myVAJob.SaveToVA = True Then
            SQLcommand3.CommandText = "DELETE FROM AI_Job WHERE AI_Job_JobId = " & myid.ToString
            SQLcommand3.ExecuteNonQuery()
            SQLcommand3.CommandText = "DELETE FROM CargoJobs WHERE JobId = " & myid.ToString
            SQLcommand3.ExecuteNonQuery()
            SQLcommand3.CommandText = "DELETE FROM BaseCargo WHERE BaseCargoJobId = " & myid.ToString
            SQLcommand3.ExecuteNonQuery()
            XtraMessageBox.Show("Job Transferred to Airline!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If isMyVACargoJobsOpen = True Then
                myVACargoJobs.populate_VA_jobs()
            End If
            If isMyVACargoJobsOpen = True Then
                myVACargoJobs.populate_VA_jobs()
            End If
            If isMyOverviewOpen = True Then
                myOverview.populate_jobs_from_other()
            End If
            If isMyAllJobsOpen = True Then
                myAllJobs.populate_jobs()
            End If
            ' The VA counters on the main form are updated after the transfer whatever forms are
            ' open.
            myMainForm.populate_VA_numbers()
        Else
            XtraMessageBox.Show("Unable to save the Job to your Airline!", "An error occured!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        SQLconn.Close()
        SQLconn = Nothing
        Return True
    End Function
    ''' <summary>
    ''' Creates the job's single BaseCargo row at JobFromICAO, holding the full JobWeightLBS at
    ''' condition 100 and not in transit. It then sets JobCargoTransferred to 1 so that later calls
    ''' add nothing. It returns True only when it inserted; a missing or already transferred job
    ''' returns False.
    ''' </summary>
    Function CargoJob_Move_JobGoods_to_BaseCargo(ByVal myjobid As Integer) As Boolean
        'for cargo job insert goods to base cargo
        CargoJob_Move_JobGoods_to_BaseCargo = False


        'Get basecargo info
        Dim SQLconn As New SQLiteConnection(myPlayerConnectionString)
        SQLconn.Open()
        Dim SQLcommand As New SQLiteCommand("SELECT * FROM CargoJobs WHERE JobId = @myid", SQLconn)
        SQLcommand.Parameters.AddWithValue("@myid", myjobid)
        Dim SQLreader As SQLiteDataReader = SQLcommand.ExecuteReader

        'insert loose cargo to base cargo in new location
        If SQLreader.HasRows Then
            SQLreader.Read()
            'for jobs - we do not want the package to follow the aircraft around if it is dirty dropped.

            If SQLreader("JobCargoTransferred") = 0 Then
                Dim SQLcommand2 As New SQLiteCommand("INSERT INTO BaseCargo (BaseCargoICAO, BaseCargoFromICAO, BaseCargoToICAO, BaseCargoQuantity, BaseCargoType, BaseCargoTypeDesc, BaseCargoJobId, BaseCargoCondition, BaseCargoInTransit) VALUES (@ICAO, @FromICAO, @ToICAO, @Quantity, @Type, @TypeDesc, @Id, 100, 0)", SQLconn)
                SQLcommand2.Parameters.Add("@ICAO", SQLiteType.Text).Value = SQLreader("JobFromICAO")
                SQLcommand2.Parameters.Add("@FromICAO", SQLiteType.Text).Value = SQLreader("JobFromICAO")
                SQLcommand2.Parameters.Add("@ToICAO", SQLiteType.Text).Value = SQLreader("JobToICAO")
                ' The full job weight is staged, not the remaining amount.
                SQLcommand2.Parameters.Add("@Quantity", SQLiteType.Integer).Value = SQLreader("JobWeightLBS")
                SQLcommand2.Parameters.Add("@Type", SQLiteType.Long).Value = SQLreader("JobCargo")
                SQLcommand2.Parameters.Add("@TypeDesc", SQLiteType.Text).Value = SQLreader("JobCargoDesc")
                ' BaseCargoJobId ties the row to the job, so completion checks and cancellation
                ' can find and delete it.
                SQLcommand2.Parameters.Add("@Id", SQLiteType.Long).Value = SQLreader("JobId")
                Dim intReturn As Integer = SQLcommand2.ExecuteNonQuery
                SQLcommand2.Parameters.Clear()

                'update JobCargoTransferred in CargoJobs - set = 1

                SQLcommand2.CommandText = "UPDATE CargoJobs SET JobCargoTransferred = 1 WHERE JobId = @myid"
                SQLcommand2.Parameters.AddWithValue("@myid", myjobid)
                SQLcommand2.ExecuteNonQuery()
                CargoJob_Move_JobGoods_to_BaseCargo = True
            Else
                'cargo has already been transferred.
            End If
        End If
        SQLreader.Close()
        SQLconn.Close()
        SQLconn = Nothing
    End Function

End Module
