''' <summary>
''' The company fleet screen: a grid of the company's aircraft (Fleet rows that are not personal),
''' a map of where they stand, the focused aircraft's details, cargo and passengers, and the
''' actions on it. The actions go through FleetAircraft and the dialogs the personal screen uses.
''' </summary>
Partial Public Class Fleet
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Form"

    ''' <summary>
    ''' The designer's components are disposed only when disposing is True, that is, when the call
    ''' comes from Dispose and not from finalisation. The Finally still disposes the base form if
    ''' that throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container holds the two timers; they stop with it.
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the flag that Load sets, so the flag is True only between Load and closing.
    ''' </summary>
    Private Sub Fleet_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        isMyFleetOpen = False
    End Sub

    ''' <summary>
    ''' Steps run in a fixed order. The map is initialised before anything draws on it, and the
    ''' condition bars exist before the grid is filled. The tables are built before populate_all
    ''' writes into them, and the map is positioned only after populate_all has chosen the focused
    ''' aircraft.
    ''' </summary>
    Private Sub Fleet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Grid and map events that fire while the screen is built are ignored until the end.
        isLoading = True
        ' Other screens are called here only behind such open flags (isMySimplePaxOpen,
        ' isMyPaxSectorListOpen), and this flag is the one that pairs with this screen.
        isMyFleetOpen = True

        ' The map must be set up before populate_all draws bases and aircraft on it.
        Gmap_INIT(Map1)
        ' The zoom buttons follow the ZoomButtons setting; the mouse wheel or other map input
        ' still changes the zoom without them.
        picZoomIn.Visible = ZoomButtons
        picZoomOut.Visible = ZoomButtons

        ' These three bars must exist before the grid is filled, because CustomRowCellEdit hands
        ' them out for the Condition cells.
        redRep = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
        greenRep = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
        yellowRep = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
        setup_condition_bar(redRep, Color.Red)
        setup_condition_bar(greenRep, Color.Green)
        setup_condition_bar(yellowRep, Color.DarkGoldenrod)

        ' This must come before populate_all: populate_fleet_Grid clears and fills myFleetTable,
        ' and myFleetTable is Nothing until setup_tables builds it.
        setup_tables()

        ' An aircraft can be handed to the VA only by a member of one.
        Dim myPlayer As New Player
        ' The button's visibility is set only here, so it holds for the life of the form;
        ' refresh_details later changes only whether it is enabled.
        btnAssignToVA.Visible = myPlayer.VACompanyID > 0

        ' Fills the grid first, which also sets myFleetId to the focused row, and then draws the
        ' map.
        populate_all()
        ' Uses the myFleetId that populate_fleet_Grid just set; an id of 0, meaning no aircraft,
        ' leaves the map where Gmap_INIT put it.
        position_map(myFleetId)
        ' Cleared last, so FocusedRowChanged and the map option events fired during the build did
        ' not repeat work that populate_all already did.
        isLoading = False
    End Sub

    ''' <summary>
    ''' Sets up one coloured progress bar that CustomRowCellEdit can give to a Condition cell.
    ''' </summary>
    Private Sub setup_condition_bar(ByVal item As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar, ByVal barColor As Color)
        ' With the same start and end colour the bar is one solid colour. With Maximum 100 and
        ' PercentView a condition of 65 shows a bar about two thirds full titled as a percentage.
        With item
            .LookAndFeel.UseDefaultLookAndFeel = False
            .LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            .StartColor = barColor
            .EndColor = barColor
            .PercentView = True
            .Maximum = 100
            .ShowTitle = True
        End With
        ' The bar goes into the grid's repository so the grid owns it and can use it as a cell
        ' editor.
        GridControl1.RepositoryItems.Add(item)
    End Sub

    ''' <summary>
    ''' Builds the columns of the fleet, cargo and passenger tables. Runs once, on Load.
    ''' </summary>
    Private Sub setup_tables()
        ' The grid's table is filled by populate_fleet_Grid. Columns added without a type default
        ' to String, so only FleetId, Image, Condition and Fuel are typed.
        myFleetTable = New DataTable
        With myFleetTable
            .Columns.Add("FleetId", GetType(Integer))
            ' Image holds the raw bytes read from FleetImage; RepositoryItemPictureEdit1 turns
            ' them into a picture in the cell.
            .Columns.Add("Image", GetType(Byte()))
            .Columns.Add("Description")
            .Columns.Add("Registry")
            .Columns.Add("Type")
            .Columns.Add("Config")
            .Columns.Add("Location")
            .Columns.Add("Status")
            ' Condition and fuel are Integer so that the progress bar and the < 40 and > 70 tests
            ' in CustomRowCellEdit get numbers and the columns sort numerically.
            .Columns.Add("Condition", GetType(Integer))
            .Columns.Add("Fuel (lbs)", GetType(Integer))
            .Columns.Add("Pilot")
            .Columns.Add("Co-Pilot")
        End With
        ' The grid is bound before its columns are looked up by field name on the next lines.
        GridControl1.DataSource = myFleetTable
        ' FleetId is hidden but stays in the table, because focused_fleet_id, select_fleet_row and
        ' the map clicks all read it.
        GridView1.Columns("FleetId").Visible = False
        ' Without this editor the byte array would not show as a picture.
        GridView1.Columns("Image").ColumnEdit = RepositoryItemPictureEdit1

        ' Every cargo column is untyped, so quantity and condition are held and sorted as text.
        myCargoTable = New DataTable
        With myCargoTable
            .Columns.Add("ID")
            .Columns.Add("Commodity")
            .Columns.Add("From ICAO")
            .Columns.Add("To ICAO")
            .Columns.Add("Quantity")
            .Columns.Add("Condition")
        End With
        ' The designer names a data set member; the grid is bound to this table instead.
        GridControl2.DataMember = ""
        GridControl2.DataSource = myCargoTable
        ' ID is hidden, but it is kept as each cargo row's FleetCargoId.
        GridView3.Columns("ID").Visible = False

        ' Of the passenger columns only Arrival Time is typed, as Date.
        myPaxTable = New DataTable
        With myPaxTable
            .Columns.Add("ID")
            .Columns.Add("From ICAO")
            .Columns.Add("To ICAO")
            .Columns.Add("Number of Passengers")
            .Columns.Add("Satisfaction")
            .Columns.Add("Income")
            ' Being a Date lets refresh_details leave the cell DBNull when the database has no
            ' arrival time, and lets the grid sort the column by time rather than as text.
            .Columns.Add("Arrival Time", GetType(Date))
        End With
        GridControl4.DataSource = myPaxTable
        ' ID is hidden, but do_disembark reads it from the focused row to know which passenger
        ' group to disembark.
        GridView4.Columns("ID").Visible = False
    End Sub

    ''' <summary>
    ''' Each tick reloads the grid. populate_fleet_Grid keeps the focused aircraft, so the selection
    ''' moves only when that aircraft has left the fleet.
    ''' </summary>
    Private Sub Timer_gridRefresh_Tick(sender As Object, e As EventArgs) Handles Timer_gridRefresh.Tick
        populate_fleet_Grid()
    End Sub

#End Region

