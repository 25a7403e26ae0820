' Builds SimConnect text menus for loading and unloading cargo, and moves cargo rows between base
' storage (BaseCargo) and the aircraft hold (FleetCargo) in the player SQLite database. Pages 120
' and 130 each read one cargo row, reset the shared MenuItemBackRegister, MenuItemForwardRegister
' and menuItemIDRegister arrays, and store that row's id in menuItemIDRegister(0) beside the
' single action item. Pages 121 and 131 are confirmation screens that offer only a Back item.
' menu_load_cargo and menu_unload_cargo move quantities between the two tables for the fleet in
' myFleetId. Each merges into a row with the same commodity, job, mission and VA job ids, or
' inserts a new row when none matches.
Imports System
Imports System.Runtime.InteropServices
Imports System.Threading
Imports Microsoft.FlightSimulator.SimConnect
Imports Devart.Data.SQLite
Imports System.Device.Location
Imports System.Net.Sockets
Imports System.Text
Imports GMap.NET.MapProviders
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports System.Data.SqlTypes
Imports System.Math

Partial Public Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shows the load prompt for one BaseCargo row. The quantity offered is capped at the fleet's
    ''' free capacity, so 5000 lbs in storage with 3000 lbs available reads "Load 3000 lbs of ...".
    ''' This matches the cap that menu_load_cargo applies.
    ''' </summary>
    Public Sub show_AH_Menu_Page_120(myBaseCargoId)
        Dim m As Integer
        Dim myReader As SQLiteDataReader
        Dim myCommand As SQLiteCommand
        Dim myConnection As SQLiteConnection

        Dim myCargoQty As Double = 0
        Dim myCargoType As Integer = 0
        Dim myCargoFromICAO As String = ""
        Dim myCargoToICAO As String = ""

        myConnection = New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        'first, get our current job...
        myCommand = New SQLiteCommand("SELECT * FROM BaseCargo WHERE BaseCargoId = @baseCargoId", myConnection)
        myCommand.Parameters.AddWithValue("@baseCargoId", myBaseCargoId)

        myReader = myCommand.ExecuteReader

        ' The id must match an existing row, because the fields are read straight after Read.
        myReader.Read()
        myCargoQty = myReader.Item("BaseCargoQuantity")

        'check to see if we have room for cargo...
        If myCargoQty > fleet_Get_Cargo_Capacity(myFleetId) Then
            myCargoQty = fleet_Get_Cargo_Capacity(myFleetId)
        End If


        ' Slots 0 to 8 are cleared so flags left by the previous page cannot mark items on this
        ' one.
        For m = 0 To 8 Step 1
            MenuItemBackRegister(m) = False
            MenuItemForwardRegister(m) = False
        Next

        ' ReDim without Preserve discards the ids stored by the previous page and leaves a single
        ' slot.
        ReDim menuItemIDRegister(0)


        Dim msg2 As String
        Dim sb2 As StringBuilder

        ' SimConnect menu text is a title, a prompt and then one entry per item, all separated by
        ' null characters. Every Append of vbNullChar below ends one of those parts.
        sb2 = New StringBuilder("AirHauler Menu")
        sb2.Append(vbNullChar)

        sb2.Append("Cargo Loading - " & fleet_Get_Cargo_Capacity(myFleetId).ToString & " Lbs avail")
        sb2.Append(vbNullChar)
        Dim msgCommands As String = "Load " & myCargoQty & " lbs of " & myReader.Item("BaseCargoTypeDesc")

        ' The destination is appended only when both ICAOs are present and differ, so cargo that
        ' is already at its destination, or has none, shows no "to" part.
        If Not IsDBNull(myReader.Item("BaseCargoICAO")) And Not IsDBNull(myReader.Item("BaseCargoToICAO")) Then
            If myReader.Item("BaseCargoICAO") <> myReader.Item("BaseCargoToICAO") Then
                msgCommands = msgCommands & " to " & myReader.Item("BaseCargoToICAO")
            End If
        End If

        sb2.Append(msgCommands)
        sb2.Append(vbNullChar)


        ' Index 0 pairs the row id with the first menu item, the Load entry.
        menuItemIDRegister(0) = myBaseCargoId
        sb2.Append("<< Back")
        ' Back is the second item, so its flag goes at index 1.
        MenuItemBackRegister(1) = True


        msg2 = sb2.ToString
        myReader.Close()
        myConnection.Close()
        myConnection = Nothing
        ' A failed SimConnect call is swallowed, so no menu appears and no error is raised.
        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, msg2)

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Confirmation page whose only item is Back, at index 0. The registers are not cleared here,
    ''' so flags set by the page shown before it stay in place.
    ''' </summary>
    Public Sub show_AH_Menu_Page_121()
        Dim msg121 As String
        Dim sb121 As StringBuilder

        sb121 = New StringBuilder("AirHauler Menu")
        sb121.Append(vbNullChar)

        sb121.Append("Cargo Loaded!!")
        sb121.Append(vbNullChar)

        sb121.Append("<< Back")
        MenuItemBackRegister(0) = True


        msg121 = sb121.ToString
        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, msg121)

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Unload counterpart of page 120 for one FleetCargo row. It shows the full hold quantity; the
    ''' base storage cap is applied only later, by menu_unload_cargo.
    ''' </summary>
    Public Sub show_AH_Menu_Page_130(myFleetCargoId)
        Dim m As Integer
        Dim myReader As SQLiteDataReader
        Dim myCommand As SQLiteCommand
        Dim myConnection As SQLiteConnection

        Dim myFleetCargoQty As Double = 0

        myConnection = New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        'first, get our current job...
        myCommand = New SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoId = @fleetCargoId", myConnection)
        myCommand.Parameters.AddWithValue("@fleetCargoId", myFleetCargoId)

        myReader = myCommand.ExecuteReader

        ' As on page 120, the id must match a row before its fields are read.
        myReader.Read()
        myFleetCargoQty = myReader.Item("FleetCargoQuantity")


        For m = 0 To 8 Step 1
            MenuItemBackRegister(m) = False
            MenuItemForwardRegister(m) = False
        Next

        ReDim menuItemIDRegister(0)


        Dim msg2 As String
        Dim sb2 As StringBuilder

        sb2 = New StringBuilder("AirHauler Menu")
        sb2.Append(vbNullChar)

        ' The header names the airport the fleet is currently at, which is also where
        ' menu_unload_cargo will place the goods.
        sb2.Append("Cargo Un-Loading at " & fleet_getLocation(myFleetId))
        sb2.Append(vbNullChar)
        Dim msgCommands As String = "Un-load " & myFleetCargoQty & " lbs of " & myReader.Item("FleetCargoCommodDesc")

        sb2.Append(msgCommands)
        sb2.Append(vbNullChar)


        ' The FleetCargo id sits at index 0, beside the Un-load item; Back is at index 1.
        menuItemIDRegister(0) = myFleetCargoId
        sb2.Append("<< Back")
        MenuItemBackRegister(1) = True


        msg2 = sb2.ToString
        myReader.Close()

        myConnection.Close()
        myConnection = Nothing
        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, msg2)

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Confirmation page for unloading; Back is the only item, at index 0.
    ''' </summary>
    Public Sub show_AH_Menu_Page_131()
        Dim msg131 As String
        Dim sb131 As StringBuilder

        sb131 = New StringBuilder("AirHauler Menu")
        sb131.Append(vbNullChar)

        sb131.Append("Cargo Un-Loaded!!")
        sb131.Append(vbNullChar)

        sb131.Append("<< Back")
        MenuItemBackRegister(0) = True


        msg131 = sb131.ToString
        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, msg131)

        Catch
        End Try

    End Sub


    ''' <summary>
    ''' Comparison for sorting JobRecord values by Distance in ascending order, shaped for List.Sort
    ''' with a Comparison delegate.
    ''' </summary>
    Public Function CompareDistance(ByVal x As JobRecord, ByVal y As JobRecord) As Integer
        Return x.Distance.CompareTo(y.Distance)

    End Function



    ''' <summary>
    ''' Formats the time left until myDate as "Nd Nh Nm". DateDiff counts minute boundaries crossed.
    ''' Floor division means 1565 minutes gives 1d, 125 left gives 2h, and 5m. A date 30 minutes in
    ''' the past gives -1d, then 1410 minutes gives 23h and 30m, shown as "-1d 23h 30m".
    ''' </summary>
    Function Calc_expiry(ByVal myDate As Date) As String
        Dim myMinutes As Long
        Dim myDays
        Dim myHours
        Dim myDiff

        Calc_expiry = ""

        myMinutes = DateDiff(DateInterval.Minute, Now, CDate(myDate))
        myDays = Math.Floor(myMinutes / 1440)
        myHours = Math.Floor((myMinutes - (myDays * 1440)) / 60)
        myDiff = Math.Floor((myMinutes - (myDays * 1440)) - (myHours * 60))

        Calc_expiry = myDays.ToString & "d " & myHours.ToString & "h " & myDiff.ToString & "m"

    End Function


    ''' <summary>
    ''' Marks the job as in progress, then calls CargoJob_Move_JobGoods_to_BaseCargo, which turns
    ''' the job's goods into base cargo. The connection is closed before that call, so the update is
    ''' finished when it runs. The function returns True whatever the result.
    ''' </summary>
    Function menu_accept_job(myJobId) As Boolean
        Dim myConnection As SQLiteConnection
        Dim myCommand As SQLiteCommand

        myConnection = New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        myCommand = New SQLiteCommand("UPDATE CargoJobs SET JobInProgress = 1 WHERE JobId = @jobId", myConnection)
        myCommand.Parameters.AddWithValue("@jobId", myJobId)
        myCommand.ExecuteNonQuery()
        myConnection.Close()

        CargoJob_Move_JobGoods_to_BaseCargo(myJobId)

        Return (True)

    End Function

    ''' <summary>
    ''' Moves one BaseCargo row, or as much of it as fits, into the aircraft hold. The hold row is
    ''' merged or inserted first; the base row is then reduced or deleted, except for VA job cargo,
    ''' whose base row is left untouched.
    ''' </summary>
    Function menu_load_cargo(myBaseCargoId) As Boolean
        Dim OkToLoadAll As Boolean = True
        Dim myReader As SQLiteDataReader
        Dim myCommand As SQLiteCommand
        Dim myConnection As SQLiteConnection
        Dim newFleetCargoId As Integer

        Dim myCargoQty As Double = 0
        Dim myCargoJobId As Integer = 0
        Dim myCargoMissionId As Integer = 0
        Dim myCargoVAJobId As Integer = 0
        Dim myCargoType As Integer = 0
        Dim myCargoCondition As Integer = 0
        Dim myCargoFromICAO As String = ""
        Dim myCargoToICAO As String = ""
        Dim myCargoDesc As String = ""
        Dim myFleetCargoRowFound As Boolean = False

        Dim i As Integer = 0

        myConnection = New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        'first, get our current job...
        myCommand = New SQLiteCommand("SELECT * FROM BaseCargo WHERE BaseCargoId = @baseCargoId", myConnection)
        myCommand.Parameters.AddWithValue("@baseCargoId", myBaseCargoId)

        myReader = myCommand.ExecuteReader

        ' The row must exist. Job, mission, VA job, type and condition are read without DBNull
        ' checks, while the ICAO columns fall back to "".
        myReader.Read()
        myCargoQty = myReader.Item("BaseCargoQuantity")
        myCargoJobId = myReader.Item("BaseCargoJobID")
        myCargoMissionId = myReader.Item("BaseCargoMissionID")
        myCargoVAJobId = myReader.Item("BaseCargoVAJobID")
        myCargoType = myReader.Item("BaseCargoType")
        myCargoCondition = myReader.Item("BaseCargoCondition")

        If Not IsDBNull(myReader.Item("BaseCargoToICAO")) Then
            myCargoToICAO = myReader.Item("BaseCargoToICAO")
        Else
            myCargoToICAO = ""
        End If

        If Not IsDBNull(myReader.Item("BaseCargoICAO")) Then
            myCargoFromICAO = myReader.Item("BaseCargoICAO")
        Else
            myCargoFromICAO = ""
        End If

        myCargoDesc = myReader.Item("BaseCargoTypeDesc")

        myReader.Close()
        ' The same command object is reused with new SQL, so the earlier parameters are cleared
        ' first.
        myCommand.Parameters.Clear()

        'check to see if we have room for cargo...
        If myCargoQty > fleet_Get_Cargo_Capacity(myFleetId) Then
            myCargoQty = fleet_Get_Cargo_Capacity(myFleetId)
            OkToLoadAll = False

        End If

        'find a free cargo slot or an existing cargo slot for this commodity...
        myFleetCargoRowFound = False
        i = 0
        ' All hold rows of this fleet are scanned. The loop does not exit on a match, so if
        ' several rows match, the id of the last one read is used.
        myCommand.CommandText = "SELECT * FROM FleetCargo WHERE FleetCargoFleetId = " & myFleetId.ToString
        myReader = myCommand.ExecuteReader
        If myReader.HasRows Then
            While myReader.Read
                If (
                        (myReader.Item("FleetCargoCommodId") = myCargoType) And
                        (myReader.Item("FleetCargoJobId") = myCargoJobId) And
                        (myReader.Item("FleetCargoMissionId") = myCargoMissionId) And
                        (myReader.Item("FleetCargoVAJobId") = myCargoVAJobId)
                    ) Then
                    myFleetCargoRowFound = True
                    newFleetCargoId = myReader.Item("FleetCargoId")
                End If

            End While
        Else
        End If
        myReader.Close()

        ' A matching hold row is topped up in place. Otherwise a new row is inserted through a
        ' second connection while the first one is still open. Insert errors are shown in a
        ' message box and execution continues.
        If myFleetCargoRowFound Then
            myCommand.CommandText = "UPDATE FleetCargo SET FleetCargoQuantity = (FleetCargoQuantity + @myAmount) WHERE FleetCargoId = @fleetCargoId"
            myCommand.Parameters.AddWithValue("@myAmount", myCargoQty)
            myCommand.Parameters.AddWithValue("@fleetCargoId", newFleetCargoId)
            myCommand.ExecuteNonQuery()
            myCommand.Parameters.Clear()
        Else
            Try
                Dim myConnection2 As New SQLiteConnection(myPlayerConnectionString)
                myConnection2.Open()
                Dim myCommand2 As New SQLiteCommand("INSERT INTO FleetCargo " &
                                                    "(FleetCargoFleetId, FleetCargoFromICAO, FleetCargoToICAO, FleetCargoCommodId, FleetCargoCommodDesc, FleetCargoQuantity, FleetCargoCondition, FleetCargoJobId, FleetCargoMissionId, FleetCargoVAJobId) " &
                                                    "VALUES (@FleetId, @FromICAO, @ToICAO, @CommodId, @CommodDesc, @Quantity, @Condition, @JobId, @MissionId, @VAJobId)",
                                                    myConnection2)
                myCommand2.Parameters.Add("@FleetId", SQLiteType.Integer).Value = myFleetId
                myCommand2.Parameters.Add("@FromICAO", SQLiteType.Text).Value = myCargoFromICAO
                myCommand2.Parameters.Add("@ToICAO", SQLiteType.Text).Value = myCargoToICAO
                myCommand2.Parameters.Add("@CommodId", SQLiteType.Integer).Value = myCargoType
                myCommand2.Parameters.Add("@CommodDesc", SQLiteType.Text).Value = myCargoDesc
                myCommand2.Parameters.Add("@Quantity", SQLiteType.Real).Value = myCargoQty
                myCommand2.Parameters.Add("@Condition", SQLiteType.Integer).Value = myCargoCondition
                myCommand2.Parameters.Add("@JobId", SQLiteType.Integer).Value = myCargoJobId
                myCommand2.Parameters.Add("@MissionId", SQLiteType.Integer).Value = myCargoMissionId
                myCommand2.Parameters.Add("@VAJobId", SQLiteType.Integer).Value = myCargoVAJobId
                myCommand2.ExecuteNonQuery()
                myConnection2.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        ' There are four outcomes. With a VA job id above 0, BaseCargo is left as it is whether or
        ' not everything was loaded. A partial load subtracts the loaded amount, so 5000 lbs with
        ' 3000 lbs of capacity leaves 2000 in base. A full load deletes the base row.
        If Not OkToLoadAll Or myCargoVAJobId > 0 Then
            If myCargoVAJobId > 0 Then

            Else
                myCommand.CommandText = "UPDATE BaseCargo SET BaseCargoQuantity = (BaseCargoQuantity - @myAmount) WHERE BaseCargoId = @baseCargoId"
                myCommand.Parameters.AddWithValue("@myAmount", myCargoQty)
                myCommand.Parameters.AddWithValue("@baseCargoId", myBaseCargoId)
                myCommand.ExecuteNonQuery()
                myCommand.Parameters.Clear()
            End If

        Else
            If myCargoVAJobId > 0 Then

            Else

                myCommand.CommandText = "DELETE FROM BaseCargo WHERE BaseCargoId = @baseCargoId"
                myCommand.Parameters.AddWithValue("@baseCargoId", myBaseCargoId)
                myCommand.ExecuteNonQuery()
                myCommand.Parameters.Clear()
            End If

        End If
        ' The connection is closed on every path, and the function returns True in every case.
        myConnection.Close()
        myConnection = Nothing
        Return (True)
    End Function


    ''' <summary>
    ''' Moves one FleetCargo row from the hold into base storage at the fleet's current airport. It
    ''' merges into a matching BaseCargo row that is not in transit, or inserts a new one. The hold
    ''' row is then deleted or reduced, and jobs are reprocessed for that airport.
    ''' </summary>
    Function menu_unload_cargo(myFleetCargoId)
        Dim myInvalidCommodity As Boolean = True
        Dim myLocation As String = fleet_getLocation(myFleetId)

        Dim myReader As SQLiteDataReader
        Dim myCommand As SQLiteCommand
        Dim myConnection As SQLiteConnection

        Dim myCargoCommodId As Integer = 0
        Dim myCargoJobId As Integer = 0
        Dim myCargoMissionId As Integer = 0
        Dim myCargoVAJobId As Integer = 0
        Dim myCargoCommodDesc As String = ""
        Dim myCargoFromICAO As String = ""
        Dim myCargoToICAO As String = ""
        Dim myCargoQuantity As Double = 0
        Dim myCargoCondition As Double = 0

        Dim newBaseCargoId As Integer = 0
        Dim i As Integer = 0

        myConnection = New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        'first, get our current job...
        myCommand = New SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoId = @fleetCargoId", myConnection)
        myCommand.Parameters.AddWithValue("@fleetCargoId", myFleetCargoId)

        myReader = myCommand.ExecuteReader

        ' The row must exist. The ICAO columns are cast without DBNull checks here, while
        ' menu_load_cargo stores "" for missing ones.
        myReader.Read()
        myCargoCommodId = myReader.Item("FleetCargoCommodId")
        myCargoCommodDesc = myReader.Item("FleetCargoCommodDesc")
        myCargoJobId = myReader.Item("FleetCargoJobId")
        myCargoMissionId = myReader.Item("FleetCargoMissionId")
        myCargoVAJobId = myReader.Item("FleetCargoVAJobId")
        myCargoFromICAO = myReader.Item("FleetCargoFromICAO")
        myCargoToICAO = myReader.Item("FleetCargoToICAO")
        myCargoQuantity = myReader.Item("FleetCargoQuantity")
        myCargoCondition = myReader.Item("FleetCargoCondition")

        myReader.Close()
        myReader = Nothing
        myCommand.Parameters.Clear()
        'find a free cargo slot or an existing cargo slot for this commodity...
        i = 0
        ' Only cargo sitting at this airport and not in transit can be merged with. The first row
        ' matching commodity, job, VA job and mission ends the search.
        myCommand.CommandText = "SELECT * FROM BaseCargo WHERE BaseCargoInTransit = 0 AND BaseCargoICAO = @icao"
        myCommand.Parameters.AddWithValue("@icao", myLocation)
        myReader = myCommand.ExecuteReader
        If myReader.HasRows Then
            While myReader.Read
                If ((myReader.Item("BaseCargoType") = myCargoCommodId) And
                    (myReader.Item("BaseCargoJobId") = myCargoJobId) And
                    (myReader.Item("BaseCargoVAJobId") = myCargoVAJobId) And
                    (myReader.Item("BaseCargoMissionId") = myCargoMissionId)
                    ) Then
                    myInvalidCommodity = False
                    newBaseCargoId = myReader.Item("BaseCargoId")
                    Exit While

                End If
            End While
        Else

        End If
        myReader.Close()
        myCommand.Parameters.Clear()

        Dim CargoToBeRemoved As Double

        CargoToBeRemoved = myCargoQuantity

        ' Only free commodity, with job, mission and VA job ids all 0, is limited by the airport's
        ' available storage. For example, 2000 lbs in the hold with 1500 free moves 1500 and
        ' leaves 500 aboard. Job, mission and VA cargo always unloads in full.
        If myCargoJobId = 0 And myCargoMissionId = 0 And myCargoVAJobId = 0 Then
            If CargoToBeRemoved > base_get_avail_commod_storage(myLocation) Then
                CargoToBeRemoved = base_get_avail_commod_storage(myLocation)
            End If
        Else
            'only limit the amount if NO job, mission, or VA cargo is being unloaded.
        End If


        ' Either adds to the matched base row or inserts a new one. The new row is inserted on the
        ' same connection with BaseCargoInTransit set to 0, so a later unload of the same cargo at
        ' this airport finds it and merges into it.
        If Not myInvalidCommodity Then
            'not a new row so we can just update the quantity...
            myCommand.CommandText = "UPDATE BaseCargo SET BaseCargoQuantity = (BaseCargoQuantity + @myamount) WHERE BaseCargoId = @baseCargoId"
            myCommand.Parameters.AddWithValue("@myamount", CargoToBeRemoved)
            myCommand.Parameters.AddWithValue("@baseCargoId", newBaseCargoId)
            myCommand.ExecuteNonQuery()
            myCommand.Parameters.Clear()

        Else

            Dim myCommand2 As New SQLiteCommand("INSERT INTO BaseCargo " &
                                                "(BaseCargoICAO, BaseCargoFromICAO, BaseCargoToICAO, BaseCargoQuantity, BaseCargoCondition, BaseCargoType, BaseCargoTypeDesc, BaseCargoJobId, BaseCargoMissionId, BaseCargoVAJobId, BaseCargoInTransit) " &
                                                "VALUES (@ICAO, @FromICAO, @ToICAO, @Quantity, @Condition, @Type, @TypeDesc, @JobId, @MissionId, @VAJobId, 0)",
                                                myConnection)
            myCommand2.Parameters.Add("@ICAO", SQLiteType.Text).Value = myLocation
            myCommand2.Parameters.Add("@FromICAO", SQLiteType.Text).Value = myCargoFromICAO
            myCommand2.Parameters.Add("@ToICAO", SQLiteType.Text).Value = myCargoToICAO
            myCommand2.Parameters.Add("@Quantity", SQLiteType.Real).Value = CargoToBeRemoved
            myCommand2.Parameters.Add("@Condition", SQLiteType.Integer).Value = myCargoCondition
            myCommand2.Parameters.Add("@Type", SQLiteType.Integer).Value = myCargoCommodId
            myCommand2.Parameters.Add("@TypeDesc", SQLiteType.Text).Value = myCargoCommodDesc
            myCommand2.Parameters.Add("@JobId", SQLiteType.Integer).Value = myCargoJobId
            myCommand2.Parameters.Add("@MissionId", SQLiteType.Integer).Value = myCargoMissionId
            myCommand2.Parameters.Add("@VAJobId", SQLiteType.Integer).Value = myCargoVAJobId

            myCommand2.ExecuteNonQuery()
        End If


        ' When the whole quantity moved, the hold row is deleted. Otherwise the moved amount is
        ' subtracted, so the remainder stays in the hold.
        If CargoToBeRemoved = myCargoQuantity Then
            myCommand.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoId = @fleetCargoId"
            myCommand.Parameters.AddWithValue("@fleetCargoId", myFleetCargoId)
            myCommand.ExecuteNonQuery()
        Else
            myCommand.CommandText = "UPDATE FleetCargo SET FleetCargoQuantity = (FleetCargoQuantity - @myAmount) WHERE FleetCargoId = @fleetCargoId"
            myCommand.Parameters.AddWithValue("@myAmount", CargoToBeRemoved)
            myCommand.Parameters.AddWithValue("@fleetCargoId", myFleetCargoId)
            myCommand.ExecuteNonQuery()

        End If

        myConnection.Close()
        myConnection = Nothing
        ' Called after the connection is closed, so the job, mission and VA job processing for
        ' this airport sees the committed base cargo.
        process_jobs_missons_VAJobs_for_airport(myLocation, 1, True)

        Return (True)
    End Function

    ''' <summary>
    ''' Enables the weather timer with a 60000 ms interval, so it ticks once a minute.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        TimerWeather.Interval = 60000

        TimerWeather.Enabled = True


    End Sub

End Class
