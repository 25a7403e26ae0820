' Loads the player's personal screen and runs the type-rating purchase flow. On load it
' initialises the map, points the fleet adapter at the player database, marks the form as open and
' fills the cash, ledger, type-rating, log, achievement, visit and fleet views. A type rating is
' chosen in a dialog, checked against the aircraft's state, then handed to do_TR_Fly_Now with the
' test type stored in typeRatingTestType.
Imports System.Math
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports Devart.Data.SQLite
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Views.Grid
Imports GMap.NET.WindowsForms

Partial Public Class frmPersonal
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Type Rating - Personal"

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        do_type_rating()
    End Sub

    ''' <summary>
    ''' A PresetFleetId of 0 is passed straight to the dialog's constructor. Any response other than
    ''' OK ends the flow with nothing charged or flown.
    ''' </summary>
    Public Sub do_type_rating(Optional ByVal PresetFleetId As Integer = 0)

        Dim myform As New frmPersonalAddTypeRating(PresetFleetId)

        myform.StartPosition = FormStartPosition.CenterParent
        Dim response = myform.ShowDialog()

        If response <> DialogResult.OK Then
            myform.Dispose()
            Exit Sub
        End If

        ' The test type, charge and fleet id are read here because the dialog is disposed two
        ' lines below.
        Dim myTestType As String = myform.cboTypes.Text
        Dim myTestAmnt As Double = myform.getCharge
        Dim FleetId As Integer = myform.getFleetId
        Dim fleet As New FleetAircraft(FleetId)
        myform.Dispose()

        If fleet.isFlying Then
            MessageBox("This aircraft is currently in flight! Cannot change seating whilst flying!", "Aircraft In-Flight!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If fleet.inactive Then
            MessageBox("This aircraft isn't currently available!", "Aircraft unavailable!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If fleet.unavailable Then
            MessageBox("This aircraft isn't currently available!", "Aircraft unavailable!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim FleetLoc As String = fleet.location

        ' This field is set before do_TR_Fly_Now runs, so the test type is in place when that call
        ' starts.
        typeRatingTestType = myTestType

        ' The aircraft's current location is passed as both ends, so the test flight starts and
        ' ends at the same airport.
        do_TR_Fly_Now(FleetLoc, FleetLoc, FleetId, myTestAmnt)

    End Sub

#End Region

    Private Sub frmPersonal_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        isMyPersonalOpen = False
    End Sub
    ''' <summary>
    ''' Gmap_INIT must run before populate_fleet, which draws aircraft on myMap and positions it.
    ''' </summary>
    Private Sub frmPersonal_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Gmap_INIT(myMap)
        FleetTableAdapter.Connection.ConnectionString = myPlayerConnectionString
        isMyPersonalOpen = True
        populate_cash()
        populate_ledger()
        setup_table()
        populate_Type_Ratings()
        populate_log()
        populate_achievements()
        populate_visits()
        populate_fleet()

    End Sub
    Public Sub refresh_cash_and_ledger()

        populate_cash()
        populate_ledger()

    End Sub
    Public Sub populate_log()

        Me.PilotLogTableAdapter.Connection.ConnectionString = myPlayerConnectionString
        Me.PilotLogTableAdapter.Fill(Me.PlayerDataSet.PilotLog)

        Dim myPlayer As New Player

        ' TotalTime is split into whole hours and remaining minutes, so 135 shows as "2 h 15 m".
        Dim myHH As Integer = CInt(Math.Floor(myPlayer.TotalTime / 60))
        Dim myMM As Integer = myPlayer.TotalTime - (myHH * 60)
        lblTT.Text = myHH & " h " & myMM & " m"

    End Sub
    Public Sub populate_fleet()

        ' Fill errors are swallowed, so the map and fleet details are still drawn from whatever
        ' the table holds.
        Try
            FleetTableAdapter.Fill(PlayerDataSet.Fleet)
        Catch
        End Try

        GMap_Draw_ALL_Aircraft(myMap, 1, False, 0, True)
        position_first_fleet(myMap)
        populate_fleet_details()

    End Sub
    Sub position_first_fleet(ByVal mymap As GMapControl)

        Dim LocICAO As String = ""

        'Center the map on the FIRST aircraft in the personal fleet...

        Dim PC_Connection As SQLiteConnection = New SQLiteConnection(myPlayerConnectionString)
        PC_Connection.Open()

        ' The query can match several personal aircraft, but only the first row is read. With no
        ' ORDER BY, which aircraft comes first is left to SQLite.
        Dim PC_sql As SQLiteCommand = New SQLiteCommand("SELECT FleetLocation FROM Fleet WHERE FleetPersonal <> 0", PC_Connection)
        Dim PC_reader As SQLiteDataReader = PC_sql.ExecuteReader()

        If PC_reader.HasRows Then
            If PC_reader.Read() Then
                LocICAO = PC_reader("FleetLocation")
            End If
        End If

        PC_reader.Close()
        PC_Connection.Close()

        ' When there is no personal aircraft, LocICAO stays empty and the map keeps its current
        ' position.
        If LocICAO <> "" Then
            Dim myPoint As New GMap.NET.PointLatLng(Airport_Get_lat(LocICAO), Airport_Get_Lon(LocICAO))
            mymap.Position = myPoint
            mymap.Refresh()
        End If

    End Sub

End Class