#Region "Methods other screens call"

    ''' <summary>
    ''' Reloads the grid, the focused aircraft's details and the map.
    ''' </summary>
    Public Sub populate_all()
        ' The grid comes first because it settles myFleetId; redraw_map does not move the map to
        ' the focused aircraft.
        populate_fleet_Grid()
        ' The map is cleared and drawn afresh, so a drag or a zoom the user made is kept but extra
        ' airports they had drawn are not.
        redraw_map()
    End Sub

    ''' <summary>
    ''' Reloads the company's aircraft, keeping the focused aircraft when it is still there, and
    ''' then its details.
    ''' </summary>
    Public Sub populate_fleet_Grid()
        ' The focused aircraft is remembered, because clearing and refilling the table moves the
        ' grid's focus.
        Dim keepId As Integer = myFleetId
        ' The earlier isLoading is restored at the end rather than set False. A call made from
        ' Load therefore leaves isLoading True until Load itself finishes.
        Dim wasLoading As Boolean = isLoading
        ' While this is True, FocusedRowChanged ignores the focus moves caused by clearing,
        ' refilling and reselecting rows.
        isLoading = True

        ' All rows go, so an aircraft sold or moved out of the fleet disappears on the next
        ' reload.
        myFleetTable.Rows.Clear()

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        ' The two LEFT JOINs on Pilot, aliased Pilot1 and Pilot2, give the pilot's and co-pilot's
        ' names. An aircraft with no crew still appears, with null names. FleetPersonal = 0 leaves
        ' out personal aircraft, and ordering by location puts aircraft at one airport together.
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT Fleet.*, Pilot1.PilotName AS Pilot1Name, Pilot2.PilotName AS Pilot2Name FROM Fleet LEFT JOIN Pilot AS Pilot1 ON Fleet.FleetCurrentPilot = Pilot1.PilotId LEFT JOIN Pilot AS Pilot2 ON Fleet.FleetCurrentPilot2 = Pilot2.PilotId WHERE FleetPersonal = 0 ORDER BY FleetLocation ASC", myConnection)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader

        Do While myReader.Read
            Dim myRow As DataRow = myFleetTable.NewRow
            myRow("FleetId") = myReader("FleetId")
            myRow("Image") = myReader("FleetImage")
            myRow("Description") = myReader("FleetDesc")
            ' A null FleetIsVA counts as not VA, and AndAlso keeps CBool from seeing DBNull. For
            ' example, FleetIsVA 1 with FleetDesc "Cub" shows "[VA] Cub".
            If Not IsDBNull(myReader("FleetIsVA")) AndAlso CBool(myReader("FleetIsVA")) Then
                myRow("Description") = "[VA] " & myRow("Description")
            End If
            myRow("Registry") = myReader("FleetRegistry")
            myRow("Type") = myReader("FleetFlightSimType")
            ' Config 2 is the passenger layout, anything else cargo.
            If Not IsDBNull(myReader("FleetConfig")) AndAlso myReader("FleetConfig") = 2 Then
                myRow("Config") = "Passenger"
            Else
                ' A null FleetConfig also lands here, because AndAlso skips the comparison, so it
                ' shows as Cargo.
                myRow("Config") = "Cargo"
            End If
            myRow("Location") = myReader("FleetLocation")
            myRow("Status") = myReader("FleetStatus")
            ' A null condition or fuel leaves the cell DBNull, not 0, and CustomRowCellEdit then
            ' gives it no coloured bar. CInt rounds half to even, so a fuel of 1234.5 shows as
            ' 1234 and 1235.5 as 1236.
            If Not IsDBNull(myReader("FleetCondition")) Then myRow("Condition") = CInt(myReader("FleetCondition"))
            If Not IsDBNull(myReader("FleetFuelCurrentLBS")) Then myRow("Fuel (lbs)") = CInt(myReader("FleetFuelCurrentLBS"))
            ' With no pilot joined, the name is DBNull and the cell shows empty.
            myRow("Pilot") = myReader("Pilot1Name")
            myRow("Co-Pilot") = myReader("Pilot2Name")
            myFleetTable.Rows.Add(myRow)
        Loop

        ' The reader is closed before its connection.
        myReader.Close()
        myConnection.Close()

        GridControl1.DataSource = myFleetTable
        ' Columns are resized to the fresh contents on every reload, including timer ticks.
        GridView1.BestFitColumns()

        ' myFleetId ends up as whatever row is focused. That is the kept aircraft if its row is
        ' still there, otherwise the row the grid focuses after the refill, or 0 when the grid is
        ' empty.
        myFleetId = 0
        select_fleet_row(keepId)
        ' Read back from the grid rather than trusting keepId, so an aircraft that has left the
        ' fleet is not kept as the selection.
        myFleetId = focused_fleet_id()
        ' Restored before refresh_details so that later events are no longer ignored.
        isLoading = wasLoading

        ' Must follow the line that sets myFleetId, because refresh_details works entirely from
        ' it.
        refresh_details()
    End Sub

    ''' <summary>
    ''' After another screen changed the focused aircraft's load or fuel: the grid and the details.
    ''' </summary>
    Public Sub populate_fleet_Details_from_external()
        ' The grid reload already ends in refresh_details, so one call updates both; the map is
        ' not redrawn.
        populate_fleet_Grid()
    End Sub

    ''' <summary>
    ''' Shows the focused aircraft's details, cargo and passengers.
    ''' </summary>
    Public Sub refresh_details()
        ' 0 is the value meaning no aircraft, which every action in this form also tests for.
        Dim hasAircraft As Boolean = myFleetId > 0
        ' All of these buttons need an aircraft. btnAssignToVA is enabled here, but whether it is
        ' visible was decided in Load.
        For Each myButton As Control In New Control() {btnFlyAircraft, SimpleButton7, SimpleButton11, SimpleButton1, btnLoadCargo, SimpleButton6,
                                                         SimpleButton2, SimpleButton3, SimpleButton4, SimpleButton5, btnConfigChange, btnInsurance, btnAssignToVA}
            myButton.Enabled = hasAircraft
        Next

        ' Both tables are cleared in every case, so the previous aircraft's cargo and passengers
        ' never stay on screen.
        myCargoTable.Rows.Clear()
        myPaxTable.Rows.Clear()

        ' With no aircraft, the controls that the aircraft branch sets by config, lease and
        ' impound are reset and the method stops.
        If Not hasAircraft Then
            GroupControl3.Text = "Aircraft Information"
            PictureEdit1.Image = Nothing
            btnChangeSeats.Enabled = False
            btnBuyLease.Enabled = False
            btnPayFine.Visible = False
            lblImpounded.Visible = False
            GridControl4.Visible = False
            SimpleButton9.Enabled = False
            Exit Sub
        End If

        ' A FleetAircraft is built from myFleetId on each call, and every field shown below comes
        ' from it.
        Dim mySelAir As New FleetAircraft(myFleetId)

        GroupControl3.Text = "Aircraft Information: " & mySelAir.Desc
        ' The registry is added only when it is not empty, giving "Aircraft Information: " then
        ' the description, then " - " and the registry.
        If mySelAir.Registry <> "" Then GroupControl3.Text &= " - " & mySelAir.Registry

        ' The aircraft's own picture, or else its type's.
        If mySelAir.Image IsNot Nothing Then
            PictureEdit1.Image = mySelAir.Image
        Else
            ' aircraft_Get_image is given the type's AircraftId, not the fleet id.
            PictureEdit1.Image = aircraft_Get_image(mySelAir.AircraftId)
        End If

        ' Config 2 is the passenger layout. Any other value is shown as cargo, the same rule the
        ' grid uses.
        If mySelAir.Config = 2 Then
            lblConfig.Text = "Passenger"
            lblPaxSeats.Text = mySelAir.TotalPax
            btnChangeSeats.Enabled = True
            ' Seats are listed from class 4 down to class 1; SeatClass4 0, SeatClass3 10,
            ' SeatClass2 20 and SeatClass1 100 show as "0 / 10 / 20 / 100".
            txtSeatConfig.Text = mySelAir.SeatClass4 & " / " & mySelAir.SeatClass3 & " / " & mySelAir.SeatClass2 & " / " & mySelAir.SeatClass1
            txtSeatConfig.Visible = True
        Else
            lblConfig.Text = "Cargo"
            lblPaxSeats.Text = "N/A"
            btnChangeSeats.Enabled = False
            txtSeatConfig.Text = "0 / 0 / 0 / 0"
            txtSeatConfig.Visible = False
        End If
        ' Passengers ride only in the passenger layout.
        GridControl4.Visible = mySelAir.Config = 2
        ' SimpleButton9 is a disembark button, because do_disembark handles its Click, so it
        ' follows the same passenger-only rule.
        SimpleButton9.Enabled = mySelAir.Config = 2

        lblCondition.Text = mySelAir.Condition
        ' The check times show one decimal, so 12.34 appears as "12.3".
        lbl50.Text = FormatNumber(mySelAir.TimeTo50HourCheck, 1)
        lbl100.Text = FormatNumber(mySelAir.TimeTo100HourCheck, 1)
        lblAnnual.Text = FormatNumber(mySelAir.TimeToAnnualCheck, 1)
        lblRange.Text = mySelAir.Range
        lblCruise.Text = mySelAir.CruiseSpeed
        lblFuelCap.Text = mySelAir.FuelCapacityLBS
        ' Current fuel shows with no decimals and with digit grouping.
        lblFuelCurrent.Text = FormatNumber(mySelAir.FuelCurrentLBS, 0)
        lblCargoCap.Text = mySelAir.CargoCapacity
        lblRwyReq.Text = FormatNumber(mySelAir.runway_required, 0)
        txtLivery.Text = mySelAir.FlightSimVariation

        If mySelAir.Leased Then
            LabelControl4.Visible = True
            txtRentalCost.Text = FormatCurrency(mySelAir.MonthlyRental, 0)
            txtRentalCost.Visible = True
            LabelControl6.Visible = True
            ' ToShortDateString follows the current culture's short date format.
            txtNextDue.Text = mySelAir.MonthlyRentalNextDue.ToShortDateString
            txtNextDue.Visible = True
            ' A rental due date that has passed shows red.
            If mySelAir.MonthlyRentalNextDue < Now Then
                txtNextDue.ForeColor = Color.Red
            Else
                txtNextDue.ForeColor = LabelControl6.ForeColor
            End If
        Else
            LabelControl4.Visible = False
            txtRentalCost.Visible = False
            LabelControl6.Visible = False
            txtNextDue.Visible = False
        End If
        ' Only a leased aircraft can be bought out; btnBuyLease_Click checks Leased again itself.
        btnBuyLease.Enabled = mySelAir.Leased

        ' Left with a length of 9 matches any status that begins with "Impounded", and a shorter
        ' status simply does not match.
        If Microsoft.VisualBasic.Left(mySelAir.Status, 9) = "Impounded" Then
            btnPayFine.Visible = True
            ' The impound time uses the shared ddMM date format followed by a 24-hour time.
            lblImpounded.Text = "Impounded until " & mySelAir.UnavailableUntil.ToString(ddMM & " HH:mm")
            lblImpounded.Visible = True
        Else
            btnPayFine.Visible = False
            lblImpounded.Visible = False
            ' Delivery in transit is shown only when the aircraft is not impounded, and it reuses
            ' the same label.
            If mySelAir.Unavailable AndAlso mySelAir.UnavailableReason = "Delivery" Then
                lblImpounded.Text = "In Transit until " & mySelAir.UnavailableUntil.ToString(ddMM & " HH:mm")
                lblImpounded.Visible = True
            End If
        End If

        ' The premium and its due date are shown only for an insured aircraft; an uninsured one
        ' gets "0" and an empty due date, both hidden.
        If mySelAir.Insured Then
            lblInsurance.Text = FormatCurrency(mySelAir.InsurancePremium, 0)
            txtInsuranceDue.Text = mySelAir.InsuranceNextDue.ToString(ddMM)
        Else
            lblInsurance.Text = "0"
            txtInsuranceDue.Text = ""
        End If
        ' The two values and their two captions are shown or hidden together.
        lblInsurance.Visible = mySelAir.Insured
        txtInsuranceDue.Visible = mySelAir.Insured
        LabelControl11.Visible = mySelAir.Insured
        LabelControl13.Visible = mySelAir.Insured

        ' The cargo and passenger queries share one connection and one command. The cargo reader
        ' is closed before CommandText changes, and @myid stays set, so the second query needs no
        ' new parameter.
        Dim mycon As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        mycon.Open()
        ' The fleet id is passed as a parameter, not joined into the SQL text.
        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoFleetId = @myid", mycon)
        myCmd.Parameters.AddWithValue("@myid", myFleetId)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCmd.ExecuteReader
        While myReader.Read
            Dim rw As DataRow = myCargoTable.NewRow
            rw("ID") = myReader("FleetCargoId")
            rw("Commodity") = myReader("FleetCargoCommodDesc")
            rw("From ICAO") = myReader("FleetCargoFromICAO")
            rw("To ICAO") = myReader("FleetCargoToICAO")
            rw("Quantity") = myReader("FleetCargoQuantity")
            rw("Condition") = myReader("FleetCargoCondition")
            myCargoTable.Rows.Add(rw)
        End While
        myReader.Close()

        ' Reusing the command works only because the cargo reader above is already closed.
        myCmd.CommandText = "SELECT * FROM FleetPax WHERE FleetPaxFleetId = @myid"
        myReader = myCmd.ExecuteReader
        While myReader.Read
            Dim rw As DataRow = myPaxTable.NewRow
            rw("ID") = myReader("FleetPaxId")
            rw("From ICAO") = myReader("FleetPaxFromICAO")
            rw("To ICAO") = myReader("FleetPaxToICAO")
            rw("Number of Passengers") = myReader("FleetPaxTotal")
            rw("Satisfaction") = myReader("FleetPaxSatisfaction")
            rw("Income") = myReader("FleetPaxSalesTotal")
            ' A null arrival time leaves the typed Date cell DBNull rather than failing CDate.
            If Not IsDBNull(myReader("FleetPaxArriveTime")) Then rw("Arrival Time") = CDate(myReader("FleetPaxArriveTime"))
            myPaxTable.Rows.Add(rw)
        End While
        myReader.Close()
        mycon.Close()

        ' The cargo and passenger grids are resized once, after both tables are filled.
        GridView3.BestFitColumns()
        GridView4.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Redraws bases, the aircraft on the ground (with range circles if ticked), airports in view
    ''' if ticked, and the aircraft in flight.
    ''' </summary>
    Public Sub redraw_map()
        ' Everything is cleared first, so each step below draws onto an empty map.
        ' draw_airports_in_view then skips only airports drawn since this clear.
        Gmap_clear(Map1)
        Gmap_Draw_Bases(Map1, False)
        ' Range circles follow the checkbox; the other arguments are passed as they stand.
        GMap_Draw_ALL_Aircraft(Map1, 0, chkRangeCircles.Checked, 0, True)
        ' Airports are drawn after bases and aircraft, and only when ticked.
        If chkDrawAirports.Checked Then draw_airports_in_view()
        ' Aircraft in flight are drawn last, onto the cleared map.
        populate_AI_in_flight()
    End Sub

    Public Sub populate_AI_in_flight()
        ' A public entry point so that other screens can redraw only the aircraft in flight.
        GMap_populate_AI_in_flight(Map1)
    End Sub

#End Region

#Region "Grid"

    Private Function focused_fleet_id() As Integer
        ' With no focused row the grid gives Nothing, and a null cell gives DBNull; both mean no
        ' aircraft, 0.
        Dim myValue As Object = GridView1.GetFocusedRowCellValue("FleetId")
        If IsNothing(myValue) OrElse IsDBNull(myValue) Then Return 0
        Return CInt(myValue)
    End Function

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Focus moves during loading and reloads are ignored, because populate_fleet_Grid sets
        ' myFleetId and the details itself.
        If isLoading Then Exit Sub
        ' The id, then the details, then the map: position_map and refresh_details both read the
        ' aircraft by this id.
        myFleetId = focused_fleet_id()
        refresh_details()
        position_map(myFleetId)
    End Sub

    ''' <summary>
    ''' A click on the grid shows the focused aircraft on the map again, also after the map was
    ''' moved away from it.
    ''' </summary>
    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
        position_map(myFleetId)
    End Sub

    ''' <summary>
    ''' Centres the map on the aircraft's airport; an aircraft in flight is found by its marker.
    ''' </summary>
    Private Sub position_map(ByVal fleetId As Integer)
        ' 0 means no aircraft, so the map is left where it is.
        If fleetId = 0 Then Exit Sub
        Dim myAC As New FleetAircraft(fleetId)
        ' An aircraft in flight is found by its marker tag, "F" and the id, so fleet 12 is "F12".
        ' The first such marker in any overlay wins.
        If myAC.IsFlying Then
            For Each myOverlay As GMap.NET.WindowsForms.GMapOverlay In Map1.Overlays
                For Each myMarker As GMap.NET.WindowsForms.GMapMarker In myOverlay.Markers
                    ' With Option Strict Off the Object tag is compared with the string
                    ' late-bound.
                    If myMarker.Tag = "F" & fleetId.ToString Then
                        Map1.Position = myMarker.Position
                        Exit Sub
                    End If
                Next
            Next
        End If
        ' Reached for an aircraft on the ground, or for one in flight whose marker was not found.
        ' An empty location leaves the map as it was.
        If myAC.Location <> "" Then GMap_Position_Airport(myAC.Location, Map1)
    End Sub

    ''' <summary>
    ''' Focuses the grid row of an aircraft, which shows its details and moves the map to it.
    ''' </summary>
    Private Sub select_fleet_row(ByVal fleetId As Integer)
        Dim x As Integer
        ' The rows are scanned in grid order and the first match is taken. If the id is not found,
        ' the focus does not change.
        For x = 0 To GridView1.RowCount - 1
            ' The comparison is late-bound, so the Integer cell and fleetId compare as numbers.
            If GridView1.GetRowCellValue(x, "FleetId") = fleetId Then
                GridView1.FocusedRowHandle = x
                Exit For
            End If
        Next
    End Sub

    Private Sub GridView1_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GridView1.CustomRowCellEdit
        ' Condition below 40 shows red, above 70 green, and 40 to 70 yellow.
        If e.Column.FieldName = "Condition" AndAlso Not IsNothing(e.CellValue) AndAlso Not IsDBNull(e.CellValue) Then
            ' The bounds belong to yellow: 39 is red, 40 and 70 are yellow, and 71 is green.
            If e.CellValue < 40 Then
                e.RepositoryItem = redRep
            ElseIf e.CellValue > 70 Then
                e.RepositoryItem = greenRep
            Else
                e.RepositoryItem = yellowRep
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs for every cell drawn, so each cell of an impounded row gets the colour. Appending ""
    ''' turns a null Status into an empty string before Left reads it.
    ''' </summary>
    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        ' An impounded aircraft's whole row is drawn dark red.
        If Microsoft.VisualBasic.Left(GridView1.GetRowCellValue(e.RowHandle, "Status") & "", 9) = "Impounded" Then
            e.Appearance.BackColor = Color.DarkRed
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The grid's menu acts on the focused aircraft; with none there is nothing to offer.
        If myFleetId = 0 Then
            ' Cancelling stops the menu from opening at all.
            e.Cancel = True
            Exit Sub
        End If
        ' The menu items follow the focused aircraft, which is read fresh each time the menu
        ' opens.
        Dim myAC As New FleetAircraft(myFleetId)
        ' The manifest is offered only in the passenger layout, and each unassign item only when
        ' that seat has a pilot.
        PassengerManifestToolStripMenuItem.Enabled = myAC.Config = 2
        UnAssignPilotToolStripMenuItem.Enabled = myAC.CurrentPilot > 0
        UnAssignCoPilotToolStripMenuItem.Enabled = myAC.CurrentPilot2 > 0
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' The manual refresh reloads both the grid and the map, unlike the timer, which reloads
        ' only the grid.
        populate_all()
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        ' The export takes the grid as the user sees it, under the name "Fleet".
        ExportToExcel(GridControl1, "Fleet")
    End Sub

#End Region

#Region "Map"

    ''' <summary>
    ''' Drawing airports or range circles switched on or off: the map is drawn afresh.
    ''' </summary>
    Private Sub map_option_CheckedChanged(sender As Object, e As EventArgs) Handles chkDrawAirports.CheckedChanged, chkRangeCircles.CheckedChanged
        ' Ignored during Load, because populate_all draws the map there anyway.
        If isLoading Then Exit Sub
        redraw_map()
    End Sub

    Private Sub picZoomIn_Click(sender As Object, e As EventArgs) Handles picZoomIn.Click
        ' The zoom changes by one level, and OnMapZoomChanged then adds airports for the new view
        ' if they are ticked.
        Map1.Zoom += 1
    End Sub

    Private Sub picZoomOut_Click(sender As Object, e As EventArgs) Handles picZoomOut.Click
        Map1.Zoom -= 1
    End Sub

    Private Sub Map1_OnPositionChanged(ByVal point As GMap.NET.PointLatLng) Handles Map1.OnPositionChanged
        ' Read by MouseUp, which redraws the airports only after the map was dragged.
        hasPositionChanged = True
    End Sub

    Private Sub Map1_MouseUp(sender As Object, e As MouseEventArgs) Handles Map1.MouseUp
        ' Airports are added only after a left-button drag. A click without a move leaves
        ' hasPositionChanged False, and And evaluates all three tests.
        If e.Button = MouseButtons.Left And hasPositionChanged And chkDrawAirports.Checked Then
            draw_airports_in_view()
        End If
        ' The flag is reset on every mouse-up, whichever button, so each drag is judged on its
        ' own.
        hasPositionChanged = False
    End Sub

    Private Sub Map1_OnMapZoomChanged() Handles Map1.OnMapZoomChanged
        ' The airports for the new view are added to those already drawn; none are removed until
        ' redraw_map clears the map.
        If isLoading Then Exit Sub
        If chkDrawAirports.Checked Then draw_airports_in_view()
    End Sub

    Private Sub Map1_OnMarkerClick(ByVal item As GMap.NET.WindowsForms.GMapMarker, ByVal e As MouseEventArgs) Handles Map1.OnMarkerClick
        ' Appending "" turns a marker with no tag into an empty string, which matches neither case
        ' below.
        Dim myTag As String = item.Tag & ""
        ' IsNumeric keeps CInt from failing on a tag like "Fx". Tag "F12" focuses fleet 12, and
        ' the focus change then shows its details and moves the map.
        If Strings.Left(myTag, 1) = "F" AndAlso IsNumeric(Mid(myTag, 2)) Then
            ' An aircraft: its row.
            select_fleet_row(CInt(Mid(myTag, 2)))
        ElseIf Strings.Left(myTag, 1) = "@" Then
            ' An airport: the first aircraft standing there.
            Dim myICAO As String = Mid(myTag, 2)
            ' The first grid row whose Location equals the ICAO is focused. An airport with no
            ' aircraft leaves the focus where it was.
            Dim x As Integer
            For x = 0 To GridView1.RowCount - 1
                If GridView1.GetRowCellValue(x, "Location") = myICAO Then
                    GridView1.FocusedRowHandle = x
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub Map1_OnRouteClick(ByVal item As GMap.NET.WindowsForms.GMapRoute, ByVal e As MouseEventArgs) Handles Map1.OnRouteClick
        ' In-flight routes are tagged "f" and the fleet id.
        Dim myTag As String = item.Tag & ""
        ' The lowercase "f" keeps route tags apart from the uppercase "F" of aircraft markers, so
        ' "f12" focuses fleet 12.
        If Strings.Left(myTag, 1) = "f" AndAlso IsNumeric(Mid(myTag, 2)) Then
            select_fleet_row(CInt(Mid(myTag, 2)))
        End If
    End Sub

    ''' <summary>
    ''' Adds the airports in the map's view to overlay 0, fewer as the map zooms out (the gate
    ''' minimums of ZoomLOD, one per zoom level from 3). Airports already drawn are skipped.
    ''' </summary>
    Private Sub draw_airports_in_view()
        AirportDrawMap = Map1
        ' The view is stored in the shared airport variables, with Min and Max ordering each pair
        ' so that Lat1 < Lat2 and Lon1 < Lon2 whichever corner holds which value.
        AirportLat1 = Math.Min(Map1.ViewArea.LocationTopLeft.Lat, Map1.ViewArea.LocationRightBottom.Lat)
        AirportLat2 = Math.Max(Map1.ViewArea.LocationTopLeft.Lat, Map1.ViewArea.LocationRightBottom.Lat)
        AirportLon1 = Math.Min(Map1.ViewArea.LocationTopLeft.Lng, Map1.ViewArea.LocationRightBottom.Lng)
        AirportLon2 = Math.Max(Map1.ViewArea.LocationTopLeft.Lng, Map1.ViewArea.LocationRightBottom.Lng)

        ' ZoomLOD holds one gate minimum per zoom level, starting at zoom 3. With a value of
        ' "20,10,0", zoom 4 gives level 1 and a minimum of 10 gates, zoom 2 falls back to level 0,
        ' and zoom 9 falls back to the last level.
        Dim myLOD() As String = Split(ZoomLOD, ",")
        ' CInt rounds a fractional zoom to the nearest level, with halves going to even.
        Dim myLevel As Integer = CInt(AirportDrawMap.Zoom) - 3
        If myLevel < 0 Then myLevel = 0
        If myLevel > myLOD.Length - 1 Then myLevel = myLOD.Length - 1
        Dim myGates As Integer = 0
        ' A non-numeric entry leaves the minimum at 0, which lets every airport in view through.
        If IsNumeric(myLOD(myLevel)) Then myGates = CInt(myLOD(myLevel))

        Dim myDrawn As New List(Of String)
        ' Airport markers are tagged "@" and the ICAO, the same form that Map1_OnMarkerClick
        ' reads. Collecting the tags of overlay 0 lets the loop below skip airports already drawn.
        For Each myMarker As GMap.NET.WindowsForms.GMapMarker In AirportDrawMap.Overlays(0).Markers
            myDrawn.Add(myMarker.Tag & "")
        Next

        ' The ICAOs are collected first, and the drawing runs only after the reader and the
        ' connection are closed.
        Dim myICAOs As New List(Of String)
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myConnection.Open()
        ' The bounds use strict > and <, so an airport lying exactly on the edge of the view is
        ' left out.
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT AirportICAO FROM Airport WHERE AirportDisabled = 0 AND (AirportLon > @lon1 AND AirportLon < @lon2) AND (AirportLat > @lat1 AND AirportLat < @lat2) AND AirportGates >= @gates", myConnection)
        myCommand.Parameters.AddWithValue("@lon1", AirportLon1)
        myCommand.Parameters.AddWithValue("@lon2", AirportLon2)
        myCommand.Parameters.AddWithValue("@lat1", AirportLat1)
        myCommand.Parameters.AddWithValue("@lat2", AirportLat2)
        myCommand.Parameters.AddWithValue("@gates", myGates)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader
        While myReader.Read
            ' Only airports not yet on overlay 0 are queued for drawing.
            If Not myDrawn.Contains("@" & myReader("AirportICAO")) Then myICAOs.Add(myReader("AirportICAO"))
        End While
        myReader.Close()
        myConnection.Close()

        For Each myICAO As String In myICAOs
            ' One airport failing to draw is skipped, and the rest are still drawn.
            Try
                Gmap_Draw_Airport(myICAO, AirportDrawMap, "Red", "", "", False)
            Catch
            End Try
        Next
    End Sub

    Private Sub ContextMenuStrip2_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        ' The menu is rebuilt before it shows, so its lists follow the database as it is at each
        ' opening.
        populate_context_menu()
        ' A menu without items opens cancelled; it has its items now.
        e.Cancel = False
    End Sub

    ''' <summary>
    ''' The map's right-click menu: go to a base, an aircraft or a pilot, or search an airport.
    ''' Rebuilt each time it opens.
    ''' </summary>
    Private Sub populate_context_menu()
        mapContextMenu = ContextMenuStrip2
        ' mapContextMenu is pointed at this form's menu, and last opening's items are dropped.
        mapContextMenu.Items.Clear()

        ' The three submenus are always added, even when a query returns no rows.
        Dim tsmiBases As New ToolStripMenuItem With {.Text = "Bases", .Name = "Bases"}
        Dim tsmiAircraft As New ToolStripMenuItem With {.Text = "Aircraft", .Name = "Aircraft"}
        Dim tsmiPilots As New ToolStripMenuItem With {.Text = "Pilots", .Name = "Pilots"}
        mapContextMenu.Items.Add(tsmiBases)
        mapContextMenu.Items.Add(tsmiAircraft)
        mapContextMenu.Items.Add(tsmiPilots)

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT BaseICAO, BaseName FROM Base ORDER BY BaseICAO ASC", myConnection)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader
        While myReader.Read
            ' A base's tag is its ICAO, so choosing it draws and centres that airport.
            add_map_menu_item(tsmiBases, myReader("BaseICAO") & ", " & myReader("BaseName"), myReader("BaseICAO"))
        End While
        myReader.Close()

        myCommand.CommandText = "SELECT FleetId, FleetLocation, FleetDesc FROM Fleet WHERE FleetPersonal = 0 ORDER BY FleetLocation ASC"
        myReader = myCommand.ExecuteReader
        While myReader.Read
            ' An aircraft's tag is "Fleet-" and its id, such as "Fleet-12", with the same
            ' non-personal filter as the grid.
            add_map_menu_item(tsmiAircraft, myReader("FleetLocation") & ", " & myReader("FleetDesc"), "Fleet-" & myReader("FleetId"))
        End While
        myReader.Close()

        myCommand.CommandText = "SELECT PilotLocation, PilotName FROM Pilot ORDER BY PilotLocation ASC"
        myReader = myCommand.ExecuteReader
        While myReader.Read
            ' A pilot's tag is their location, so choosing a pilot centres on the airport where
            ' they are.
            add_map_menu_item(tsmiPilots, myReader("PilotLocation") & ", " & myReader("PilotName"), myReader("PilotLocation"))
        End While
        myReader.Close()
        myConnection.Close()

        ' "Search" is the one tag that map_context_menu_click treats specially, apart from the
        ' "Fleet-" prefix.
        Dim tsmiSearch As New ToolStripMenuItem With {.Text = "Search", .Name = "Search", .Tag = "Search"}
        AddHandler tsmiSearch.Click, AddressOf map_context_menu_click
        mapContextMenu.Items.Add(tsmiSearch)
    End Sub

    Private Sub add_map_menu_item(ByVal parent As ToolStripMenuItem, ByVal text As String, ByVal tag As String)
        ' Every item shares one click handler; the tag alone decides what a click does.
        Dim tsmi As New ToolStripMenuItem With {.Text = text, .Tag = tag}
        AddHandler tsmi.Click, AddressOf map_context_menu_click
        parent.DropDownItems.Add(tsmi)
    End Sub

    ''' <summary>
    ''' "Search" asks for an airport, "Fleet-id" focuses that aircraft, any other tag is an ICAO.
    ''' </summary>
    Private Sub map_context_menu_click(ByVal sender As Object, ByVal e As EventArgs)
        ' A sender that is not a menu item is ignored.
        Dim myItem As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
        If myItem Is Nothing Then Exit Sub
        Dim myTag As String = myItem.Tag & ""
        Dim myICAO As String = myTag
        ' Search asks for an airport. Cancelling leaves myICAO empty, so nothing is drawn.
        If myTag = "Search" Then
            Dim frmSearch As New frmSDAirportChooser(False, False, True, 0, 0, "", False)
            frmSearch.StartPosition = FormStartPosition.CenterParent
            myICAO = ""
            ' The chosen ICAO is read before the dialog is disposed.
            If frmSearch.ShowDialog() = DialogResult.OK Then myICAO = frmSearch.myICAO
            frmSearch.Dispose()
        ElseIf Strings.Left(myTag, 6) = "Fleet-" Then
            ' position_map is also called directly, because focusing a row that is already focused
            ' raises no FocusedRowChanged.
            select_fleet_row(CInt(Mid(myTag, 7)))
            position_map(CInt(Mid(myTag, 7)))
            Exit Sub
        End If
        ' The airport's marker is drawn before the map centres on it, so it is visible when the
        ' map arrives.
        If myICAO <> "" Then
            Gmap_Draw_Airport(myICAO, Map1, "", "", "", False)
            GMap_Position_Airport(myICAO, Map1)
        End If
    End Sub

#End Region

#Region "Aircraft actions"

    Private Sub do_sell_aircraft(sender As Object, e As EventArgs) Handles BarButtonItem7.ItemClick
        If myFleetId = 0 Then Exit Sub
        ' Sell refuses an aircraft in flight, impounded, loaded or at work, and asks first.
        Dim myAircraft As New FleetAircraft(myFleetId)
        ' Only a True from Sell reloads, and the whole screen reloads because the aircraft leaves
        ' both the grid and the map.
        If myAircraft.Sell() Then populate_all()
    End Sub

    Private Sub do_change_location(sender As Object, e As EventArgs) Handles mnuChangeLoc.ItemClick, BarButtonItem2.ItemClick
        If myFleetId = 0 Then Exit Sub
        ' The map is redrawn as well, since the aircraft now stands elsewhere.
        If fleet_change_loc(myFleetId) Then populate_all()
    End Sub

    Private Sub do_paint_shop(sender As Object, e As EventArgs) Handles btnPaintShop.ItemClick, BarButtonItem4.ItemClick
        If myFleetId = 0 Then Exit Sub
        Dim myForm As New frmFleetPaintJob(myFleetId)
        myForm.StartPosition = FormStartPosition.CenterParent
        ' Only an OK from the dialog reloads the grid.
        If myForm.ShowDialog() = DialogResult.OK Then populate_fleet_Grid()
        myForm.Dispose()
    End Sub

    Private Sub do_load_cargo(sender As Object, e As EventArgs) Handles btnLoadCargo.Click, SimpleButton6.Click, LoadUnloadCargoToolStripMenuItem.Click, BarButtonItem3.ItemClick
        If myFleetId = 0 Then Exit Sub
        Dim myFleetAircraft As New FleetAircraft(myFleetId)
        ' This check, like those in repair, config and seating, compares UnavailableUntil with
        ' Now; insurance and the VA transfer test the Unavailable flag instead.
        If myFleetAircraft.UnavailableUntil > Now Then
            XtraMessageBox.Show("This aircraft is not currently available.", "Not currently available!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' The dialog is opened for the focused aircraft, and the other arguments are passed as
        ' they stand.
        Dim myFrm As New CargoLoading(myFleetId, False, False, "", 0, False, 0, False, Date.MinValue)
        myFrm.StartPosition = FormStartPosition.CenterParent
        ' A cancelled dialog leaves the grid as it was.
        If myFrm.ShowDialog() = DialogResult.OK Then populate_fleet_Grid()
        myFrm.Dispose()
    End Sub

    Private Sub do_update_image(sender As Object, e As EventArgs) Handles AddUpdateImageToolStripMenuItem.Click, btnCtxUpdateImage.ItemClick
        If myFleetId = 0 Then Exit Sub
        Dim myForm As New frmFleetAddImage(myFleetId)
        myForm.StartPosition = FormStartPosition.CenterParent
        If myForm.ShowDialog() = DialogResult.OK Then populate_fleet_Grid()
        myForm.Dispose()
    End Sub

    Private Sub do_repair(sender As Object, e As EventArgs) Handles SimpleButton5.Click, BarButtonItem6.ItemClick
        If myFleetId = 0 Then Exit Sub
        Dim myFleet As New FleetAircraft(myFleetId)
        If myFleet.UnavailableUntil > Now Then
            XtraMessageBox.Show("This aircraft is not currently available.", "Not currently available!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim myForm As New frmFleetRepair(myFleetId)
        myForm.StartPosition = FormStartPosition.CenterParent
        ' On OK the grid reloads, which also refreshes the condition bar and the details.
        If myForm.ShowDialog() = DialogResult.OK Then populate_fleet_Grid()
        myForm.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If myFleetId = 0 Then Exit Sub
        Dim myFleet As New FleetAircraft(myFleetId)
        ' The three check buttons each build the aircraft afresh and reload only when
        ' FleetAircraft reports the check was done by returning True.
        If myFleet.A_Check() Then populate_fleet_Grid()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If myFleetId = 0 Then Exit Sub
        Dim myFleet As New FleetAircraft(myFleetId)
        If myFleet.B_Check() Then populate_fleet_Grid()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        If myFleetId = 0 Then Exit Sub
        Dim myFleet As New FleetAircraft(myFleetId)
        If myFleet.C_Check() Then populate_fleet_Grid()
    End Sub

    Private Sub btnPayFine_Click(sender As Object, e As EventArgs) Handles btnPayFine.Click
        If myFleetId = 0 Then Exit Sub
        Dim myAircraft As New FleetAircraft(myFleetId)
        ' After the fine is paid the reload clears the impound label and the dark red row, once
        ' the status no longer starts with "Impounded".
        If myAircraft.pay_fine() Then populate_fleet_Grid()
    End Sub

    ''' <summary>
    ''' Cargo to passenger asks for the seating; passenger to cargo drops the aircraft's passenger
    ''' sectors, after asking.
    ''' </summary>
    Private Sub do_change_config(sender As Object, e As EventArgs) Handles btnConfigChange.Click, btnChangeConfig.ItemClick
        If myFleetId = 0 Then Exit Sub
        Dim myFleetAircraft As New FleetAircraft(myFleetId)
        If myFleetAircraft.UnavailableUntil > Now Then
            XtraMessageBox.Show("This aircraft is not currently available.", "Not currently available!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Config 1 goes to passenger: the layout is set to 2 first and then the chosen seating is
        ' stored. Exit Sub keeps the passenger-to-cargo branch below from running.
        If myFleetAircraft.Config = 1 Then
            Dim myFrm As New frmFleetChangeConfig(myFleetId)
            myFrm.StartPosition = FormStartPosition.CenterParent
            myFrm.lblDesc.Text = "Change the aircraft configuration from Cargo to Passenger?"
            If myFrm.ShowDialog() = DialogResult.OK Then
                ' The config is written before the seats; both calls use the values read from the
                ' dialog before it is disposed.
                fleet_set_config(myFleetId, 2)
                fleet_set_pax(myFleetId, myFrm.get_class1, myFrm.get_class2, myFrm.get_class3, myFrm.get_class4, myFrm.get_class_config)
                populate_fleet_Grid()
            End If
            myFrm.Dispose()
            Exit Sub
        End If

        ' Any config other than 1 reaches here. An aircraft with sectors needs two confirmations,
        ' this question and then the dialog; a No here changes nothing.
        If myFleetAircraft.hasSector() Then
            If XtraMessageBox.Show("This Aircraft is ultilised on Passenger Sectors! Remove these Sectors?", "Cancel Sectors?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                Exit Sub
            End If
        End If

        ' Nothing is written unless this dialog also returns OK.
        Dim myPaxFrm As New frmFleetChangeConfigPax
        myPaxFrm.StartPosition = FormStartPosition.CenterParent
        myPaxFrm.lblDesc.Text = "Change the aircraft configuration from Passenger to Cargo?"
        If myPaxFrm.ShowDialog() = DialogResult.OK Then
            ' Back to cargo. The aircraft's sectors are then deleted whether or not hasSector
            ' found any, since deleting none changes nothing.
            fleet_set_config(myFleetId, 1)
            Dim myDeleteCon As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            myDeleteCon.Open()
            ' All sectors of this aircraft go, as the question above warned.
            Dim myDeleteCmd As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM Sector WHERE SectorFleetId = @myid", myDeleteCon)
            myDeleteCmd.Parameters.AddWithValue("@myid", myFleetId)
            myDeleteCmd.ExecuteNonQuery()
            myDeleteCon.Close()
            ' The route screen is refreshed only if it is open, so it does not keep showing the
            ' deleted sectors.
            If isMySimplePaxOpen Then mySimplePax.populate_routes()
            populate_fleet_Grid()
        End If
        myPaxFrm.Dispose()
    End Sub

    Private Sub do_change_seating(sender As Object, e As EventArgs) Handles btnChangeSeats.Click, BarButtonItem5.ItemClick
        If myFleetId = 0 Then Exit Sub
        Dim myAC As New FleetAircraft(myFleetId)
        If myAC.UnavailableUntil > Now Then
            XtraMessageBox.Show("This aircraft is not currently available.", "Not currently available!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Seating applies only to the passenger layout; a cargo aircraft must change config first.
        If myAC.Config <> 2 Then
            XtraMessageBox.Show("This aircraft is not configured for passengers!", "Wrong config", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim myFrm As New frmFleetChangeConfig(myFleetId)
        myFrm.StartPosition = FormStartPosition.CenterParent
        myFrm.lblDesc.Text = "Choose new aircraft seating configuration below"
        myFrm.Text = "Change Seating for Aircraft"
        If myFrm.ShowDialog() = DialogResult.OK Then
            ' Only the seats change; the config stays 2.
            fleet_set_pax(myFleetId, myFrm.get_class1, myFrm.get_class2, myFrm.get_class3, myFrm.get_class4, myFrm.get_class_config)
            populate_fleet_Grid()
        End If
        myFrm.Dispose()
    End Sub

    Private Sub SetRegistryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetRegistryToolStripMenuItem.Click
        If myFleetId = 0 Then Exit Sub
        Dim myAC As New FleetAircraft(myFleetId)
        Dim myForm As New frmFleetRegistry
        myForm.txtDesc.Text = myAC.Desc
        myForm.txtReg.Text = myAC.Registry
        myForm.StartPosition = FormStartPosition.CenterParent
        ' A cancelled dialog saves nothing; the form is disposed on both paths.
        If myForm.ShowDialog() <> DialogResult.OK Then
            myForm.Dispose()
            Exit Sub
        End If
        ' Both values are read from the dialog before it is disposed.
        myAC.Desc = myForm.txtDesc.Text
        myAC.Registry = myForm.txtReg.Text
        myForm.Dispose()
        ' The aircraft is saved before the sectors are updated, so the sectors get the description
        ' that was just saved.
        myAC.Save()

        ' Sectors keep their own copy of the aircraft's description.
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        ' Only the description is copied into the sectors; the registry is not.
        myConnection.Open()
        Dim query As New Devart.Data.SQLite.SQLiteCommand("UPDATE Sector SET SectorFleetDesc = @desc WHERE SectorFleetId = @id", myConnection)
        query.Parameters.AddWithValue("@desc", myAC.Desc)
        query.Parameters.AddWithValue("@id", myAC.ID)
        query.ExecuteNonQuery()
        myConnection.Close()
        ' The sector list is reloaded only if it is open.
        If isMyPaxSectorListOpen Then myPaxSectorList.pop_table()

        populate_fleet_Grid()
    End Sub

    Private Sub btnInsurance_Click(sender As Object, e As EventArgs) Handles btnInsurance.Click
        If myFleetId = 0 Then Exit Sub
        Dim myAircraft As New FleetAircraft(myFleetId)
        ' The checks run in order, and the first refusal ends the click: VA aircraft first, then
        ' unavailable ones.
        If myAircraft.IsVA Then
            XtraMessageBox.Show("You cannot take out insurance on a VA aircraft!", "VA Aircraft!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Unlike the loading and repair actions, this tests the Unavailable flag rather than
        ' UnavailableUntil.
        If myAircraft.Unavailable Then
            XtraMessageBox.Show("This aircraft isn't currently available!", "Aircraft unavailable!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' An insured aircraft is only offered cancellation; nothing of the premium comes back.
        If myAircraft.Insured Then
            ' Cancelling charges and refunds nothing; the policy fields are simply cleared and
            ' saved.
            If XtraMessageBox.Show("Are you sure you want to cancel the insurance policy on " & myAircraft.Desc & "?", "Cancel Insurance?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' Assigning Nothing gives each property its type's default value, for a number 0.
                myAircraft.Insured = False
                myAircraft.InsuranceNextDue = Nothing
                myAircraft.InsurancePremium = Nothing
                myAircraft.Save()
                XtraMessageBox.Show("Insurance Cancelled!", "Insurance", MessageBoxButtons.OK, MessageBoxIcon.Information)
                refresh_details()
            End If
            Exit Sub
        End If

        ' Five or more claims are refused, while four are still insured at a higher premium.
        If myAircraft.NumClaims >= 5 Then
            XtraMessageBox.Show("The insurance company refuses to insure this aircaft due to the high number of claims on it previously!", "Policy Denied!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' A month's premium is a twelfth of 10% of the type's new cost, plus 20% for each claim.
        Dim myType As New Aircraft(myAircraft.AircraftId)
        ' With CostNew 1,000,000 and 2 claims, the premium is 1,000,000 × 0.1 / 12 = 8,333.33,
        ' times 1.4 = 11,666.67, which CInt rounds to 11,667. With no claims it would be 8,333.
        Dim InsurancePremium As Double = CInt(myType.CostNew * 0.1 / 12 * (1 + myAircraft.NumClaims * 0.2))

        If XtraMessageBox.Show("Take out insurance on this aircraft?  It will cost " & FormatCurrency(InsurancePremium, 0) & " per Month, payable in advance.", "Take out insurance policy?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
            Exit Sub
        End If
        ' Affordability is checked only after the player has accepted the price.
        If Not Company_Can_Afford(InsurancePremium) Then
            XtraMessageBox.Show("Your company cannot afford the insurance premium payment!", "Not enough company cash!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The first month is taken now, as a negative ledger entry of the insurance type; the next
        ' payment falls due a month later.
        Company_Deduct_Cash(InsurancePremium)
        finance_add_entry(InsurancePremium * -1, TransactionType.o_Insurance_Premium, "Insurance Premium for " & myAircraft.Desc, Now, 0, False, 1)

        myAircraft.Insured = True
        ' AddMonths keeps the day of the month, or uses the month's last day when that day does
        ' not exist.
        myAircraft.InsuranceNextDue = Now.AddMonths(1)
        myAircraft.InsurancePremium = InsurancePremium
        myAircraft.Save()
        XtraMessageBox.Show("Insurance Purchased!", "Insurance", MessageBoxButtons.OK, MessageBoxIcon.Information)
        refresh_details()
    End Sub

    ''' <summary>
    ''' Buys a leased aircraft outright: the new price less the rentals counted toward it and the
    ''' deposit, which stops being owed back. The lease then ends.
    ''' </summary>
    Private Sub btnBuyLease_Click(sender As Object, e As EventArgs) Handles btnBuyLease.Click
        If myFleetId = 0 Then Exit Sub
        Dim myAC As New FleetAircraft(myFleetId)
        If Not myAC.Leased Then
            XtraMessageBox.Show("This aircraft is not leased!", "Not Leased", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' With PriceNew 500,000, 120,000 paid to date and a 50,000 deposit, the buyout is 330,000.
        ' Math.Round rounds half to even.
        Dim myCost As Double = Math.Round(myAC.PriceNew - myAC.LeasePaidToDate - myAC.LeaseDeposit)
        ' When the payments and deposit already exceed the price, the buyout costs nothing rather
        ' than paying money back.
        If myCost < 0 Then myCost = 0

        If XtraMessageBox.Show("Buy out the lease on " & myAC.Desc & " for " & FormatCurrency(myCost, 0) & "?", "Buy Out Lease?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
            Exit Sub
        End If
        If Not Company_Can_Afford(myCost) Then
            XtraMessageBox.Show("You do not have sufficient funds in the Company account!", "Insufficent Funds!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The cash leaves the company first, and the ledger records it as a negative lease
        ' payment.
        Company_Deduct_Cash(myCost)
        finance_add_entry(myCost * -1, TransactionType.e_LeasePayment, "Lease Buy Out: " & myAC.Desc, Now, 0, False, 1)

        ' All the lease fields are zeroed, so the monthly rental stops and btnBuyLease is disabled
        ' after the reload.
        myAC.Leased = False
        myAC.MonthlyRental = 0
        myAC.LeaseDeposit = 0
        myAC.LeasePaidToDate = 0
        ' The purchase cost is recorded as the full new price, not as the buyout amount paid.
        myAC.PurchaseCost = myAC.PriceNew
        myAC.Save()
        XtraMessageBox.Show(myAC.Desc & " is now owned by the company!", "Lease Bought Out", MessageBoxButtons.OK, MessageBoxIcon.Information)
        populate_fleet_Grid()
    End Sub

#End Region

#Region "Pilots, passengers and flying"

    Private Sub AssignPilotsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AssignPilotsToolStripMenuItem.Click
        If myFleetId = 0 Then Exit Sub
        ' The crew cannot change while the aircraft flies or has AI work; crew_can_change shows
        ' its own message.
        If Not crew_can_change() Then Exit Sub
        Dim myForm As New frmFleetCrewing(myFleetId)
        myForm.StartPosition = FormStartPosition.CenterParent
        If myForm.ShowDialog() = DialogResult.OK Then
            ' A pilot crews one aircraft at a time.
            Dim myAC As New FleetAircraft(myFleetId)
            ' The aircraft is read again after the dialog so that the new pilots are used; each
            ' assigned pilot is cleared from other aircraft, with this fleet id given as the one
            ' to keep.
            If myAC.CurrentPilot > 0 Then Pilot_Clear_Assignments(myAC.CurrentPilot, myFleetId)
            If myAC.CurrentPilot2 > 0 Then Pilot_Clear_Assignments(myAC.CurrentPilot2, myFleetId)
            populate_fleet_Grid()
        End If
        myForm.Dispose()
    End Sub

    Private Sub UnAssignPilotToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnAssignPilotToolStripMenuItem.Click
        If myFleetId = 0 Then Exit Sub
        If Not crew_can_change() Then Exit Sub
        Dim myAC As New FleetAircraft(myFleetId)
        ' Only the pilot's seat on this aircraft is cleared; the context menu offers this only
        ' when a pilot is set.
        myAC.CurrentPilot = 0
        myAC.Save()
        populate_fleet_Grid()
    End Sub

    Private Sub UnAssignCoPilotToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnAssignCoPilotToolStripMenuItem.Click
        If myFleetId = 0 Then Exit Sub
        If Not crew_can_change() Then Exit Sub
        Dim myAC As New FleetAircraft(myFleetId)
        ' The same for the co-pilot's seat, which leaves the pilot in place.
        myAC.CurrentPilot2 = 0
        myAC.Save()
        populate_fleet_Grid()
    End Sub

    ''' <summary>
    ''' The crew stays while the aircraft flies or has AI work queued.
    ''' </summary>
    Private Function crew_can_change() As Boolean
        Dim myAC As New FleetAircraft(myFleetId)
        ' Or evaluates both tests, so hasAITask runs even for an aircraft in flight.
        If myAC.IsFlying Or myAC.hasAITask() Then
            XtraMessageBox.Show("This aircraft is in flight or has tasks assigned to it!  The crew cannot be changed now.", "Aircraft Busy!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        Return True
    End Function

    Private Sub PassengerManifestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PassengerManifestToolStripMenuItem.Click
        If myFleetId = 0 Then Exit Sub
        Dim myForm As New frmPaxManifest(myFleetId)
        myForm.StartPosition = FormStartPosition.CenterParent
        ' The manifest is shown modally; its result is not used.
        myForm.ShowDialog()
        myForm.Dispose()
        ' The details are refreshed whatever the dialog returned, so the passenger grid matches
        ' the database.
        refresh_details()
    End Sub

    Private Sub do_disembark(sender As Object, e As EventArgs) Handles SimpleButton9.Click, DisembarkPassengersToolStripMenuItem.Click
        If myFleetId = 0 Then Exit Sub
        Dim FleetAC As New FleetAircraft(myFleetId)
        ' Passengers leave only on the ground.
        If FleetAC.IsFlying Then
            XtraMessageBox.Show("This aircraft is currently in flight! Cannot disembark passengers whilst flying!", "Aircraft In-Flight!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The passenger group comes from the focused row of the passenger grid; with no row or a
        ' null ID nothing happens.
        Dim myPaxId As Object = GridView4.GetFocusedRowCellValue("ID")
        If IsNothing(myPaxId) OrElse IsDBNull(myPaxId) Then Exit Sub
        ' Only the details are refreshed, not the fleet grid.
        If PAX_do_disembark(CInt(myPaxId)) Then refresh_details()
    End Sub

    ''' <summary>
    ''' The player flies the aircraft: it must be on the ground, free of AI work and available;
    ''' without a type rating the test is offered, and a check that is due is carried out first.
    ''' </summary>
    Private Sub do_fly_aircraft(sender As Object, e As EventArgs) Handles btnFlyAircraft.Click, SimpleButton7.Click, SimpleButton11.Click
        If myFleetId = 0 Then Exit Sub
        Dim myFleetAircraft As New FleetAircraft(myFleetId)
        ' The checks run in order, and the first failure ends the click: in flight, then
        ' unavailable, then AI work, then the type rating, then maintenance.
        If myFleetAircraft.IsFlying Then
            XtraMessageBox.Show("This aircraft is currently in flight!", "Aircraft In-Flight!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If myFleetAircraft.UnavailableUntil > Now Then
            XtraMessageBox.Show("This aircraft is not currently available.", "Not currently available!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If myFleetAircraft.hasAITask() Then
            XtraMessageBox.Show("This aircraft has AI tasks assigned to it!", "Aircraft Busy!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Answering No flies anyway; Yes takes the type rating test instead.
        Dim myPilot As New Pilot(1)
        ' The rating is checked against the aircraft's FlightSimType.
        If myPilot.CanFly(myFleetAircraft.FlightSimType) = False Then
            If XtraMessageBox.Show("You do not have a Type Rating for this aircraft!  Take the Type Rating test now?", "Not Type Rated!", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' The personal screen is opened first, and then the type rating test starts for
                ' this aircraft; the flight is not started.
                myMainForm.mnu_do_personal()
                myPersonalFrm.do_type_rating(myFleetId)
                Exit Sub
            End If
        End If

        ' Check_Maintenance returning False stops the flight; when a check is due it is carried
        ' out first, as the summary says.
        If Not myFleetAircraft.Check_Maintenance() Then Exit Sub

        Dim myICAO As String = ""
        Dim myFrm As New frmSDAirportChooser(False, False, False, myFleetId, 0, myFleetAircraft.Location, False)
        myFrm.StartPosition = FormStartPosition.CenterParent
        ' The chooser starts from the aircraft's location; a cancelled chooser leaves myICAO
        ' empty.
        If myFrm.ShowDialog() = DialogResult.OK Then myICAO = myFrm.myICAO
        myFrm.Dispose()
        ' Unlike AI positioning, choosing the current location as the destination is not refused
        ' here.
        If myICAO = "" Then Exit Sub

        ' The flight starts from the aircraft's stored location with its current mission.
        Generic_fly_now(myFleetId, myFleetAircraft.Location, myICAO, myFleetAircraft.Mission)
    End Sub

    ''' <summary>
    ''' Sends the aircraft's assigned AI crew to fly it to an airport within its range.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If myFleetId = 0 Then Exit Sub
        Dim myAC As New FleetAircraft(myFleetId)
        Dim myRefusal As String = ""
        ' Only the first failing test sets the refusal, so a plane in flight reports only that.
        If myAC.IsFlying Then
            myRefusal = "This aircraft is currently in flight!"
        ElseIf myAC.UnavailableUntil > Now Then
            myRefusal = "This aircraft is not currently available."
        ElseIf myAC.hasAITask() Then
            myRefusal = "This aircraft already has tasks assigned to it!"
        ElseIf myAC.CurrentPilot = 0 Or (myAC.PilotsRequired > 1 And myAC.CurrentPilot2 = 0) Then
            myRefusal = "Assign a crew to this aircraft first!  It needs " & myAC.PilotsRequired & " pilot(s)."
        End If
        If myRefusal = "" Then
            ' Only the first pilot must be idle and at the aircraft; the co-pilot is not tested.
            Dim myPilot As New Pilot(myAC.CurrentPilot)
            ' Or evaluates both tests; a pilot elsewhere is refused even when idle.
            If myPilot.Busy Or myPilot.Location <> myAC.Location Then
                myRefusal = myPilot.Name & " must be idle and at " & myAC.Location & " to fly this aircraft."
            End If
        End If
        If myRefusal <> "" Then
            XtraMessageBox.Show(myRefusal, "Cannot Position Aircraft!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim myICAO As String = ""
        Dim myFrm As New frmSDAirportChooser(False, False, False, myFleetId, 0, myAC.Location, True)
        myFrm.StartPosition = FormStartPosition.CenterParent
        If myFrm.ShowDialog() = DialogResult.OK Then myICAO = myFrm.myICAO
        myFrm.Dispose()
        ' A cancelled chooser or the aircraft's own airport ends here without queuing anything.
        If myICAO = "" Or myICAO = myAC.Location Then Exit Sub

        ' A check or repair that is due is queued before the flight.
        AI_4C_Position_to(myAC.CurrentPilot, myFleetId, myICAO, Now)
        ' Queued work changes the aircraft's state, so both the grid and the map are reloaded.
        populate_all()
    End Sub

    ''' <summary>
    ''' Hands an owned, idle and empty company aircraft to the player's VA: the VA fleet gets it
    ''' and it leaves the company fleet.
    ''' </summary>
    Private Sub btnAssignToVA_Click(sender As Object, e As EventArgs) Handles btnAssignToVA.Click
        If myFleetId = 0 Then Exit Sub
        Dim myAC As New FleetAircraft(myFleetId)
        Dim myRefusal As String = ""
        ' The refusals are tested in order and only the first is shown: VA, flying, leased,
        ' unavailable, load aboard, AI work, then sectors.
        If myAC.IsVA Then
            myRefusal = "This aircraft already belongs to the VA!"
        ElseIf myAC.IsFlying Then
            myRefusal = "This aircraft is currently in flight!"
        ElseIf myAC.Leased Then
            myRefusal = "You must own an aircraft outright before you can transfer it!"
        ElseIf myAC.Unavailable Then
            myRefusal = "This aircraft isn't currently available!"
        ElseIf myAC.hasCargo() Or myAC.hasPax() Then
            myRefusal = "This aircraft has Cargo, Passengers or both onboard!  Offload first!"
        ElseIf myAC.hasAIJob() Or myAC.hasAITask() Then
            myRefusal = "This aircraft has tasks or cargo jobs assigned to it!"
        ElseIf myAC.hasSector() Then
            myRefusal = "This aircraft is assigned to Passenger Routes!"
        End If
        If myRefusal <> "" Then
            XtraMessageBox.Show(myRefusal, "Cannot Transfer Aircraft!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If XtraMessageBox.Show("Are you sure you want to transfer " & myAC.Desc & " to your VA Fleet?", "Transfer Aircraft to VA?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
            Exit Sub
        End If

        ' The VA id is read from a new Player, the same value that made the button visible in
        ' Load.
        Dim myPlayer As New Player
        ' The VA record is a copy of the company aircraft's fields; Pax and MaxPax both take
        ' TotalPax.
        Dim myVAAircraft As New VAAircraft
        With myVAAircraft
            .AirlineID = myPlayer.VACompanyID
            .Desc = myAC.Desc
            .Registry = myAC.Registry
            .FlightSimType = myAC.FlightSimType
            .FlightSimVariation = myAC.FlightSimVariation
            .FlightSimAircraft = myAC.FlightSimAircraft
            .MTOW = myAC.MTOW
            .EmptyWeight = myAC.EmptyWeight
            .FuelCapacityLBS = myAC.FuelCapacityLBS
            .FuelCurrentLBS = myAC.FuelCurrentLBS
            .Range = myAC.Range
            .Pax = myAC.TotalPax
            .Capacity = myAC.CargoCapacity
            .CurrentCargoCapacity = myAC.CurrentCargoCapacity
            .Condition = myAC.Condition
            .Config = myAC.Config
            .Location = myAC.Location
            .Lat = myAC.Lat
            .Lon = myAC.Lon
            .Elev = myAC.Elev
            .MaxPax = myAC.TotalPax
            .Class1 = myAC.SeatClass1
            .Class2 = myAC.SeatClass2
            .Class3 = myAC.SeatClass3
            .Class4 = myAC.SeatClass4
            .ClassConfig = myAC.SeatClassConfig
            .CruiseSpeed = myAC.CruiseSpeed
            .FuelBurn = myAC.FuelBurnPerHourUSG
            .FuelType = myAC.FuelType
            .FuelCurrentUSG = myAC.FuelCurrentUSG
            .FuelCapacityUSG = myAC.FuelCapacityUSG
            .TimeTo50 = myAC.TimeTo50HourCheck
            .TimeTo100 = myAC.TimeTo100HourCheck
            .TimeToAnnual = myAC.TimeToAnnualCheck
            .PurchaseCost = myAC.PurchaseCost
            ' The purchase date is stored in UTC, unlike the local Now used by the company ledger
            ' entries.
            .PurchaseDate = Now.ToUniversalTime
        End With
        ' If the VA save fails, the company aircraft is kept unchanged.
        If Not myVAAircraft.SaveToVA() Then
            XtraMessageBox.Show("An error occured, please try again later!", "Failure!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' The company aircraft is deleted only after the VA copy has saved, so a failed save never
        ' leaves the aircraft in neither fleet.
        myAC.Delete(False)
        XtraMessageBox.Show("Aircraft registered in VA Fleet!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        populate_all()
        ' The VA screens are reloaded only if they are open.
        If isMyVAFleetOpen Then myVAFleet.populate_VA_Fleet()
        If isMyVAEventsOpen Then myVAEvents.populate_VA_Events()
    End Sub

#End Region

End Class
