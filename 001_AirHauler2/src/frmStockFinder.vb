' A stock finder form that lets the user pick a tier-1 cargo type. It lists every airport selling
' that cargo at a price above zero in a grid, and plots nearby airports on a map, coloured by how
' their price compares with the focused grid row. On load it sets up the map, builds the grid
' table's columns, fills the commodity combo and calls do_search. do_search runs again when the
' commodity, the distance airport or the bar button changes, then draws the map for the focused
' row. Focus changes, map drags and zoom changes redraw the markers, and a marker click focuses
' the matching grid row. isLoading keeps the focus-change handler from redrawing while the grid is
' being rebound.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository

Public Class frmStockFinder
    ''' <summary>
    ''' Pairs the combo text with its cargo id, so a combo selection can be turned back into a
    ''' CargoTypeId.
    ''' </summary>
    Structure myItem
        Dim myItemDesc As String
        Dim myItemId As Integer
        Dim myItemTier As Integer
    End Structure

    ' General stock finder

    Dim myCommodTable As DataTable = New DataTable
    ''' <summary>
    ''' Filled in the same order as the combo items, so cboCommod.SelectedIndex indexes straight
    ''' into this list in do_search.
    ''' </summary>
    Dim myItems As New List(Of myItem)

    ''' <summary>
    ''' True only while do_search refills and rebinds the grid, so FocusedRowChanged skips its
    ''' redraw; do_search draws once itself when done.
    ''' </summary>
    Dim isLoading As Boolean = False

    Private Sub frmStockFinder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Global flag, set here and cleared in FormClosed.
        isMyStockFinderOpen = True

        Gmap_INIT(myMap)

        ' zoom to world level
        myMap.Zoom = 0

        ' Columns must exist before do_search adds rows, and the combo must be filled before
        ' do_search reads its selection; do_search returns at once if nothing is selected yet.
        setup_Tables()
        populate_combos()

        If ZoomButtons Then
            picZoomIn.Visible = True
            picZoomOut.Visible = True
        Else
            picZoomIn.Visible = False
            picZoomOut.Visible = False
        End If

        do_search()
    End Sub
    Sub populate_combos()

        ' put the commodities in the combo for available lookup
        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myConn.Open()

        ' Only tier-1 cargo types are offered, sorted by description.
        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM CargoType WHERE CargoTypeTier = 1 ORDER BY CargoTypeDesc, CargoTypeTier", myConn)
        Dim dr As Devart.Data.SQLite.SQLiteDataReader

        dr = myCmd.ExecuteReader

        Dim myI As Integer

        Do While dr.Read
            Dim myD As myItem
            myD.myItemId = dr("CargoTypeId")
            ' The tier is appended to the shown text, e.g. a cargo described as Grain appears as
            ' "Grain (1)".
            myD.myItemDesc = dr("CargoTypeDesc") & " (" & dr("CargoTypeTier") & ")"
            myD.myItemTier = dr("CargoTypeTier")
            myItems.Add(myD)
        Loop
        dr.Close()
        myConn.Close()

        cboCommod.Properties.Items.Clear()

        myI = 0

        For myI = 0 To myItems.Count - 1
            cboCommod.Properties.Items.Add(myItems(myI).myItemDesc)
        Next
    End Sub

    ''' <summary>
    ''' Runs once; do_search only clears rows, so the columns persist. Columns added without a type
    ''' hold strings, and Commodity is never filled and is hidden in do_search.
    ''' </summary>
    Sub setup_Tables()
        With myCommodTable
            .Columns.Add("Id")
            .Columns.Add("CargoId")
            .Columns.Add("Airport")
            .Columns.Add("Desc") ' text based on the airport price
            .Columns.Add("Commodity")

            .Columns.Add("Price", GetType(Decimal))
            .Columns.Add("Stock", GetType(Integer))
            .Columns.Add("Distance", GetType(Int16))
        End With
    End Sub

    Sub do_search()

        If cboCommod.SelectedIndex = -1 Then Exit Sub

        isLoading = True

        ' read through the Airport prices for the selected cargo id
        Dim MyConn As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        MyConn.Open()

        ' The combo index maps to myItems because both were filled in the same loop order.
        Dim mySelected As Integer = myItems(cboCommod.SelectedIndex).myItemId

        ' Clear drops the previous commodity's rows but keeps the column schema.
        myCommodTable.Clear()

        ' Only airports with a positive price for the cargo are listed.
        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM AirportPrices WHERE AirportPricesCargoId = @myId AND AirportPricesPrice > 0", MyConn)
        myCmd.Parameters.AddWithValue("@myId", mySelected)
        Dim dr As Devart.Data.SQLite.SQLiteDataReader = myCmd.ExecuteReader

        Do While dr.Read
            Dim myrow As DataRow = myCommodTable.NewRow
            myrow("Id") = dr("AirportPricesId")
            myrow("CargoId") = dr("AirportPricesCargoId")
            myrow("Airport") = dr("AirportPricesICAO")
            myrow("Desc") = Airport_Get_Long_Name(dr("AirportPricesICAO"))
            myrow("Price") = dr("AirportPricesPrice")
            myrow("Stock") = dr("AirportPricesStockCurrent")

            ' Distance is filled only after a reference airport has been picked; otherwise the
            ' cell stays empty.
            If distICAO.Text <> "" Then myrow("Distance") = AirportDistance(distICAO.Text, dr("AirportPricesICAO"))

            ' Rows whose airport long name comes back empty are dropped; only named airports reach
            ' the grid.
            If myrow("Desc") = "" Then

            Else
                myCommodTable.Rows.Add(myrow)
            End If
        Loop
        dr.Close()
        MyConn.Close()

        ' Rebinding the grid makes it focus a row; isLoading stops that from triggering a redraw
        ' here.
        GridControl1.DataSource = myCommodTable
        GridView1.Columns("Id").Visible = False
        GridView1.Columns("CargoId").Visible = False
        GridView1.Columns("Commodity").Visible = False
        GridView1.BestFitColumns()
        isLoading = False

        ' One redraw for the focused row, recentring the map on that airport.
        map_draw_commods(GridView1.GetFocusedRowCellValue("Airport"), GridView1.GetFocusedRowCellValue("CargoId"), GridView1.GetFocusedRowCellValue("Price"), True)
    End Sub

    Private Sub cboCommod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCommod.SelectedIndexChanged
        do_search()
    End Sub

    Private Sub btnFindAirport_Click(sender As Object, e As EventArgs) Handles btnFindAirport.Click
        '  open the search airport form
        Dim myICAO As String = ""
        ' Opens the airport chooser preloaded with the current distance airport.
        Dim dlgAirportChooser As New frmSDAirportChooser(False, False, False, 0, 0, distICAO.Text, False)
        dlgAirportChooser.StartPosition = FormStartPosition.CenterParent
        dlgAirportChooser.txtICAO.Text = distICAO.Text
        Dim drc = dlgAirportChooser.ShowDialog

        ' lookup the airport
        If drc = DialogResult.OK Then
            myICAO = dlgAirportChooser.myICAO
        Else
            ' On cancel the distance airport and the grid are left unchanged.
            dlgAirportChooser.Dispose()
            Exit Sub
        End If
        dlgAirportChooser.Dispose()

        ' do the lookup
        If myICAO = "" Then

        Else
            ' A non-empty choice becomes the distance reference, and the search reruns so the
            ' Distance column is recalculated.
            distICAO.Text = myICAO
            do_search()
        End If


    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Ignores focus changes caused by do_search rebinding the grid.
        If isLoading = True Then Exit Sub
        map_draw_commods(GridView1.GetFocusedRowCellValue("Airport"), GridView1.GetFocusedRowCellValue("CargoId"), GridView1.GetFocusedRowCellValue("Price"), True)


    End Sub

    ''' <summary>
    ''' Clears all overlays, finds enabled airports inside the visible map area that have at least
    ''' the gate count for the current zoom, looks up each one's price for CommodId, and draws a
    ''' marker labelled with that price and its difference from Price.
    ''' </summary>
    Sub map_draw_commods(ICAO As String, CommodId As Integer, Price As Double, Recenter As Boolean)
        ' Recentring happens first, so the view area read below reflects the new position.
        If Recenter = True Then GMap_Position_Airport(ICAO, myMap)

        Dim ICAO1 As String
        Dim mylat1 As Double
        Dim mylat2 As Double
        Dim mylon1 As Double
        Dim mylon2 As Double


        ' get viewarea coordinates
        mylat1 = myMap.ViewArea.LocationTopLeft.Lat
        mylat2 = myMap.ViewArea.LocationRightBottom.Lat
        mylon1 = myMap.ViewArea.LocationTopLeft.Lng
        mylon2 = myMap.ViewArea.LocationRightBottom.Lng

        ' clear the map
        ' re-draw the airports with the commodities
        Dim i As Integer = 0
        For i = 0 To myMap.Overlays.Count - 1
            myMap.Overlays(i).Routes.Clear()
            myMap.Overlays(i).Markers.Clear()
        Next

        ' Orders the bounds so lat1 is the smaller value. For example, top 55 and bottom 45 become
        ' lat1 45 and lat2 55, matching the greater-than and less-than tests in the query.
        If mylat2 < mylat1 Then
            Dim myTempLat1 As Double = mylat1
            Dim myTempLat2 As Double = mylat2

            mylat1 = myTempLat2
            mylat2 = myTempLat1
        End If

        ' The same ordering for longitude, so lon1 is the western bound.
        If mylon2 < mylon1 Then
            Dim myTempLon1 As Double = mylon1
            Dim myTempLon2 As Double = mylon2

            mylon2 = myTempLon1
            mylon1 = myTempLon2
        End If

        ' setup level of detail
        Dim mylod As String = ""
        ' ZoomLOD is a comma-separated list of minimum gate counts, indexed by zoom minus 3. Zooms
        ' 0 to 3 all use the first entry, and zoom 5 uses the third.
        Dim lods() As String = Split(ZoomLOD, ",")
        Dim currentzoom As Integer = myMap.Zoom - 3
        If currentzoom < 0 Then currentzoom = 0
        ' we start at 3 for zoom 0
        Dim myGates As String = lods(currentzoom)
        mylod = " AND AirportGates >= @gates"


        ' get airports in the area
        ICAO1 = "SELECT AirportICAO FROM Airport " &
            " WHERE AirportDisabled = 0" &
            " AND (AirportLon > @lon1 AND AirportLon < @lon2) AND (AirportLat > @lat1 AND AirportLat < @lat2)" & mylod


        ' setup the label
        Dim myDesc As String = ""

        ' mark all results with placemarker
        Dim myConn1 As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myConn1.Open()
        Dim myCmd1 As New Devart.Data.SQLite.SQLiteCommand(ICAO1, myConn1)
        myCmd1.Parameters.AddWithValue("@lon1", mylon1)
        myCmd1.Parameters.AddWithValue("@lon2", mylon2)
        myCmd1.Parameters.AddWithValue("@lat1", mylat1)
        myCmd1.Parameters.AddWithValue("@lat2", mylat2)
        myCmd1.Parameters.AddWithValue("@gates", myGates)

        Dim dr As Devart.Data.SQLite.SQLiteDataReader = myCmd1.ExecuteReader


        ' create the main query we're going to run against airport prices
        ' this way the query is parsed once
        Dim cmd = "SELECT AirportPricesPrice FROM AirportPrices WHERE AirportPricesPrice > 0 AND AirportPricesICAO = @icao AND AirportPricesCargoId = @cargoId"
        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        conn.Open()
        ' One command is reused for every airport; the placeholder @icao value is overwritten
        ' inside the loop.
        Dim cmd2 As New Devart.Data.SQLite.SQLiteCommand("", conn)
        cmd2.CommandText = cmd
        cmd2.Parameters.AddWithValue("@icao", "icao")
        cmd2.Parameters.AddWithValue("@cargoId", CommodId)

        Do While dr.Read

            ' Points the price lookup at the airport just read from the area query.
            cmd2.Parameters("@icao").Value = dr("AIrportICAO")


            Dim BestAirportPrice As Double = 0
            ' If the airport has no positive price row, BestAirportPrice stays 0 and no marker is
            ' drawn.
            Dim myData = cmd2.ExecuteScalar

            If Not IsDBNull(myData) Then
                If myData <> 0 Then
                    BestAirportPrice = myData
                End If
            End If

            If BestAirportPrice > 0 Then
                Dim myBand As String = "Red"
                ' Green means this airport pays more than the focused row's price; an equal price
                ' stays Red.
                If BestAirportPrice > Price Then
                    myBand = "Green"
                Else
                    myBand = "Red"
                End If
                ' check if item is more expensive than the current airport
                Dim myVariancePrice As String = "" ' + or - the commodity price at the local airport

                ' With a focused price of 100, a price of 130 gives "+30". A price of 80 gives the
                ' FormatNumber rendering of -20, which adds no plus sign.
                If BestAirportPrice > Price Then
                    myVariancePrice = "+" & FormatNumber(BestAirportPrice - Price, 0)
                Else
                    myVariancePrice = FormatNumber(BestAirportPrice - Price, 0)
                End If
                myDesc = FormatCurrency(BestAirportPrice, 0) & "  (" & myVariancePrice & ")"

                ' rag
                Try
                    ' A drawing error for one airport is swallowed, so the loop continues with the
                    ' rest.
                    Gmap_Draw_Airport(dr("AirportICAO"), myMap, myBand, myDesc, "", False)
                Catch ex As Exception

                End Try
            End If


        Loop
        ' Closes the area reader and both connections opened in this method.
        dr.Close()
        conn.Close()
        myConn1.Close()


        myConn1 = Nothing
        conn = Nothing
        dr = Nothing
    End Sub

    Private Sub myMap_Load(sender As Object, e As EventArgs) Handles myMap.Load

    End Sub

    ''' <summary>
    ''' Redraws for the new view without recentring, so the user's pan is kept.
    ''' </summary>
    Private Sub myMap_OnMapDrag() Handles myMap.OnMapDrag
        map_draw_commods(GridView1.GetFocusedRowCellValue("Airport"), GridView1.GetFocusedRowCellValue("CargoId"), GridView1.GetFocusedRowCellValue("Price"), False)
    End Sub

    ''' <summary>
    ''' Same redraw after a zoom change, which may also pick a different gate threshold.
    ''' </summary>
    Private Sub myMap_OnMapZoomChanged() Handles myMap.OnMapZoomChanged
        map_draw_commods(GridView1.GetFocusedRowCellValue("Airport"), GridView1.GetFocusedRowCellValue("CargoId"), GridView1.GetFocusedRowCellValue("Price"), False)
    End Sub

    ''' <summary>
    ''' Only markers whose tag starts with "@" are handled; the rest of the tag is the ICAO matched
    ''' against the grid.
    ''' </summary>
    Private Sub myMap_OnMarkerClick(item As GMap.NET.WindowsForms.GMapMarker, e As MouseEventArgs) Handles myMap.OnMarkerClick
        Dim myTAG As String = item.Tag

        If Strings.Left(myTAG, 1) = "@" Then
            Dim tag2 As String = myTAG.Replace("@", "")

            If e.Button = Windows.Forms.MouseButtons.Left Then

            End If

            ' show by selecting in the top grid

            Dim i As Integer = 0
            Dim myitemcount As Integer = GridView1.RowCount - 1

            ' Focuses the first grid row for that airport, which fires FocusedRowChanged and
            ' redraws around it. If the airport is not in the grid, nothing happens.
            For i = 0 To myitemcount
                If GridView1.GetRowCellValue(i, "Airport") = tag2 Then
                    GridView1.FocusedRowHandle = i
                    GMap_Position_Airport(tag2, myMap)
                    Exit For
                End If
            Next

        End If
    End Sub

    Private Sub distICAO_EditValueChanged(sender As Object, e As EventArgs) Handles distICAO.EditValueChanged


    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        do_search()
    End Sub

    Private Sub frmStockFinder_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Lets the rest of the program know the finder is closed.
        isMyStockFinderOpen = False
    End Sub

    Private Sub picZoomIn_Click(sender As Object, e As EventArgs) Handles picZoomIn.Click
        ' Changing Zoom raises OnMapZoomChanged, which redraws the markers.
        myMap.Zoom += 1
    End Sub

    Private Sub picZoomOut_Click(sender As Object, e As EventArgs) Handles picZoomOut.Click
        myMap.Zoom -= 1
    End Sub
End Class
