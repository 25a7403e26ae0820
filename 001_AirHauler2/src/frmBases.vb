''' <summary>
''' The company's bases: lists the Base rows of the player database, opens, builds and closes
''' bases, and shows each base's commodity stock and fuel depot with the dialogs that enlarge,
''' fill or empty them.
''' </summary>
Public Class frmBases

    ''' <summary>
    ''' Bound to gridBase and refilled by populate_bases. Its columns are added once in
    ''' setup_tables, so Load has to call setup_tables before the first populate_bases.
    ''' </summary>
    Private myBaseTable As New DataTable
    Private myStockTable As New DataTable
    ''' <summary>
    ''' ICAO of the focused base; empty when the list has no rows.
    ''' </summary>
    Private myICAO As String = ""
    ''' <summary>
    ''' Stays True from construction until Load has bound the grid and drawn the map, so
    ''' GridView1_FocusedRowChanged ignores the focus changes that happen meanwhile. populate_bases
    ''' also sets it for as long as it is replacing rows.
    ''' </summary>
    Private isLoading As Boolean = True

    ''' <summary>
    ''' Other code checks this shared flag to decide whether this window is open to refresh.
    ''' </summary>
    Private Sub frmBases_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        isMyBasesOpen = False
    End Sub

    Private Sub frmBases_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isMyBasesOpen = True

        ' The order matters. The map is initialised before anything is drawn on it. The tables
        ' exist before populate_bases fills them. populate_bases sets myICAO from the focused row,
        ' so the map can only be positioned after it.
        Gmap_INIT(baseMap)
        setup_tables()
        populate_bases()
        redraw_map()

        ' With no bases there is no focused ICAO, and the map is left where Gmap_INIT put it.
        If myICAO <> "" Then
            GMap_Position_Airport(myICAO, baseMap)
        End If
        isLoading = False
    End Sub

    ''' <summary>
    ''' The typed columns (Integer, Date, Double) make the grids sort and format them as numbers and
    ''' dates; the others hold strings. Adding a column name twice to a DataTable throws, so this
    ''' method runs only once per form.
    ''' </summary>
    Sub setup_tables()
        With myBaseTable
            .Columns.Add("ICAO")
            .Columns.Add("Name")
            .Columns.Add("City")
            .Columns.Add("Country")
            .Columns.Add("Status")
            .Columns.Add("Complete (%)", GetType(Integer))
            .Columns.Add("Opened", GetType(Date))
            .Columns.Add("Monthly Rental", GetType(Double))
            .Columns.Add("Next Rent Due", GetType(Date))
        End With

        With myStockTable
            .Columns.Add("BaseCargoId")
            .Columns.Add("Commodity")
            .Columns.Add("Quantity (lbs)", GetType(Integer))
            .Columns.Add("Condition (%)", GetType(Integer))
        End With
        ' The stock grid stays bound to this table; populate_stock only replaces its rows.
        gridStock.DataSource = myStockTable
        ' Each stock row keeps its BaseCargoId, but the column is hidden in the grid.
        GridView2.Columns("BaseCargoId").Visible = False
    End Sub

    ''' <summary>
    ''' Reloads the list of bases, keeping the focused base when it is still there, and then the
    ''' details of the focused base.
    ''' </summary>
    Sub populate_bases()
        ' Keeps the base that was focused so the same base can be refocused after the rows are
        ' replaced.
        Dim keepICAO As String = myICAO
        ' Focus moves while the rows are replaced; the details are shown once, at the end.
        Dim wasLoading As Boolean = isLoading
        ' Restoring the previous value, not False, means a call made during Load leaves the flag
        ' True until Load itself clears it.
        isLoading = True

        ' The rows are cleared in place, so the table object bound to gridBase stays the same.
        myBaseTable.Rows.Clear()

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Base ORDER BY BaseICAO ASC", myConnection)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader

        Do While myReader.Read
            Dim myRow As DataRow = myBaseTable.NewRow
            myRow("ICAO") = myReader("BaseICAO")
            myRow("Name") = myReader("BaseName")
            myRow("City") = myReader("BaseCity")
            myRow("Country") = myReader("BaseCountry")
            myRow("Status") = myReader("BaseStatus")
            ' Percentage complete, opening date and next rent date may be NULL in the database,
            ' and those cells are then left empty.
            If Not IsDBNull(myReader("BasePercentageComplete")) Then myRow("Complete (%)") = CInt(myReader("BasePercentageComplete"))
            If Not IsDBNull(myReader("BaseOpeningDate")) Then myRow("Opened") = CDate(myReader("BaseOpeningDate"))
            myRow("Monthly Rental") = CDbl(myReader("BaseMonthlyRental"))
            If Not IsDBNull(myReader("BaseNextRentDue")) Then myRow("Next Rent Due") = CDate(myReader("BaseNextRentDue"))
            myBaseTable.Rows.Add(myRow)
        Loop

        myReader.Close()
        myConnection.Close()

        gridBase.DataSource = myBaseTable
        GridView1.BestFitColumns()

        ' Refocuses the row whose ICAO equals keepICAO. If no row matches, focus stays where the
        ' grid left it. That happens when keepICAO is empty, as after closing a base, or when the
        ' base is gone, and the details then show whichever row that is.
        Dim x As Integer
        For x = 0 To GridView1.RowCount - 1
            If GridView1.GetRowCellValue(x, "ICAO") = keepICAO Then
                GridView1.FocusedRowHandle = x
                Exit For
            End If
        Next
        isLoading = wasLoading

        ' The details are read from the focused row, so they follow the row chosen above.
        populate_base_Details()
    End Sub

    ''' <summary>
    ''' Shows the focused base's details, its stock and its fuel depot.
    ''' </summary>
    Public Sub populate_base_Details()
        Dim focused As Object = GridView1.GetFocusedRowCellValue("ICAO")
        ' A missing or null focused value is taken as "no base", which is the case for an empty
        ' list.
        If IsNothing(focused) OrElse IsDBNull(focused) Then
            myICAO = ""
        Else
            myICAO = CStr(focused)
        End If

        ' Every action that needs a base is enabled or disabled by this one flag.
        Dim hasBase As Boolean = myICAO <> ""
        btnCloseBase.Enabled = hasBase
        btnAddStorage.Enabled = hasBase
        btnAddFuelCapacity.Enabled = hasBase
        btnBuyFuel.Enabled = hasBase
        btnSellFuel.Enabled = hasBase
        btnBuyFuelForDepot.Enabled = hasBase
        btnSellFuelFromDepot.Enabled = hasBase

        ' The labels go back to their bare captions. populate_stock("") falls back to myICAO,
        ' which is also empty, so it only clears the stock grid and zeroes its bar.
        If Not hasBase Then
            lblName.Text = "No base selected"
            lblLocation.Text = "Location:"
            lblStatus.Text = "Status:"
            lblOpened.Text = "Opened:"
            lblRental.Text = "Monthly Rental:"
            lbl100LL.Text = "100LL:"
            lblJetA1.Text = "JetA1:"
            lblFuel.Text = "0%"
            progressFuel.EditValue = 0
            populate_stock("")
            Exit Sub
        End If

        Dim [myBase] As New clsBase(myICAO)

        lblName.Text = [myBase].ICAO & " - " & [myBase].Name
        lblLocation.Text = "Location: " & [myBase].City & ", " & [myBase].State & ", " & [myBase].Country
        ' The completion percentage and date are only shown while the base is being built.
        If [myBase].Status = "Under Construction" Then
            lblStatus.Text = "Status: " & [myBase].Status & " (" & FormatNumber([myBase].PercentageComplete, 0) & "%, complete at " & [myBase].CompletionDate.ToString & ")"
        Else
            lblStatus.Text = "Status: " & [myBase].Status
        End If
        lblOpened.Text = "Opened: " & [myBase].OpeningDate.ToString & " for " & FormatCurrency([myBase].OpeningCost, 0)
        lblRental.Text = "Monthly Rental: " & FormatCurrency([myBase].MonthyRental, 0) & ", next due " & [myBase].NextRentDue.ToShortDateString

        ' Fuel depot: both fuel types share one storage figure.
        Dim fuelStorage As Double = base_get_fuel_Storage(myICAO)
        ' Fuel type 1 is shown as 100LL and type 2 as JetA1; the total on lblFuel is their sum.
        Dim fuel100LL As Double = base_get_fuel_current(myICAO, 1)
        Dim fuelJetA1 As Double = base_get_fuel_current(myICAO, 2)
        Dim fuelPercent As Double = base_percentage_fuel(myICAO)
        ' The bar is capped at 100 but the text shows the real percentage. For example, 120 gives
        ' a full bar and "120.0%".
        progressFuel.EditValue = CInt(Math.Min(100, fuelPercent))
        lblFuel.Text = FormatNumber(fuel100LL + fuelJetA1, 0) & "/" & FormatNumber(fuelStorage, 0) & " USG " & FormatNumber(fuelPercent, 1) & "%"
        lbl100LL.Text = "100LL: " & FormatNumber(fuel100LL, 0) & " USG"
        lblJetA1.Text = "JetA1: " & FormatNumber(fuelJetA1, 0) & " USG"

        populate_stock(myICAO)
    End Sub

    ''' <summary>
    ''' Lists the commodities stored at a base (cargo not tied to a job) and its storage use. An
    ''' empty ICAO means the focused base.
    ''' </summary>
    Public Sub populate_stock(ByVal icao As String)
        ' An empty argument means the focused base. If that is empty too, the grid is cleared and
        ' the bar zeroed.
        If icao = "" Then icao = myICAO

        ' The rows are cleared before the early exit so that no stock from the previously focused
        ' base is left showing.
        myStockTable.Rows.Clear()

        If icao = "" Then
            progressStock.EditValue = 0
            lblStock.Text = "0%"
            Exit Sub
        End If

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        ' Only rows with job id 0 (cargo not tied to a job) and a positive quantity are listed.
        ' The ICAO is passed as a parameter.
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM BaseCargo WHERE BaseCargoICAO = @icao AND BaseCargoJobId = 0 AND BaseCargoQuantity > 0 ORDER BY BaseCargoTypeDesc ASC", myConnection)
        myCommand.Parameters.AddWithValue("@icao", icao)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader

        Do While myReader.Read
            Dim myRow As DataRow = myStockTable.NewRow
            myRow("BaseCargoId") = myReader("BaseCargoId")
            ' When the stored description is NULL or empty, the commodity's name is looked up from
            ' its type number instead.
            If IsDBNull(myReader("BaseCargoTypeDesc")) OrElse CStr(myReader("BaseCargoTypeDesc")) = "" Then
                myRow("Commodity") = commod_get_name(CInt(myReader("BaseCargoType")))
            Else
                myRow("Commodity") = myReader("BaseCargoTypeDesc")
            End If
            myRow("Quantity (lbs)") = CInt(myReader("BaseCargoQuantity"))
            myRow("Condition (%)") = CInt(myReader("BaseCargoCondition"))
            myStockTable.Rows.Add(myRow)
        Loop

        myReader.Close()
        myConnection.Close()

        GridView2.BestFitColumns()

        ' Capacity, use and percentage all come from the base helpers rather than from the rows
        ' listed above, so they can count cargo this grid leaves out.
        Dim storage As Integer = base_get_commod_storage(icao)
        Dim used As Integer = base_get_commod_used(icao)
        Dim stockPercent As Double = base_percentage_stock(icao)
        ' The bar is capped at 100 as for fuel, while the text keeps the exact figure.
        progressStock.EditValue = CInt(Math.Min(100, stockPercent))
        lblStock.Text = FormatNumber(used, 0) & "/" & FormatNumber(storage, 0) & " lbs " & FormatNumber(stockPercent, 1) & "%"
    End Sub

    ''' <summary>
    ''' Reloads the bases, their details and the map; the timers call it when a base's construction
    ''' has moved on.
    ''' </summary>
    Public Sub do_refresh_button()
        ' The bases are reloaded first and the map is redrawn afterwards.
        populate_bases()
        redraw_map()
    End Sub

    Public Sub redraw_map()
        ' The map is cleared so that closed bases disappear. The AI aircraft are then drawn again
        ' because the clear removes them too.
        Gmap_clear(baseMap)
        Gmap_Draw_Bases(baseMap, True)
        populate_AI_in_flight()
    End Sub

    Public Sub populate_AI_in_flight()
        GMap_populate_AI_in_flight(baseMap)
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Focus changes during loading or reloading are ignored; populate_bases shows the details
        ' once, at the end.
        If isLoading Then Exit Sub
        populate_base_Details()
        If myICAO <> "" Then
            GMap_Position_Airport(myICAO, baseMap)
        End If
    End Sub

    Private Sub baseMap_OnMarkerClick(ByVal item As GMap.NET.WindowsForms.GMapMarker, ByVal e As System.Windows.Forms.MouseEventArgs) Handles baseMap.OnMarkerClick
        ' Airport markers are tagged "@" and the ICAO; a base marker focuses that base's row.
        If Strings.Left(item.Tag, 1) <> "@" Then Exit Sub
        ' Drops the "@" prefix, so a tag of "@EGLL" gives "EGLL".
        Dim stkey As String = Strings.Mid(item.Tag, 2)
        ' If no base row matches (an airport without a base), nothing changes. A match moves
        ' focus, and FocusedRowChanged then loads the details and centres the map.
        Dim x As Integer
        For x = 0 To GridView1.RowCount - 1
            If GridView1.GetRowCellValue(x, "ICAO") = stkey Then
                GridView1.FocusedRowHandle = x
                Exit For
            End If
        Next
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        do_refresh_button()
    End Sub

    Private Sub btnOpenBase_Click(sender As Object, e As EventArgs) Handles btnOpenBase.Click
        ' The list and map are refreshed only when the helper reports success.
        If base_open_new() Then
            do_refresh_button()
        End If
    End Sub

    Private Sub btnBuildBase_Click(sender As Object, e As EventArgs) Handles btnBuildBase.Click
        If base_build_new() Then
            do_refresh_button()
        End If
    End Sub

    Private Sub btnCloseBase_Click(sender As Object, e As EventArgs) Handles btnCloseBase.Click
        If myICAO = "" Then Exit Sub
        Dim [myBase] As New clsBase(myICAO)
        If [myBase].Close(False) Then
            ' myICAO is cleared before the refresh, so populate_bases does not try to refocus the
            ' closed base.
            myICAO = ""
            do_refresh_button()
        End If
    End Sub

    ''' <summary>
    ''' Shows one of the base's dialogs and refreshes the details when it reports OK.
    ''' </summary>
    Private Sub show_base_dialog(ByVal myForm As Form)
        myForm.StartPosition = FormStartPosition.CenterParent
        ' The result is read before the form is disposed. Only OK refreshes the details and stock;
        ' the base list and map are not reloaded.
        Dim myResult As DialogResult = myForm.ShowDialog()
        myForm.Dispose()
        If myResult = Windows.Forms.DialogResult.OK Then
            populate_base_Details()
        End If
    End Sub

    Private Sub btnAddStorage_Click(sender As Object, e As EventArgs) Handles btnAddStorage.Click
        ' Each dialog needs a base; the guard stops it opening when none is focused.
        If myICAO = "" Then Exit Sub
        show_base_dialog(New frmBaseAddStorageCapacity(myICAO))
    End Sub

    Private Sub btnAddFuelCapacity_Click(sender As Object, e As EventArgs) Handles btnAddFuelCapacity.Click
        If myICAO = "" Then Exit Sub
        show_base_dialog(New frmBaseAddFuelCapacity(myICAO))
    End Sub

    Private Sub btnBuyFuel_Click(sender As Object, e As EventArgs) Handles btnBuyFuel.Click
        If myICAO = "" Then Exit Sub
        show_base_dialog(New frmSDBuyFuel(myICAO))
    End Sub

    Private Sub btnSellFuel_Click(sender As Object, e As EventArgs) Handles btnSellFuel.Click
        If myICAO = "" Then Exit Sub
        show_base_dialog(New frmSDSellFuel(myICAO))
    End Sub

    Private Sub btnBuyFuelForDepot_Click(sender As Object, e As EventArgs) Handles btnBuyFuelForDepot.Click
        If myICAO = "" Then Exit Sub
        show_base_dialog(New frmBuyFuelForDepot(myICAO))
    End Sub

    Private Sub btnSellFuelFromDepot_Click(sender As Object, e As EventArgs) Handles btnSellFuelFromDepot.Click
        If myICAO = "" Then Exit Sub
        show_base_dialog(New frmSellFuelForDepot(myICAO))
    End Sub

End Class
