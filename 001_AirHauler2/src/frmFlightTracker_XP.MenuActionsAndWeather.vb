' Builds menu pages for the player and sends them with XP_send_via_udp, and moves cargo in the
' player's SQLite database between airport storage (BaseCargo) and the aircraft (FleetCargo).
' Loading and unloading both look for a row with the same commodity, job, mission and VA job ids
' and add to it, or insert a new row, then shrink or delete the source row. Pages 130 and 30 clear
' the shared back/forward registers before marking which item number is Back. A timer fetches the
' nearest airport's METAR every minute and shows it in a label, falling back to the last good
' report.
Imports System.Linq.Enumerable
Imports System.Text
Imports System.Threading
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.Web


Partial Public Class frmFlightTracker_XP
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads one FleetCargo row and builds a three-line unload page for it. Expects myFleetCargoId
    ''' to match a row, because the columns are read straight after Read.
    ''' </summary>
    Public Sub show_AH_Menu_Page_130(myFleetCargoId)
        'display menu when go into unload mode
        Dim cargoQty As Double = 0
        Dim MyConn3 As SQLiteConnection
        MyConn3 = New SQLiteConnection(myPlayerConnectionString)
        Dim selectsql3 As SQLiteCommand
        Dim myFleetCargoReader As SQLiteDataReader

        MyConn3.Open()
        selectsql3 = New SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoId = @fleetCargoId", MyConn3)
        selectsql3.Parameters.AddWithValue("@fleetCargoId", myFleetCargoId)
        myFleetCargoReader = selectsql3.ExecuteReader

        myFleetCargoReader.Read()
        cargoQty = myFleetCargoReader("FleetCargoQuantity")


        Dim i As Integer
        ' Clears all nine entries, 0 to 8, of both registers so that flags set for an earlier page
        ' do not carry over to this one.
        For i = 0 To 8
            MenuItemBackRegister(i) = False
            MenuItemForwardRegister(i) = False
        Next i


        ' ReDim without Preserve discards the ids stored for the earlier page and leaves a single
        ' slot, index 0, for this page's one selectable line.
        ReDim menuItemIDRegister(0)


        ' Fields are joined by semicolons: title first, then each line, for example "AirHauler
        ' Menu;Cargo Un-Loading at X;Un-load 500 lbs of Y;<< Back".
        Dim thisPage As New StringBuilder("AirHauler Menu")
        thisPage.Append(";")
        thisPage.Append("Cargo Un-Loading at " & fleet_getLocation(myFleetId))
        thisPage.Append(";")

        Dim myLine As String
        ' cargoQty is a Double joined into the text as it is, so a fractional quantity appears
        ' with its decimals.
        myLine = "Un-load " & cargoQty & " lbs of " & myFleetCargoReader("FleetCargoCommodDesc")

        thisPage.Append(myLine)
        thisPage.Append(";")

        ' Item 0, the unload line, is tied to this fleet cargo id.
        menuItemIDRegister(0) = myFleetCargoId

        thisPage.Append("<< Back")
        ' Back is the line after the unload line, so it is item 1.
        MenuItemBackRegister(1) = True


        Dim thisScreen As String = thisPage.ToString


        ' The reader stays open until here because the commodity description is read from it while
        ' the page is built.
        myFleetCargoReader.Close()
        MyConn3.Close()
        MyConn3 = Nothing

        ' Every page is sent with a "///" prefix in front of the semicolon-joined text.
        XP_send_via_udp("///" & thisScreen)
    End Sub


    ''' <summary>
    ''' Confirmation page whose only line, item 0, is Back. The registers are not cleared here, so
    ''' flags set by an earlier page stay set.
    ''' </summary>
    Public Sub show_AH_Menu_Page_131()
        Dim thisPage As New StringBuilder("AirHauler Menu")
        thisPage.Append(";")
        thisPage.Append("Cargo Un-Loaded!!")
        thisPage.Append(";")

        thisPage.Append("<< Back")
        MenuItemBackRegister(0) = True


        XP_send_via_udp("///" & thisPage.ToString)
    End Sub

    ''' <summary>
    ''' Comparison for List.Sort that orders jobs by ascending distance.
    ''' </summary>
    Public Function CompareDistance(x As JobRecord, y As JobRecord) As Integer
        Return x.Distance.CompareTo(y.Distance)

    End Function


    ''' <summary>
    ''' Splits the whole minutes left until myDate into days, hours and minutes. For example, 1500
    ''' minutes gives 1 day, a remainder of 60 and then "1d 1h 0m". A past date of -30 minutes gives
    ''' a floor of -1 day and a remainder of 1410, so the result is "-1d 23h 30m".
    ''' </summary>
    Public Function Calc_expiry(myDate As Date) As String
        Dim myDays, myHours, myMinutes As Object
        Dim myRemaining As Long
        ' DateDiff counts minute boundaries crossed between now and myDate, so the seconds part is
        ' dropped.
        myRemaining = DateDiff(DateInterval.Minute, Now, myDate)
        myDays = Math.Floor(myRemaining / 1440)
        myHours = Math.Floor((myRemaining - (myDays * 1440)) / 60)
        myMinutes = Math.Floor((myRemaining - (myDays * 1440)) - (myHours * 60))
        Return myDays.ToString & "d " & myHours.ToString & "h " & myMinutes.ToString & "m"
    End Function


    ''' <summary>
    ''' Marks the job as in progress, then moves its goods into BaseCargo. Returns True on every
    ''' path that does not throw.
    ''' </summary>
    Public Function menu_accept_job(myJobId) As Boolean
        Dim MyConn3 As SQLiteConnection
        MyConn3 = New SQLiteConnection(myPlayerConnectionString)
        Dim selectSQL As String = ""
        Dim selectsql3 As SQLiteCommand
        MyConn3.Open()
        selectSQL = "UPDATE CargoJobs SET JobInProgress = 1 WHERE JobId = @jobId"
        selectsql3 = New SQLiteCommand(selectSQL, MyConn3)
        selectsql3.Parameters.AddWithValue("@jobId", myJobId)
        selectsql3.ExecuteNonQuery()


        MyConn3.Close()

        ' Runs after the update is done and this connection is closed, so the job row already
        ' shows JobInProgress = 1 when its goods are moved.
        CargoJob_Move_JobGoods_to_BaseCargo(myJobId)

        Return True
    End Function

    ''' <summary>
    ''' Moves a BaseCargo row into the current fleet's cargo, limited by the fleet's capacity. The
    ''' base row is then reduced, deleted or left alone, depending on whether the load was partial
    ''' and whether it belongs to a VA job.
    ''' </summary>
    Public Function menu_load_cargo(myBaseCargoId) As Boolean
        Dim ok_to_continue = True
        Dim cargoQty As Double = 0
        Dim MyConn3 As SQLiteConnection
        MyConn3 = New SQLiteConnection(myPlayerConnectionString)
        Dim tmpBaseCargo_ICAO As String = ""
        Dim tmp_baseCargoJobID As Integer = 0
        Dim tmp_baseCargoMissionId As Integer = 0
        Dim tmp_baseCargoVAJobId As Integer = 0
        Dim tmp_baseCargoType As Integer = 0
        Dim tmp_baseCargoCondition As Integer = 0
        Dim tmpBaseCargo_ToICAO As String = ""
        Dim tmpBaseCargo_FromICAO As String = ""
        Dim tmp_baseCargoTypeName As String = ""
        Dim selectsql3 As SQLiteCommand
        Dim myBaseCargoReader As SQLiteDataReader
        MyConn3.Open()
        selectsql3 = New SQLiteCommand("SELECT * FROM BaseCargo WHERE BaseCargoId = @baseCargoId", MyConn3)
        selectsql3.Parameters.AddWithValue("@baseCargoId", myBaseCargoId)
        myBaseCargoReader = selectsql3.ExecuteReader


        ' Expects the id to match a row, because the columns are read straight after Read.
        myBaseCargoReader.Read()
        cargoQty = myBaseCargoReader("BaseCargoQuantity")
        tmp_baseCargoJobID = myBaseCargoReader("BaseCargoJobID")
        tmp_baseCargoMissionId = myBaseCargoReader("BaseCargoMissionID")
        tmp_baseCargoVAJobId = myBaseCargoReader("BaseCargoVAJobID")
        tmp_baseCargoType = myBaseCargoReader("BaseCargoType")
        tmp_baseCargoCondition = myBaseCargoReader("BaseCargoCondition")
        tmpBaseCargo_ToICAO = ""
        ' The To and From airport columns may be NULL, and those are carried as empty strings into
        ' the insert below.
        If Not IsDBNull(myBaseCargoReader("BaseCargoToICAO")) Then
            tmpBaseCargo_ToICAO = myBaseCargoReader("BaseCargoToICAO")
        End If
        tmpBaseCargo_FromICAO = ""
        If Not IsDBNull(myBaseCargoReader("BaseCargoICAO")) Then
            tmpBaseCargo_FromICAO = myBaseCargoReader("BaseCargoICAO")
        End If

        tmp_baseCargoTypeName = myBaseCargoReader("BaseCargoTypeDesc")

        myBaseCargoReader.Close()
        ' The command object is reused with new SQL text, so the old @baseCargoId parameter is
        ' removed first.
        selectsql3.Parameters.Clear()
        'Basecargo row is retrieved and closed

        'check fleet cargo capacity

        If cargoQty > fleet_Get_Cargo_Capacity(myFleetId) Then
            ' Caps the load at the fleet's capacity and marks it as partial. For example, 3000 lbs
            ' against a capacity of 2000 loads 2000 and later leaves 1000 in BaseCargo.
            cargoQty = fleet_Get_Cargo_Capacity(myFleetId)
            ok_to_continue = False
        End If

        Dim myMatched As Boolean = False
        Dim myNewQuantity As Integer = 0
        Dim myFleetCargoId As Integer = 0
        ' Looks for cargo already on this fleet with the same four ids, so that the amount is
        ' added to it instead of creating a second row.
        selectsql3.CommandText = "SELECT * FROM FleetCargo" &
            " WHERE FleetCargoFleetId = @fleetId"
        selectsql3.Parameters.AddWithValue("@fleetId", myFleetId)
        myBaseCargoReader = selectsql3.ExecuteReader
        If myBaseCargoReader.HasRows Then
            While myBaseCargoReader.Read

                ' All four ids must be equal. The loop does not exit early, so if several rows
                ' match, the last one read is used.
                If myBaseCargoReader("FleetCargoCommodId") = tmp_baseCargoType _
                    And myBaseCargoReader("FleetCargoJobId") = tmp_baseCargoJobID _
                    And myBaseCargoReader("FleetCargoMissionId") = tmp_baseCargoMissionId _
                    And myBaseCargoReader("FleetCargoVAJobId") = tmp_baseCargoVAJobId Then

                    myMatched = True
                    myFleetCargoId = myBaseCargoReader("FleetCargoId")


                End If
            End While
        Else
            'do nothint
        End If


        myBaseCargoReader.Close()
        selectsql3.Parameters.Clear()

        If myMatched Then
            ' Merges the amount into the matching row by adding it in SQL.
            selectsql3.CommandText = "UPDATE FleetCargo SET FleetCargoQuantity = (FleetCargoQuantity + @myAmount)" &
               " WHERE FleetCargoId = @fleetCargoId"
            selectsql3.Parameters.AddWithValue("@myAmount", cargoQty)
            selectsql3.Parameters.AddWithValue("@fleetCargoId", myFleetCargoId)
            selectsql3.ExecuteNonQuery()
            selectsql3.Parameters.Clear()

        Else
            'create new record
            Try
                ' The insert runs on its own connection. Any error is shown in a message box and
                ' execution continues, so BaseCargo is still reduced or deleted below.
                Dim myConn As SQLiteConnection
                myConn = New SQLiteConnection(myPlayerConnectionString)
                myConn.Open()
                Dim mySelectQuery As String
                mySelectQuery = "INSERT INTO FleetCargo (FleetCargoFleetId, FleetCargoFromICAO, FleetCargoToICAO, FleetCargoCommodId, FleetCargoCommodDesc, FleetCargoQuantity, FleetCargoCondition, FleetCargoJobId, FleetCargoMissionId, FleetCargoVAJobId) " &
                   "VALUES (@FleetId, @FromICAO, @ToICAO, @CommodId, @CommodDesc, @Quantity, @Condition, @JobId, @MissionId, @VAJobId)"


                Dim mySelectCommand As New SQLiteCommand(mySelectQuery, myConn)
                mySelectCommand.Parameters.Add("@FleetId", SQLiteType.Int32).Value = myFleetId
                mySelectCommand.Parameters.Add("@FromICAO", SQLiteType.Text).Value = tmpBaseCargo_FromICAO
                mySelectCommand.Parameters.Add("@ToICAO", SQLiteType.Text).Value = tmpBaseCargo_ToICAO
                mySelectCommand.Parameters.Add("@CommodId", SQLiteType.Int32).Value = tmp_baseCargoType
                mySelectCommand.Parameters.Add("@CommodDesc", SQLiteType.Text).Value = tmp_baseCargoTypeName
                mySelectCommand.Parameters.Add("@Quantity", SQLiteType.Double).Value = cargoQty
                mySelectCommand.Parameters.Add("@Condition", SQLiteType.Int32).Value = tmp_baseCargoCondition

                mySelectCommand.Parameters.Add("@JobId", SQLiteType.Int32).Value = tmp_baseCargoJobID
                mySelectCommand.Parameters.Add("@MissionId", SQLiteType.Int32).Value = tmp_baseCargoMissionId
                mySelectCommand.Parameters.Add("@VAJobId", SQLiteType.Int32).Value = tmp_baseCargoVAJobId

                mySelectCommand.ExecuteNonQuery()
                myConn.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        ' Partial loads reduce the base row and full loads delete it. Rows with a VA job id above
        ' zero stay unchanged in both cases.
        If ok_to_continue = False Or tmp_baseCargoVAJobId > 0 Then

            ' VA job cargo stays in BaseCargo at its full quantity even after being loaded.
            If tmp_baseCargoVAJobId > 0 Then

            Else
                'update remaining cargo quantity
                selectsql3.CommandText = "UPDATE BaseCargo SET BaseCargoQuantity = (BaseCargoQuantity - @myAmount)" &
                   " WHERE BaseCargoId = @baseCargoId"
                ' Subtracts the capped amount, so the remainder stays at the airport.
                selectsql3.Parameters.AddWithValue("@myAmount", cargoQty)
                selectsql3.Parameters.AddWithValue("@baseCargoId", myBaseCargoId)
                selectsql3.ExecuteNonQuery()
                selectsql3.Parameters.Clear()
            End If

        Else
            'ok delete this record from basecargo
            If tmp_baseCargoVAJobId > 0 Then
                'do nothing as the record will be deleted when the job is completed!!
            Else
                ' A full load that is not a VA job removes the base row completely.
                selectsql3.CommandText = "DELETE FROM BaseCargo" &
                   " WHERE BaseCargoId = @baseCargoId"
                selectsql3.Parameters.AddWithValue("@baseCargoId", myBaseCargoId)
                selectsql3.ExecuteNonQuery()
                selectsql3.Parameters.Clear()
            End If

        End If

        MyConn3.Close()
        MyConn3 = Nothing

        ' Returns True on every path that does not throw, including after a failed insert.
        Return True

    End Function
    ''' <summary>
    ''' Moves a FleetCargo row off the aircraft into BaseCargo at the fleet's current location. It
    ''' then reduces or deletes the fleet row and processes jobs, missions and VA jobs for that
    ''' airport.
    ''' </summary>
    Public Function menu_unload_cargo(myFleetCargoId)
        Dim ok_to_continue = True

        Dim FromBaseICAO As String
        ' The location is used both to find matching cargo already on the ground and as the
        ' BaseCargoICAO of any new row.
        FromBaseICAO = fleet_getLocation(myFleetId)
        Dim MyConn3 As SQLiteConnection
        MyConn3 = New SQLiteConnection(myPlayerConnectionString)
        MyConn3.Open()
        Dim tmp_FleetCargoType As Integer = 0
        Dim tmp_FleetCargoJobID As Integer = 0
        Dim tmp_FleetCargoMissionId As Integer = 0
        Dim tmp_FleetCargoVAJobId As Integer = 0
        Dim tmp_FleetCargoTypeName As String = ""
        Dim tmp_FleetCargoFromICAO As String = ""
        Dim tmp_FleetCargoToICAO As String = ""
        Dim tmp_FleetCargoQuantity As Double = 0
        Dim tmp_FleetCargoCondition As Double = 0

        Dim selectsql3 As SQLiteCommand
        Dim myFleetCargoReader As SQLiteDataReader

        selectsql3 = New SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoId = @fleetCargoId", MyConn3)
        selectsql3.Parameters.AddWithValue("@fleetCargoId", myFleetCargoId)
        myFleetCargoReader = selectsql3.ExecuteReader


        myFleetCargoReader.Read()
        tmp_FleetCargoType = myFleetCargoReader("FleetCargoCommodId")
        tmp_FleetCargoTypeName = myFleetCargoReader("FleetCargoCommodDesc")
        tmp_FleetCargoJobID = myFleetCargoReader("FleetCargoJobId")
        tmp_FleetCargoMissionId = myFleetCargoReader("FleetCargoMissionId")
        tmp_FleetCargoVAJobId = myFleetCargoReader("FleetCargoVAJobId")
        ' These columns are assigned straight to strings, so they are expected to be non-null for
        ' fleet cargo.
        tmp_FleetCargoFromICAO = myFleetCargoReader("FleetCargoFromICAO")
        tmp_FleetCargoToICAO = myFleetCargoReader("FleetCargoToICAO")
        tmp_FleetCargoQuantity = myFleetCargoReader("FleetCargoQuantity")
        tmp_FleetCargoCondition = myFleetCargoReader("FleetCargoCondition")

        myFleetCargoReader.Close()
        myFleetCargoReader = Nothing

        'check to see if already in airport
        Dim MyBaseCargoId As Integer = 0

        ' Only cargo at this airport that is not in transit is a candidate for merging.
        selectsql3 = New SQLiteCommand("SELECT * FROM BaseCargo" &
           " WHERE BaseCargoInTransit = 0" &
           " AND BaseCargoICAO = @baseICAO", MyConn3)
        selectsql3.Parameters.AddWithValue("@baseICAO", FromBaseICAO)

        Dim myBaseCargoReader As SQLiteDataReader
        myBaseCargoReader = selectsql3.ExecuteReader

        If myBaseCargoReader.HasRows Then
            While myBaseCargoReader.Read

                If myBaseCargoReader("BaseCargoType") = tmp_FleetCargoType _
                    And myBaseCargoReader("BaseCargoJobId") = tmp_FleetCargoJobID _
                    And myBaseCargoReader("BaseCargoVAJobId") = tmp_FleetCargoVAJobId _
                    And myBaseCargoReader("BaseCargoMissionId") = tmp_FleetCargoMissionId Then

                    ' Here False means "merge into an existing row", not a failure. The first
                    ' match is used because the loop exits.
                    ok_to_continue = False
                    MyBaseCargoId = myBaseCargoReader("BaseCargoId")
                    Exit While
                End If

            End While

        Else

        End If

        myBaseCargoReader.Close()
        selectsql3.Parameters.Clear()

        Dim myQuantityToUnload As Double = tmp_FleetCargoQuantity

        ' Only free cargo, whose job, mission and VA job ids are all zero, is limited by the
        ' airport's free storage. Job cargo always unloads in full. For example, 800 lbs with 500
        ' free unloads 500 and leaves 300 on the aircraft.
        If tmp_FleetCargoJobID = 0 And tmp_FleetCargoMissionId = 0 And tmp_FleetCargoVAJobId = 0 Then
            If myQuantityToUnload > base_get_avail_commod_storage(FromBaseICAO) Then
                myQuantityToUnload = base_get_avail_commod_storage(FromBaseICAO)
            End If
        Else
            'do nothing
        End If

        ' Adds to the matching ground row found above.
        If ok_to_continue = False Then
            selectsql3.CommandText = "UPDATE BaseCargo SET BaseCargoQuantity = (BaseCargoQuantity + @myamount)" &
               " WHERE BaseCargoId = @baseCargoId"
            selectsql3.Parameters.AddWithValue("@myamount", myQuantityToUnload)
            selectsql3.Parameters.AddWithValue("@baseCargoId", MyBaseCargoId)
            selectsql3.ExecuteNonQuery()


        Else
            ' insert into airport
            Dim mySelectQuery As String
            ' New rows are written with BaseCargoInTransit = 0, so the lookup above finds them on
            ' a later unload at the same airport.
            mySelectQuery = "INSERT INTO BaseCargo (BaseCargoICAO, BaseCargoFromICAO, BaseCargoToICAO, BaseCargoQuantity, BaseCargoCondition, BaseCargoType, BaseCargoTypeDesc, BaseCargoJobId, BaseCargoMissionId, BaseCargoVAJobId, BaseCargoInTransit) " &
                "VALUES (@ICAO, @FromICAO, @ToICAO, @Quantity, @Condition, @Type, @TypeDesc, @JobId, @MissionId, @VAJobId, 0)"

            Dim mySelectCommand As New SQLiteCommand(mySelectQuery, MyConn3)
            mySelectCommand.Parameters.Add("@ICAO", SQLiteType.Text).Value = FromBaseICAO
            mySelectCommand.Parameters.Add("@FromICAO", SQLiteType.Text).Value = tmp_FleetCargoFromICAO
            mySelectCommand.Parameters.Add("@ToICAO", SQLiteType.Text).Value = tmp_FleetCargoToICAO
            mySelectCommand.Parameters.Add("@Quantity", SQLiteType.Double).Value = myQuantityToUnload
            ' Condition is read as a Double but bound here as Int32.
            mySelectCommand.Parameters.Add("@Condition", SQLiteType.Int32).Value = tmp_FleetCargoCondition
            mySelectCommand.Parameters.Add("@Type", SQLiteType.Int32).Value = tmp_FleetCargoType
            mySelectCommand.Parameters.Add("@TypeDesc", SQLiteType.Text).Value = tmp_FleetCargoTypeName

            mySelectCommand.Parameters.Add("@JobId", SQLiteType.Int32).Value = tmp_FleetCargoJobID
            mySelectCommand.Parameters.Add("@MissionId", SQLiteType.Int32).Value = tmp_FleetCargoMissionId
            mySelectCommand.Parameters.Add("@VAJobId", SQLiteType.Int32).Value = tmp_FleetCargoVAJobId

            mySelectCommand.ExecuteNonQuery()

        End If

        ' If nothing was held back by the storage limit, the fleet row is deleted. Otherwise the
        ' unloaded amount is subtracted from it.
        If myQuantityToUnload = tmp_FleetCargoQuantity Then
            'delete existing record if it exists
            selectsql3.CommandText = "DELETE FROM FleetCargo" &
               " WHERE FleetCargoId = @fleetCargoId"
            selectsql3.Parameters.AddWithValue("@fleetCargoId", myFleetCargoId)
            selectsql3.ExecuteNonQuery()

        Else
            selectsql3.CommandText = "UPDATE FleetCargo SET FleetCargoQuantity = (FleetCargoQuantity - @myAmount)" &
               " WHERE FleetCargoId = @fleetCargoId"
            selectsql3.Parameters.AddWithValue("@myAmount", myQuantityToUnload)
            selectsql3.Parameters.AddWithValue("@fleetCargoId", myFleetCargoId)
            selectsql3.ExecuteNonQuery()
        End If


        MyConn3.Close()
        MyConn3 = Nothing

        ' Runs after this connection is closed, so the jobs are processed against the cargo as it
        ' now stands at the airport.
        process_jobs_missons_VAJobs_for_airport(FromBaseICAO, 1, True)

        Return True

    End Function

    ''' <summary>
    ''' Shows one job's route, delivered and total weight, percent delivered, description and time
    ''' to expiry. If the job id is not found, the connection is closed and no page is sent.
    ''' </summary>
    Public Sub Show_AH_Menu_Page_30(jobId)
        Dim i As Integer
        For i = 0 To 8
            MenuItemBackRegister(i) = False
            MenuItemForwardRegister(i) = False
        Next i
        Dim thisPage As New StringBuilder("AirHauler Menu")
        thisPage.Append(";")
        Dim myExpiryStr As String

        Dim myConn3 As SQLiteConnection
        myConn3 = New SQLiteConnection(myPlayerConnectionString)
        myConn3.Open()
        ' now load job details
        Dim selectsql3 As SQLiteCommand
        Dim myReader As SQLiteDataReader

        selectsql3 = New SQLiteCommand("SELECT * FROM CargoJobs WHERE JobId = @jobId", myConn3)
        selectsql3.Parameters.AddWithValue("@jobId", jobId)
        myReader = selectsql3.ExecuteReader
        If myReader.HasRows = False Then
            myReader.Close()
            myConn3.Close()

        Else
            myReader.Read()
            ' JobExpiry is converted with CDate, and Calc_expiry then measures the time from now
            ' to it.
            myExpiryStr = Calc_expiry(CDate(myReader("JobExpiry")))

            ' Percent delivered is (100 / weight) * delivered. For example, 250 delivered of 1000
            ' lbs gives 0.1 * 250 = 25.00, formatted to two decimals.
            thisPage.Append(myReader("JobFromICAO") & " > " & myReader("JobToICAO") _
                            & " : " & myReader("JobDelivered") & " / " & myReader("JobWeightLBS") & "lbs " _
                            & FormatNumber((100 / myReader("JobWeightLBS")) * myReader("JobDelivered"), 2) & "% - " _
                            & myReader("JobCargoDesc") & ",   Exp: " & myExpiryStr)


            thisPage.Append(";")
            myReader.Close()

            myConn3.Close()
            ' The back line is labelled "1 -" to match item 1, which is marked as Back.
            thisPage.Append("1 - << Back")
            MenuItemBackRegister(1) = True

            XP_send_via_udp("///" & thisPage.ToString)

        End If
    End Sub
    ''' <summary>
    ''' Starts the weather timer with a one-minute interval (60000 ms).
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        TimerWeather.Interval = 60000
        TimerWeather.Enabled = True

    End Sub
    ''' <summary>
    ''' Builds a METAR for icao and writes a line to lblMetar. Returns True when a current or last
    ''' good report was shown. Returns False when neither is available or when any exception is
    ''' raised.
    ''' </summary>
    Public Function set_weather(icao)
        Try

            Dim cWeather As New METAR(icao)

            If cWeather.RawMetar = "" Then
            End If
            If cWeather.RawMetar <> "" Then
                Dim cMetarStr = ""
                Dim ZTime As Date = s1.ZuluTime
                Dim metarTime As String
                ' Day, hour and minute are joined with no zero padding before "Z". For example,
                ' day 5 at 09:07 gives "597Z".
                metarTime = (s1.ZuluDayOfMonth.ToString) & ZTime.Hour.ToString & ZTime.Minute & "Z"

                ' The label line leaves out clouds and uses the report's own ICAO.
                cMetarStr = cWeather.ICAO & " " & metarTime & " " & cWeather.Wind & " " & cWeather.Vis & " " & cWeather.Weather & " " & cWeather.Temp & " " & cWeather.Alt
                lblMetar.Text = cMetarStr

                ' Kept as the fallback used when a later fetch returns no raw report.
                lastMetar = cWeather
                Dim tmpAirport As New Airport(cWeather.ICAO)

                Dim nearestICAO As String
                nearestICAO = find_location(s1.latitude, s1.longitude, 1, False)
                If cWeather.ICAO <> nearestICAO Then
                    cMetarStr = nearestICAO & " " & metarTime & " " & cWeather.Wind & " " & cWeather.Vis & " " & cWeather.Weather & " " & cWeather.Clouds & " " & cWeather.Temp & " " & cWeather.Alt
                End If

                Return True
            Else
                ' Falls back to the last good report, shown under the nearest airport.
                If lastMetar.RawMetar <> "" Then
                    ' Fallback: shows the last good report's wind, visibility, weather, clouds,
                    ' temperature and pressure under the nearest airport found with arguments 2
                    ' and True.
                    Dim result As String = ""
                    Dim ZTime As Date = s1.ZuluTime
                    Dim metarTime As String
                    metarTime = (s1.ZuluDayOfMonth.ToString) & ZTime.Hour.ToString & ZTime.Minute & "Z"

                    Dim nearestICAO As String
                    nearestICAO = find_location(s1.latitude, s1.longitude, 2, True)
                    Dim tmpAirport As New Airport(nearestICAO)

                    result = nearestICAO & " " & metarTime & " " & lastMetar.Wind &
                        " " & lastMetar.Vis & " " & lastMetar.Weather & " " & lastMetar.Clouds & " " & lastMetar.Temp & " " & lastMetar.Alt
                    lblMetar.Text = result

                    nearestICAO = find_location(s1.latitude, s1.longitude, 1, False)

                    result = nearestICAO & " " & metarTime & " " & lastMetar.Wind &
                        " " & lastMetar.Vis & " " & lastMetar.Weather & " " & lastMetar.Clouds & " " & cWeather.Temp & " " & cWeather.Alt


                Else
                    ' No current report and no earlier one, so the label is left unchanged.
                    Return False
                End If

            End If
            Return True

        Catch ex As Exception
            ' Any exception leaves the label unchanged and is reported only as False.
            Return False

        End Try


    End Function

    ''' <summary>
    ''' On each tick, if AH_Generate_Weather is set, fetches weather for the nearest airport. No
    ''' airport found ends the tick early. The interval is set back to one minute after a successful
    ''' fetch or when weather generation is off, and left as it is after a failed fetch.
    ''' </summary>
    Private Sub TimerWeather_Tick(sender As Object, e As EventArgs) Handles TimerWeather.Tick
        If AH_Generate_Weather Then
            Dim nearestICAO As String
            nearestICAO = find_location(s1.latitude, s1.longitude, 2, True)
            If nearestICAO = "" Then
                Exit Sub
            End If
            If set_weather(nearestICAO) = True Then
                TimerWeather.Interval = 60000

            End If
        Else
            TimerWeather.Interval = 60000
        End If

    End Sub


    ''' <summary>
    ''' Copies the current quantity of each of the eleven fuel tanks into its matching Prev_ field,
    ''' as one snapshot. Always returns True.
    ''' </summary>
    Public Function record_fuel_levels()
        Prev_Fuel_Quantity_Center = sc1Global.Fuel_Quantity_Center
        Prev_Fuel_Quantity_Center2 = sc1Global.Fuel_Quantity_Center2
        Prev_Fuel_Quantity_Center3 = sc1Global.Fuel_Quantity_Center3
        Prev_Fuel_Quantity_Left_Main = sc1Global.Fuel_Quantity_Left_Main
        Prev_Fuel_Quantity_Left_Aux = sc1Global.Fuel_Quantity_Left_Aux
        Prev_Fuel_Quantity_Left_Tip = sc1Global.Fuel_Quantity_Left_Tip
        Prev_Fuel_Quantity_Right_Main = sc1Global.Fuel_Quantity_Right_Main
        Prev_Fuel_Quantity_Right_Aux = sc1Global.Fuel_Quantity_Right_Aux
        Prev_Fuel_Quantity_Right_Tip = sc1Global.Fuel_Quantity_Right_Tip
        Prev_Fuel_Quantity_External1 = sc1Global.Fuel_Quantity_External1
        Prev_Fuel_Quantity_External2 = sc1Global.Fuel_Quantity_External2

        Return True

    End Function
End Class
