' Lets the player place a new sector for one fleet aircraft on a week-long scheduler and test
' whether it fits. Stored sectors are read from the player's SQLite database and drawn as
' appointments, each followed by a turnaround block, with all times held as minute offsets from
' one fixed base date. Clicking the scheduler sets the proposed start minute and the departure
' airport, the chooser dialog sets the arrival airport, and the feasibility button tests the
' resulting window against stored sectors. The fields carry this state between handlers, so the
' click and chooser are meant to run before the check.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors
Public Class frmPaxAddSectorByAircraft
    Dim myFleetId As Integer = 0
    Dim myFrom As String = ""
    Dim myTo As String = ""
    Dim myDur As Integer = 0
    ''' <summary>
    ''' Proposed departure in minutes after the base date; it stays 0 until the scheduler is
    ''' clicked, so a check before any click tests a window starting at minute 0.
    ''' </summary>
    Dim myStart As Integer = 0
    ''' <summary>
    ''' Length of the turnaround block drawn after each stored sector.
    ''' </summary>
    Private myFleetTurnaroundMins As Integer = 30

    ''' <summary>
    ''' Captions whose first two characters are 01 to 07 are replaced with weekday names, but only
    ''' in Day view, so the first seven days from the base date read as a repeating weekly
    ''' timetable.
    ''' </summary>
    Private Sub SchedulerControl1_CustomDrawDayHeader(sender As Object, e As DevExpress.XtraScheduler.CustomDrawObjectEventArgs) Handles SchedulerControl1.CustomDrawDayHeader
        Dim header As DevExpress.XtraScheduler.Drawing.DayHeader = TryCast(e.ObjectInfo, DevExpress.XtraScheduler.Drawing.DayHeader)
        If SchedulerControl1.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Day Then
            If Strings.Left(header.Caption, 2) = "01" Then
                header.Caption = "Mon"
            ElseIf Strings.Left(header.Caption, 2) = "02" Then
                header.Caption = "Tue"
            ElseIf Strings.Left(header.Caption, 2) = "03" Then
                header.Caption = "Wed"
            ElseIf Strings.Left(header.Caption, 2) = "04" Then
                header.Caption = "Thur"
            ElseIf Strings.Left(header.Caption, 2) = "05" Then
                header.Caption = "Fri"
            ElseIf Strings.Left(header.Caption, 2) = "06" Then
                header.Caption = "Sat"
            ElseIf Strings.Left(header.Caption, 2) = "07" Then
                header.Caption = "Sun"
            End If
        End If


    End Sub


    Private Sub frmPaxAddSectorByAircraft_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        populate_details()
        populate_schedule()

    End Sub


    Sub populate_details()
        Dim myF As New FleetAircraft(myFleetId)
        ' Duration shows the value passed to the constructor, because update_dist_dur writes its
        ' figure only to its own label and leaves this field unchanged.
        lblDetails.Text = myF.Desc & ", From: " & myFrom & ", To: " & myTo & ", Duration: " & myDur.ToString

    End Sub
    Sub populate_schedule()
        Dim myconn As New SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycomm1 As New SQLiteCommand("SELECT * FROM Sector WHERE SectorFleetId = @fleetid ORDER BY SectorDepartMins ASC", myconn)
        mycomm1.Parameters.AddWithValue("@fleetid", myFleetId)
        Dim reader1 As SQLiteDataReader = mycomm1.ExecuteReader
        ' Clearing before the read means a reload replaces the drawn sectors instead of adding a
        ' second copy of each.
        SchedulerStorage1.Appointments.Clear()
        If reader1.HasRows Then
            Dim aStart As Date
            While reader1.Read = True
                ' Minute offsets become calendar times from the base date; a SectorDepartMins of
                ' 1500 lands on the second day at 01:00, since 1500 is 1440 plus 60.
                aStart = New Date(2014, 12, 1).AddMinutes(reader1.Item("SectorDepartMins"))
                Dim myD As Double = reader1.Item("SectorArrivalMins") - reader1.Item("SectorDepartMins")
                Dim myA As DevExpress.XtraScheduler.Appointment = SchedulerStorage1.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)
                myA.Start = aStart
                myA.Duration = TimeSpan.FromMinutes(myD)
                myA.Subject = reader1.Item("SectorFromICAO") & " -> " & reader1.Item("SectorToICAO")
                myA.Description = reader1.Item("SectorFromICAO") & " to " & reader1.Item("SectorToICAO") & ", " & AirportDistance(reader1.Item("SectorFromICAO"), reader1.Item("SectorToICAO")) & " NM"
                myA.AllDay = False
                ' The flight block and its turnaround both carry the sector's ID, and the
                ' turnaround's empty ToICAO is what sets it apart.
                myA.CustomFields("ID") = reader1.Item("SectorID")
                myA.CustomFields("ToICAO") = reader1.Item("SectorToICAO")
                SchedulerStorage1.Appointments.Add(myA)
                Dim myAT As DevExpress.XtraScheduler.Appointment = SchedulerStorage1.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)
                ' The turnaround begins exactly at the sector's arrival time, so the two blocks
                ' sit end to end.
                myAT.Start = aStart.AddMinutes(myD)
                myAT.Duration = TimeSpan.FromMinutes(myFleetTurnaroundMins)
                myAT.Subject = "Turnaround"
                myAT.Description = ""
                myAT.AllDay = False
                myAT.CustomFields("ID") = reader1.Item("SectorID")
                myAT.CustomFields("ToICAO") = ""
                myAT.StatusId = 3
                SchedulerStorage1.Appointments.Add(myAT)
            End While

        End If
        reader1.Close()
        myconn.Close()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        do_feasibility_check()
    End Sub
    ''' <summary>
    ''' The parameters have no declared type, so each value is converted when it is assigned to the
    ''' typed field.
    ''' </summary>
    Sub New(FleetId, FromICAO, ToICAO, DurationMins)
        InitializeComponent()

        Me.myFleetId = FleetId
        Me.myFrom = FromICAO
        Me.myTo = ToICAO
        Me.myDur = DurationMins


    End Sub

    Private Sub SchedulerControl1_Click(sender As Object, e As EventArgs) Handles SchedulerControl1.Click
        Dim selint As DevExpress.XtraScheduler.TimeInterval = SchedulerControl1.SelectedInterval

        ' Converts the selected cell to the same minute scale the Sector table uses; selecting the
        ' second day at 08:00 gives 1920.
        Dim mydif As Integer = DateDiff(DateInterval.Minute, New Date(2014, 12, 1), selint.Start)
        myStart = DateDiff(DateInterval.Minute, New Date(2014, 12, 1), selint.Start)
        Dim myconn As New SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        ' Sorted by arrival descending, the first row is the last sector landing at or before the
        ' selected minute, and its destination becomes the new sector's departure airport.
        Dim mycomm1 As New SQLiteCommand("SELECT * FROM Sector WHERE SectorArrivalMins <= @myArrival AND SectorFleetId = @myfleet ORDER BY SectorArrivalMins DESC", myconn)
        mycomm1.Parameters.AddWithValue("@myArrival", mydif)
        mycomm1.Parameters.AddWithValue("@myfleet", myFleetId)
        Dim reader1 As SQLiteDataReader = mycomm1.ExecuteReader
        If reader1.HasRows Then
            reader1.Read()
            Dim myA As New Airport(reader1.Item("SectorToICAO").ToString)
            lblFromAirport.Text = myA.ICAO & ", " & myA.Name
            myFrom = reader1.Item("SectorToICAO")
        Else
            lblFromAirport.Text = ""
            myFrom = ""
        End If
        reader1.Close()
        myconn.Close()
        ' With no earlier arrival, the aircraft is taken to be at its fleet location.
        If myFrom = "" Then
            Dim myF As New FleetAircraft(myFleetId)
            myFrom = myF.Location
            Dim myA As New Airport(myFrom)
            lblFromAirport.Text = myA.ICAO & ", " & myA.Name
        End If

    End Sub

    Private Sub SchedulerControl1_SelectionChanged(sender As Object, e As EventArgs) Handles SchedulerControl1.SelectionChanged


    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Dim myF As New frmSDAirportChooser(False, False, False, 0, 0, "", False)
        myF.Text = "Choose ARRIVAL Airport"
        If myF.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            myTo = myF.myICAO
            myF.Dispose()
        Else
            myF.Dispose()
            ' Cancelling the chooser clears the arrival airport, so distance and duration are not
            ' recalculated.
            myTo = ""
        End If
        If myTo <> "" Then
            Dim myA As New Airport(myTo)
            lblToAirport.Text = myA.ICAO & ", " & myA.Name
        Else
            lblToAirport.Text = ""
        End If
        If myFrom = "" Then
            Dim myF1 As New FleetAircraft(myFleetId)
            myFrom = myF1.Location
            Dim myA As New Airport(myFrom)
            lblFromAirport.Text = myA.ICAO & ", " & myA.Name
        End If
        ' Both airports are needed because AirportDistance takes them as a pair.
        If myFrom <> "" And myTo <> "" Then update_dist_dur()


    End Sub
    Sub update_dist_dur()
        Dim myF As New FleetAircraft(myFleetId)
        Dim mydist As Integer = AirportDistance(myFrom, myTo)
        ' Duration in minutes from distance over half the cruise speed: 450 NM at a cruise speed
        ' of 300 gives 450 / 150 * 60 = 180.
        Dim myDur As Integer = mydist / (myF.CruiseSpeed / 2) * 60
        lblDistance.Text = mydist.ToString & " NM"
        lblDur.Text = myDur.ToString & " mins"

    End Sub
    Sub do_feasibility_check()
        'check fleet turnaround time
        '************************************
        Dim myF As New FleetAircraft(myFleetId)

        Dim mydist As Integer = AirportDistance(myFrom, myTo)
        ' Flight time in minutes from distance over half the cruise speed, as the shown duration
        ' and the sectors added in frmPaxAircraft take it: 300 NM at 300 gives 120.
        Dim myDur As Integer = mydist / (myF.CruiseSpeed / 2) * 60
        Dim hasProblem As Boolean = False
        Dim myconn As New SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        ' Only sectors departing before the window end are fetched; the loop then keeps those
        ' departing inside the window or already airborne at its start.
        Dim mycomm1 As New SQLiteCommand("SELECT * FROM Sector WHERE SectorFleetId = @myfleet AND SectorDepartMins < @myend", myconn)

        mycomm1.Parameters.AddWithValue("@myfleet", myFleetId)
        mycomm1.Parameters.AddWithValue("@myend", myStart + myDur + 30)
        Dim reader1 As SQLiteDataReader = mycomm1.ExecuteReader
        If reader1.HasRows Then
            While reader1.Read
                ' The window runs from myStart to myStart + myDur + 30, so a 60 minute flight at
                ' 600 checks 600 to 690. A sector departing exactly at the window end or
                ' arriving exactly at myStart is not a clash.
                If reader1.Item("SectorDepartMins") >= myStart And reader1.Item("SectorDepartMins") < myStart + myDur + 30 Then
                    hasProblem = True
                ElseIf reader1.Item("SectorArrivalMins") > myStart And reader1.Item("SectorDepartMins") < myStart Then
                    hasProblem = True
                End If
            End While

        End If
        reader1.Close()
        myconn.Close()
        ' One clash among the fetched sectors is enough to report the new sector as not possible.
        If hasProblem = True Then
            MsgBox("Can't do it")
        Else
            MsgBox("Can do it")
        End If

    End Sub
End Class
