' Lists construction facilities, owned aircraft parts and aircraft build queues from the player
' SQLite database in four DevExpress grids. It lets the user open a facility, queue an aircraft
' build, ship or sell parts and dismantle a facility. Load builds the grid columns once through
' setup_tables, fills the facility and part lists, and draws the facilities on the GMap control.
' Focusing a facility row drives populate_conFac_details, which fills the parts-at-location and
' queue grids and recentres the map. Each action that changes the database calls the populate
' methods again so the grids show the new rows.
Imports Devart.Data.SQLite
Imports GMap.NET

Public Class frmConstruction

    Private Sub frmConstruction_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The zoom picture buttons are shown only when the global ZoomButtons setting is on.
        If ZoomButtons = True Then
            picZoomIn.Visible = True
            picZoomOut.Visible = True
        Else
            picZoomIn.Visible = False
            picZoomOut.Visible = False
        End If

        ' Both progress-bar editors get the same flat green look; bar 1 draws facility
        ' construction progress and bar 2 aircraft build progress, each assigned per cell by the
        ' CustomRowCellEdit handlers below.
        With RepositoryItemProgressBar1
            .LookAndFeel.UseDefaultLookAndFeel = False
            .LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            .EndColor = Color.Green
            .StartColor = Color.Green
            .ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        End With

        With RepositoryItemProgressBar2
            .LookAndFeel.UseDefaultLookAndFeel = False
            .LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            .EndColor = Color.Green
            .StartColor = Color.Green
            .ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        End With

        ' Set here and cleared in FormClosed, so the shared flag is true for as long as this form
        ' is open.
        isMyConstructionOpen = True

        ' setup_tables must run first: the populate methods write into its named columns and hide
        ' grid columns by name, which would fail on a table without them.
        setup_tables()
        populate_conFac()
        populate_owned_parts()

        ' The map is initialised, centred on the airport returned by base_get_first, then overlaid
        ' with the facility markers.
        Call Gmap_INIT(MyMap)
        GMap_Position_Airport(base_get_first, MyMap)

        Call GMap_Draw_ConFac(MyMap)
    End Sub

    ''' <summary>
    ''' These four tables are the grids' data sources for the form's lifetime; the populate methods
    ''' clear and refill their rows rather than replacing the tables.
    ''' </summary>
    Dim PartsTable As New DataTable
    Dim ConFacTable As New DataTable
    Dim AvailPartsTable As New DataTable
    Dim QueueTable As New DataTable

    ''' <summary>
    ''' Defines each table's columns as untyped string columns, binds each table to its grid and
    ''' hides the Id (and, for parts, Type) columns that exist only for lookups. Calling it a second
    ''' time would throw, because a DataTable rejects a column name it already has.
    ''' </summary>
    Public Sub setup_tables()
        With PartsTable
            .Columns.Add("Location")
            .Columns.Add("Aircraft Type")
            .Columns.Add("Part")
            .Columns.Add("Weight")
            .Columns.Add("Id")
            .Columns.Add("Type")
        End With
        GridControl2.DataSource = PartsTable
        GridView2.Columns("Id").Visible = False
        GridView2.Columns("Type").Visible = False
        GridView2.BestFitColumns()

        With ConFacTable
            .Columns.Add("Id")
            .Columns.Add("Location")
            .Columns.Add("Name")
            .Columns.Add("Status")
        End With
        GridControl1.DataSource = ConFacTable
        GridView1.Columns("Id").Visible = False
        GridView1.BestFitColumns()

        With AvailPartsTable
            .Columns.Add("Id")
            .Columns.Add("Aircraft Type")
            .Columns.Add("Item")
            .Columns.Add("Weight")
        End With
        GridControl3.DataSource = AvailPartsTable
        GridView3.Columns("Id").Visible = False
        GridView3.BestFitColumns()

        With QueueTable
            .Columns.Add("Id")
            .Columns.Add("Type")
            .Columns.Add("Paint Job")
            .Columns.Add("Status")
        End With
        GridControl4.DataSource = QueueTable
        GridView4.Columns("Id").Visible = False
        GridView4.BestFitColumns()
    End Sub

    Public Sub populate_owned_parts()
        ' Rows are cleared first so that a repeated refresh replaces the list instead of appending
        ' to it.
        PartsTable.Rows.Clear()
        Dim myPlayerConnection As New SQLiteConnection(myPlayerConnectionString)
        myPlayerConnection.Open()

        ' Sorted by aircraft type, then airport, then part name, so parts for the same type are
        ' grouped together.
        Dim myPlayerCommand As New SQLiteCommand("SELECT * FROM OwnedPart ORDER BY OwnedPartAircraftType ASC, OwnedPartICAO, OwnedPartName", myPlayerConnection)
        Dim myPlayerReader As SQLiteDataReader

        myPlayerReader = myPlayerCommand.ExecuteReader()
        If myPlayerReader.HasRows = True Then
            Do While myPlayerReader.Read()
                Dim mypart As DataRow
                mypart = PartsTable.NewRow

                ' A part counts as in transit only when the destination column is both non-null
                ' and non-empty; otherwise its current airport is shown. For example, a part bound
                ' for EGLL with an ETA shows as "In Transit to EGLL (ETA: ...)", with the date
                ' formatted by the global ddMM pattern plus hours and minutes.
                If Not IsDBNull(myPlayerReader("OwnedPartTransitToICAO")) Then
                    If Not myPlayerReader("OwnedPartTransitToICAO") = "" Then
                        mypart("Location") = "In Transit to " & myPlayerReader("OwnedPartTransitToICAO")
                        ' Without an ETA the text ends after the destination code.
                        If Not IsDBNull(myPlayerReader("OwnedPartTransitETA")) Then
                            mypart("Location") &= " (ETA: " & CDate(myPlayerReader("OwnedPartTransitETA")).ToString(ddMM & " HH:mm") & ")"
                        End If
                    Else
                        mypart("Location") = myPlayerReader("OwnedPartICAO")
                    End If
                Else
                    mypart("Location") = myPlayerReader("OwnedPartICAO")
                End If

                mypart("Aircraft Type") = myPlayerReader("OwnedPartAircraftType")
                mypart("Part") = myPlayerReader("OwnedPartName")
                mypart("Weight") = myPlayerReader("OwnedPartWeight")
                mypart("Id") = myPlayerReader("OwnedPartId")
                mypart("Type") = myPlayerReader("OwnedPartType")

                PartsTable.Rows.Add(mypart)
            Loop
        End If
        myPlayerReader.Close()
        myPlayerConnection.Close()

        ' Rebinding and re-hiding the helper columns keeps the grid layout consistent after the
        ' refill, and BestFitColumns resizes the columns to the new content.
        GridControl2.DataSource = PartsTable
        GridView2.Columns("Id").Visible = False
        GridView2.Columns("Type").Visible = False
        GridView2.BestFitColumns()
    End Sub

    Public Sub populate_conFac()
        ConFacTable.Rows.Clear()

        Dim myPlayerConnection As New SQLiteConnection(myPlayerConnectionString)
        myPlayerConnection.Open()

        ' Facilities are listed in airport order.
        Dim myPlayerCommand As New SQLiteCommand("SELECT * FROM ConFac ORDER BY ConFacICAO", myPlayerConnection)
        Dim myPlayerReader As SQLiteDataReader

        myPlayerReader = myPlayerCommand.ExecuteReader()
        If myPlayerReader.HasRows = True Then
            Do While myPlayerReader.Read()
                Dim myConFac As DataRow
                myConFac = ConFacTable.NewRow

                myConFac("Id") = myPlayerReader("ConFacId")
                myConFac("Location") = myPlayerReader("ConFacICAO")
                myConFac("Name") = myPlayerReader("ConFacName")
                ' Status holds the integer percent for a facility under construction and the
                ' status text otherwise; a null status leaves the cell empty. For example, "Under
                ' Construction" at 40.0 percent stores 40, which GridView1_CustomRowCellEdit then
                ' shows as a progress bar captioned "Under Construction - 40".
                If Not IsDBNull(myPlayerReader("ConFacStatus")) Then
                    If myPlayerReader("ConFacStatus") = "Under Construction" Then
                        myConFac("Status") = CInt(myPlayerReader("ConFacPercentComplete"))
                    Else
                        myConFac("Status") = myPlayerReader("ConFacStatus")
                    End If
                End If

                ConFacTable.Rows.Add(myConFac)
            Loop
        End If
        myPlayerReader.Close()
        myPlayerConnection.Close()

        GridControl1.DataSource = ConFacTable
        GridView1.Columns("Id").Visible = False
        GridView1.BestFitColumns()
    End Sub


    Private Sub frmConstruction_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        isMyConstructionOpen = False
    End Sub


    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        do_build_facility()
    End Sub

    ''' <summary>
    ''' Runs the open-a-facility flow: pick an airport, price it from its longest runway, confirm
    ''' the name, check cash, charge, then save a new facility record. Cancelling either dialog
    ''' exits before any money moves.
    ''' </summary>
    Public Sub do_build_facility()
        Dim mychoosebase As New frmSDChooseBase
        mychoosebase.StartPosition = FormStartPosition.CenterParent
        Dim myresult As DialogResult = mychoosebase.ShowDialog()
        If myresult <> Windows.Forms.DialogResult.OK Then
            mychoosebase.Dispose()
            Exit Sub
        End If
        ' The chosen ICAO is read before the dialog is disposed, and only this copy is used
        ' afterwards.
        Dim base As String = mychoosebase.myICAO
        mychoosebase.Dispose()

        Dim myairport As New Airport(base)

        'Opening cost - Sort out based on if runway can handle larger aircraft BUT for now just use largest runway
        Dim runway As Double = myairport.LongestRunway
        'Feet:
        '1000 = 50000
        '1200 = 150000
        '2000 = 250000
        '2500 = 400000
        '3500 = 500000
        '3500+ = 1000000

        Dim mycost As Double = 0 'Metres
        Dim weeks As Integer = 0
        ' Brackets are tested from the smallest upward, so the first limit the runway is below
        ' wins. For example, a longest runway of 1800 fails the 1000 and 1200 tests and lands in
        ' the 2000 bracket: cost 250000 and 3 weeks.
        If runway < 1000 Then
            mycost = 50000
            weeks = 1
        ElseIf runway < 1200 Then
            mycost = 150000
            weeks = 2
        ElseIf runway < 2000 Then
            mycost = 250000
            weeks = 3
        ElseIf runway < 2500 Then
            mycost = 400000
            weeks = 4
        ElseIf runway < 3500 Then
            mycost = 500000
            weeks = 5
        ElseIf runway >= 3500 Then
            mycost = 1000000
            weeks = 6
        End If

        ' The opening cost that is shown and charged is twice the bracket figure, so the 1800
        ' example costs 500000.
        Dim myOpen As Double = CInt(mycost * 2)

        Dim mybaseform As New frmAddConFac
        mybaseform.StartPosition = FormStartPosition.CenterParent
        mybaseform.txtName.Text = myairport.Name & " Facility"
        mybaseform.lblOpeningCost.Text = FormatCurrency(myOpen, 0)
        myresult = mybaseform.ShowDialog()
        If myresult <> Windows.Forms.DialogResult.OK Then
            mybaseform.Dispose()
            Exit Sub
        End If
        Dim name As String = mybaseform.txtName.Text
        mybaseform.Dispose()

        'Can we afford it?
        If Company_Can_Afford(myOpen) = False Then
            MessageBox("You cannot afford to build a Construction facility at " & base & "!", "Build Construction Facility", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Yes - Charge, add to list and build
        Company_Deduct_Cash(myOpen)
        ' The ledger entry records the same amount that was just deducted from cash, as a negative
        ' value.
        finance_add_entry(myOpen * -1, 16, "Build Construction Facility at " & base, Now, 0, False, 1)

        Dim mycon As New clsConFac

        mycon.ICAO = base
        mycon.Name = name
        mycon.OpeningCost = myOpen
        mycon.OpeningDate = Now
        mycon.OperatingCost = 0
        mycon.PercentComplete = 0
        ' Completion is weeks × 2 days scaled by AIFactor; the 3-week bracket gives 6 × AIFactor
        ' days, for example 3 days when AIFactor is 0.5.
        mycon.CompletedAt = Now.AddDays((weeks * 2) * AIFactor)
        mycon.Completed = False
        ' The record starts at 0 percent with status "Under Construction", the value that
        ' populate_conFac turns into a progress bar.
        mycon.Status = "Under Construction"
        mycon.Save()

        ' Refilling the list makes the new facility appear in the grid.
        populate_conFac()

        MessageBox("New Facility at " & base & " is Under Construction!", "Build New Facility", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    ''' <summary>
    ''' The detail grids are refilled first, then the map is centred on the latitude and longitude
    ''' of the focused facility's airport.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        populate_conFac_details()
        Dim mylocation As String = GridView1.GetFocusedRowCellValue("Location")
        Dim myairport As New Airport(mylocation)
        Dim position As New PointLatLng(myairport.Lat, myairport.Lon)
        MyMap.Position = position
    End Sub

    ''' <summary>
    ''' Fills the parts-at-location grid and the build queue for the focused facility. CInt of an
    ''' empty focused value gives 0, so with no facility row focused the parts grid is rebound empty
    ''' and the queue grid is left as it was.
    ''' </summary>
    Public Sub populate_conFac_details()
        AvailPartsTable.Rows.Clear()
        Dim myId As Integer = CInt(GridView1.GetFocusedRowCellValue("Id"))
        If myId = 0 Then
            GridControl3.DataSource = AvailPartsTable
            Exit Sub
        End If

        ' First: Available Parts
        ' =====================
        Dim myPlayerConnection As New SQLiteConnection(myPlayerConnectionString)
        myPlayerConnection.Open()

        ' Parts are matched on their current airport column, using the facility's Location value
        ' as the key.
        Dim myPlayerCommand As New SQLiteCommand("SELECT * FROM OwnedPart WHERE OwnedPartICAO = @icao ORDER BY OwnedPartAircraftType, OwnedPartName", myPlayerConnection)
        myPlayerCommand.Parameters.AddWithValue("@icao", GridView1.GetFocusedRowCellValue("Location"))
        Dim myPlayerReader As SQLiteDataReader

        myPlayerReader = myPlayerCommand.ExecuteReader()
        If myPlayerReader.HasRows = True Then
            Do While myPlayerReader.Read()
                Dim mypart As DataRow
                mypart = AvailPartsTable.NewRow

                mypart("Aircraft Type") = myPlayerReader("OwnedPartAircraftType")
                mypart("Item") = myPlayerReader("OwnedpartName")
                mypart("Id") = myPlayerReader("OwnedPartId")
                mypart("Weight") = myPlayerReader("OwnedPartWeight")
                AvailPartsTable.Rows.Add(mypart)
            Loop
        End If
        myPlayerReader.Close()

        GridControl3.DataSource = AvailPartsTable

        ' Next: Construction Queue
        ' ========================
        myPlayerCommand.Parameters.Clear()
        QueueTable.Rows.Clear()
        myPlayerCommand.CommandText = "SELECT * From ConFacQueue WHERE ConFacQueueFactoryId = @factory"
        myPlayerCommand.Parameters.AddWithValue("@factory", myId)

        myPlayerReader = myPlayerCommand.ExecuteReader()
        If myPlayerReader.HasRows = True Then
            Do While myPlayerReader.Read()
                Dim myAircraft As DataRow
                myAircraft = QueueTable.NewRow
                myAircraft("Id") = myPlayerReader("ConFacQueueId")
                myAircraft("Type") = myPlayerReader("ConFacQueueType")
                myAircraft("Paint Job") = myPlayerReader("ConFacQueueUiVar")
                ' The raw percent goes into Status, and GridView4's handler draws it with progress
                ' bar 2.
                myAircraft("Status") = myPlayerReader("ConFacQueuePercentComplete")
                QueueTable.Rows.Add(myAircraft)
            Loop
        End If
        myPlayerReader.Close()
        GridControl4.DataSource = QueueTable
        GridView4.Columns("Id").Visible = False
        GridView4.BestFitColumns()

        myPlayerConnection.Close()
    End Sub


    ''' <summary>
    ''' Facility statuses other than Active or Inactive are stored as percentages, so only those
    ''' cells get the progress-bar editor; null cells keep the default editor.
    ''' </summary>
    Private Sub GridView1_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GridView1.CustomRowCellEdit
        If e.Column.Name = "colStatus" Then
            If Not IsDBNull(e.CellValue) Then
                If e.CellValue <> "Active" And e.CellValue <> "Inactive" Then
                    e.RepositoryItem = RepositoryItemProgressBar1
                End If
            End If
        End If
    End Sub

    Private Sub RepositoryItemProgressBar1_CustomDisplayText(sender As Object, e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles RepositoryItemProgressBar1.CustomDisplayText
        ' Caption shown on the facility bar, e.g. "Under Construction - 40".
        e.DisplayText = "Under Construction - " & e.Value
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        do_refresh()
    End Sub


    ''' <summary>
    ''' Refreshes every grid; facilities go first so that the details read the focused row of the
    ''' refreshed list.
    ''' </summary>
    Public Sub do_refresh()
        populate_conFac()
        populate_conFac_details()
        populate_owned_parts()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        do_build_aircraft()
    End Sub

    ''' <summary>
    ''' Queues an aircraft build at the focused facility: it checks that the facility is complete
    ''' and has parts for some type, lets the user pick a type and variant, checks cash, consumes
    ''' the parts, charges, and inserts a queue row. Cancelling the dialog or failing a check exits
    ''' before any part is deleted or any cash moves.
    ''' </summary>
    Public Sub do_build_aircraft()
        Dim myId As Integer = CInt(GridView1.GetFocusedRowCellValue("Id"))
        If myId = 0 Then
            Exit Sub
        End If

        Dim myConFac As New clsConFac(myId)

        If myConFac.Completed = False Then
            MessageBox("You cannot use this facility while it is under construction!", "Facility not complete!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Types we can build
        ' ==================
        Dim types As New List(Of String)
        ' The facility's TypesCanBuild decides which types appear in the dialog; an empty list
        ' stops the flow here.
        types = myConFac.TypesCanBuild

        If types.Count = 0 Then
            MessageBox("You do not have enough parts at this location to build any aircraft!", "Nothing to build!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim frm As New frmConBuild

        For Each typeName As String In types
            frm.cboTypes.Properties.Items.Add(typeName)
        Next
        frm.StartPosition = FormStartPosition.CenterParent
        Dim myres As DialogResult = frm.ShowDialog
        Dim mytype, myvariant As String
        mytype = ""
        myvariant = ""
        Dim mycost As Double
        Dim myhours As Integer
        Dim myAirId As Integer
        myAirId = 0
        If myres = DialogResult.OK Then
            mycost = frm.buildCost
            ' Build hours are scaled by AIFactor and rounded by CInt, which rounds halves to even:
            ' 100 hours at 0.5 gives 50, and 25 hours at 0.5 gives 12.
            myhours = CInt(frm.buildHours * AIFactor)
            mytype = frm.cboTypes.Text
            myvariant = frm.cboVariant.Text
            myAirId = frm.return_aircraft_id_for_selection

        Else
            frm.Dispose()
            Exit Sub
        End If
        frm.Dispose()

        'Can we afford it?
        If Company_Can_Afford(mycost) = False Then
            MessageBox("You cannot afford the build cost for this aircraft!", "Build New Aircraft - not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If


        ' The aircraft record chosen in the dialog supplies the engine count, which sizes the part
        ' id array and sets how many engine parts are consumed.
        Dim myAircraft As New Aircraft(myAirId)

        Dim numEngines As Integer = myAircraft.NumEngines

        Dim partIds() As Integer = New Integer(0 To 5 + myAircraft.NumEngines) {} 'Extra 1 for engine start position to be 1

        Dim allFound As Boolean = True
        Dim myCon As New SQLiteConnection(myPlayerConnectionString)
        myCon.Open()


        Dim myCmd As New SQLiteCommand("", myCon)
        myCmd.Parameters.AddWithValue("@type", mytype)
        myCmd.Parameters.AddWithValue("@icao", myConFac.ICAO)
        Dim myRdr As SQLiteDataReader
        Dim idcheck As Integer = 0

        Dim mycounter As Integer = 0

        ' Part types 1 to 6 are each looked up once at this airport for the chosen type, and the
        ' first matching row's id is stored. Found ids fill consecutive slots from index 0, and
        ' slots that receive no id stay 0.
        For mypart As Integer = 1 To 6
            idcheck = 0
            myCmd.CommandText = "SELECT * FROM OwnedPart WHERE OwnedPartType = " & mypart.ToString & " AND OwnedPartAircraftType = @type AND OwnedPartICAO = @icao"
            myRdr = myCmd.ExecuteReader
            If myRdr.HasRows = True Then
                myRdr.Read()
                idcheck = myRdr("OwnedPartId")
            End If
            If idcheck > 0 Then
                partIds(mycounter) = idcheck
                mycounter += 1
            Else
                'Not found??? Shouldn't affect anything...
            End If
            myRdr.Close()
        Next

        Dim myTConCon As SQLiteConnection
        Dim myTCom As SQLiteCommand
        Dim myTReader As SQLiteDataReader
        Dim tcheck As Integer = 0

        ' Engine parts are type 7, and one is taken per engine. Each pass opens its own connection
        ' to find the first remaining engine part, then deletes it at once through myCon, so a
        ' later pass cannot select the same row. For a twin-engine type, two passes remove two
        ' engine parts.
        For i As Integer = 0 To numEngines - 1
            myTConCon = New SQLiteConnection(myPlayerConnectionString)
            myTConCon.Open()
            myTCom = New SQLiteCommand("", myTConCon)
            myTCom.Parameters.AddWithValue("@type", mytype)
            myTCom.Parameters.AddWithValue("@icao", myConFac.ICAO)
            myTCom.CommandText = "SELECT * FROM OwnedPart WHERE OwnedPartType = 7 AND OwnedPartAircraftType = @type AND OwnedPartICAO = @icao"
            myTReader = myTCom.ExecuteReader
            tcheck = 0
            If myTReader.HasRows = True Then
                myTReader.Read()
                tcheck = myTReader("OwnedPartId")
                mycounter += 1
            End If
            myTReader.Close()
            If tcheck > 0 Then
                'Delete part
                Dim myDelCom As New SQLiteCommand("DELETE FROM OwnedPart WHERE OwnedPartId = @myid", myCon)
                myDelCom.Parameters.AddWithValue("@myid", tcheck)
                myDelCom.ExecuteNonQuery()
            End If
            myTConCon.Close()
        Next

        'First - Delete Parts from database
        ' ==================================
        Dim myDeleteCmd As New SQLiteCommand("DELETE FROM OwnedPart WHERE OwnedPartId = @myid", myCon)
        myDeleteCmd.Parameters.AddWithValue("@myid", 0)
        For i As Integer = 0 To partIds.Count - 1
            myDeleteCmd.Parameters("@myid").Value = partIds(i)
            myDeleteCmd.ExecuteNonQuery()
        Next
        GC.Collect()

        'Charge
        Company_Deduct_Cash(mycost)
        finance_add_entry(mycost * -1, 3, "Build " & mytype & " at " & myConFac.ICAO, Now, 0, False, 1)

        'Add to queue
        Dim myqueue As New SQLiteCommand("INSERT INTO ConFacQueue (ConFacQueueType, ConFacQueueUIVar,  ConFacQueueFactoryId, ConFacQueueICAO, ConFacQueueCompleteAt, ConFacQueueScheduledAt, ConFacQueueBuildCost, ConFacQueuePercentComplete, ConFacQueueAircraftId) VALUES (@type, @uiVar, @id, @icao, @completeAt, @schedAt, @buildCost, 0, @airId)", myCon)
        myqueue.Parameters.AddWithValue("@type", mytype)
        myqueue.Parameters.AddWithValue("@uiVar", myvariant)
        myqueue.Parameters.AddWithValue("@id", myConFac.Id)
        myqueue.Parameters.AddWithValue("@icao", myConFac.ICAO)
        myqueue.Parameters.AddWithValue("@completeAt", Now.AddHours(myhours))
        myqueue.Parameters.AddWithValue("@schedAt", Now)
        myqueue.Parameters.AddWithValue("@buildCost", mycost)
        myqueue.Parameters.AddWithValue("@airId", myAirId)

        myqueue.ExecuteNonQuery()

        myCon.Close()
        myCon = Nothing

        ' Both grids are refreshed because parts at this location were consumed and the queue
        ' gained a row.
        populate_conFac_details()
        populate_owned_parts()

        MessageBox("Aircraft under Construction!", "Construct Aircraft", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub GridView4_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GridView4.CustomRowCellEdit
        ' Every queue Status cell holds a percentage, so the whole column uses progress bar 2.
        If e.Column.Name = "colStatus" Then
            e.RepositoryItem = RepositoryItemProgressBar2
        End If
    End Sub

    Private Sub RepositoryItemProgressBar2_CustomDisplayText(sender As Object, e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles RepositoryItemProgressBar2.CustomDisplayText
        ' Caption shown on the build bar, e.g. "Building - 25".
        e.DisplayText = "Building - " & e.Value
    End Sub

    Private Sub GridControl2_Click(sender As Object, e As EventArgs) Handles GridControl2.Click

    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        ' Acts only when a part row with a positive Id is focused, and refreshes the list only
        ' when the shipping helper returns True.
        If GridView2.GetFocusedRowCellValue("Id") > 0 Then
            If Part_ship_to_base(GridView2.GetFocusedRowCellValue("Id")) = True Then
                populate_owned_parts()
            End If
        End If
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' Same guard as shipping; the list is refreshed only when the sale helper returns True.
        If GridView2.GetFocusedRowCellValue("Id") > 0 Then
            If Part_sell_Part(CInt(GridView2.GetFocusedRowCellValue("Id"))) = True Then
                populate_owned_parts()
            End If
        End If
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        do_dismantle_facility()
    End Sub

    Private Sub picZoomIn_Click(sender As Object, e As EventArgs) Handles picZoomIn.Click
        MyMap.Zoom += 1
    End Sub

    Private Sub picZoomOut_Click(sender As Object, e As EventArgs) Handles picZoomOut.Click
        MyMap.Zoom -= 1
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' Exports the facility grid under the name "Construction".
        ExportToExcel(GridControl1, "Construction")
    End Sub

    ''' <summary>
    ''' Offers to dismantle the focused facility and shows a recovery of a quarter of its opening
    ''' cost, rounded down; an opening cost of 500000 shows 125000. After a successful Dismantle,
    ''' the finance window (if open) and the main form's cash display are repopulated. Unless the
    ''' user declines, the facility list is refreshed whether or not Dismantle succeeded.
    ''' </summary>
    Public Sub do_dismantle_facility()
        Dim myId As Integer = CInt(GridView1.GetFocusedRowCellValue("Id"))
        ' With no facility row focused, CInt gives 0, so only the parts grid is rebound and
        ' nothing is dismantled.
        If myId = 0 Then
            GridControl3.DataSource = AvailPartsTable
            Exit Sub
        End If

        Dim myCon As New clsConFac(myId)
        Dim myrecovery As Double = Math.Floor(myCon.OpeningCost * 0.25)

        Dim myres As DialogResult = MessageBox("Do you want to dismantle the construction facility at " & myCon.ICAO & "?  You will recover " & FormatCurrency(myrecovery, 0), "Dismantle Construction Facility?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If myres <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Dim mycheck As Boolean = myCon.Dismantle
        If mycheck = True Then
            MessageBox("Construction Factility Dismantled!", "Dismantle Construction Factility", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If isMyCompanyFinanceOpen = True Then
                myCompanyFinance.populate_all()
            End If
            myMainForm.populate_cash()
        End If

        populate_conFac()
    End Sub

    ''' <summary>
    ''' The second build button runs the same build flow as SimpleButton1.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        do_build_aircraft()
    End Sub
End Class
