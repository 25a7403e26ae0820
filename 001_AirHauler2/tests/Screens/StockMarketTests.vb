Public Class StockMarketTests
    Inherits WindowTest

    <Fact>
    Public Sub SharesAreBoughtSoldAndHeldAtTheQuotedPrices()
        NewCompany()
        Dim faults As New List(Of Exception)
        Dim onFault As Threading.ThreadExceptionEventHandler = Sub(s, e) faults.Add(e.Exception)
        AddHandler Application.ThreadException, onFault
        Using service As New OnlineServiceStandIn()
            Dim m = OpenFromRibbon(Of frmStockMarkets)(myMainForm.BarButtonItem14)
            RemoveHandler Application.ThreadException, onFault
            Assert.Empty(faults)
            Assert.Equal({"ANY", "NYSE", "TSX"}, m.cboExchange.Properties.Items.Cast(Of Object)().Select(Function(x) CStr(x)).ToArray())

            ' Two symbols' prices, and the graph of one over a week and over six months.
            m.XtraTabControl1.SelectedTabPage = m.XtraTabPage2
            Dim ba As Double = ShowSymbol(m, "BA")
            m.CheckEdit7.Checked = True
            Dim week = CType(m.ChartControl2.Series(0).DataSource, DataTable)
            m.CheckEdit6.Checked = True
            Dim halfYear = CType(m.ChartControl2.Series(0).DataSource, DataTable)
            Assert.InRange(week.Rows.Count, 4, 6)
            Assert.InRange(halfYear.Rows.Count, 120, 132)
            Assert.All(week.Rows.Cast(Of DataRow)(), Sub(r) Assert.InRange(CDate(r("Date")), Today.AddDays(-7), Today))
            Dim dal As Double = ShowSymbol(m, "DAL")
            Assert.NotEqual(ba, dal)

            ' Buying 25 BA and 10 DAL, then selling 10 BA: the price with the 2% fee, from and to personal cash.
            Dim cash As Double = player_getCash()
            Trade(m, "BA", buy:=True, shares:=25)
            Trade(m, "DAL", buy:=True, shares:=10)
            Trade(m, "BA", buy:=False, shares:=10)
            Assert.Equal(cash - 25 * ba * 1.02 - 10 * dal * 1.02 + 10 * ba * 0.98, player_getCash(), 1)
            Assert.Equal(3L, CLng(PlayerScalar("SELECT COUNT(*) FROM PersonalLedger WHERE PLedgerDescription LIKE '%Shares%'")))
            Assert.Equal(15.0, CDbl(PlayerScalar("SELECT StockPosition FROM Stock WHERE StockSymbol = 'BA'")))

            ' Refused as the code does: a sale is cut to the shares held, a buy beyond personal cash is not made.
            cash = player_getCash()
            Trade(m, "BA", buy:=False, shares:=100, confirm:=DialogResult.No)
            Assert.StartsWith("Sell 15 shares", BoxTexts.Last())
            Trade(m, "DAL", buy:=True, shares:=CInt(cash / dal) + 1)
            Assert.Equal("Not enough Personal Cash", BoxCaptions.Last())
            Assert.Equal(cash, player_getCash(), 2)
            Assert.Equal(10.0, CDbl(PlayerScalar("SELECT StockPosition FROM Stock WHERE StockSymbol = 'DAL'")))

            ' The portfolio revalues the holdings at the quoted prices as it opens: saved values are stale.
            PlayerExecute("UPDATE Stock SET StockValue = 0")
            Dim p = OpenFromRibbon(Of frmPortfolio)(myMainForm.BarButtonItem13)
            Dim held = Enumerable.Range(0, p.GridView1.RowCount).ToDictionary(Function(r) CStr(p.GridView1.GetRowCellValue(r, "StockSymbol")), Function(r) CDbl(p.GridView1.GetRowCellValue(r, "StockValue")))
            Assert.Equal({"BA", "DAL"}, held.Keys.OrderBy(Function(x) x).ToArray())
            Assert.Equal(15 * ba, held("BA"), 2)
            Assert.Equal(10 * dal, held("DAL"), 2)
        End Using
    End Sub

    ' The intraday quote of a symbol, one line without a header, gives one row at the quoted price,
    ' each of three times it is asked for in turn.
    <Fact>
    Public Sub TheIntradayQuoteGivesARowAtTheQuotedPrice()
        NewCompany()
        Using service As New OnlineServiceStandIn()
            Dim quoted As Double = stock_get_price_for_symbol("BA", "").Price
            For i = 1 To 3
                Dim intraday As DataTable = stock_get_intraday("BA", "")
                Assert.Equal(1, intraday.Rows.Count)
                Assert.Equal(quoted, CDbl(intraday.Rows(0)("Price")), 2)
            Next
        End Using
    End Sub

    ' A history page that sets no cookie B: the download is still asked for, and its prices make the graph.
    <Fact>
    Public Sub AHistoryPageWithoutTheCookieStillGivesTheGraph()
        NewCompany()
        Dim root As String = Path.Combine(Path.GetDirectoryName(playerDBPath), "quotes")
        Directory.CreateDirectory(Path.Combine(root, "quote", "AAPL"))
        Directory.CreateDirectory(Path.Combine(root, "v7", "finance", "download"))
        File.WriteAllText(Path.Combine(root, "quote", "AAPL", "history"), "<html><body>AAPL historical prices</body></html>")
        File.WriteAllText(Path.Combine(root, "v7", "finance", "download", "BA"), "Date,Open,High,Low,Close" & vbLf & Today.ToString("yyyy-MM-dd") & ",1,3,1,2")
        Dim server As New WebServer With {.VirtualRoot = root, .Port = FreePort()}
        server.StartWebServer()
        StockQuoteURL = "http://127.0.0.1:" & server.Port & "/"
        Assert.Equal(2.0, CDbl(stock_get_graph_data("BA", "", "week").Rows.Cast(Of DataRow)().Single()("Price")))
    End Sub

    ' Focuses the symbol's row of the stock list and returns the price shown for it, checking its graph has prices.
    Private Function ShowSymbol(m As frmStockMarkets, symbol As String) As Double
        Dim row = Enumerable.Range(0, m.GridView1.RowCount).First(Function(r) CStr(m.GridView1.GetRowCellValue(r, "Symbol")) = symbol)
        m.GridView1.FocusedRowHandle = row
        Dim graph = CType(m.ChartControl2.Series(0).DataSource, DataTable)
        Assert.All(graph.Rows.Cast(Of DataRow)(), Sub(r) Assert.True(CSng(r("Price")) > 0))
        Assert.True(CDbl(m.LabelControl6.Text) > 0)
        Return CDbl(m.LabelControl6.Text)
    End Function

    ' Buys or sells a number of shares of the symbol through Buy/Sell Stock, answering its question with confirm.
    Private Sub Trade(m As frmStockMarkets, symbol As String, buy As Boolean, shares As Integer, Optional confirm As DialogResult = DialogResult.Yes)
        ShowSymbol(m, symbol)
        Answer(Of frmTradeStock)(Sub(t)
                                     If buy Then t.chkBuy.Checked = True Else t.chkSell.Checked = True
                                     t.CalcEdit1.Value = shares
                                     t.SimpleButton1.PerformClick()
                                 End Sub)
        AnswerMessageBoxes(confirm, DialogResult.OK)
        m.SimpleButton1.PerformClick()
        AnswerMessageBoxes()
    End Sub
End Class
