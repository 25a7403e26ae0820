Imports Devart.Data.SQLite

''' <summary>
''' The commodity marketplace: the market prices and stock of every airport where the company can
''' trade, that is where it has an open base or an aircraft on the ground (the places the buy and
''' sell dialog, frmCommodBuySell, delivers to and sells from). Buy and Sell open that dialog for
''' the chosen row's airport.
''' </summary>
Public Class frmOpenMarket

    Dim myMarketTable As New DataTable

    Private Sub frmOpenMarket_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' frmMain opens this window through a variable of its own, so the shared one is set here
        ' and the next click brings this window forward.
        myCommodMarket = Me
        isMyCommodMarketOpen = True

        setup_tables()
        populate_market()
    End Sub

    Private Sub frmOpenMarket_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        isMyCommodMarketOpen = False
    End Sub

    ''' <summary>
    ''' Call this only once per form, since adding a column name that already exists throws.
    ''' </summary>
    Sub setup_tables()
        With myMarketTable
            .Columns.Add("Id", GetType(Integer))
            .Columns.Add("CargoId", GetType(Integer))
            .Columns.Add("ICAO")
            .Columns.Add("Airport")
            .Columns.Add("Commodity")
            .Columns.Add("Price", GetType(Decimal))
            .Columns.Add("Stock", GetType(Integer))
        End With
        GridControl1.DataSource = myMarketTable
        GridView1.Columns("Id").Visible = False
        GridView1.Columns("CargoId").Visible = False
        GridView1.Columns("Price").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridView1.Columns("Price").DisplayFormat.FormatString = "c2"
    End Sub

    ''' <summary>
    ''' The airports come from the company save (open bases, aircraft not flying); their prices come
    ''' from the static database.
    ''' </summary>
    Public Sub populate_market()
        myMarketTable.Rows.Clear()

        Dim myAirports As New List(Of String)
        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCmd As New SQLiteCommand("SELECT BaseICAO AS ICAO FROM Base WHERE BaseInactive = 0 UNION SELECT FleetLocation FROM Fleet WHERE FleetIsFlying = 0", myConn)
        Dim dr As SQLiteDataReader = myCmd.ExecuteReader
        Do While dr.Read
            If Not IsDBNull(dr("ICAO")) AndAlso dr("ICAO") <> "" Then myAirports.Add(dr("ICAO"))
        Loop
        dr.Close()
        myConn.Close()

        Dim myStaticConn As New SQLiteConnection(myStaticConnectionString)
        myStaticConn.Open()
        Dim myPriceCmd As New SQLiteCommand("SELECT AirportPrices.*, CargoType.CargoTypeDesc FROM AirportPrices LEFT OUTER JOIN CargoType ON AirportPrices.AirportPricesCargoId = CargoType.CargoTypeId WHERE AirportPricesICAO = @icao AND AirportPricesPrice > 0 ORDER BY CargoType.CargoTypeDesc", myStaticConn)
        For Each myICAO As String In myAirports
            Dim myName As String = Airport_Get_Long_Name(myICAO)
            myPriceCmd.Parameters.Clear()
            myPriceCmd.Parameters.AddWithValue("@icao", myICAO)
            dr = myPriceCmd.ExecuteReader
            Do While dr.Read
                Dim myrow As DataRow = myMarketTable.NewRow
                myrow("Id") = dr("AirportPricesId")
                myrow("CargoId") = dr("AirportPricesCargoId")
                myrow("ICAO") = myICAO
                myrow("Airport") = myName
                myrow("Commodity") = dr("CargoTypeDesc")
                myrow("Price") = dr("AirportPricesPrice")
                myrow("Stock") = dr("AirportPricesStockCurrent")
                myMarketTable.Rows.Add(myrow)
            Loop
            dr.Close()
        Next
        myStaticConn.Close()

        GridView1.BestFitColumns()
        populate_market_detail()
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        populate_market_detail()
    End Sub

    ''' <summary>
    ''' The most that can be bought is the airport's stock; the most that can be sold is the free
    ''' stock the company holds there, at its base and on its parked aircraft. A button with
    ''' nothing to trade is disabled.
    ''' </summary>
    Sub populate_market_detail()
        Dim myICAO As String = GridView1.GetFocusedRowCellValue("ICAO")
        If myICAO = "" Then
            btnBuy.Enabled = False
            btnBuy.Text = "Buy"
            btnSell.Enabled = False
            btnSell.Text = "Sell"
            Exit Sub
        End If

        Dim myStock As Integer = GridView1.GetFocusedRowCellValue("Stock")
        If myStock > 0 Then
            btnBuy.Enabled = True
            btnBuy.Text = "Buy (max: " & FormatNumber(myStock, 0) & ")"
        Else
            btnBuy.Enabled = False
            btnBuy.Text = "Buy"
        End If

        Dim myOwned As Double = commod_Get_owned_stock_at_airport(GridView1.GetFocusedRowCellValue("CargoId"), myICAO, True, 0)
        If myOwned > 0 Then
            btnSell.Enabled = True
            btnSell.Text = "Sell (max: " & FormatNumber(myOwned, 0) & ")"
        Else
            btnSell.Enabled = False
            btnSell.Text = "Sell"
        End If
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        populate_market()
    End Sub

    Private Sub btnBuy_Click(sender As Object, e As EventArgs) Handles btnBuy.Click
        open_buy_sell(False)
    End Sub

    Private Sub btnSell_Click(sender As Object, e As EventArgs) Handles btnSell.Click
        open_buy_sell(True)
    End Sub

    ''' <summary>
    ''' Opens the buy and sell dialog for the chosen row's airport, on its Sell page when sell is
    ''' True, and reloads the market afterwards, since the dialog changes stock and holdings.
    ''' </summary>
    Sub open_buy_sell(ByVal sell As Boolean)
        Dim myICAO As String = GridView1.GetFocusedRowCellValue("ICAO")
        If myICAO = "" Then Exit Sub

        Dim myForm As New frmCommodBuySell(myICAO, sell)
        myForm.StartPosition = FormStartPosition.CenterParent
        myForm.ShowDialog()
        myForm.Dispose()

        populate_market()
    End Sub

End Class
