''' <summary>
''' Lists the player's stock holdings from the Stock table in a grid. For the focused row, it shows
''' price details, the held position and its value, and a stock chart. Loading sets the shared
''' isMyPortfolioOpen flag, fills the grid, and then refreshes and saves each listed stock's price
''' before filling the grid again. Focus changes and a completed trade dialog rebuild the detail
''' labels and the chart, while the four check edits choose the chart period. Closing the form
''' clears the open flag.
''' </summary>
Public Class frmPortfolio
    ''' <summary>
    ''' Set only when a grid row gains focus, and handed to the trade dialog. Until then the symbol
    ''' is Nothing, which compares equal to "" so the trade button does nothing.
    ''' </summary>
    Private currentSymbol As String
    Private currentExchange As String
    Private currentCountry As String

    Private Sub frmPortfolio_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        isMyPortfolioOpen = False
    End Sub

    Private Sub frmPortfolio_Load(sender As Object, e As EventArgs) Handles Me.Load
        isMyPortfolioOpen = True
        ' The grid must be filled first, because the price update walks the grid's rows; on an
        ' empty grid it would update nothing.
        populate_stocks()
        update_portfolio_prices()
    End Sub

    Public Sub populate_stocks()
        ' The connection string is reassigned before every Fill, so each refill reads through
        ' myPlayerConnectionString.
        StockTableAdapter.Connection.ConnectionString = myPlayerConnectionString
        StockTableAdapter.Fill(PlayerDataSet.Stock)
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell

    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Dim thisSymbol = GridView1.GetFocusedRowCellValue("StockSymbol")
        currentSymbol = thisSymbol
        currentCountry = GridView1.GetFocusedRowCellValue("StockCountry")
        currentExchange = GridView1.GetFocusedRowCellValue("StockExchange")
        Dim thisTemplate = stock_get_price_for_symbol(thisSymbol, "")
        LabelControl9.Text = GridView1.GetFocusedRowCellValue("StockCompany")
        LabelControl8.Text = thisTemplate.PercentageChange
        LabelControl6.Text = thisTemplate.Price
        ' The timestamp is converted to UTC before formatting, which is why the label says
        ' "(UTC)".
        LabelControl5.Text = "at " & thisTemplate.PriceTimestamp.ToUniversalTime.ToShortTimeString & " (UTC)"
        LabelControl7.Text = "Range: " & thisTemplate.DayRange

        Dim thisStock As New StockRecord(thisSymbol)
        ' The value is position times price in the current culture's currency format, rounded to
        ' two places. For example, 10 shares at 12.5 show as 125.00 with the currency symbol.
        LabelControl10.Text = "Current Holding: " & thisStock.Position.ToString & "  (" & FormatCurrency(thisStock.Position * thisTemplate.Price, 2) & ")"

        populate_individual_market_graph(GridView1.GetFocusedRowCellValue("StockSymbol"))
    End Sub

    Sub populate_individual_market_graph(mysymbol As Object)
        'ChartControl3

        Dim expression As String = "6 months"
        If CheckEdit1.Checked Then
            expression = "week"
        ElseIf CheckEdit2.Checked Then
            expression = "month"
        ElseIf CheckEdit3.Checked Then
            expression = "6 months"
        ElseIf CheckEdit4.Checked Then
            expression = "year"
        End If

        ' The data source and old series are cleared first so the chart never keeps a series from
        ' the previously focused symbol.
        ChartControl3.DataSource = Nothing
        Dim thisTable = stock_get_graph_data(mysymbol, "", expression)
        ChartControl3.Series.Clear()

        Dim mySeries As New DevExpress.XtraCharts.Series("Series1", DevExpress.XtraCharts.ViewType.Stock)
        ChartControl3.Series.Add(mySeries)

        mySeries.DataSource = thisTable
        mySeries.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        mySeries.ArgumentDataMember = "Date"
        mySeries.ValueScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        ' The stock view takes its values in this order: Low, High, Open, Close.
        mySeries.ValueDataMembers.AddRange(New String() {"Low", "High", "Open", "Close"})
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If currentSymbol = "" Then Exit Sub
        ' The price is read before the dialog opens, so after a trade the labels show this earlier
        ' price, while the holding is re-read from a fresh StockRecord.
        Dim thisTemplate = stock_get_price_for_symbol(currentSymbol, "")
        Dim thisForm As New frmTradeStock(currentSymbol, currentExchange, currentCountry)
        thisForm.StartPosition = FormStartPosition.CenterParent
        If thisForm.ShowDialog = Windows.Forms.DialogResult.OK Then
            LabelControl9.Text = GridView1.GetFocusedRowCellValue("StockCompany")
            LabelControl8.Text = thisTemplate.PercentageChange
            LabelControl6.Text = thisTemplate.Price
            LabelControl5.Text = "at " & thisTemplate.PriceTimestamp.ToUniversalTime.ToShortTimeString & " (UTC)"
            LabelControl7.Text = "Range: " & thisTemplate.DayRange

            Dim thisStock As New StockRecord(currentSymbol)
            LabelControl10.Text = "Current Holding: " & thisStock.Position.ToString & "  (" & FormatCurrency(thisStock.Position * thisTemplate.Price, 2) & ")"

            populate_individual_market_graph(GridView1.GetFocusedRowCellValue("StockSymbol"))
            myPortfolio.populate_stocks()
        End If
        ' A form shown with ShowDialog is not disposed on close, so it is disposed here on both OK
        ' and cancel.
        thisForm.Dispose()
    End Sub

    ''' <summary>
    ''' Each period check edit rebuilds the chart for the focused symbol whenever its state changes.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        populate_individual_market_graph(GridView1.GetFocusedRowCellValue("StockSymbol"))
    End Sub

    Private Sub CheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2.CheckedChanged
        populate_individual_market_graph(GridView1.GetFocusedRowCellValue("StockSymbol"))
    End Sub

    Private Sub CheckEdit3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit3.CheckedChanged
        populate_individual_market_graph(GridView1.GetFocusedRowCellValue("StockSymbol"))
    End Sub

    Private Sub CheckEdit4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit4.CheckedChanged
        populate_individual_market_graph(GridView1.GetFocusedRowCellValue("StockSymbol"))
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        populate_stocks()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        update_portfolio_prices()
    End Sub

    Sub update_portfolio_prices()
        Dim i As Integer = 0
        ' For each grid row, a StockRecord is built from its symbol, its price is fetched and it
        ' is saved.
        For i = 0 To GridView1.RowCount - 1
            Dim thisStock As New StockRecord(GridView1.GetRowCellValue(i, "StockSymbol"))
            thisStock.get_current_price()
            thisStock.Save()
        Next
        ' Refills the grid so it shows the prices just saved.
        populate_stocks()
    End Sub
End Class
