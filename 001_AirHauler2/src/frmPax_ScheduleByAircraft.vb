' A form that lists one fleet's passenger routes in a grid and lets the user turn the focused
' route into a scheduler appointment. The fleet id comes in through the constructor, and the load
' handler uses it to query routes. The load handler also registers the "ID" and "ToICAO" custom
' field mappings before any appointment exists, so the add and previous-appointment buttons can
' read and write those fields.
Imports Devart.Data
Imports DevExpress.XtraScheduler

Public Class frmPax_ScheduleByAircraft

    Dim myFleetId As Integer

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Dim DayEnd As Date = SchedulerControl1.SelectedInterval.Start
        ' Moves the selection to the appointment before the current one; CustomFields(0) and (1)
        ' are ID and ToICAO, in the order they were mapped at load.
        SchedulerControl1.SelectPrevAppointment()
        Dim newICAO As String = ""

        If SchedulerControl1.SelectedAppointments.Count > 0 Then
            MsgBox(SchedulerControl1.SelectedAppointments(0).Description)
            MsgBox(SchedulerControl1.SelectedAppointments(0).CustomFields(0))
            MsgBox(SchedulerControl1.SelectedAppointments(0).CustomFields(1))
            newICAO = SchedulerControl1.SelectedAppointments(0).CustomFields(1)
        End If

    End Sub

    Private Sub frmPax_ScheduleByAircraft_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        SchedulerStorage1.Appointments.CustomFieldMappings.Add(New AppointmentCustomFieldMapping("ID", "FicticiousID"))
        SchedulerStorage1.Appointments.CustomFieldMappings.Add(New AppointmentCustomFieldMapping("ToICAO", "FicticiousID2"))

        populate_available_sectors()

    End Sub

    Dim myDataSet As New SQLite.SQLiteDataSet

    Sub populate_available_sectors()
        Dim myConnection As SQLite.SQLiteConnection = New SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As SQLite.SQLiteCommand
        ' Only routes for this fleet that start on day-of-week 0 are loaded.
        myCommand = New SQLite.SQLiteCommand("SELECT * FROM PaxRoute WHERE RouteStartDayOfWeek = 0 AND RouteFleetId = " + myFleetId.ToString, myConnection)
        Dim myDataAdapter As SQLite.SQLiteDataAdapter = New SQLite.SQLiteDataAdapter()
        myDataAdapter.SelectCommand = myCommand
        myDataAdapter.Fill(myDataSet)
        GridControl1.DataSource = myDataSet.Tables(0)

        myConnection.Close()
        myConnection = Nothing
    End Sub

    ''' <summary>
    ''' The fleet id must be stored here, because the Load handler that queries routes runs after
    ''' construction.
    ''' </summary>
    Sub New(ByVal myFleet As Integer)
        InitializeComponent()
        myFleetId = myFleet

    End Sub

    Private Sub DoDrag()
        Dim Row As System.Data.DataRow
        Row = GridView1.GetFocusedDataRow()

        Dim myDragRouteItem As New DragRouteItem
        With myDragRouteItem
            .ID = Row("RouteId")
            .FromICAO = Row("RouteFromICAO").ToString
            .ToICAO = Row("RouteToICAO").ToString
        End With

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Only ID is set before Populate; the duration, ICAO codes and distance are read from the
        ' item after it.
        Dim myId As Integer = GridView1.GetFocusedRowCellValue("RouteID")

        Dim myDragRouteItem As New DragRouteItem
        myDragRouteItem.ID = myId
        myDragRouteItem.Populate()

        Dim myAppointment As DevExpress.XtraScheduler.Appointment = Me.SchedulerStorage1.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)
        ' Each appointment added gets the same fixed start.
        myAppointment.Start = CDate("7-OCT-2013 09:00")
        ' Duration is taken as hours, so 1.5 gives an appointment of 1 hour 30 minutes.
        myAppointment.Duration = TimeSpan.FromHours(myDragRouteItem.Duration)
        myAppointment.Subject = myDragRouteItem.FromICAO + " - " + myDragRouteItem.ToICAO

        myAppointment.Description = myDragRouteItem.FromICAO + " - " + myDragRouteItem.ToICAO + ", " & myDragRouteItem.Distance & " NM"
        myAppointment.AllDay = False

        ' These keys must match the names mapped in the Load handler.
        myAppointment.CustomFields("ID") = myDragRouteItem.ID
        myAppointment.CustomFields("ToICAO") = myDragRouteItem.ToICAO

        SchedulerStorage1.Appointments.Add(myAppointment)

    End Sub

End Class
