Module Module_AI_Tasks

    ''' <summary>
    ''' One queued AI_Task row.
    ''' </summary>
    Private Structure AITaskRecord
        Dim Id As Integer
        Dim TaskType As Integer
        Dim ETA As Date
        Dim FromICAO As String
        Dim ToICAO As String
        Dim FleetId As Integer
        Dim Desc As String
    End Structure

    ''' <summary>
    ''' Carries out, in ETA order, the pilot's AI_Task rows that are due by mytime (and by now), each
    ''' at its own ETA, and deletes them: 1 cargo loading, 3 cargo unloading, 4 travel (the fare is
    ''' paid and the pilot arrives), 5 positioning flight (the aircraft lands), 30 to 32 the A, B
    ''' and C checks, 40 repairs, 99 type rating training. Rows of type 9999 are left for
    ''' do_AI_think to clear. Returns False while the pilot still has a task running past now, so
    ''' there is nothing new to decide for them; otherwise True.
    ''' </summary>
    Public Function AI_Process_Tasks(ByVal myPilotId As Integer, ByVal mytime As Date) As Boolean
        Dim myTasks As New List(Of AITaskRecord)

        Dim myconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM AI_Task WHERE AI_TaskPilot = @pilot AND AI_TaskType <> 9999 AND AI_TaskETA <= @mytime AND AI_TaskETA <= @now ORDER BY AI_TaskETA ASC", myconn)
        mycmd.Parameters.AddWithValue("@pilot", myPilotId)
        mycmd.Parameters.AddWithValue("@mytime", mytime)
        mycmd.Parameters.AddWithValue("@now", Now)
        Dim dr As Devart.Data.SQLite.SQLiteDataReader = mycmd.ExecuteReader
        Do While dr.Read
            Dim myTask As New AITaskRecord
            myTask.Id = CInt(dr("AI_TaskId"))
            myTask.TaskType = CInt(dr("AI_TaskType"))
            myTask.ETA = CDate(dr("AI_TaskETA"))
            If IsDBNull(dr("AI_TaskFrom")) = False Then myTask.FromICAO = CStr(dr("AI_TaskFrom"))
            If IsDBNull(dr("AI_TaskTo")) = False Then myTask.ToICAO = CStr(dr("AI_TaskTo"))
            If IsDBNull(dr("AI_TaskFleet")) = False Then myTask.FleetId = CInt(dr("AI_TaskFleet"))
            If IsDBNull(dr("AI_TaskDesc")) = False Then myTask.Desc = CStr(dr("AI_TaskDesc"))
            myTasks.Add(myTask)
        Loop
        dr.Close()

        For Each myTask As AITaskRecord In myTasks
            ' A task that fails is still removed, so it cannot hold the pilot for ever.
            Try
                AI_do_task(myPilotId, myTask)
            Catch ex As Exception
                Console.WriteLine("AI Task " & myTask.Id.ToString & ": " & ex.Message)
            End Try
            mycmd.Parameters.Clear()
            mycmd.CommandText = "DELETE FROM AI_Task WHERE AI_TaskId = @id"
            mycmd.Parameters.AddWithValue("@id", myTask.Id)
            mycmd.ExecuteNonQuery()
        Next

        mycmd.Parameters.Clear()
        mycmd.CommandText = "SELECT COUNT(AI_TaskId) FROM AI_Task WHERE AI_TaskPilot = @pilot AND AI_TaskType <> 9999 AND AI_TaskETA > @now"
        mycmd.Parameters.AddWithValue("@pilot", myPilotId)
        mycmd.Parameters.AddWithValue("@now", Now)
        Dim numRunning As Integer = CInt(mycmd.ExecuteScalar)
        myconn.Close()
        myconn = Nothing

        Return numRunning = 0
    End Function

    Private Sub AI_do_task(ByVal myPilotId As Integer, ByVal myTask As AITaskRecord)
        Select Case myTask.TaskType
            Case 1      'Cargo loading
                AI_do_load_cargo(myPilotId, myTask.FleetId, myTask.ToICAO, myTask.ETA)

            Case 3      'Cargo unloading
                AI_do_unload_cargo(myPilotId, myTask.FleetId, myTask.ToICAO, myTask.ETA)

            Case 4      'Travel
                AI_PayForTransport(myPilotId, myTask.FromICAO, myTask.ToICAO, myTask.ETA)
                Dim myPilot As New Pilot(myPilotId)
                myPilot.Busy = False
                myPilot.Status = "Idle"
                ' Saves the pilot and logs the arrival.
                myPilot.Set_current_location(myTask.ToICAO, myTask.ETA)

            Case 5      'Position to ICAO
                AI_Do_position(myPilotId, myTask.FleetId, myTask.ToICAO, myTask.FromICAO, myTask.ETA)

            Case 30, 31, 32     'A, B and C checks; each includes the smaller ones
                Dim myFleet As New FleetAircraft(myTask.FleetId)
                myFleet.TimeTo50HourCheck = 50
                If myTask.TaskType >= 31 Then myFleet.TimeTo100HourCheck = 100
                If myTask.TaskType = 32 Then myFleet.TimeToAnnualCheck = 300
                myFleet.Save()
                AI_task_release_pilot(myPilotId, myTask)

            Case 40     'Repairs: condition back to 100 and every failed system fixed
                Dim myFleet As New FleetAircraft(myTask.FleetId)
                myFleet.Condition = 100
                For j As Integer = 0 To 14
                    If myFleet.check_failure(j) = 1 Then myFleet.set_failure(j, 0)
                Next
                myFleet.Status = "Idle"
                myFleet.Save()
                AI_task_release_pilot(myPilotId, myTask)

            Case 99     'Type rating training
                AI_task_release_pilot(myPilotId, myTask)

        End Select
    End Sub

    ''' <summary>
    ''' The pilot is free again after a task at their airport; the log gets the task as completed.
    ''' </summary>
    Private Sub AI_task_release_pilot(ByVal myPilotId As Integer, ByVal myTask As AITaskRecord)
        Dim myPilot As New Pilot(myPilotId)
        myPilot.Busy = False
        myPilot.Status = "Idle"
        myPilot.Save()
        ai_add_log(myPilotId, myPilot.Location, myTask.Desc & " - completed", myTask.ETA)
    End Sub

End Module
