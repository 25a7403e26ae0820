''' <summary>
''' Awards the achievements stored in the player database. Check_Achievements reads each row with
''' AchAwarded = 0 and asks Achievement_check_Completed whether the condition for its AchRef is met.
''' For each one that is met, it marks the achievement awarded through clsAchievement and raises an
''' alert on myMainForm. Achievement_Humanitarian_Set awards reference 800 directly, because the
''' evaluator has no condition for it. Both public routines need myPlayerConnectionString and
''' myMainForm to be ready before they are called.
''' </summary>
Module Module_Achievements
    Public Function Check_Achievements() As Boolean
        Dim myPlayerConnection As Devart.Data.SQLite.SQLiteConnection = Nothing
        Dim myResults As Devart.Data.SQLite.SQLiteDataReader = Nothing
        ' Any exception skips the rest of the scan. The Catch block only closes what was opened,
        ' so the caller receives no error.
        Try

            myPlayerConnection = New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            myPlayerConnection.Open()
            Dim myQuery As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Achievement WHERE AchAwarded = 0", myPlayerConnection)
            myResults = myQuery.ExecuteReader
            If myResults.HasRows = True Then
                Do While myResults.Read
                    ' The AchRef column value reaches the Integer parameter through VB's implicit
                    ' conversion.
                    If Achievement_check_Completed(myResults("AchRef")) = True Then

                        ' Awarding and alerting happen while this reader is still open, so every
                        ' pending achievement that now qualifies is handled in one pass.
                        Dim myAchievement As New clsAchievement(myResults("AchRef"))
                        myAchievement.MarkAwarded()
                        myMainForm.Show_Achievement_Alert(myResults("AchName"), myResults("AchDescription"))

                    End If
                Loop
            End If
            ' The reader is closed before its connection.
            myResults.Close()
            myPlayerConnection.Close()
            myPlayerConnection = Nothing
        Catch ex As Exception
            If myResults IsNot Nothing Then myResults.Close()
            If myPlayerConnection IsNot Nothing Then myPlayerConnection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns True whether or not anything was awarded. The Finally block closes the connection,
    ''' but any exception still reaches the caller.
    ''' </summary>
    Public Function Achievement_Humanitarian_Set() As Boolean
        Dim myPlayerConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        Try
        myPlayerConnection.Open()

        Dim myUpdater = False

        Dim myQuery As New Devart.Data.SQLite.SQLiteCommand("SELECT AchAwarded FROM Achievement WHERE AchRef = 800", myPlayerConnection)
        Dim myResult = myQuery.ExecuteScalar
        ' If no row 800 exists, ExecuteScalar returns Nothing rather than DBNull.
        ' IsDBNull(Nothing) is False, and Nothing = 1 is False, so myUpdater stays False. The
        ' UPDATE then changes no rows and the SELECT finds none, so no alert is shown.
        If IsDBNull(myResult) = False Then
            If myResult = 1 Then
                myUpdater = True
            End If
        End If

        If myUpdater = False Then

            Dim myDate = Now()
            myQuery.CommandText = "UPDATE Achievement SET AchAwarded = 1, AchTimestamp = @myDate WHERE AchRef = 800"
            ' The parameter stays on the reused command, and the next SELECT ignores it.
            myQuery.Parameters.AddWithValue("@myDate", myDate)
            myQuery.ExecuteNonQuery()
            ' The row is read again to get the name and description for the alert.
            myQuery.CommandText = "SELECT * FROM Achievement WHERE AchRef = 800"
            Dim myResults As Devart.Data.SQLite.SQLiteDataReader = myQuery.ExecuteReader
            If myResults.HasRows = True Then
                Do While myResults.Read
                    Dim myAchievement As New clsAchievement(myResults("AchRef"))
                    myAchievement.MarkAwarded()
                    myMainForm.Show_Achievement_Alert(myResults("AchName"), myResults("AchDescription"))
                Loop
            End If
            myResults.Close()
        Else

        End If
        Finally
            myPlayerConnection.Close()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Returns False for any reference that is not listed.
    ''' </summary>
    Public Function Achievement_check_Completed(ByVal myRef As Integer) As Boolean
        Dim amResult As Boolean = False
        Select Case myRef
            Case 100 '#Greetings
                amResult = True
            Case 200 '#Own
                ' Reference 200 passes True to Company_Get_Fleet_Count, while references 300 and
                ' 400 pass False.
                If Company_Get_Fleet_Count(True) > 0 Then
                    amResult = True
                End If
            Case 300 '#Extension of hand
                If Company_Get_Fleet_Count(False) >= 5 Then
                    amResult = True
                End If
            Case 400 '#Enterprise
                If Company_Get_Fleet_Count(False) >= 10 Then
                    amResult = True
                End If
            Case 500 '#Sparrow
                ' Each pilot-based check builds Pilot(1) fresh, so it reads that pilot's current
                ' counters.
                Dim myPilot As New Pilot(1)
                If myPilot.JobsCompleted > 0 Then
                    amResult = True
                End If
            Case 600 '#Sweet dreams 
                Dim myPilot As New Pilot(1)
                If myPilot.PaxJobsCompleted > 0 Then
                    amResult = True
                End If
            Case 700 '#First Blood
                Dim myPilot As New Pilot(1)
                If myPilot.MissionCompleted > 0 Then
                    amResult = True
                End If
            ' Reference 800 has an empty branch, so it is never completed here and is awarded only
            ' by Achievement_Humanitarian_Set.
            Case 800 '#Humanitarian
            Case 900 '#Timer
                Dim myPilot As New Pilot(1)
                If myPilot.JobsCompleted >= 100 Then
                    amResult = True
                End If
            Case 1000 'Fresh takings 1M
                ' The cash thresholds are strict. Cash of exactly 1,000,000 does not qualify, but
                ' 1,000,001 does.
                If player_getCash() > 1000000 Then amResult = True
            Case 1100 'Crisp sheaf 10M
                If player_getCash() > 10000000 Then amResult = True
            Case 1200
                If Company_get_cash() > 5000000 Then amResult = True
            Case 1300
                If Company_get_cash() > 50000000 Then amResult = True
            Case 1400 'Cash Rich 
                If Company_get_cash() > 100000000 Then amResult = True
            Case 1500 '#Two Company_Get_Base_Count
                ' A count greater than 1 means at least a second base.
                If Company_Get_Base_Count() > 1 Then
                    amResult = True
                End If
            Case 1600 '#Centurion
                If Company_Get_Base_Count() >= 10 Then
                    amResult = True
                End If
            Case 1700 '#Imperialist
                If Company_Get_Base_Count() >= 100 Then
                    amResult = True
                End If
            Case 1800 '#HR Starter
                If Company_Get_Pilot_Count() >= 1 Then
                    amResult = True
                End If
            Case 1900 '#HR Beginner
                If Company_Get_Pilot_Count() >= 3 Then
                    amResult = True
                End If
            Case 2000 '#HR Specialist
                If Company_Get_Pilot_Count() >= 10 Then
                    amResult = True
                End If
            Case 2100 '#HR Professional
                If Company_Get_Pilot_Count() >= 100 Then
                    amResult = True
                End If
        End Select
        Return amResult
    End Function
End Module
