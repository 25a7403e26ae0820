' Shows and edits one fleet aircraft's weekly passenger schedule, stored as rows of the SQLite
' Sector table whose times are minutes from the start of a Monday-based week (0 to 10080). Each
' load or change reloads those rows into two views: a grid backed by a DataTable and a DevExpress
' scheduler that shows each sector followed by a turnaround block. New sectors come either from
' the button, which appends one after the latest departure, or from the scheduler's context menu,
' which inserts one at the selected time after a conflict check. Both paths save the sector first
' and then open the route details dialog; if that dialog is cancelled, the saved row is deleted
' again. After any change, crew requirements are recalculated and both views are rebuilt.
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors

Public Class frmPaxAircraft
    ''' <summary>
    ''' Set once by the constructor and used as the SectorFleetId filter in every query on this
    ''' form.
    ''' </summary>
    Private myFleetId As Integer
    ''' <summary>
    ''' Backing table for GridControl1. setup_table must add its columns before populate_sector_list
    ''' fills rows. Its columns are untyped, so every value is stored as text.
    ''' </summary>
    Private myTable As New DataTable
    ''' <summary>
    ''' Minutes added between sectors. It sets the length of each drawn turnaround block and the gap
    ''' before a sector appended by SimpleButton1.
    ''' </summary>
    Private myFleetTurnaroundMins As Integer = 30
    ''' <summary>
    ''' A copy of the current culture, built from its LCID so that its time format can be changed.
    ''' </summary>
    Private culture As New System.Globalization.CultureInfo(Globalization.CultureInfo.CurrentCulture.LCID)
    Private Sub frmPaxAircraft_Load(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) Handles Me.Load
        ' Switches the long time pattern to 24-hour hours and minutes for formatting on this
        ' thread that uses the culture. setup_table has to run before populate_sector_list, which
        ' writes into the named columns.
        culture.DateTimeFormat.LongTimePattern = "HH:mm"
        System.Threading.Thread.CurrentThread.CurrentCulture = culture
        setup_table()
        populate_aircraft_info()
        populate_sector_list()
        populate_schedule()
    End Sub

    Public Sub populate_aircraft_info()
        Dim myUserACMA As New FleetAircraft(myFleetId)
        ' populate_details later overwrites this label with the description of the selected
        ' sector's aircraft.
        lblAircraft.Text = "Aircraft Details: " & myUserACMA.Desc & ", " & myUserACMA.FlightSimAircraft
    End Sub

    Public Sub setup_table()

        With myTable
            ' Id and FleetId are hidden once the grid is bound. The Id cell is read back to
            ' identify the focused sector.
            .Columns.Add("Id")
            .Columns.Add("FleetId")
            .Columns.Add("From ICAO")
            .Columns.Add("To ICAO")
            .Columns.Add("Distance")
            .Columns.Add("Day")
            .Columns.Add("ETD Zulu")
            .Columns.Add("ETA Zulu")
            .Columns.Add("Duration")
            .Columns.Add("Aircraft Desc")
            .Columns.Add("Crew required")
            .Columns.Add("Capt")
            .Columns.Add("FO")
            .Columns.Add("SO")
            .Columns.Add("CP")
        End With
    End Sub

    Public Sub New(ByVal FleetId As Object)
        InitializeComponent()
        myFleetId = FleetId
    End Sub
    ''' <summary>
    ''' Rebuilds every scheduler appointment from scratch. All sectors are placed on the week that
    ''' begins at the fixed base date, so SectorDepartMins maps directly to a day and time.
    ''' </summary>
    Public Sub populate_schedule()
        Dim myDB As New SQLiteConnection(myPlayerConnectionString)
        myDB.Open()

        Dim mySQL As New SQLiteCommand("SELECT * FROM Sector " & _
                                                       "WHERE SectorFleetId = @fleetid " & _
                                                       "ORDER BY SectorDepartMins ASC", myDB)
        mySQL.Parameters.AddWithValue("@fleetid", myFleetId)
        Dim myData As SQLiteDataReader = mySQL.ExecuteReader
        ' Clearing first means repeated calls after an add or remove never leave stale or
        ' duplicate appointments.
        SchedulerStorage1.Appointments.Clear()
        If myData.HasRows Then
            While myData.Read
                Dim myStartDate As Date = New Date(2014, 12, 1)
                ' Example: 1500 departure minutes lands on the second day of the week at 01:00.
                myStartDate = myStartDate.AddMinutes(myData("SectorDepartMins"))
                Dim myApt As Appointment = SchedulerStorage1.CreateAppointment(AppointmentType.Normal)
                Dim myDuration As Double = myData("SectorArrivalMins") - myData("SectorDepartMins")
                myApt.Start = myStartDate
                myApt.Duration = TimeSpan.FromMinutes(myDuration)
                myApt.Subject = myData("SectorFromICAO") & " -> " & myData("SectorToICAO")
                myApt.Description = myData("SectorFromICAO") & " to " & myData("SectorToICAO") & ", " & AirportDistance(myData("SectorFromICAO"), myData("SectorToICAO")) & " NM"
                myApt.AllDay = False
                ' The sector id is stored in a custom field so each appointment can be traced back
                ' to its Sector row. The turnaround block stores the same id.
                myApt.CustomFields.Item("ID") = myData("SectorID")
                myApt.CustomFields.Item("ToICAO") = myData("SectorToICAO")
                SchedulerStorage1.Appointments.Add(myApt)
                ' Turnaround time
                Dim myNextApt As Appointment = SchedulerStorage1.CreateAppointment(AppointmentType.Normal)
                ' The turnaround starts one minute after the sector's arrival and lasts
                ' myFleetTurnaroundMins. Example: a sector from 600 to 720 gets a turnaround from
                ' 721 to 751.
                myNextApt.Start = myStartDate.AddMinutes(myDuration + 1)
                myNextApt.Duration = TimeSpan.FromMinutes(myFleetTurnaroundMins)
                myNextApt.Subject = "Turnaround"
                myNextApt.Description = ""
                myNextApt.AllDay = False
                myNextApt.CustomFields.Item("ID") = myData("SectorID")
                myNextApt.CustomFields.Item("ToICAO") = ""
                ' A distinct status id lets turnaround blocks be drawn differently from flights in
                ' the scheduler.
                myNextApt.StatusId = 3
                SchedulerStorage1.Appointments.Add(myNextApt)
            End While
        End If
        myData.Close()
        myDB.Close()
        ' TryCast returns Nothing if the scale at index 5 is not an hour scale. In that case the
        ' next line would fail.
        Dim myScale As TimeScaleHour = TryCast(SchedulerControl1.TimelineView.Scales(5), TimeScaleHour)
        myScale.DisplayFormat = "HH:mm"
        Me.SchedulerControl1.RefreshData()
    End Sub

    ''' <summary>
    ''' Refills the grid's DataTable from the fleet's sectors, ordered by departure minute. It
    ''' converts minute offsets into weekday-and-time text.
    ''' </summary>
    Public Sub populate_sector_list()
        myTable.Rows.Clear()
        Dim myDatabase As New SQLiteConnection(myPlayerConnectionString)
        myDatabase.Open()

        Dim mySQL As New SQLiteCommand("SELECT * FROM Sector " & _
                                               "WHERE SectorFleetId = @fleetid " & _
                                               "ORDER BY SectorDepartMins ASC", myDatabase)
        mySQL.Parameters.Add("@fleetid", myFleetId)
        Dim myData As SQLiteDataReader = mySQL.ExecuteReader
        If myData.HasRows Then
            While myData.Read
                Dim myRow As DataRow = myTable.NewRow
                myRow("Id") = myData("SectorId")
                myRow("FleetId") = myData("SectorFleetId")
                myRow("From ICAO") = myData("SectorFromICAO")
                myRow("To ICAO") = myData("SectorToICAO")

                Dim myWeekday As String = ""
                ' The stored day number runs 1 = Mon to 7 = Sun. Any other value leaves the Day
                ' column empty.
                Select Case myData("SectorDepartDay")
                    Case 1
                        myWeekday = "Mon"
                    Case 2
                        myWeekday = "Tue"
                    Case 3
                        myWeekday = "Wed"
                    Case 4
                        myWeekday = "Thu"
                    Case 5
                        myWeekday = "Fri"
                    Case 6
                        myWeekday = "Sat"
                    Case 7
                        myWeekday = "Sun"
                End Select

                myRow("Day") = myWeekday
                Dim myDepart As Date = New Date(2014, 12, 1)
                myDepart = myDepart.AddMinutes(myData("SectorDepartMins"))
                ' TimeOfDay is a TimeSpan, so the time prints as hh:mm:ss. Example: 1500 minutes
                ' gives "Tue, 01:00:00".
                myRow("ETD Zulu") = myWeekday & ", " & myDepart.TimeOfDay.ToString
                myDepart = New Date(2014, 12, 1)
                myDepart = myDepart.AddMinutes(myData("SectorArrivalMins"))
                ' The arrival day is worked out from the arrival minute rather than a stored
                ' field. This lets a sector that crosses midnight show the next weekday. Example:
                ' 1380 departure and 1500 arrival show Mon for ETD and Tue for ETA.
                Select Case myDepart.DayOfWeek
                    Case DayOfWeek.Sunday
                        myWeekday = "Sun"
                    Case DayOfWeek.Monday
                        myWeekday = "Mon"
                    Case DayOfWeek.Tuesday
                        myWeekday = "Tue"
                    Case DayOfWeek.Wednesday
                        myWeekday = "Wed"
                    Case DayOfWeek.Thursday
                        myWeekday = "Thu"
                    Case DayOfWeek.Friday
                        myWeekday = "Fri"
                    Case DayOfWeek.Saturday
                        myWeekday = "Sat"
                End Select

                myRow("ETA Zulu") = myWeekday & ", " & myDepart.TimeOfDay.ToString
                myRow("Aircraft Desc") = myData("SectorFleetDesc")
                myRow("Crew required") = myData("SectorCrewNumReq")
                myRow("Capt") = myData("SectorCrewName_1")
                myRow("FO") = myData("SectorCrewName_2")
                myRow("SO") = myData("SectorCrewName_3")
                myRow("CP") = myData("SectorCrewName_4")
                myRow("Distance") = AirportDistance(myData("SectorFromICAO"), myData("SectorToICAO"))
                ' The duration is recomputed from the two minute values instead of read from
                ' SectorFlightTime.
                myRow("Duration") = myData("SectorArrivalMins") - myData("SectorDepartMins")
                myTable.Rows.Add(myRow)
            End While
        End If
        myData.Close()
        myDatabase.Close()
        Me.GridControl1.DataSource = myTable
        Me.GridView1.Columns("Id").Visible = False
        Me.GridView1.Columns("FleetId").Visible = False
    End Sub

    ''' <summary>
    ''' Appends a sector after the one that departs latest. It departs from that sector's
    ''' destination, or from the aircraft's current location if the fleet has no sectors yet.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim myTimer As Integer = 0
        Dim myLastICAO As String
        Dim myDB As New SQLiteConnection(myPlayerConnectionString)
        myDB.Open()
        ' Find out if there are any preceding sectors which will determine the departure airport for this journey
        Dim mySQL As New SQLiteCommand("SELECT * FROM Sector " & _
                                       "WHERE SectorFleetId = @fleetId " & _
                                       "ORDER BY SectorDepartMins DESC", myDB)
        mySQL.Parameters.AddWithValue("@fleetId", myFleetId)
        Dim myReader As SQLiteDataReader = mySQL.ExecuteReader
        Dim myAircraft As FleetAircraft
        If myReader.HasRows Then
            myReader.Read()
            ' Now an arrival can be earlier than 00 Mins (the day before)....so exclude zero arrivals etc
            If myReader("SectorArrivalMins") > 0 Then
                myTimer = myReader("SectorArrivalMins")
            End If
            myLastICAO = myReader("SectorToICAO")
        End If
        myReader.Close()
        myDB.Close()
        myAircraft = New FleetAircraft(myFleetId)
        ' When no sector was read, myLastICAO is still Nothing. VB treats Nothing as equal to "",
        ' so the aircraft's location is used instead.
        If myLastICAO = "" Then
            myLastICAO = myAircraft.Location
        End If
        XtraMessageBox.Show("This aircraft will be DEPARTING from : " & myLastICAO & "." & vbCrLf & vbCrLf & _
                               "Please choose a destination airport....", "Current Aircraft Location", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' We now need to choose the destination airport
        Dim myAddForm As New frmSDAirportChooser(False, False, False, 0, 0, "", False)
        Dim myToICAO As String
        myAddForm.StartPosition = FormStartPosition.CenterParent
        myAddForm.Text = "Choose DESTINATION Airport"
        If myAddForm.ShowDialog = DialogResult.OK Then
            myToICAO = myAddForm.myICAO
            myAddForm.Dispose()
        Else
            myAddForm.Dispose()
            Exit Sub
        End If

        If myLastICAO = "" Or myToICAO = "" Then Exit Sub

        ' Now have an aircraft and must also have an airfield
        myTimer += myFleetTurnaroundMins
        ' Now add the time to fly to this new airfield - get the distance between from and to
        Dim myDistance As Integer = AirportDistance(myLastICAO, myToICAO)
        ' The flight time in minutes assumes half the cruise speed. Example: 300 NM at a cruise
        ' speed of 300 gives 300 / 150 = 2 hours, or 120 minutes.
        Dim myDuration As Integer = CInt((myDistance / (myAircraft.CruiseSpeed / 2)) * 60)
        ' 10080 is seven days of 1440 minutes, so a sector may not arrive after the end of the
        ' week.
        If (myTimer + myDuration) > 10080 Then
            XtraMessageBox.Show("You can't schedule sectors past Sunday 23:59!", "Cannot schedule flight", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            myDB.Close()
            Exit Sub
        End If
        Dim mySector As New clsSector
        mySector.FromICAO = myLastICAO
        mySector.ToICAO = myToICAO
        mySector.DepartMins = myTimer
        mySector.ArrivalMins = myTimer + myDuration
        mySector.FleetId = myFleetId
        mySector.FleetDesc = myAircraft.Desc
        mySector.FlightTime = mySector.ArrivalMins - mySector.DepartMins
        Dim myDay As Integer = 0
        ' Each 1440-minute band is one day. Example: myTimer 1500 is below 2880, so DepartDay is
        ' 2.
        If myTimer < 1440 Then
            myDay = 1
        ElseIf myTimer < 2880 Then
            myDay = 2
        ElseIf myTimer < 4320 Then
            myDay = 3
        ElseIf myTimer < 5760 Then
            myDay = 4
        ElseIf myTimer < 7200 Then
            myDay = 5
        ElseIf myTimer < 8640 Then
            myDay = 6
        ElseIf myTimer < 10080 Then
            myDay = 7
        End If
        mySector.DepartDay = myDay
        mySector.LastProcessed = Now
        ' Save has to run before the details dialog because the dialog is opened with the new
        ' sector's ID.
        mySector.Save()
        myDB.Close()
        Dim myDischarge As New frmRouteDetails(mySector.ID, False, 0, 0)
        myDischarge.StartPosition = FormStartPosition.CenterParent
        ' Cancelling the route details undoes the add by deleting the row that was just saved.
        ' Only a confirmed sector triggers the crew requirement update.
        If myDischarge.ShowDialog <> DialogResult.OK Then
            Dim myQuery As New SQLiteConnection(myPlayerConnectionString)
            myQuery.Open()

            Dim bQuery As New SQLiteCommand("DELETE FROM Sector WHERE SectorId = @sectorId", myQuery)
            bQuery.Parameters.AddWithValue("@sectorId", mySector.ID)
            bQuery.ExecuteNonQuery()
            myQuery.Close()
        Else
            crew_requirements(myFleetId, True)
        End If
        myDischarge.Dispose()
        populate_sector_list()
        populate_schedule()
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' Recalculates crew requirements for the fleet, then reloads both views so they show the
        ' result.
        crew_requirements(myFleetId, False)
        populate_sector_list()
        populate_schedule()
    End Sub

    Private Sub GridControl1_Click(ByVal sender As Object, _
                                    ByVal e As System.EventArgs) Handles GridControl1.Click

    End Sub
    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, _
                                            ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) _
                                            Handles GridView1.FocusedRowChanged
        Dim mySectorId As Integer
        ' The cell value is converted to Integer. For an Integer, the comparison with Nothing on
        ' the next line is a test for zero.
        mySectorId = GridView1.GetFocusedRowCellValue("Id")
        If mySectorId = Nothing Then Exit Sub
        populate_details(mySectorId)

    End Sub

    ''' <summary>
    ''' Fills the detail labels for one sector, looked up by id. If no row matches, the labels stay
    ''' unchanged.
    ''' </summary>
    Public Sub populate_details(ByVal mySectorId)
        Dim myDB As New SQLiteConnection(myPlayerConnectionString)
        myDB.Open()

        Dim mySQL As New SQLiteCommand("SELECT * FROM Sector " & _
                                               "WHERE SectorId = @sectorId", myDB)
        mySQL.Parameters.AddWithValue("@sectorId", mySectorId)
        Dim myData As SQLiteDataReader = mySQL.ExecuteReader
        If myData.HasRows Then
            myData.Read()
            Dim myFAirport = New Airport(myData("SectorFromICAO").ToString)
            lblFrom.Text = myFAirport.ICAO & ", " & myFAirport.Name & ", " & myFAirport.City
            Dim myTAirport = New Airport(myData("SectorToICAO").ToString)
            lblTo.Text = myTAirport.ICAO & ", " & myTAirport.Name & ", " & myTAirport.City
            lblDistance.Text = AirportDistance(myData("SectorFromICAO"), myData("SectorToICAO")) & " NM"
            lblDuration.Text = myData("SectorFlightTime") & " mins"
            Dim myDepart As Date = New Date(2014, 12, 1)
            myDepart = myDepart.AddMinutes(myData("SectorDepartMins"))
            ' The stored day number is read with Monday as day 1 and shown abbreviated, matching
            ' the grid's Mon to Sun mapping.
            lblDeparture.Text = WeekdayName(myData("SectorDepartDay"), True, Microsoft.VisualBasic.FirstDayOfWeek.Monday) & ", " & myDepart.TimeOfDay.ToString & " Z"
            myDepart = New Date(2014, 12, 1)
            myDepart = myDepart.AddMinutes(myData("SectorArrivalMins"))
            ' The arrival weekday is computed from the arrival minute using a Sunday-first
            ' numbering on both sides, so the full day name comes out right. Example: 1500 minutes
            ' is a Tuesday, which Weekday returns as 3 and WeekdayName(3) turns into "Tuesday".
            lblArrival.Text = WeekdayName(Weekday(myDepart, Microsoft.VisualBasic.FirstDayOfWeek.Sunday), False, Microsoft.VisualBasic.FirstDayOfWeek.Sunday) & ", " & myDepart.TimeOfDay.ToString & " Z"
            Dim mtAirc As New FleetAircraft(myData("SectorFleetid"))
            lblAircraft.Text = mtAirc.Desc & ", " & mtAirc.FlightSimType
        End If
        myData.Close()
        myDB.Close()
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles SimpleButton3.Click
        ' Opens the details dialog only when the focused row holds a positive sector id. On OK,
        ' the detail labels are refreshed.
        If GridView1.GetFocusedRowCellValue("Id") > 0 Then
            ' Call the form to display detail info
            Dim myDischarge As New frmRouteDetails(GridView1.GetFocusedRowCellValue("Id"), False, 0, 0)
            myDischarge.StartPosition = FormStartPosition.CenterParent
            If myDischarge.ShowDialog = DialogResult.OK Then
                populate_details(GridView1.GetFocusedRowCellValue("Id"))
            End If
            myDischarge.Dispose()
        End If
    End Sub

    Private Sub SchedulerControl1_Click(sender As Object, e As System.EventArgs) Handles SchedulerControl1.Click

    End Sub

    Private Sub AddSectorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        do_add_sector()
    End Sub

    ''' <summary>
    ''' Adds a sector starting at the beginning of the scheduler's selected interval. The departure
    ''' airport is the destination of the latest sector that arrives at or before that minute.
    ''' </summary>
    Sub do_add_sector()

        Dim myStartTime As TimeInterval
        Dim myArrivalTime As Integer
        Dim myArrivalICAO As String
        Dim myDepartureTime As Integer

        myStartTime = SchedulerControl1.SelectedInterval

        ' Converts the selection start to minutes from the base date. Both the search limit and
        ' the departure time use this same value.
        myArrivalTime = DateDiff(DateInterval.Minute, New Date(2014, 12, 1), myStartTime.Start)
        myDepartureTime = DateDiff(DateInterval.Minute, New Date(2014, 12, 1), myStartTime.Start)

        Dim myDB As New SQLiteConnection(myPlayerConnectionString)
        myDB.Open()

        ' Find preceding journey and get the ICAO to start the add and the latest sector time
        Dim mySQL As New SQLiteCommand("SELECT * FROM Sector " & _
                                       "WHERE SectorArrivalMins <= @myArrival " & _
                                       "AND SectorFleetId = @myfleet " & _
                                       "ORDER BY SectorArrivalMins DESC", myDB)
        mySQL.Parameters.AddWithValue("@myArrival", myArrivalTime)
        mySQL.Parameters.AddWithValue("@myfleet", myFleetId)
        Dim myData As SQLiteDataReader = mySQL.ExecuteReader
        If myData.HasRows Then
            myData.Read()
            Dim myFAirport = New Airport(myData("SectorToICAO").ToString)
            myArrivalICAO = myData("SectorToICAO")
        Else
            myArrivalICAO = ""
        End If
        myData.Close()
        myDB.Close()

        ' With no earlier sector, the aircraft's stored location becomes the departure airport.
        If myArrivalICAO = "" Then
            Dim myMine As New FleetAircraft(myFleetId)
            myArrivalICAO = myMine.Location
            Dim myAir As New Airport(myArrivalICAO)

        End If

        do_Add_Inline_sector(myArrivalICAO, myDepartureTime)

    End Sub


    Private Sub SchedulerControl1_CustomDrawDayHeader(ByVal sender As System.Object, ByVal e As DevExpress.XtraScheduler.CustomDrawObjectEventArgs) Handles SchedulerControl1.CustomDrawDayHeader
        Dim header As DayHeader = CType(e.ObjectInfo, DayHeader)
        ' The day-of-week name replaces the header text, so columns show weekdays instead of
        ' calendar dates from the base week.
        header.Caption = (CType(e.ObjectInfo, DevExpress.XtraScheduler.Drawing.SelectableIntervalViewInfo)).Interval.Start.DayOfWeek.ToString
    End Sub

    Private Sub SchedulerControl1_PopupMenuShowing(sender As System.Object, _
                                                   e As DevExpress.XtraScheduler.PopupMenuShowingEventArgs _
                                                   ) Handles SchedulerControl1.PopupMenuShowing

        ' Replaces the scheduler's default context menu with a single Add Sector entry.
        ' do_add_sector takes no arguments, and VB's relaxed delegate conversion lets it act as an
        ' EventHandler.
        e.Menu.Items.Clear()
        e.Menu.Items.Add(New SchedulerMenuItem("Add Sector", _
                  New EventHandler(AddressOf do_add_sector)))

    End Sub

    ''' <summary>
    ''' Creates a sector that departs exactly at myTime. No turnaround is added here, unlike
    ''' SimpleButton1. The sector is rejected if it would pass the end of the week or overlap an
    ''' existing sector.
    ''' </summary>
    Sub do_Add_Inline_sector(ByVal myFrom As String, ByVal myTime As Integer)

        Dim myTimer As Integer = myTime

        Dim myAircraft As New FleetAircraft(myFleetId)
        Dim myFromICAO As String = myFrom
        ' Now have an aircraft and must also have an airfield
        If myFromICAO = "" Then
            myFromICAO = myAircraft.Location
        End If
        XtraMessageBox.Show("This aircraft will be departing from : " & myFromICAO & "." & vbCrLf & vbCrLf & _
                               "Please choose an ARRIVAL airport....", "Current Aircraft Location", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' We now need to choose the destination airport
        Dim myAddForm As New frmSDAirportChooser(False, False, False, 0, 0, "", False)
        Dim myToICAO As String
        myAddForm.StartPosition = FormStartPosition.CenterParent
        myAddForm.Text = "Choose DESTINATION Airport"
        If myAddForm.ShowDialog = DialogResult.OK Then
            myToICAO = myAddForm.myICAO
            myAddForm.Dispose()
        Else
            myAddForm.Dispose()
            Exit Sub
        End If

        If myFromICAO = "" Or myToICAO = "" Then Exit Sub

        ' Now add the time to fly to this new airfield - get the distance between from and to
        Dim myDistance As Integer = AirportDistance(myFromICAO, myToICAO)
        Dim myDuration As Integer = CInt((myDistance / (myAircraft.CruiseSpeed / 2)) * 60)
        ' The sector must arrive by minute 10080, the end of the seven-day week.
        If (myTimer + myDuration) > 10080 Then
            XtraMessageBox.Show("You can't schedule sectors past Sunday 23:59!", "Cannot schedule flight", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            Exit Sub
        End If

        ' 1). Check the new sector will not conflict with an existing entry in this table
        Dim myDB As New SQLiteConnection(myPlayerConnectionString)
        myDB.Open()
        Dim mySQL As New SQLiteCommand("SELECT * FROM Sector " & _
                                                       "WHERE SectorFleetId = @fleetid " & _
                                                       "ORDER BY SectorDepartMins ASC", myDB)
        mySQL.Parameters.AddWithValue("@fleetid", myFleetId)
        Dim myData As SQLiteDataReader = mySQL.ExecuteReader
        Dim myConflict As Boolean = False
        If myData.HasRows Then
            While myData.Read
                ' myCheckArrivalMin holds the existing sector's departure minute, and
                ' myCheckDepartMin holds that minute plus its flight time.
                Dim myCheckArrivalMin As Integer = myData("SectorDepartMins")
                Dim myCheckDepartMin As Integer = myCheckArrivalMin + myData("SectorFlightTime")
                ' Each row is tested in turn, and the first conflict stops the loop. Example: an
                ' existing sector from 600 to 720 and a new one from 650 to 750 conflict, because
                ' 600 < 650 and 720 > 650.
                If myTimer + myDuration < myCheckArrivalMin Then
                    ' Fine
                    myConflict = False
                ElseIf myCheckArrivalMin < myTimer And myCheckDepartMin > myTimer Then
                    myConflict = True
                ElseIf myTimer < myCheckArrivalMin And myCheckDepartMin > (myTimer + myDuration) Then
                    myConflict = True
                End If
                If myConflict Then Exit While
            End While
        End If
        myDB.Close()
        If myConflict Then
            XtraMessageBox.Show("This sector would conflict with an existing sector for this aircraft!", "Cannot schedule flight", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            Exit Sub
        End If

        Dim mySector As New clsSector
        mySector.FromICAO = myFromICAO
        mySector.ToICAO = myToICAO
        mySector.DepartMins = myTimer
        mySector.ArrivalMins = myTimer + myDuration
        mySector.FleetId = myFleetId
        mySector.FleetDesc = myAircraft.Desc
        mySector.FlightTime = mySector.ArrivalMins - mySector.DepartMins
        ' Weekday with Monday first gives 1 to 7. Example: 1500 minutes falls on the second day,
        ' so DepartDay is 2.
        mySector.DepartDay = Weekday(New Date(2014, 12, 1).AddMinutes(myTimer), Microsoft.VisualBasic.FirstDayOfWeek.Monday)
        mySector.LastProcessed = Now
        mySector.Save()
        Dim myDischarge As New frmRouteDetails(mySector.ID, False, 0, 0)
        myDischarge.StartPosition = FormStartPosition.CenterParent
        ' As with the button path, cancelling the details dialog deletes the sector that was just
        ' saved.
        If myDischarge.ShowDialog <> DialogResult.OK Then
            Dim myQuery As New SQLiteConnection(myPlayerConnectionString)
            myQuery.Open()

            Dim bQuery As New SQLiteCommand("DELETE FROM Sector WHERE SectorId = @sectorId", myQuery)
            bQuery.Parameters.AddWithValue("@sectorId", mySector.ID)
            bQuery.ExecuteNonQuery()
            myQuery.Close()
        Else
            crew_requirements(myFleetId, False)
        End If
        myDischarge.Dispose()
        populate_sector_list()
        populate_schedule()


        ' Runs after both views are rebuilt, with this fleet's id.
        pax_check_consistency(myFleetId, False)
    End Sub

    Private Sub SectorDetailsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SectorDetailsToolStripMenuItem.Click
        If GridView1.GetFocusedRowCellValue("Id") > 0 Then
            ' Call the form to display detail info
            Dim myDischarge As New frmRouteDetails(GridView1.GetFocusedRowCellValue("Id"), False, 0, 0)
            myDischarge.StartPosition = FormStartPosition.CenterParent
            If myDischarge.ShowDialog = DialogResult.OK Then
                populate_details(GridView1.GetFocusedRowCellValue("Id"))
            End If
            myDischarge.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' After a confirmed delete, crew requirements are recalculated, both views are rebuilt, and
    ''' the consistency check is run, in the same order the inline add uses.
    ''' </summary>
    Private Sub RemoveSectorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveSectorToolStripMenuItem.Click
        If GridView1.GetFocusedRowCellValue("Id") > 0 Then
            Dim ans As DialogResult = XtraMessageBox.Show("Remove this Sector?", "Remove Sector?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ans = Windows.Forms.DialogResult.Yes Then
                Dim myDB As New SQLiteConnection(myPlayerConnectionString)
                myDB.Open()
                Dim myCommand As New SQLiteCommand("DELETE FROM Sector WHERE SectorID = @id", myDB)
                myCommand.Parameters.AddWithValue(("@id"), GridView1.GetFocusedRowCellValue("Id"))
                myCommand.ExecuteNonQuery()
                myDB.Close()
                crew_requirements(myFleetId, False)
                populate_sector_list()
                populate_schedule()
                pax_check_consistency(myFleetId, False)
            End If
        End If
    End Sub
End Class
