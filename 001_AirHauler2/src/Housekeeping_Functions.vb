''' <summary>
''' The upkeep of a company save: run once by go_Load at start-up, by the base timer
''' (do_Base_process) and after each Fly Now. The functions that return a number return how many
''' rows they changed.
''' </summary>
Module Housekeeping_Functions

    ''' <summary>
    ''' Tops up the missions offered by the contacts (NPCs) at every airport where the company is:
    ''' its active bases, the airports of its aircraft and every airport that already has a contact.
    ''' With withContacts (the start-up run) the contacts themselves are first topped up for the
    ''' company's reputation by NPC_Generate_for_ICAO. An airport that fails is skipped.
    ''' </summary>
    Public Function Housekeeping_Generate_Missions(ByVal withContacts As Boolean) As Boolean
        Dim myICAOs As New List(Of String)

        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("SELECT BaseICAO FROM Base WHERE BaseInactive = 0 UNION SELECT FleetLocation FROM Fleet WHERE FleetInactive = 0 UNION SELECT NPCDefaultICAO FROM NPC WHERE NPCDeleted = 0", myConn)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCmd.ExecuteReader
        Do While myReader.Read
            If IsDBNull(myReader(0)) = False Then
                If CStr(myReader(0)) <> "" Then myICAOs.Add(CStr(myReader(0)))
            End If
        Loop
        myReader.Close()
        myConn.Close()
        myConn = Nothing

        For Each myICAO As String In myICAOs
            Try
                If withContacts Then NPC_Generate_for_ICAO(myICAO)
                mis_generate_for_ICAO(myICAO)
            Catch ex As Exception
                Console.WriteLine("Missions for " & myICAO & ": " & ex.Message)
            End Try
        Next

        Return True
    End Function

    ''' <summary>
    ''' Delivers every road transport whose ETA has passed (clsOverland.Check_Arrived) and returns
    ''' how many arrived.
    ''' </summary>
    Public Function Housekeeping_Overland() As Integer
        Dim myIds As New List(Of Integer)

        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("SELECT OverlandId FROM Overland", myConn)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCmd.ExecuteReader
        Do While myReader.Read
            myIds.Add(CInt(myReader("OverlandId")))
        Loop
        myReader.Close()
        myConn.Close()
        myConn = Nothing

        Dim numArrived As Integer = 0
        For Each myId As Integer In myIds
            Dim myOverland As New clsOverland(myId)
            If myOverland.Check_Arrived() Then numArrived += 1
        Next

        Return numArrived
    End Function

    ''' <summary>
    ''' Aircraft whose unavailability (delivery or impound) ends at or before myDate become
    ''' available and Idle at their location. Returns the number released.
    ''' </summary>
    Public Function Housekeeping_FleetAvailability(ByVal myDate As Date) As Integer
        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE Fleet SET FleetUnavailable = 0, FleetInactive = 0, FleetStatus = 'Idle', FleetUnavailableReason = '' WHERE FleetUnavailable <> 0 AND FleetUnavailableUntil <= @mydate", myConn)
        myCmd.Parameters.AddWithValue("@mydate", myDate)
        Dim numRows As Integer = myCmd.ExecuteNonQuery()
        myConn.Close()
        myConn = Nothing

        Return numRows
    End Function

    ''' <summary>
    ''' Removes the missions nobody accepted whose expiry has passed, with their waypoints. Returns
    ''' the number of missions removed.
    ''' </summary>
    Public Function Housekeeping_Clear_expired_missions() As Integer
        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM MissionWaypoint WHERE MissionWaypointMissionId IN (SELECT MissionId FROM Mission WHERE MissionAccepted = 0 AND MissionExpiry < @mydate)", myConn)
        myCmd.Parameters.AddWithValue("@mydate", Now)
        myCmd.ExecuteNonQuery()
        myCmd.CommandText = "DELETE FROM Mission WHERE MissionAccepted = 0 AND MissionExpiry < @mydate"
        Dim numRows As Integer = myCmd.ExecuteNonQuery()
        myConn.Close()
        myConn = Nothing

        Return numRows
    End Function

    ''' <summary>
    ''' Removes the cargo job offers nobody accepted whose expiry has passed. Returns the number
    ''' removed.
    ''' </summary>
    Public Function Housekeeping_Clear_expired_cargo_Jobs() As Integer
        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM CargoJobs WHERE JobInProgress = 0 AND JobCompleted = 0 AND JobExpiry < @mydate", myConn)
        myCmd.Parameters.AddWithValue("@mydate", Now)
        Dim numRows As Integer = myCmd.ExecuteNonQuery()
        myConn.Close()
        myConn = Nothing

        Return numRows
    End Function

    ''' <summary>
    ''' Removes the accepted cargo jobs that are finished (passed or failed) and past their expiry.
    ''' Unfinished ones stay for late delivery until the next start-up check. Returns the number
    ''' removed.
    ''' </summary>
    Public Function Housekeeping_Clear_expired_accepted_jobs() As Integer
        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM CargoJobs WHERE JobInProgress <> 0 AND JobCompleted <> 0 AND JobExpiry < @mydate", myConn)
        myCmd.Parameters.AddWithValue("@mydate", Now)
        Dim numRows As Integer = myCmd.ExecuteNonQuery()
        myConn.Close()
        myConn = Nothing

        Return numRows
    End Function

    ''' <summary>
    ''' Accepted cargo jobs still open after their expiry, and not flown by an AI pilot, fail: the
    ''' company loses the failed-job reputation, pilot 1 counts a failed job, and the job goes with
    ''' its cargo waiting at bases and on the road. Cargo already on board stays there, free to
    ''' offload ("The job for this cargo item has expired!"). Returns the number of jobs failed.
    ''' </summary>
    Public Function Housekeeping_ACCEPTED_expiry_check_cargo_jobs() As Integer
        Dim myIds As New List(Of Integer)

        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("SELECT JobId FROM CargoJobs WHERE JobInProgress <> 0 AND JobCompleted = 0 AND JobExpiry < @mydate AND JobId NOT IN (SELECT AI_Job_JobId FROM AI_Job)", myConn)
        myCmd.Parameters.AddWithValue("@mydate", Now)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCmd.ExecuteReader
        Do While myReader.Read
            myIds.Add(CInt(myReader("JobId")))
        Loop
        myReader.Close()

        For Each myId As Integer In myIds
            Dim myJob As New CargoJob(myId)
            Company_add_rep(Rep_CargoJobFail, 1, Now, "", "Job Failed - Expired: " & CStr(myJob.WeightLBS) & " lbs " & myJob.CargoDesc & " from " & myJob.FromICAO & " to " & myJob.ToICAO, False)
            Dim myPilot As New Pilot(1)
            myPilot.JobsFailed += 1
            myPilot.Save()

            myCmd.Parameters.Clear()
            myCmd.Parameters.AddWithValue("@id", myId)
            myCmd.CommandText = "DELETE FROM BaseCargo WHERE BaseCargoJobId = @id"
            myCmd.ExecuteNonQuery()
            myCmd.CommandText = "DELETE FROM Overland WHERE OverlandCargoJobId = @id"
            myCmd.ExecuteNonQuery()
            myJob.Delete()
        Next
        myConn.Close()
        myConn = Nothing

        Return myIds.Count
    End Function

    ''' <summary>
    ''' Removes the employment offers whose expiry has passed. Returns the number removed.
    ''' </summary>
    Public Function Housekeeping_Clear_expired_employment() As Integer
        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM AvailEmp WHERE AvailEmpExpiry < @mydate", myConn)
        myCmd.Parameters.AddWithValue("@mydate", Now)
        Dim numRows As Integer = myCmd.ExecuteNonQuery()
        myConn.Close()
        myConn = Nothing

        Return numRows
    End Function

    ''' <summary>
    ''' For every type rating of an AI pilot whose training has ended and that has not been
    ''' reported yet: the award goes into the pilot's AI log, a pilot still shown in training with
    ''' no other training left is made Idle, and the rating is marked informed. Returns the number
    ''' of ratings reported.
    ''' </summary>
    Public Function Housekeeping_AI_Pilot_TR_check() As Integer
        Dim myIds As New List(Of Integer)
        Dim myPilots As New List(Of Integer)
        Dim myTypes As New List(Of String)
        Dim myDates As New List(Of Date)

        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM PilotTypeRating WHERE PilotTypeRatingPilot > 1 AND PilotTypeRatingAwarded <= @mydate AND (PilotTypeRatingInformed IS NULL OR PilotTypeRatingInformed = 0)", myConn)
        myCmd.Parameters.AddWithValue("@mydate", Now)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCmd.ExecuteReader
        Do While myReader.Read
            myIds.Add(CInt(myReader("PilotTypeRatingId")))
            myPilots.Add(CInt(myReader("PilotTypeRatingPilot")))
            myTypes.Add(CStr(myReader("PilotTypeRatingType")))
            myDates.Add(CDate(myReader("PilotTypeRatingAwarded")))
        Loop
        myReader.Close()

        For i As Integer = 0 To myIds.Count - 1
            Dim myPilot As New Pilot(myPilots(i))
            If myPilot.Busy And Left(myPilot.Status, 11) = "TR Training" And myPilot.inTraining = False Then
                myPilot.Busy = False
                myPilot.Status = "Idle"
                myPilot.Save()
            End If
            ai_add_log(myPilots(i), myPilot.Location, "Type Rating awarded: " & myTypes(i), myDates(i))

            myCmd.Parameters.Clear()
            myCmd.CommandText = "UPDATE PilotTypeRating SET PilotTypeRatingInformed = 1 WHERE PilotTypeRatingId = @id"
            myCmd.Parameters.AddWithValue("@id", myIds(i))
            myCmd.ExecuteNonQuery()
        Next
        myConn.Close()
        myConn = Nothing

        Return myIds.Count
    End Function

    ''' <summary>
    ''' Refreshes the aircraft for sale: expired listings go and new ones are added for the
    ''' company's reputation (populate_forSale).
    ''' </summary>
    Public Sub Housekeeping_GenerateTidy_forSale_Aircraft()
        populate_forSale()
    End Sub

    ''' <summary>
    ''' For a player logged in to the VA service but in no airline, tells them about each of their
    ''' applications the service reports as Approved and not ignored, so they can join it from the
    ''' bulletin board. The reply has the layout frmVA_BBS.populate_applications reads.
    ''' </summary>
    Public Sub Housekeeping_Check_For_Approved_Applications()
        Dim myPlayer As New Player
        If myPlayer.VAUserId = 0 Or myPlayer.VACompanyID <> 0 Then Exit Sub

        Dim xString As String = myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";"
        Dim txt As String = post_text_to_web(VAURL & "VA/POST/VAApplications.aspx", xString)
        If txt = "" Or txt = "ERROR" Or txt = "LOCAL ERROR" Then Exit Sub

        Try
            For Each myLine As String In Split(txt, "<BR>")
                Dim LineDetail() As String = Split(myLine, ";")
                ' Field 4 is the status, 9 the ignored flag and 13 the airline name.
                If LineDetail.Length > 13 Then
                    If LineDetail(4) = "Approved" And CBool(LineDetail(9)) = False Then
                        MessageBox("Your application to " & LineDetail(13) & " has been approved!  You can join it from the Virtual Airline Bulletin Board.", "Application Approved!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
            Next
        Catch ex As Exception
            ' A reply that is not the application list is ignored, as start-up goes on.
            Console.WriteLine(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Company_add_rep lets the cargo, passenger and mission reputations fall below zero. Any that
    ''' did are set back to 0 and the overall reputation is worked out again and saved.
    ''' </summary>
    Public Sub Housekeeping_Check_Negative_Reps()
        Dim myCompany As New clsCompany
        Dim isChanged As Boolean = False

        If myCompany.CargoRep < 0 Then
            myCompany.CargoRep = 0
            isChanged = True
        End If
        If myCompany.PaxRep < 0 Then
            myCompany.PaxRep = 0
            isChanged = True
        End If
        If myCompany.MissionRep < 0 Then
            myCompany.MissionRep = 0
            isChanged = True
        End If

        If isChanged Then myCompany.UpdateRep()
    End Sub

End Module
