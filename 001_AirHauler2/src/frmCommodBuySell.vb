' Lets the player buy commodities from an airport's price list and sell cargo held in base storage
' or in parked aircraft at that airport. Load builds the sale table, reads the airport's buy and
' sell skill modifiers, then fills the price grid, the destination combo and the sale grid before
' showing details for the focused price row. storageList is kept parallel to cboDeliverTo, so
' update_storage_available and the buy button can turn a combo index into a base or fleet
' destination. itemPrice, itemQuant and itemStock are shared: both the buy and sell detail
' routines overwrite them. After a completed transaction, refresh_all reloads every list.
Imports Devart.Data.SQLite
Public Class frmCommodBuySell

    ''' <summary>
    ''' Unit price of the last detail row loaded, after the buy discount or sell bonus is applied;
    ''' SpinEdit1_EditValueChanged multiplies this value.
    ''' </summary>
    Dim itemPrice As Double = 0
    Dim itemQuant As Integer = 0
    ''' <summary>
    ''' The airport's full current stock for the focused purchase row, kept unclipped so
    ''' update_storage_available can cap purchases by both stock and free space.
    ''' </summary>
    Dim itemStock As Integer = 0

    Dim myICAO As String = ""
    ''' <summary>
    ''' Cargo id of the focused price row, passed to buy_commod.
    ''' </summary>
    Dim myCommod As Integer = 0

    ''' <summary>
    ''' Parallel to cboDeliverTo. Slot 0 is -1 when the base is owned, and combo index 0 is then
    ''' base storage; otherwise slot 0 holds 0 and is not shown. Example: aircraft 7 and 9 give
    ''' {-1,7,9} with a base, so index 1 maps to 7; without a base they give {0,7,9}, so index 0
    ''' maps to 7.
    ''' </summary>
    Dim storageList(0) As Integer
    Dim storageAmount As Double
    ''' <summary>
    ''' 1 opens the form on the sell tab; set by New.
    ''' </summary>
    Dim mode As Integer = 0

    Dim myBuyTable As DataTable

    ''' <summary>
    ''' Data source of the sell grid. Its columns are added without types, so they hold strings.
    ''' </summary>
    Dim mySellTable As New DataTable
    ''' <summary>
    ''' Percentage modifiers from the airport: SellSkillMod raises sale prices and BuySkillMod
    ''' lowers purchase prices.
    ''' </summary>
    Dim SellSkillMod As Double = 0

    Dim BuySkillMod As Double = 0

    Private Sub frmCommodBuySell_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SqLiteConnection1.ConnectionString = myStaticConnectionString

        SpinEdit1.Properties.MinValue = 0
        SpinEdit1.Value = 0

        ' mode comes from the constructor's sell flag.
        If mode = 1 Then
            XtraTabControl1.SelectedTabPageIndex = 1
        End If

        ' Must run only once, because adding the same column names to mySellTable again would
        ' raise a duplicate-name error.
        set_up_table()

        Me.lblICAO.Text = myICAO

        Dim tmp_airport As New Airport(myICAO)

        ' The modifiers are read before any list is filled because pop_cargo_specifics and
        ' pop_sell_specifics apply them.
        BuySkillMod = tmp_airport.HasCommodBuyMod()
        SellSkillMod = tmp_airport.HasCommodSellMod()

        If BuySkillMod > 0 Then
            Me.lblDiscount.Text = "Discount: " & CInt(BuySkillMod) & "%"
        Else
            Me.lblDiscount.Text = ""
        End If


        If SellSkillMod > 0 Then
            Me.lblBonus.Text = "Bonus: " & CInt(SellSkillMod) & "%"
        Else
            Me.lblBonus.Text = ""
        End If


        populate_commod_list()
        ' populate_storage_list must come before update_storage_available, which indexes
        ' storageList with the combo's selection.
        populate_storage_list()

        update_storage_available()

        populate_sell_list()

        ' When the price grid has no rows there is no focused value, so the detail panel is left
        ' empty; otherwise this repeats the GridView1_FocusedRowChanged logic for the initial row.
        Dim tmpId = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "AirportPricesId")

        If tmpId Is Nothing Then
            Exit Sub
        End If

        Dim commodId As Integer = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "AirportPricesCargoId")
        myCommod = commodId

        Dim APId As Integer = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "AirportPricesId")

        Dim loc As String = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "AirportPricesICAO")

        pop_cargo_specifics(loc, commodId, APId)


    End Sub

    ''' <summary>
    ''' myBuyTable gets typed columns, while mySellTable columns default to String.
    ''' </summary>
    Public Sub set_up_table()
        myBuyTable = New DataTable("Items")

        Dim dc_id As New DataColumn("ID")
        dc_id.DataType = Type.GetType("System.Int32")
        myBuyTable.Columns.Add(dc_id)

        Dim dc_loc As New DataColumn("Location", System.Type.GetType("System.String"))
        myBuyTable.Columns.Add(dc_loc)

        Dim dc_commod As New DataColumn("Commodity", System.Type.GetType("System.String"))
        myBuyTable.Columns.Add(dc_commod)

        Dim dc_quant As New DataColumn("Quantity", System.Type.GetType("System.Int32"))
        myBuyTable.Columns.Add(dc_quant)

        Dim dc_price As New DataColumn("Price", System.Type.GetType("System.Double"))
        myBuyTable.Columns.Add(dc_price)

        mySellTable.Columns.Add("ID")
        mySellTable.Columns.Add("Location")
        mySellTable.Columns.Add("Commodity")
        mySellTable.Columns.Add("Quantity")
        mySellTable.Columns.Add("Price")
        mySellTable.Columns.Add("commodId")
        mySellTable.Columns.Add("fleetId")
    End Sub

    Public Sub populate_sell_list()
        mySellTable.Rows.Clear()
        Dim ICAO As String = myICAO

        Dim myRow As DataRow

        Dim tmpConn As New SQLiteConnection(myPlayerConnectionString)
        tmpConn.Open()
        ' Only base cargo that is not tied to a job and not in transit can be sold.
        Dim getBaseCmd As New SQLiteCommand("SELECT * FROM BaseCargo WHERE BaseCargoICAO = @icao AND BaseCargoJobId = 0 AND BaseCargoInTransit = 0", tmpConn)
        getBaseCmd.Parameters.AddWithValue("@icao", ICAO)

        Dim getBaseReader As SQLiteDataReader = getBaseCmd.ExecuteReader

        Do While getBaseReader.Read
            Dim tmpCommod As New Commod(getBaseReader.Item("BaseCargoType"), "")

            ' Base cargo is listed only when its commodity is tier 1; fleet cargo below has no
            ' tier check.
            If tmpCommod.Tier = 1 Then

                myRow = mySellTable.NewRow
                myRow("ID") = getBaseReader.Item("BaseCargoId")
                myRow("Location") = "Base"
                myRow("Commodity") = tmpCommod.Desc
                myRow("Quantity") = getBaseReader.Item("BaseCargoQuantity")
                myRow("Price") = commod_Get_Price(tmpCommod.ID, ICAO)
                myRow("commodId") = getBaseReader.Item("BaseCargoType")
                ' A fleetId of 0 marks a base row; SimpleButton2_Click relies on this to choose
                ' base storage.
                myRow("fleetId") = 0
                mySellTable.Rows.Add(myRow)
            End If
        Loop

        getBaseReader.Close()

        ' Reuses the command and its @icao parameter to list the parked aircraft at this airport.
        getBaseCmd.CommandText =
            "SELECT FleetId FROM Fleet WHERE FleetLocation = @icao AND FleetIsFlying = 0"

        getBaseReader = getBaseCmd.ExecuteReader

        ' A second command on the same connection queries each aircraft's cargo while the fleet
        ' reader stays open.
        Dim getFleetCmd As New SQLiteCommand("", tmpConn)

        While getBaseReader.Read

            Dim tmpFleet As FleetAircraft
            Dim tmpCommod As Commod

            ' Cargo assigned to a job is excluded from sale.
            getFleetCmd.CommandText = "SELECT * FROM FleetCargo WHERE FleetCargoFleetId = @fleetId AND FleetCargoJobId = 0"
            getFleetCmd.Parameters.Clear()
            getFleetCmd.Parameters.AddWithValue("@fleetId", getBaseReader("FleetId"))
            Dim getFleetReader As SQLiteDataReader = getFleetCmd.ExecuteReader

            Do While getFleetReader.Read

                tmpCommod = New Commod(getFleetReader.Item("FleetCargoCommodId"), "")

                tmpFleet = New FleetAircraft(getBaseReader.Item("FleetId"))

                myRow = mySellTable.NewRow
                myRow("ID") = getFleetReader.Item("FleetCargoId")
                myRow("Location") = tmpFleet.Desc
                myRow("Commodity") = tmpCommod.Desc
                myRow("Quantity") = getFleetReader.Item("FleetCargoQuantity")
                myRow("Price") = commod_Get_Price(getFleetReader.Item("FleetCargoCommodId"), ICAO)
                myRow("commodId") = getFleetReader.Item("FleetCargoCommodId")
                ' "fleetid" resolves to the fleetId column because DataTable falls back to a
                ' case-insensitive column match.
                myRow("fleetid") = getBaseReader.Item("FleetId")
                mySellTable.Rows.Add(myRow)
            Loop

            getFleetReader.Close()

        End While
        getBaseReader.Close()
        Me.GridControl2.DataSource = mySellTable
        ' The key columns stay in each row for the sell handlers but are hidden from the player.
        GridView2.Columns("ID").Visible = False
        GridView2.Columns("commodId").Visible = False
        GridView2.Columns("fleetId").Visible = False

        Me.GridControl2.ForceInitialize()


        tmpConn.Close()
        getBaseCmd = Nothing
        getFleetCmd = Nothing
        tmpConn = Nothing
    End Sub

    Public Sub populate_storage_list()

        ' The combo and storageList are rebuilt together so their indexes stay aligned.
        cboDeliverTo.Properties.Items.Clear()

        ' Owning a base here adds "Base Storage Area" as combo index 0, flagged by -1 in slot 0.
        If Base_check_base_owned(myICAO, False) = True Then
            cboDeliverTo.Properties.Items.Add("Base Storage Area")
            ReDim storageList(0)
            storageList(0) = -1
        Else
            ReDim storageList(0)
            storageList(0) = 0
        End If

        ' Aircraft fill storageList from slot 1, because slot 0 is reserved in both cases.
        Dim tmpCount As Integer = 1

        Dim tmpConn As New SQLiteConnection(myPlayerConnectionString)
        tmpConn.Open()
        Dim getLocCmd As New SQLiteCommand("SELECT FleetId, FleetDesc, FleetRegistry FROM Fleet WHERE FleetLocation = @icao AND FleetIsFlying = 0", tmpConn)
        getLocCmd.Parameters.AddWithValue("@icao", myICAO)

        Dim getLocReader As SQLiteDataReader = getLocCmd.ExecuteReader

        Do While getLocReader.Read

            ReDim Preserve storageList(tmpCount)
            storageList(tmpCount) = getLocReader.Item("FleetId")
            Dim tmpdesc As String = getLocReader.Item("FleetDesc")
            ' The registry is appended only when it is non-null and non-empty, giving "Desc
            ' (REG)".
            If Not IsDBNull(getLocReader.Item("FleetRegistry")) Then
                If Not getLocReader.Item("FleetRegistry") = "" Then
                    tmpdesc = tmpdesc & " (" & getLocReader.Item("FleetRegistry") & ")"
                End If
            End If

            cboDeliverTo.Properties.Items.Add(tmpdesc)
            tmpCount += 1
        Loop
        getLocReader.Close()
        tmpConn.Close()
        ' Selecting the first entry raises SelectedIndexChanged, which recomputes free storage.
        cboDeliverTo.SelectedIndex = 0

    End Sub

    Public Sub populate_commod_list()
        Me.DS_CommodBuy_GetPrices1.Clear()

        ' The designer adapter's first parameter is the airport ICAO; filling the dataset
        ' refreshes the bound price grid.
        SDA_GetPrices.SelectCommand.Parameters(0).Value = myICAO
        SDA_GetPrices.Fill(DS_CommodBuy_GetPrices1)

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click


    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged

        Dim tmpId = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "AirportPricesId")

        ' No value means no row is focused, so the previous details are kept.
        If tmpId Is Nothing Then
            Exit Sub
        End If

        Dim commodId As Integer = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "AirportPricesCargoId")
        myCommod = commodId

        Dim APId As Integer = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "AirportPricesId")

        Dim loc As String = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "AirportPricesICAO")

        pop_cargo_specifics(loc, commodId, APId)

    End Sub

    ''' <summary>
    ''' Reads the live price and stock for one AirportPrices row from the static database, applies
    ''' the buy discount, then clips the purchasable amount to the free space at the selected
    ''' destination.
    ''' </summary>
    Public Sub pop_cargo_specifics(loc As String, myId As Integer, APId As Integer)
        Dim CommodDesc As String = ""

        CommodDesc = fn_GetCargoVerboseForId(myId)

        Dim tmpConn As New SQLiteConnection(myStaticConnectionString)
        tmpConn.Open()
        ' APId is an Integer, so only digits are concatenated into the SQL.
        Dim getLocCmd As New SQLiteCommand("SELECT * FROM AirportPrices WHERE AirportPricesId = " & APId.ToString, tmpConn)

        Dim getLocReader As SQLiteDataReader = getLocCmd.ExecuteReader
        getLocReader.Read()
        itemPrice = getLocReader.Item("AirportPricesPrice")
        itemQuant = getLocReader.Item("AirportPricesStockCurrent")
        itemStock = itemQuant
        getLocReader.Close()
        tmpConn.Close()

        If BuySkillMod > 0 Then
            ' Discount example: a price of 50 with BuySkillMod 10 gives 50/100*90 = 45.00.
            itemPrice = (itemPrice / 100) * (100 - BuySkillMod)
            itemPrice = Math.Round(itemPrice, 2)
        End If

        ' Storage is refreshed first so the clip below uses the current destination's space.
        update_storage_available()

        ' Example: a stock of 500 with 320 lbs free limits the quantity to 320.
        If itemQuant > storageAmount Then
            itemQuant = CInt(storageAmount)
        End If

        Me.MemoEdit1.Text = CommodDesc
        ' This replaces the min(storage, stock) cap set by update_storage_available with the
        ' clipped quantity.
        SpinEdit1.Properties.MaxValue = itemQuant

        ' Raises the spinner up to the cap, so a newly focused row defaults to its maximum
        ' purchasable amount.
        If itemQuant > SpinEdit1.Value Then
            SpinEdit1.Value = itemQuant
        End If

        If itemQuant = 0 Then
            SpinEdit1.Value = 0
        End If

        Me.lblPrice.Text = FormatCurrency(itemPrice, 2)
        ' Total = unit price × chosen quantity, and is recalculated on every spinner change.
        Me.txtPrice.Text = FormatCurrency(itemPrice * CDbl(SpinEdit1.Value), 2)

    End Sub

    Private Sub SpinEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SpinEdit1.ButtonClick
        ' The spinner's "Max" button jumps to the current cap.
        If e.Button.Caption = "Max" Then
            SpinEdit1.Value = SpinEdit1.Properties.MaxValue
        End If
    End Sub

    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged

        Me.txtPrice.Text = FormatCurrency(itemPrice * CDbl(SpinEdit1.Value), 2)

    End Sub

    ''' <summary>
    ''' Stores the airport and tab choice for Load; the connection string is set here as well as in
    ''' Load.
    ''' </summary>
    Public Sub New(ByVal ICAO As String, Optional ByVal sell As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()
        Me.SqLiteConnection1.ConnectionString = myStaticConnectionString


        myICAO = ICAO
        If sell = True Then

            mode = 1
        End If

    End Sub

    Private Sub cboDeliverTo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDeliverTo.SelectedIndexChanged
        update_storage_available()
    End Sub

    ''' <summary>
    ''' Resolves the selected combo entry through storageList, shows its free space in lbs, and caps
    ''' the buy spinner at the smaller of that space and the stock.
    ''' </summary>
    Public Sub update_storage_available()

        Dim myIndex = 0
        myIndex = cboDeliverTo.SelectedIndex

        Dim isBase As Boolean = False

        Dim myFleet As Integer = 0
        If storageList(0) = -1 Then
            If myIndex = 0 Then
                isBase = True
            Else
                myFleet = storageList(myIndex)
            End If
        Else
            ' Without a base, combo index i maps to slot i+1, skipping the placeholder at slot 0.
            myFleet = storageList(myIndex + 1)
        End If

        If isBase = True Then
            lblFreeSpace.Text = base_get_avail_commod_storage(myICAO) & " lbs Storage"
            storageAmount = base_get_avail_commod_storage(myICAO)
        Else
            lblFreeSpace.Text = fleet_Get_Cargo_Capacity(myFleet) & " lbs Storage"
            storageAmount = fleet_Get_Cargo_Capacity(myFleet)
        End If

        ' Example: 1000 lbs free and a stock of 250 give a cap of 250. Before any price row is
        ' loaded itemStock is 0, so the cap is 0.
        SpinEdit1.Properties.MaxValue = Math.Min(storageAmount, itemStock)

    End Sub

    ''' <summary>
    ''' Recomputes the destination and its capacity at click time instead of reusing storageAmount,
    ''' so the check reflects the current storage state.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Dim myIndex = 0
        myIndex = cboDeliverTo.SelectedIndex


        Dim isBase As Boolean = False

        Dim myFleet As Integer = 0
        If storageList(0) = -1 Then
            If myIndex = 0 Then
                isBase = True
            Else
                myFleet = storageList(myIndex)
            End If
        Else
            myFleet = storageList(myIndex + 1)
        End If

        If isBase = True Then
            storageAmount = base_get_avail_commod_storage(myICAO)
        Else
            storageAmount = fleet_Get_Cargo_Capacity(myFleet)
        End If


        If storageAmount <= 0 Then

            MessageBox("There is no free storage capacity for this base/aircraft", "No space available!", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        Else

            ' Reduces the requested quantity to the free space before buying.
            If SpinEdit1.EditValue > storageAmount Then
                SpinEdit1.EditValue = storageAmount
            End If

            Dim Result = buy_commod(SpinEdit1.EditValue, myICAO, myCommod, isBase, myFleet)

            If Result = True Then
                ' Keeps an open bases window's stock list in step with the purchase.
                If isMyBasesOpen = True Then
                    myBases.populate_stock("")
                End If
                MessageBox("Commodities Purchased!", "Transaction Completed!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else

            End If
            ' Lists are reloaded whether or not buy_commod reports success.
            refresh_all()
        End If

    End Sub


    Private Sub GridView2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView2.FocusedRowChanged
        Dim myRow As DataRow = GridView2.GetDataRow(GridView2.FocusedRowHandle)
        If myRow Is Nothing Then
            Exit Sub
        Else
            Dim isBase As Boolean = False
            ' ID is a BaseCargoId or a FleetCargoId, depending on the row's Location.
            Dim myId As Integer = myRow("ID")
            If myRow("Location") = "Base" Then
                isBase = True
            End If
            pop_sell_specifics(myId, isBase)

        End If

    End Sub

    ''' <summary>
    ''' Loads one held cargo row from FleetCargo or BaseCargo, prices it at this airport with the
    ''' sell bonus, and offers the whole held quantity for sale.
    ''' </summary>
    Public Sub pop_sell_specifics(myID As Integer, isBase As Boolean)

        Dim tmpConn As New SQLiteConnection(myPlayerConnectionString)
        tmpConn.Open()
        Dim CommodDesc As String = ""

        If isBase = False Then

            Dim getCommodCmd As New SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoId = " & myID.ToString, tmpConn)
            Dim getCommodReader As SQLiteDataReader = getCommodCmd.ExecuteReader

            ' Reset first, so a missing row shows a zero price and quantity.
            itemPrice = 0
            itemQuant = 0

            If getCommodReader.HasRows = True Then
                getCommodReader.Read()

                CommodDesc = fn_GetCargoVerboseForId(getCommodReader.Item("FleetCargoCommodId"))
                itemPrice = commod_Get_Price(getCommodReader.Item("FleetCargoCommodId"), myICAO)
                itemQuant = getCommodReader.Item("FleetCargoQuantity")
            End If
            getCommodReader.Close()

        Else
            Dim getCommodCmd As New SQLiteCommand("SELECT * FROM BaseCargo WHERE BaseCargoId = " & myID.ToString, tmpConn)
            Dim getCommodReader As SQLiteDataReader = getCommodCmd.ExecuteReader

            itemPrice = 0
            itemQuant = 0

            If getCommodReader.HasRows = True Then
                getCommodReader.Read()

                CommodDesc = fn_GetCargoVerboseForId(getCommodReader.Item("BaseCargoType"))
                itemPrice = commod_Get_Price(getCommodReader.Item("BaseCargoType"), myICAO)
                itemQuant = getCommodReader.Item("BaseCargoQuantity")
            End If
            getCommodReader.Close()

        End If

        tmpConn.Close()

        If SellSkillMod > 0 Then
            ' Bonus example: a price of 40 with SellSkillMod 10 gives 40/100*110 = 44.00.
            itemPrice = (itemPrice / 100) * (100 + SellSkillMod)
            itemPrice = Math.Round(itemPrice, 2)
        End If


        Me.txtSellEdit.Text = CommodDesc
        ' The sale cap is the full held quantity; no storage limit applies when selling.
        SellSpinEdit.Properties.MaxValue = itemQuant

        If itemQuant > SellSpinEdit.Value Then
            SellSpinEdit.Value = itemQuant
        End If

        If itemQuant = 0 Then
            SellSpinEdit.Value = 0
        End If


        Me.lblSellPrice.Text = FormatCurrency(itemPrice, 2)
        Me.txtSellPrice.Text = FormatCurrency(itemPrice * SellSpinEdit.EditValue, 2)

    End Sub

    Private Sub GridControl2_Click(sender As Object, e As EventArgs) Handles GridControl2.Click

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        Dim ID As Integer = Me.GridView2.GetFocusedRowCellValue("ID")
        Dim commodID As Integer = Me.GridView2.GetFocusedRowCellValue("commodId")
        Dim fleetID As Integer = Me.GridView2.GetFocusedRowCellValue("fleetId")
        Dim isBase As Boolean = False

        ' Base rows were written with fleetId 0 in populate_sell_list.
        If fleetID = 0 Then
            isBase = True
        End If

        ' The price argument is commod_Get_Price called directly, not the bonus-adjusted itemPrice
        ' shown in lblSellPrice.
        Dim myVar = sell_commod(SellSpinEdit.EditValue, commod_Get_Price(commodID, myICAO), commodID, myICAO, fleetID, isBase, ID, 0, 0)
        If myVar = True Then
            MessageBox("Commodity Sold Successfully!", "Commodity Sold", MessageBoxButtons.OK, MessageBoxIcon.Information)
            refresh_all()
        Else
            MessageBox("This Commodity cannot be sold here!", "Commodity Unable to be Sold", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' The storage list is rebuilt before update_storage_available because that routine indexes
    ''' storageList by the combo selection; both grids are then requeried.
    ''' </summary>
    Public Sub refresh_all()
        populate_storage_list()
        update_storage_available()
        populate_commod_list()
        populate_sell_list()
    End Sub

    Private Sub SellSpinEdit_EditValueChanged(sender As Object, e As EventArgs) Handles SellSpinEdit.EditValueChanged

    End Sub

    Private Sub XtraTabControl1_Click(sender As Object, e As EventArgs) Handles XtraTabControl1.Click

    End Sub

End Class
