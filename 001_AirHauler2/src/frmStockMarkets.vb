' Lists the rows of the StockCodes table in a grid, filtered by exchange, country, symbol prefix
' and company prefix. It shows a price panel and a line chart for a chosen market index. It also
' shows a price panel, current holding, line chart and candlestick chart for the stock in the
' focused grid row. populate_stock_for_symbol stores the focused row's symbol, company, exchange
' and country in the current* fields, and the trade button reads them to open frmTradeStock.
' do_set_myindexsymbol writes myindexsymbol, which the index chart then reads. Load fills the
' filter combos before the first listing query and market refresh run.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraCharts
Imports Devart.Data.SQLite

Public Class frmStockMarkets
    ''' <summary>
    ''' Index symbol for the market panel and chart; "^FTSE" is kept whenever the index combo text
    ''' matches no case in do_set_myindexsymbol.
    ''' </summary>
    Private myindexsymbol As String = "^FTSE"

    ''' <summary>
    ''' Exchange and country values for the filter combos, each with "ANY" at index 0 followed by
    ''' the distinct values from StockCodes.
    ''' </summary>
    Private ExchangeList(0) As String
    Private CountryList(0) As String

    ''' <summary>
    ''' Copied from the focused grid row by populate_stock_for_symbol, so the trade button acts on
    ''' the last stock shown rather than re-reading the grid.
    ''' </summary>
    Private currentSymbol As String = ""
    Private currentCompany As String = ""
    Private currentExchange As String = ""
    Private currentCountry As String = ""

    ''' <summary>
    ''' Clears the shared open-flag so other forms stop treating this form as live.
    ''' </summary>
    Private Sub frmStockMarkets_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        isMyStockMarketOpen = False
    End Sub

    Private Sub frmStockMarkets_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isMyStockMarketOpen = True

        ' The combos are filled first, then the listing runs a query that reads their text, then
        ' the index panel is filled.
        Me.populate_stock_combos()
        Me.populate_stock_listing()
        Me.populate_market_data()

    End Sub

    Sub populate_stock_combos()
        Dim i As Integer = 0
        Dim j As Integer = 0

        ' Both arrays restart at one slot holding "ANY". The readers grow them by one slot per
        ' distinct value, so two exchanges give an ExchangeList of length 3.
        ReDim ExchangeList(i)
        ExchangeList(i) = "ANY"
        i = i + 1

        ReDim CountryList(j)
        CountryList(j) = "ANY"
        j = j + 1

        Dim myConn As New SQLiteConnection(myStaticConnectionString)
        myConn.Open()
        ' One command object is reused for both DISTINCT queries by changing CommandText after the
        ' first reader is closed.
        Dim myCommand As New SQLiteCommand("SELECT DISTINCT(Exchange) as EXCH FROM StockCodes", myConn)

        Dim myReader As SQLiteDataReader = myCommand.ExecuteReader()
        While myReader.Read()
            ReDim Preserve ExchangeList(i)
            ExchangeList(i) = myReader("EXCH")
            i = i + 1
        End While
        myReader.Close()

        myCommand.CommandText = "SELECT DISTINCT(Country) As CNT FROM StockCodes"
        myReader = myCommand.ExecuteReader
        Do While myReader.Read
            ReDim Preserve CountryList(j)
            CountryList(j) = myReader("CNT")
            j = j + 1
        Loop

        myReader.Close()

        ' Items are appended without clearing the combos, so a second call would add every value
        ' twice; Load is the only caller.
        For i = 0 To ExchangeList.Count - 1
            cboExchange.Properties.Items.Add(ExchangeList(i))
        Next

        For i = 0 To CountryList.Count - 1
            cboCountry.Properties.Items.Add(CountryList(i))
        Next

        myConn.Close()
        myConn = Nothing

    End Sub
    Sub populate_stock_listing()
        ' Builds a fresh four-column table on each call, so each refilter replaces the grid's data
        ' instead of adding to it.
        Dim mydt As New DataTable("Prices")
        Dim mydc0 As New DataColumn("Symbol")
        mydc0.DataType = Type.GetType("System.String")
        mydt.Columns.Add(mydc0)

        Dim mydc1 As New DataColumn("Company")
        mydc1.DataType = Type.GetType("System.String")
        mydt.Columns.Add(mydc1)

        Dim mydc As New DataColumn("Exchange")
        mydc.DataType = Type.GetType("System.String")
        mydt.Columns.Add(mydc)

        Dim mydc2 As New DataColumn("Country")
        mydc2.DataType = Type.GetType("System.String")
        mydt.Columns.Add(mydc2)

        Dim myConn As New SQLiteConnection(myStaticConnectionString)
        myConn.Open()

        ' "1=1" lets every optional condition be appended with a leading AND, whichever ones are
        ' active.
        Dim my_filter As String = " WHERE 1=1"
        If cboExchange.Text <> "ANY" Then my_filter = my_filter & " AND Exchange = :exchange"
        If cboCountry.Text <> "ANY" Then my_filter = my_filter & " AND Country = :country"
        ' Symbol and company use prefix matching: typing "BA" binds "BA%" and matches "BARC" but
        ' not "ABA".
        If txtSymbol.Text <> "" Then my_filter = my_filter & " AND Symbol LIKE :symbol"
        If txtCompany.Text <> "" Then my_filter = my_filter & " AND Name LIKE :company"

        Dim myCommand As New SQLiteCommand("SELECT * FROM StockCodes" & my_filter, myConn)
        ' These checks repeat the filter checks exactly, so each placeholder added to the WHERE
        ' clause gets a matching parameter and none are left unbound.
        If cboExchange.Text <> "ANY" Then myCommand.Parameters.AddWithValue("exchange", cboExchange.Text)
        If cboCountry.Text <> "ANY" Then myCommand.Parameters.AddWithValue("country", cboCountry.Text)
        If txtSymbol.Text <> "" Then myCommand.Parameters.AddWithValue("symbol", txtSymbol.Text & "%")
        If txtCompany.Text <> "" Then myCommand.Parameters.AddWithValue("company", txtCompany.Text & "%")
        Dim myReader As SQLiteDataReader = myCommand.ExecuteReader()
        Do While myReader.Read
            Dim mydr As DataRow = mydt.NewRow()
            mydr("Symbol") = myReader("Symbol")
            ' The table's Name column is shown under the grid's Company column.
            mydr("Company") = myReader("Name")
            mydr("Exchange") = myReader("Exchange")
            mydr("Country") = myReader("Country")
            mydt.Rows.Add(mydr)
        Loop
        myReader.Close()
        myConn.Close()

        GridControl1.DataSource = mydt

        ' Rebinding the grid can move the focused row, so the stock detail panel is refreshed from
        ' whichever row is focused after the new data is bound.
        Me.populate_stock_for_symbol(GridView1.GetFocusedRowCellValue("Symbol"), GridView1.GetFocusedRowCellValue("Company"), GridView1.GetFocusedRowCellValue("Country"), GridView1.GetFocusedRowCellValue("Exchange"))

        GridView1.BestFitColumns()
    End Sub
    ''' <summary>
    ''' Returns False when the text has no matching case, such as "Hang Seng" from the designer list;
    ''' myindexsymbol then keeps its previous value.
    ''' </summary>
    Public Function do_set_myindexsymbol()
        Select Case ComboBoxEdit1.Text
            Case "Nasdaq"
                myindexsymbol = "^IXIC"
            Case "FTSE 100"
                myindexsymbol = "^FTSE"
            Case "LSE"
                myindexsymbol = "^LSE"
            Case "NYSE"
                myindexsymbol = "^NYA"
            Case "DAX30"
                myindexsymbol = "^GDAXI"
            Case "S&P 100"
                myindexsymbol = "^OEX"
            Case "S&P 500"
                myindexsymbol = "^GSPC"
            Case "CAC 40"
                myindexsymbol = "^FCHI"
            Case "Nikkei 225"
                myindexsymbol = "^N225"
            Case "Straits Times"
                myindexsymbol = "^STI"
            Case "S&P Comp Canada"
                myindexsymbol = "^GSPTSE"
            Case "S&P 60 Canada"
                myindexsymbol = "^TX60.TS"
            Case Else
                Return False
        End Select

        Return True
    End Function

    Sub populate_market_data()
        ' When the index text has no case, the labels keep their old values and the chart is
        ' redrawn with the previous myindexsymbol.
        If Me.do_set_myindexsymbol() = False Then
            populate_market_graph()
            Exit Sub
        End If

        ' The exchange argument is empty for index symbols, unlike the per-stock lookup, which
        ' passes the row's exchange.
        Dim myprice As stockEntryTemplate = stock_get_price_for_symbol(myindexsymbol, "")
        lblTickerSymbol.Text = ComboBoxEdit1.Text
        lblDayAdj.Text = myprice.PercentageChange
        lblPrice.Text = myprice.Price
        ' The price timestamp is shown as a short UTC time, such as "at 14:30 (UTC)".
        lblPriceTimestamp.Text = "at " & myprice.PriceTimestamp.ToUniversalTime.ToShortTimeString & " (UTC)"
        lblDayRange.Text = "Range: " & myprice.DayRange

        populate_market_graph()
    End Sub
    Sub populate_market_graph()
        ' Leaves without drawing when the ticker label has no text object.
        If lblTickerSymbol.Text Is Nothing Then Exit Sub

        ' The first checked box wins in the order 2, 3, 4, and "week" is the default. With
        ' CheckEdit3 and CheckEdit4 both checked the range is "6 months"; with none of the three
        ' checked (CheckEdit1) it is "week".
        Dim myrange As String = "week"
        If CheckEdit2.Checked = True Then
            myrange = "month"
        ElseIf CheckEdit3.Checked = True Then
            myrange = "6 months"
        ElseIf CheckEdit4.Checked = True Then
            myrange = "year"
        End If

        ' The old binding is dropped, and all series are rebuilt below, so each redraw shows one
        ' line series for the current symbol and range.
        ChartControl1.DataSource = Nothing

        Dim myDataTable As DataTable = stock_get_graph_data(myindexsymbol, "", myrange)

        ChartControl1.Series.Clear()
        Dim View As New DevExpress.XtraCharts.Series("Series1", DevExpress.XtraCharts.ViewType.Line)

        ChartControl1.Series.Add(View)

        View.DataSource = myDataTable

        View.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        ' The chart binds to the "Date" and "Price" columns of the table returned by
        ' stock_get_graph_data.
        View.ArgumentDataMember = "Date"

        View.ValueScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        View.ValueDataMembers.AddRange(New String() {"Price"})
    End Sub

    ''' <summary>
    ''' Any change to the index choice or range boxes reloads the index price labels as well as the
    ''' chart.
    ''' </summary>
    Private Sub ComboBoxEdit1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        populate_market_data()
    End Sub

    Private Sub CheckEdit1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit1.CheckedChanged
        populate_market_data()
    End Sub

    Private Sub CheckEdit2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit2.CheckedChanged
        populate_market_data()
    End Sub
    Private Sub CheckEdit3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit3.CheckedChanged
        populate_market_data()
    End Sub
    Private Sub CheckEdit4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit4.CheckedChanged
        populate_market_data()
    End Sub

    ''' <summary>
    ''' Each filter change reruns the full listing query, so every keystroke in the symbol or
    ''' company box queries the database again.
    ''' </summary>
    Private Sub cboExchange_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboExchange.SelectedIndexChanged
        Me.populate_stock_listing()
    End Sub
    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        Me.populate_stock_listing()
    End Sub
    Private Sub txtSymbol_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSymbol.EditValueChanged
        Me.populate_stock_listing()
    End Sub
    Private Sub txtCompany_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCompany.EditValueChanged
        Me.populate_stock_listing()
    End Sub


    ''' <summary>
    ''' Setting the text boxes fires their EditValueChanged handlers, which rerun the listing with
    ''' the cleared filters.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        cboExchange.Text = "ANY"
        cboCountry.Text = "ANY"
        txtSymbol.Text = ""
        txtCompany.Text = ""
    End Sub

    Private Sub GridControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl1.Click
    End Sub

    ''' <summary>
    ''' Keeps the detail panel, holding and stock charts in step with grid navigation.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Me.populate_stock_for_symbol(GridView1.GetFocusedRowCellValue("Symbol"), GridView1.GetFocusedRowCellValue("Company"), GridView1.GetFocusedRowCellValue("Country"), GridView1.GetFocusedRowCellValue("Exchange"))
    End Sub
    ''' <summary>
    ''' The parameters are untyped because they receive grid cell values directly.
    ''' </summary>
    Sub populate_stock_for_symbol(ByVal mysymbol, ByVal myname, ByVal mycountry, ByVal myexchange)


        currentSymbol = mysymbol
        currentCompany = myname
        currentExchange = myexchange
        currentCountry = mycountry

        Dim myprice As stockEntryTemplate = stock_get_price_for_symbol(mysymbol, myexchange)
        ' Only the local price record gets the country; nothing here stores it back.
        myprice.Country = mycountry
        LabelControl9.Text = myname
        LabelControl8.Text = myprice.PercentageChange
        LabelControl6.Text = myprice.Price
        LabelControl5.Text = "at " & myprice.PriceTimestamp.ToUniversalTime.ToShortTimeString & " (UTC)"
        LabelControl7.Text = "Range: " & myprice.DayRange

        Dim mysr As New StockRecord(mysymbol)

        ' Holding value is position times current price, formatted as currency to 2 decimals: 10
        ' shares at 2.5 show "10  (" followed by 25.00 in the local currency format.
        LabelControl10.Text = "Current Holding: " & mysr.Position.ToString & "  (" & FormatCurrency(mysr.Position * myprice.Price, 2) & ")"

        populate_individual_market_graph(mysymbol)
    End Sub

    Sub populate_individual_market_graph(ByVal mysymbol)
        ' The same first-wins range rule as the index chart, using CheckEdit5, 6 and 8, with
        ' "week" when none is checked (CheckEdit7).
        Dim myrange As String = "week"
        If CheckEdit5.Checked = True Then
            myrange = "month"
        ElseIf CheckEdit6.Checked = True Then
            myrange = "6 months"
        ElseIf CheckEdit8.Checked = True Then
            myrange = "year"
        End If

        ChartControl2.DataSource = Nothing

        ' One fetched table feeds both the line chart and the candlestick chart, so both always
        ' cover the same symbol and range.
        Dim myDataTable As DataTable = stock_get_graph_data(mysymbol, "", myrange)

        ChartControl2.Series.Clear()
        Dim View As New DevExpress.XtraCharts.Series("Series1", DevExpress.XtraCharts.ViewType.Line)

        ChartControl2.Series.Add(View)

        View.DataSource = myDataTable

        View.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        View.ArgumentDataMember = "Date"

        View.ValueScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        View.ValueDataMembers.AddRange(New String() {"Price"})

        ChartControl3.DataSource = Nothing

        ChartControl3.Series.Clear()
        Dim View2 As New DevExpress.XtraCharts.Series("Series1", DevExpress.XtraCharts.ViewType.CandleStick)

        ChartControl3.Series.Add(View2)

        View2.DataSource = myDataTable

        View2.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        View2.ArgumentDataMember = "Date"

        View2.ValueScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        ' Candlestick series take their four values in the order Low, High, Open, Close, so the
        ' table must have columns with those names.
        View2.ValueDataMembers.AddRange(New String() {"Low", "High", "Open", "Close"})
    End Sub

    Sub populate_individual_stock_graph(ByVal mysymbol)


    End Sub

    ''' <summary>
    ''' These handlers redraw only the stock charts, using the focused row's symbol, and leave the
    ''' price labels unchanged.
    ''' </summary>
    Private Sub CheckEdit7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit7.CheckedChanged
        Me.populate_individual_market_graph(GridView1.GetFocusedRowCellValue("Symbol"))
    End Sub

    Private Sub CheckEdit5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit5.CheckedChanged
        Me.populate_individual_market_graph(GridView1.GetFocusedRowCellValue("Symbol"))
    End Sub

    Private Sub CheckEdit6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit6.CheckedChanged
        Me.populate_individual_market_graph(GridView1.GetFocusedRowCellValue("Symbol"))
    End Sub

    Private Sub CheckEdit8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit8.CheckedChanged
        Me.populate_individual_market_graph(GridView1.GetFocusedRowCellValue("Symbol"))
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim mystockprice As stockEntryTemplate = stock_get_price_for_symbol(currentSymbol, "")

        ' The trade dialog is built from the current* fields, so it trades the stock last shown in
        ' the detail panel.
        Dim new_stock_trade As New frmTradeStock(currentSymbol, currentExchange, currentCountry)
        new_stock_trade.StartPosition = FormStartPosition.CenterParent
        ' After a confirmed trade, the detail panel is refreshed to show the new holding, and the
        ' portfolio form's stock list is refreshed too when its open-flag is set.
        If new_stock_trade.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.populate_stock_for_symbol(GridView1.GetFocusedRowCellValue("Symbol"), GridView1.GetFocusedRowCellValue("Company"), GridView1.GetFocusedRowCellValue("Country"), GridView1.GetFocusedRowCellValue("Exchange"))
            If isMyPortfolioOpen = True Then
                myPortfolio.populate_stocks()
            End If
        End If
        ' Disposed explicitly because a form shown with ShowDialog is not disposed when it closes.
        new_stock_trade.Dispose()

    End Sub

    ''' <summary>
    ''' Redraws the index chart only; the index price labels are refreshed by populate_market_data,
    ''' not here.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Me.populate_market_graph()
    End Sub
End Class
