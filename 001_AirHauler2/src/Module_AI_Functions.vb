' Handles what happens to AI-flown aircraft and their pilots: arriving at an airport, loading and
' unloading cargo, logging pilot activity and charging pilots' travel to the company. Each
' function opens its own SQLite connection with myPlayerConnectionString and closes it before
' returning. Pilot and aircraft state is changed through the Pilot and FleetAircraft objects, and
' each change is written back with Save. Every step that involves a pilot is logged through
' ai_add_log. The unload step reads cargo rows first and deletes them only after the reader is
' closed.
Imports Devart.Data

Module Module_AI_Functions
    ''' <summary>
    ''' Set to Now when the module's fields are initialised; no function in this module reads or
    ''' changes it.
    ''' </summary>
    Public AILastThink As Date = Now

    ''' <summary>
    ''' Returns 0 when no AI_Job row matches, because ExecuteScalar then gives Nothing, which is not
    ''' DBNull, and CInt(Nothing) is 0. A stored NULL also leaves the result at 0.
    ''' </summary>
    Public Function AI_get_Fleet_for_JobId(ByVal myJobId As Integer, ByVal myPilotId As Integer) As Integer
        Dim myFleetId As Integer = 0        ' ======= FUNCTION ASSUMES FLEET ID USED TO START MISSION FOR PILOT
        Dim con As New SQLite.SQLiteConnection(myPlayerConnectionString)
        con.Open()
        Dim cmd As New SQLite.SQLiteCommand("SELECT AI_Job_FleetId FROM AI_Job WHERE AI_Job_JobId = @jobId AND AI_Job_PilotId = @pilotId", con)
        cmd.Parameters.AddWithValue("@jobId", myJobId)
        cmd.Parameters.AddWithValue("@pilotId", myPilotId)
        Dim myval As Object = cmd.ExecuteScalar
        If IsDBNull(myval) = False Then
            myFleetId = CInt(myval)
        End If
        con.Close()
        con = Nothing
        Return myFleetId
    End Function

    ''' <summary>
    ''' Landing and airport fees are billed first, using both the origin and the destination.
    ''' Landing damage is then applied before the aircraft is parked at myICAO. After that the pilot
    ''' and any co-pilot are freed, cargo offloading is tried and the overview is refreshed. The
    ''' function returns True in every case.
    ''' </summary>
    Public Function AI_Do_position(myPilotId As Integer, myFleetId As Integer, myICAO As String, myFromICAO As String, myTime As Date)
        fleet_bill_landing_fees(myPilotId, myFleetId, myICAO, myTime)
        fleet_bill_fuel_fees(myPilotId, myFleetId, myFromICAO, myICAO, myTime)
        Dim myAC As New FleetAircraft(myFleetId)
        myAC.ConditionAndLandingDamage(myPilotId, myICAO, myTime)
        myAC.IsFlying = False
        myAC.Location = myICAO
        ' Lat and Lon are zeroed once the aircraft is on the ground. Its position is then carried
        ' only by Location.
        myAC.Lat = 0
        myAC.Lon = 0
        myAC.Save()

        Dim myPilot As New Pilot(myPilotId)
        myPilot.Location = myICAO
        myPilot.Busy = False
        myPilot.Save()

        ai_add_log(myPilotId, myICAO, "Arrived at: " & myICAO & " in " & myAC.Desc, myTime)
        ' A CurrentPilot2 value above 0 means a co-pilot is assigned; that pilot is moved and
        ' freed in the same way as the captain.
        If myAC.CurrentPilot2 > 0 Then
            Dim mypilot2 As New Pilot(myAC.CurrentPilot2)
            mypilot2.Location = myICAO
            mypilot2.Busy = False
            mypilot2.Save()
            ai_add_log(myAC.CurrentPilot2, myICAO, "Arrived at: " & myICAO & " in " & myAC.Desc & " as Co-Pilot", myTime)
        End If

        ' The Boolean result is not used; the call is made for what AI_check_offload_Cargo does to
        ' the cargo and job data.
        If AI_check_offload_Cargo(myPilotId, myFleetId, myICAO, myTime) = True Then
        End If

        ' myOverview is touched only while the overview window is flagged open.
        If isMyOverviewOpen = True Then
            myOverview.Redraw_aircraft_pilots()
        End If

        Return True
    End Function

    ''' <summary>
    ''' The parameters have no type, so they arrive as Object and are converted with CInt where
    ''' needed. The function returns False right away if the fleet has no usable cargo capacity.
    ''' Otherwise it clears empty base stock, frees the pilot and co-pilot, logs the load and
    ''' returns True.
    ''' </summary>
    Public Function AI_do_load_cargo(ByVal mypilotid, ByVal myFleetId, ByVal myICAO, ByVal myTime)
        Dim availCargoMass As Double = 0
        ' CInt rounds to the nearest whole number, with halves going to even. A capacity of 0.4
        ' becomes 0, and the function returns False. A capacity of 0.6 becomes 1, and loading goes
        ' on.
        availCargoMass = CInt(fleet_Get_Cargo_Capacity(myFleetId))
        If availCargoMass <= 0 Then
            Return False
        End If
        Dim myAc As New FleetAircraft(myFleetId)
        Dim con As New SQLite.SQLiteConnection(myPlayerConnectionString)
        con.Open()
        Dim cmd As New SQLite.SQLiteCommand("SELECT * FROM AI_Job WHERE AI_Job_PilotId = @pilotId", con)
        cmd.Parameters.AddWithValue("@pilotId", mypilotid)
        Dim drJobs As SQLite.SQLiteDataReader = cmd.ExecuteReader
        Do While drJobs.Read = True
            If myICAO = CargoJob_get_StartICAO(CInt(drJobs("AI_Job_JobId"))) Then
                If availCargoMass > 0 Then
                End If
            End If
        Loop
        drJobs.Close()
        con.Close()
        con = Nothing

        Dim _con2 As New SQLite.SQLiteConnection(myPlayerConnectionString)
        _con2.Open()
        ' This removes every BaseCargo row with a quantity of zero, at every base, not only at
        ' myICAO.
        Dim _cmd As New SQLite.SQLiteCommand("DELETE FROM BaseCargo WHERE BaseCargoQuantity = 0", _con2)
        _cmd.ExecuteNonQuery()
        cmd.Dispose()
        _cmd.Dispose()
        _con2.Close()

        Dim myPilot As New Pilot(CInt(mypilotid))
        myPilot.Busy = False
        myPilot.Save()

        ai_add_log(mypilotid, myICAO, "Loaded Cargo At " & myICAO, myTime)
        If myAc.CurrentPilot2 > 0 Then
            ai_add_log(myAc.CurrentPilot2, myICAO, "Loaded Cargo At " & myICAO & " as Co-pilot", myTime)
            Dim myPilot2 As New Pilot(myAc.CurrentPilot2)
            myPilot2.Busy = False
            myPilot2.Save()
        End If

        Return True
    End Function
    ''' <summary>
    ''' For each FleetCargo row of this fleet that has a job and whose destination is myICAO, the
    ''' quantity is added to the job. The pilots and the aircraft are set to Idle, the delivery is
    ''' logged and job completion is checked. A NULL destination becomes "" and so matches no
    ''' airport. The function returns True even when nothing is delivered.
    ''' </summary>
    Public Function AI_do_unload_cargo(ByVal mypilotid, ByVal myFleetId, ByVal myICAO, ByVal myTime)
        ' un-load only cargo that matches our current location
        Dim myclean(0) As Integer : myclean(0) = 0
        Dim myclean_index As Integer = 0
        Dim con As New SQLite.SQLiteConnection(myPlayerConnectionString)
        con.Open()
        Dim cmd As New SQLite.SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoFleetId = @fleetId AND FleetCargoJobId > 0", con)
        cmd.Parameters.AddWithValue("@fleetId", myFleetId)
        Dim drData As SQLite.SQLiteDataReader = cmd.ExecuteReader
        Dim myEndICAO As String
        If drData.HasRows = True Then
            Do While drData.Read = True
                myEndICAO = ""
                If IsDBNull(drData.Item("FleetCargoToICAO")) = False Then
                    myEndICAO = CStr(drData.Item("FleetCargoToICAO"))
                End If

                If myEndICAO = myICAO Then
                    ' deliver to the job and remove from FleetCargo
                    Dim myQuantity = drData.Item("FleetCargoQuantity")
                    Dim myJobId = drData.Item("FleetCargoJobId")
                    Dim myLoc = drData.Item("FleetCargoFromICAO")
                    Dim myToLoc = drData.Item("FleetCargoToICAO")
                    Dim myCargoDesc = drData.Item("FleetCargoCommodDesc")

                    ' add cargo to Job
                    Dim _con As New SQLite.SQLiteConnection(myPlayerConnectionString)
                    _con.Open()
                    ' The update adds to the current JobDelivered instead of replacing it. For
                    ' example, two matching rows of 50 for the same job raise JobDelivered by 100
                    ' in total.
                    Dim _cmd As New SQLite.SQLiteCommand("UPDATE CargoJobs SET JobDelivered = (JobDelivered + @myQuantity) WHERE JobId = @myJob", _con)
                    _cmd.Parameters.AddWithValue("@myQuantity", myQuantity)
                    _cmd.Parameters.AddWithValue("@myJob", myJobId)
                    _cmd.ExecuteNonQuery()
                    _cmd.Dispose()
                    _con.Close()

                    Dim myAC As New FleetAircraft(CInt(myFleetId))
                    Dim myPilot As New Pilot(CInt(mypilotid))
                    myPilot.Busy = False
                    myPilot.Status = "Idle"
                    myPilot.Save()
                    ai_add_log(mypilotid, myICAO, "Un-Loaded Cargo At " & myICAO & ": " & drData.Item("FleetCargoCommodDesc") & ", " & myQuantity.ToString, myTime)
                    If myAC.CurrentPilot2 > 0 Then
                        ai_add_log(myAC.CurrentPilot2, myICAO, "Un-Loaded Cargo At " & myICAO & ": " & drData.Item("FleetCargoCommodDesc") & ", " & myQuantity.ToString & " as Co-pilot", myTime)
                        Dim myPilot2 As New Pilot(myAC.CurrentPilot2)
                        myPilot2.Busy = False
                        myPilot2.Status = "Idle"
                        myPilot2.Save()
                    End If

                    myAC.Status = "Idle"
                    myAC.Save()

                    ' The array grows by one for each delivered row. The first match takes index
                    ' 0, which replaces the starting placeholder.
                    ReDim Preserve myclean(myclean_index)
                    myclean(myclean_index) = drData.Item("FleetCargoId")
                    myclean_index += 1

                    ' The FleetCargoId passed here still exists in FleetCargo, because rows are
                    ' deleted only after this read loop ends.
                    CargoJob_check_job_completed(myJobId, mypilotid, myAC.CurrentPilot2, myTime, True, drData.Item("FleetCargoId"))
                End If
            Loop
        End If
        drData.Close()
        con.Close()

        ' clean out cargo
        Dim _con2 As New SQLite.SQLiteConnection(myPlayerConnectionString)
        _con2.Open()
        Dim _cmd2 As New SQLite.SQLiteCommand("", _con2)
        For myclean_index = 0 To myclean.Length - 1
            If myclean(myclean_index) > 0 Then
                _cmd2.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoId = @cargoId"
                _cmd2.Parameters.Clear()
                _cmd2.Parameters.AddWithValue("@cargoId", myclean(myclean_index))
                _cmd2.ExecuteNonQuery()
            End If
        Next
        _cmd2.Dispose()
        _con2.Close()

        Return True
    End Function

    ''' <summary>
    ''' The pilot's name, found by id when the entry is written, is stored as text next to the id.
    ''' The function always returns True.
    ''' </summary>
    Public Function ai_add_log(ByVal mypilotId, ByVal myICAO, ByVal myDesc, ByVal myTime)
        Dim _con As New SQLite.SQLiteConnection(myPlayerConnectionString)
        _con.Open()
        Dim _cmd As New SQLite.SQLiteCommand("INSERT INTO AILog (AILogPilotName, AILogPilotId, AILogTimestamp, AILogLocation, AILogDesc) VALUES (@PilotName, @PilotId, @Timestamp, @Loc, @Desc)", _con)
        _cmd.Parameters.AddWithValue("@PilotName", pilot_Get_name(CInt(mypilotId)))
        _cmd.Parameters.AddWithValue("@PilotId", mypilotId)
        _cmd.Parameters.AddWithValue("@Timestamp", myTime)
        _cmd.Parameters.AddWithValue("@Loc", myICAO)
        _cmd.Parameters.AddWithValue("@Desc", myDesc)
        _cmd.ExecuteNonQuery()
        _cmd.Dispose()
        _con.Close()
        _con = Nothing
        Return True
    End Function
    Public Function AI_PayForTransport(ByVal mypilotid As Integer, ByVal FromICAO As String, ByVal ToICAO As String, ByVal mytime As Date)
        Dim myPilot As New Pilot(mypilotid)
        Dim myDistNM As Integer = AirportDistance(FromICAO, ToICAO)
        ' The charge is 2 per unit of AirportDistance. For example, a distance of 350 deducts 700
        ' from company cash and records a finance entry of -700 with code 20 for this pilot.
        Dim myCharge As Integer = myDistNM * 2
        ' pay for transportation
        Company_Deduct_Cash(myCharge)
        finance_add_entry((myCharge * -1), 20, "Travel: " & myPilot.Name & ", " & FromICAO & " -> " & ToICAO, mytime, mypilotid, False, 1)
        Return True
    End Function
End Module
