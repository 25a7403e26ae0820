' Reads and updates pilot records in the player SQLite database, covering names and locations,
' moves, type-rating training, rank text, aircraft weight limits, skill points and crew pictures.
' Simple reads go through fn_GetDBVar, and routines that query directly open their own connection
' from myPlayerConnectionString and close it before returning. Training is the longest path: it
' checks for an existing rating, inserts the rating with a future award date, charges the company,
' marks the pilot busy and queues an AI task ending on that same date.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors

Module Module_Pilot_functions

    Function pilot_Get_name(ByVal pilotID As Integer) As String
        ' The condition is passed as text with the integer id appended, so pilot 7 gives "PilotId
        ' = 7".
        Return fn_GetDBVar("p", "Pilot", "PilotName", "PilotId = " & pilotID.ToString)
    End Function

    Function pilot_Get_location(ByVal pilotID As Integer) As String
        Return fn_GetDBVar("p", "Pilot", "PilotLocation", "PilotId = " & pilotID.ToString)
    End Function

    Function pilot_update_location(ByVal pilotID As Integer, ByVal myicao As String, ByVal mytime As DateTime) As Boolean
        'update location
        Dim tmpPilot As New Pilot(pilotID)
        ' The move is saved through the Pilot object before the arrival is logged, and the log
        ' entry uses the supplied time rather than the current clock; the function always returns
        ' True.
        tmpPilot.Location = myicao
        tmpPilot.Save()
        ai_add_log(pilotID, myicao, "Arrived at: " & myicao, mytime)
        Return True
    End Function

    ''' <summary>
    ''' Parameters are untyped and converted with CInt or CDbl where needed. It returns False when
    ''' the pilot already holds the rating and True once training is scheduled.
    ''' </summary>
    Function Pilot_assign_type_rating(myPilotId, lastType, lastCharge, TrainingTime, myFleetId)
        'assigns type rating to a pilot
        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        'check if pilot already have this type rating
        Dim myCMD As New SQLiteCommand("SELECT PilotTypeRatingId FROM PilotTypeRating WHERE PilotTypeRatingType = @lastType AND PilotTypeRatingPilot = @myPilotId", myConn)
        myCMD.Parameters.AddWithValue("@lastType", lastType)
        myCMD.Parameters.AddWithValue("@myPilotId", myPilotId)
        Dim myResult = myCMD.ExecuteScalar
        ' ExecuteScalar gives Nothing when no rating row exists; any id above zero means the
        ' rating is already held, so the routine closes the connection and leaves before anything
        ' is charged or written.
        If myResult Is Nothing Then
        Else
            If CInt(myResult) > 0 Then
                myConn.Close()
                Return False
            End If
        End If

        Dim myCMD2 As New SQLiteCommand("INSERT INTO PilotTypeRating (PilotTypeRatingType, PilotTypeRatingPilot, PilotTypeRatingAwarded) VALUES (@type,@pilot,@awarded)", myConn)
        myCMD2.Parameters.Add("@type", CType(3, SQLiteType)).Value = lastType
        myCMD2.Parameters.Add("@pilot", CType(20, SQLiteType)).Value = myPilotId
        ' The award date is now plus TrainingTime days, so TrainingTime 3 completes three days
        ' from now. The same date becomes the AI task ETA and appears in the closing message.
        Dim myDate As DateTime = Now.AddDays(CDbl(TrainingTime))
        myCMD2.Parameters.Add("@awarded", CType(10, SQLiteType)).Value = myDate
        myCMD2.ExecuteNonQuery()
        'finance record
        Company_Deduct_Cash(lastCharge)
        ' The finance entry records the charge as a negative amount, so a charge of 2000 is logged
        ' as -2000 against this pilot.
        finance_add_entry(lastCharge * -1, 14, "Type Rating: " & lastType & " for " & pilot_Get_name(CInt(myPilotId)), Now, CInt(myPilotId), False, 1)
        Dim myPilot As New Pilot(CInt(myPilotId))
        ' The pilot is marked busy with a status text that matches the AI task description
        ' inserted below.
        myPilot.Busy = True
        myPilot.Status = "TR Training: " & lastType
        myPilot.Save()
        'AI Task
        myCMD.Parameters.Clear()
        ' The from and to airports are both the pilot's current location, so the task keeps the
        ' pilot in place until the ETA; fleet and job are set to 0.
        myCMD.CommandText = "INSERT INTO AI_Task (AI_TaskPilot, AI_TaskType, AI_TaskETD, AI_TaskETA, AI_TaskFrom, AI_TaskTo, AI_TaskFleet, AI_TaskJobId, AI_TaskDesc) VALUES (@PilotId, 99,@ETD, @ETA, @fromICAO, @toICAO, @FleetId, 0, @desc)"
        myCMD.Parameters.AddWithValue("@PilotId", myPilotId)
        myCMD.Parameters.AddWithValue("@ETD", Now)
        myCMD.Parameters.AddWithValue("@ETA", myDate)
        myCMD.Parameters.AddWithValue("@fromICAO", myPilot.Location)
        myCMD.Parameters.AddWithValue("@toICAO", myPilot.Location)
        myCMD.Parameters.AddWithValue("@FleetId", 0)
        myCMD.Parameters.AddWithValue("@desc", "TR Training: " & lastType)
        myCMD.ExecuteNonQuery()

        myConn.Close()
        myConn = Nothing
        XtraMessageBox.Show(pilot_Get_name(CInt(myPilotId)) & " is undergoing training on Type: " & lastType & ", completed at: " & myDate.ToString, "Type Rating Training", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return True
    End Function

    Function Pilot_Get_Rank_Text(ByVal rank As Integer) As String
        Dim myRankText As String = ""
        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCMD As New SQLiteCommand("SELECT * FROM L_Rank WHERE L_RankId = @rank", myConn)
        myCMD.Parameters.AddWithValue("@rank", rank)
        Dim myData As SQLiteDataReader
        myData = myCMD.ExecuteReader
        ' When no rank row matches, the empty string set above is returned.
        If myData.HasRows Then
            myData.Read()
            myRankText = myData("L_RankDesc")
        Else
        End If
        myData.Close()
        myConn.Close()
        Return myRankText
    End Function
    Function Pilot_Clear_Assignments(ByVal pilotId As Integer, ByVal fleetId As Integer) As Boolean
        'clears a preset assignment of the pilot if any
        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        ' Each of the four crew slots is cleared on every fleet row except fleetId, so afterwards
        ' the pilot can only remain assigned to that one aircraft. The function always returns
        ' True.
        Dim myCmd As New SQLiteCommand("UPDATE Fleet SET FleetCurrentPilot = 0 WHERE FleetCurrentPilot = @pilotId AND FleetId <> @fleetId", myConn)
        myCmd.Parameters.AddWithValue("@pilotId", pilotId)
        myCmd.Parameters.AddWithValue("@fleetId", fleetId)
        myCmd.ExecuteNonQuery()
        myCmd.CommandText = "UPDATE Fleet SET FleetCurrentPilot2 = 0 WHERE FleetCurrentPilot2 = @pilotId AND FleetId <> @fleetId"
        myCmd.ExecuteNonQuery()
        myCmd.CommandText = "UPDATE Fleet SET FleetCurrentPilot3 = 0 WHERE FleetCurrentPilot3 = @pilotId AND FleetId <> @fleetId"
        myCmd.ExecuteNonQuery()
        myCmd.CommandText = "UPDATE Fleet SET FleetCurrentPilot4 = 0 WHERE FleetCurrentPilot4 = @pilotId AND FleetId <> @fleetId"
        myCmd.ExecuteNonQuery()

        myConn.Close()
        Return True
    End Function
    Function Pilot_Get_MTOW_for_Rank(ByVal rank As Integer) As Double
        Dim myMTOW As Double = 5000
        ' Ranks share limits in bands, so rank 7 or 8 gives 55000. Any rank above 22, or any
        ' negative rank, falls to Case Else and gets 5000000.
        Select Case rank
            Case 0
                myMTOW = 5000
            Case 1
                myMTOW = 5000
            Case 2
                myMTOW = 5000
            Case 3
                myMTOW = 10000
            Case 4
                myMTOW = 10000
            Case 5
                myMTOW = 25000
            Case 6
                myMTOW = 25000
            Case 7
                myMTOW = 55000
            Case 8
                myMTOW = 55000
            Case 9
                myMTOW = 100000
            Case 10
                myMTOW = 100000
            Case 11
                myMTOW = 500000
            Case 12
                myMTOW = 500000
            Case 13
                myMTOW = 1000000
            Case 14
                myMTOW = 1000000
            Case 15
                myMTOW = 2000000
            Case 16
                myMTOW = 2000000
            Case 17
                myMTOW = 2000000
            Case 18
                myMTOW = 2000000
            Case 19
                myMTOW = 3000000
            Case 20
                myMTOW = 3000000
            Case 21
                myMTOW = 3000000
            Case 22
                myMTOW = 3000000
            Case Else
                myMTOW = 5000000
        End Select
        Return myMTOW
    End Function
    Function Pilot_get_SkillPointsAvailable(ByVal _ID As Integer, Rank As Integer) As Integer
        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim mySQL As String = "SELECT * FROM PilotSkill WHERE PilotSkillPilotId = @pilotId"
        Dim mySkillPointsUsed As Integer = 0
        Dim myComm As New SQLiteCommand(mySQL, myConn)
        myComm.Parameters.AddWithValue("@pilotId", _ID)
        Dim myData As SQLiteDataReader = myComm.ExecuteReader
        If Not myData.HasRows Then
            'no skills?!
        Else
            ' Only the first PilotSkill row is read, and its 18 skill columns are summed as points
            ' already spent; with no row, spent points stay at zero.
            myData.Read()
            mySkillPointsUsed = myData("PSM1") + myData("PSM2") + myData("PSM3") + myData("PSC1") + myData("PSC2") + myData("PSC3") + myData("PSC4") + myData("PSP1") + myData("PSP2") + myData("PSP3") + myData("PSP4") + myData("PSA1") + myData("PSA2") + myData("PSA3") + myData("PSA4") + myData("PST1") + myData("PST2") + myData("PST3")
        End If
        myData.Close()
        myConn.Close()
        myConn = Nothing
        'correct skillPoints for rank
        Dim mySkillsAvailable As Integer = 0
        ' Each rank grants two points. Rank 5 with 7 spent leaves 3, while rank 5 with 12 spent
        ' would give -2 and is floored to 0.
        mySkillsAvailable = Rank * 2 - mySkillPointsUsed
        If mySkillsAvailable < 0 Then
            mySkillsAvailable = 0
        End If
        If mySkillsAvailable < 0 Then
            mySkillsAvailable = 0
        End If
        Return mySkillsAvailable
    End Function

    Function Pilot_update_pics()

        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        ' Selects pilots lacking a crew picture or background (zero or null) other than pilot 1,
        ' in id order. Each one is passed to do_pic_for_Pilot while the reader is still open, and
        ' the function always returns True.
        Dim mycOMM As New SQLiteCommand("SELECT PilotId FROM Pilot WHERE ((CrewPic = 0 Or CrewPic IS NULL) Or (CrewBack = 0 Or CrewBack IS NULL)) AND PilotID <> 1 ORDER BY PilotId ASC", myConn)
        Dim myData As SQLiteDataReader = mycOMM.ExecuteReader
        If myData.HasRows Then
            Do While myData.Read
                do_pic_for_Pilot(CInt(myData("PilotId")))
            Loop
        End If
        myData.Close()
        myConn.Close()
        Return True
    End Function

End Module
