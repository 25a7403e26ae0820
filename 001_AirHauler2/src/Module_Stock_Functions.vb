''' <summary>
''' Fetches share quotes and price histories over HTTP from a CSV quote service and returns them as
''' a stockEntryTemplate record or as DataTables of prices. Each request address is built from a
''' fixed template, passed through stock_url so that a configured StockQuoteURL can take over the
''' host, and then has any placeholders replaced with the symbol or dates.
''' stock_get_price_for_symbol reads one quote line through readWebPage_Return_String, strips commas
''' from inside two quoted fields so the line can be split on commas, and maps the fields by
''' position. The history and intraday functions stream CSV rows through a WebClient into growing
''' arrays and copy those arrays into a table in reverse order. For the exchanges "FTSE" and "LSE",
''' all three divide prices by 100.
''' </summary>
Module Module_Stock_Functions


    ''' <summary>
    ''' Filled only by stock_get_price_for_symbol. A field whose value came back as "N/A", or any
    ''' field left unset after a failure, keeps its default: 0 for numbers and Nothing for strings.
    ''' PercentageChange is kept as text.
    ''' </summary>
    Public Structure stockEntryTemplate
        Dim Symbol As String
        Dim Name As String
        Dim Price As Single
        Dim PriceTimestamp As Date
        Dim DayRange As String
        Dim Open As Single
        Dim PreviousClose As Single
        Dim PercentageChange As String
        Dim Exchange As String
        Dim Country As String
    End Structure


    ''' <summary>
    ''' A quote address as written below, or, with the quote service's address set (StockQuoteURL),
    ''' its path after that address in place of the host.
    ''' </summary>
    Function stock_url(ByVal url As String) As String
        If StockQuoteURL = "" Then Return url
        Return StockQuoteURL & Mid(url, InStr(InStr(url, "//") + 2, url, "/") + 1)
    End Function

    Public Sub add_portfolio_entry()

    End Sub


    ''' <summary>
    ''' Any exception is swallowed, and the function then returns a default stockEntryTemplate. This
    ''' includes the one thrown when the parsing below gets the empty string that
    ''' readWebPage_Return_String returns after a failed download. myExchange is used only to decide
    ''' the scaling by 100.
    ''' </summary>
    Function stock_get_price_for_symbol(ByVal mySymbol As String, myExchange As String) As stockEntryTemplate
        Try
            Dim url As String = ""
            url = stock_url("http://download.finance.yahoo.com/d/quotes.csv?s=[mySymbol]&f=snlmopp2")
            url = Replace(url, "[mySymbol]", mySymbol)
            Dim strURL As String = url
            Dim strCurrentPrice As String = ""
            Dim stockEntity As New stockEntryTemplate

            strCurrentPrice = readWebPage_Return_String(strURL)

            Dim Pstart As Integer = 0
            Dim PEnd As Integer = 0
            'get the price out and reformat it to remove a thousands separator
            Pstart = InStr(strCurrentPrice, ",")
            ' Pstart is the first comma, which follows the symbol. The quoted second field opens
            ' at Pstart+1, so the search for its closing quote starts at Pstart+2.
            PEnd = InStr(Pstart + 2, strCurrentPrice, """")
            ' Example: for a line starting "X","Ab, Cd", Pstart is 4 and the closing quote is at
            ' 12. Mid(…, 6, 6) gives Ab, Cd, which becomes Ab Cd.
            Dim ActualPrice As String = Mid(strCurrentPrice, Pstart + 1 + 1, PEnd - (Pstart + 1 + 1))
            ActualPrice = Replace(ActualPrice, ",", "")
            ' Left keeps everything up to and including the opening quote, and Right(…,
            ' Length-(PEnd-1)) keeps everything from the closing quote on. Only the field's inner
            ' text changes, and later positions shift left by the number of commas removed.
            strCurrentPrice = Left(strCurrentPrice, Pstart + 1) & ActualPrice & Right(strCurrentPrice, strCurrentPrice.Length - (PEnd - 1))


            'now do the same again for the % change value
            Dim Pstart2 As Integer = 0
            Dim PEnd2 As Integer = 0
            'get the price out and reformat it to remove a thousands separator
            Pstart2 = InStr(strCurrentPrice, ",")
            ' The name no longer holds commas, so the first comma is still the one after the
            ' symbol and PEnd2 is the comma after the name. InStr on the Mid gives a relative
            ' position, and adding Pstart2 makes it absolute. Example: for "X","Ab Cd",…, Pstart2
            ' is 4, the comma is at relative position 8, and PEnd2 is 12.
            PEnd2 = InStr(Mid(strCurrentPrice, Pstart2 + 1), ",") + Pstart2
            Pstart = 0
            PEnd = 0
            Pstart = PEnd2
            ' This block therefore cleans the third quoted field, the one later split on " - "
            ' into a time or date part and a price.
            PEnd = InStr(Pstart + 2, strCurrentPrice, """")
            Dim PercentChange As String = Mid(strCurrentPrice, Pstart + 1 + 1, PEnd - (Pstart + 1 + 1))
            Dim IsNegative As Boolean = False
            ' IsNegative records only whether that third field held a comma. Below, it chooses how
            ' the date text is parsed; it plays no part in any sign.
            If InStr(PercentChange, ",") > 0 Then IsNegative = True
            PercentChange = Replace(PercentChange, ",", "")
            strCurrentPrice = Left(strCurrentPrice, Pstart + 1) & PercentChange & Right(strCurrentPrice, strCurrentPrice.Length - (PEnd - 1))




            Dim quoteFields As Object
            ' After both clean-ups, the commas left in the fields cleaned above are only
            ' separators, so indexes 0 to 6 match the seven fields requested by the f= letters. A
            ' comma inside any other quoted field would shift every later index.
            quoteFields = Split(strCurrentPrice, ",")

            stockEntity.Symbol = Replace(quoteFields(0), """", "")
            stockEntity.Name = Replace(quoteFields(1), """", "")

            url = quoteFields(2)
            url = Replace(url, """", "")
            url = Replace(url, "<b>", "")
            url = Replace(url, "</b>", "")
            Dim chunky2 As Object
            ' Example: "4:00pm - 150.00" gives chunky2(0) "4:00pm" and chunky2(1) "150.00". Text
            ' without " - " leaves a single element, so reading chunky2(1) throws and control
            ' lands in the Catch.
            chunky2 = Split(url, " - ")
            ' "N/A" leaves Price at 0. Any other text is converted to Single implicitly, so
            ' non-numeric text throws into the Catch.
            If chunky2(1) = "N/A" Then
            Else
                stockEntity.Price = chunky2(1)
            End If

            If chunky2(0) = "N/A" Then
            Else
                ' Text containing am or pm is taken as a time of day today: the current short date
                ' is put in front, and the combined string is converted to Date.
                If InStr(chunky2(0), "am") > 0 Or InStr(chunky2(0), "pm") Then
                    stockEntity.PriceTimestamp = Date.Now.ToShortDateString & " " & chunky2(0)
                Else
                    ' Other text is treated as a date. If the third field held a comma, the text
                    ' is parsed as it stands. Otherwise the current year is appended first, so
                    ' "Jan 5" is read with this year.
                    If IsNegative = True Then
                        stockEntity.PriceTimestamp = CDate(chunky2(0))
                    Else
                        stockEntity.PriceTimestamp = chunky2(0) & " " & Date.Now.Year
                    End If

                End If
            End If


            stockEntity.DayRange = Replace(quoteFields(3), """", "")

            ' Fields 4 to 6 go to Open, PreviousClose and PercentageChange, and "N/A" leaves each
            ' at its default. Open and PreviousClose are converted from text implicitly.
            If quoteFields(4) <> "N/A" Then
                stockEntity.Open = quoteFields(4)
            End If

            If quoteFields(5) <> "N/A" Then
                stockEntity.PreviousClose = quoteFields(5)
            End If
            If quoteFields(6) <> "N/A" Then
                stockEntity.PercentageChange = Replace(quoteFields(6), """", "")
            End If

            ' Only Price, Open and PreviousClose are scaled, so 1234.5 becomes 12.345. DayRange
            ' and PercentageChange stay as received.
            If myExchange = "FTSE" Or myExchange = "LSE" Then
                stockEntity.Price = stockEntity.Price / 100
                stockEntity.Open = stockEntity.Open / 100
                stockEntity.PreviousClose = stockEntity.PreviousClose / 100
            End If

            Return stockEntity
        Catch ex As Exception

        End Try
    End Function


    ''' <summary>
    ''' The start date depends on period: "week" is 7 days back, "month" 1 month, "6 months" 6
    ''' months and "year" 1 year. Any other value keeps the 7-day default. The end date is always
    ''' now. A cookie from a first request is sent with the CSV download, and rows come out in the
    ''' reverse of file order.
    ''' </summary>
    Function stock_get_graph_data(ByVal mySymbol As String, myExchange As String, period As String) As DataTable
        Dim startDate As Date = Now.AddDays(-7)
        Dim endDate As Date = Now
        Dim isLondon As Boolean = False
        If Right(mySymbol, 2) = ".L" Then isLondon = True
        Dim interval As String = "d"
        Dim timeSeriesFunction As String = ""
        Dim outputSize As String = ""
        Dim intradayInterval As String = ""

        Select Case period
            Case "week"
                startDate = Now.AddDays(-7)
                interval = "h"
                timeSeriesFunction = "TIME_SERIES_DAILY"
                outputSize = "compact"
                intradayInterval = "1min"
            Case "month"
                startDate = Now.AddMonths(-1)
                timeSeriesFunction = "TIME_SERIES_DAILY"
                outputSize = "compact"
                intradayInterval = "60min"
            Case "6 months"
                startDate = Now.AddMonths(-6)
                timeSeriesFunction = "TIME_SERIES_WEEKLY"
                outputSize = "compact"
            Case "year"
                startDate = Now.AddYears(-1)
                timeSeriesFunction = "TIME_SERIES_WEEKLY"
                outputSize = "compact"
        End Select

        Dim Webreader As New Net.WebClient
        Dim s As IO.Stream
        Dim cookieUrl As String = stock_url("https://uk.finance.yahoo.com/quote/AAPL/history")
        ' This history page is requested only for its cookies. The CookieContainer must be set, or
        ' cookieResponse.Cookies stays empty. A failure here is not caught and reaches the caller.
        Dim cookieRequest As Net.HttpWebRequest = CType(Net.WebRequest.Create(cookieUrl), Net.HttpWebRequest)
        cookieRequest.CookieContainer = New Net.CookieContainer()
        Dim cookieResponse As Net.HttpWebResponse = CType(cookieRequest.GetResponse(), Net.HttpWebResponse)
        Console.WriteLine(cookieResponse.Headers.ToString())
        For Each cookie As Net.Cookie In cookieResponse.Cookies
            Console.WriteLine("{0} = {1}", cookie.Name, cookie.Value)
        Next

        Dim url As String = stock_url("http://query1.finance.yahoo.com/v7/finance/download/[symbol]?interval=1d&events=history&a=[startMonth]&b=[startDay]&c=[startYear]&d=[endMonth]&e=[endDay]&f=[endYear]")
        url = Replace(url, "[symbol]", mySymbol)
        url = Replace(url, "[endMonth]", endDate.Month.ToString)
        url = Replace(url, "[endDay]", endDate.Day)
        url = Replace(url, "[endYear]", endDate.Year)
        ' The start month is sent as Month - 1, so a start in March goes as a=2. The end month,
        ' both days and both years go as they are.
        url = Replace(url, "[startMonth]", (startDate.Month - 1).ToString)
        url = Replace(url, "[startDay]", startDate.Day)
        url = Replace(url, "[startYear]", startDate.Year)
        Dim strURL As String = url

        ' Typed columns make the DataRow assignments below convert the text values. Price and
        ' Close both receive the close value.
        Dim Pricetable As New DataTable("Prices")
        Dim Date_col As New DataColumn("Date")
        Date_col.DataType = System.Type.GetType("System.DateTime")
        Pricetable.Columns.Add(Date_col)
        Dim Price_col As New DataColumn("Price")
        Price_col.DataType = System.Type.GetType("System.Single")
        Pricetable.Columns.Add(Price_col)
        Dim Open_col As New DataColumn("Open")
        Open_col.DataType = System.Type.GetType("System.Single")
        Pricetable.Columns.Add(Open_col)
        Dim High_col As New DataColumn("High")
        High_col.DataType = System.Type.GetType("System.Single")
        Pricetable.Columns.Add(High_col)
        Dim Low_col As New DataColumn("Low")
        Low_col.DataType = System.Type.GetType("System.Single")
        Pricetable.Columns.Add(Low_col)
        Dim Close_col As New DataColumn("Close")
        Close_col.DataType = System.Type.GetType("System.Single")
        Pricetable.Columns.Add(Close_col)

        ' The download request sends the "B" cookie taken from the history page response, when it set one.
        If cookieResponse.Cookies("B") IsNot Nothing Then Webreader.Headers.Add(Net.HttpRequestHeader.Cookie, cookieResponse.Cookies("B").Name & "=" & cookieResponse.Cookies("B").Value.ToString)
        ' Closing it frees its connection (as sr.Close below does the download's): the service
        ' takes only two at a time from this program.
        cookieResponse.Close()

        Try
            Console.WriteLine(strURL)
            s = Webreader.OpenRead(strURL)
        Catch ex As Exception
            ' When the download cannot be opened, the table gets one row dated now with Price 0,
            ' and its other columns are left as DBNull.
            Dim ER As DataRow = Pricetable.NewRow
            ER("Date") = Now
            ER("Price") = 0
            Pricetable.Rows.Add(ER)
            Return Pricetable
        End Try

        Dim sr As New IO.StreamReader(s)
        Dim strPrice As String = ""
        ' The first line is the header. It is read and dropped, unless it contains "Error
        ' Message", in which case the empty table with its columns is returned.
        strPrice = sr.ReadLine()

        If InStr(strPrice, "Error Message") > 0 Then
            Return Pricetable
        Else
            Dim Time1 As Object
            Dim theDates(0) As Date
            Dim thePrices(0) As Single
            Dim theOpens(0) As Single
            Dim theHighs(0) As Single
            Dim theLows(0) As Single
            Dim theCloses(0) As Single
            Dim arrayMark As Integer = 0

            strPrice = sr.ReadLine()

            ' The arrays start with one element, and each row grows them to arrayMark+1 with ReDim
            ' Preserve. If only the header comes back, that single default element remains, so the
            ' table gets one row with the default Date value and zero prices.
            While Not strPrice Is Nothing
                Console.WriteLine(strPrice)
                ' A line with "Error Message" partway through returns the table before any row is
                ' added, so rows already read are discarded and sr stays open.
                If InStr(strPrice, "Error Message") > 0 Then
                    Return Pricetable
                End If
                ' Columns are taken by position: 0 is date, 1 open, 2 high, 3 low and 4 close. The
                ' text is converted implicitly, and a malformed value throws out of this function.
                Time1 = Split(strPrice, ",")

                ReDim Preserve theDates(arrayMark)
                theDates(arrayMark) = Time1(0)

                ReDim Preserve thePrices(arrayMark)
                thePrices(arrayMark) = Time1(4)

                ReDim Preserve theOpens(arrayMark)
                theOpens(arrayMark) = Time1(1)

                ReDim Preserve theHighs(arrayMark)
                theHighs(arrayMark) = Time1(2)

                ReDim Preserve theLows(arrayMark)
                theLows(arrayMark) = Time1(3)

                ReDim Preserve theCloses(arrayMark)
                theCloses(arrayMark) = Time1(4)

                If myExchange = "FTSE" Or myExchange = "LSE" Then
                    thePrices(arrayMark) = thePrices(arrayMark) / 100
                    theOpens(arrayMark) = theOpens(arrayMark) / 100
                    theHighs(arrayMark) = theHighs(arrayMark) / 100
                    theLows(arrayMark) = theLows(arrayMark) / 100
                    theCloses(arrayMark) = theCloses(arrayMark) / 100
                End If

                arrayMark = arrayMark + 1

                strPrice = sr.ReadLine()
            End While
            sr.Close()

            ' Copying from the last index down reverses the file order: rows A, B, C become C, B,
            ' A.
            For t = theDates.Length - 1 To 0 Step -1
                Dim NR As DataRow = Pricetable.NewRow
                NR("Date") = theDates(t)
                NR("Price") = thePrices(t)
                NR("Open") = theOpens(t)
                NR("High") = theHighs(t)
                NR("Low") = theLows(t)
                NR("Close") = theCloses(t)
                Pricetable.Rows.Add(NR)
            Next

            Return Pricetable
        End If

    End Function

    ''' <summary>
    ''' Every line is treated as data, since no header is skipped. The Date column gets the joined
    ''' fields 2 and 3 as short time text, and Price gets field 1. Nothing here catches exceptions.
    ''' </summary>
    Function stock_get_intraday(ByVal mySymbol As String, myExchange As String) As DataTable
        Dim strCurrentPrice As String

        Dim url As String = stock_url("http://download.finance.yahoo.com/d/quotes.csv?s=[symbol]&f=sl1d1t1c1ohgv&e=.csv")
        url = Replace(url, "[symbol]", mySymbol)
        Dim strURL As String = url


        Dim Webreader As New Net.WebClient
        ' If the address cannot be opened, OpenRead throws straight to the caller.
        Dim s As IO.Stream = Webreader.OpenRead(strURL)
        Dim sr As New IO.StreamReader(s)
        Dim strPrice As String = ""

        Dim Pricetable As New DataTable("Prices")
        Dim Date_col As New DataColumn("Date")
        Date_col.DataType = System.Type.GetType("System.String")
        Pricetable.Columns.Add(Date_col)
        Dim Price_col As New DataColumn("Price")
        Price_col.DataType = System.Type.GetType("System.Single")
        Pricetable.Columns.Add(Price_col)
        Dim Time1 As Object
        Dim theDates(0) As String
        Dim thePrices(0) As Single
        Dim arrayMark As Integer = 0

        strPrice = sr.ReadLine()
        Dim thisValue As String = ""

        While Not strPrice Is Nothing
            Console.WriteLine(strPrice) 'remember to print it
            Time1 = Split(strPrice, ",")

            ReDim Preserve theDates(arrayMark)
            ' Quotes are removed from the joined date and time before CDate. Only the time part is
            ' kept as text, so rows from different days show only their times.
            theDates(arrayMark) = CDate(Replace(Time1(2) & " " & Time1(3), """", "")).ToShortTimeString

            ReDim Preserve thePrices(arrayMark)
            thePrices(arrayMark) = Time1(1)

            If myExchange = "FTSE" Or myExchange = "LSE" Then
                thePrices(arrayMark) = thePrices(arrayMark) / 100
            End If

            arrayMark = arrayMark + 1

            strPrice = sr.ReadLine()
        End While
        sr.Close()

        'need to reverse arrays here


        For t = theDates.Length - 1 To 0 Step -1
            Dim NR As DataRow = Pricetable.NewRow
            NR("Date") = theDates(t)
            NR("Price") = thePrices(t)
            Pricetable.Rows.Add(NR)
        Next

        Return Pricetable

    End Function

    ''' <summary>
    ''' There is no As clause, so this returns 1 as an Object on every call.
    ''' </summary>
    Function stock_update_portfolio()
        Return 1
    End Function
    
    ''' <summary>
    ''' Returns the response body split into lines. On any error it shows the message in a box and
    ''' returns Nothing. The timeout of 999999999 ms is about 11.6 days.
    ''' </summary>
    Function readWebPage(ByVal strURL As String) As ArrayList
        Dim objHttpRequest As Net.HttpWebRequest
        Dim objHttpResponse As Net.HttpWebResponse = Nothing
        Dim objStreamReader As IO.StreamReader = Nothing
        Try
            objHttpRequest = CType(Net.HttpWebRequest.Create(strURL), Net.HttpWebRequest)
            objHttpRequest.Timeout = 999999999

            objHttpResponse = CType(objHttpRequest.GetResponse(), Net.HttpWebResponse)
            Dim objResponseStream As IO.Stream = objHttpResponse.GetResponseStream()
            objStreamReader = New IO.StreamReader(objResponseStream)
            Dim strWebContent As String = objStreamReader.ReadToEnd()

            ' The Finally block still runs after this Return, closing the reader and the response
            ' once the content has been read.
            Return MultiLineStringToArrayList(strWebContent)
        Catch ex As Net.WebException
            MsgBox(ex.Message)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If Not (objStreamReader Is Nothing) Then
                objStreamReader.Close()
            End If
            If Not (objHttpResponse Is Nothing) Then
                objHttpResponse.Close()
            End If

            objHttpRequest = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the whole body as one string, or "" on any failure, with nothing reported. The 10000
    ''' ms timeout is 10 seconds.
    ''' </summary>
    Function readWebPage_Return_String(ByVal strURL As String) As String
        Dim objHttpRequest As Net.HttpWebRequest
        Dim objHttpResponse As Net.HttpWebResponse = Nothing
        Dim objStreamReader As IO.StreamReader = Nothing
        Dim strWebContent As String = ""

        Try
            objHttpRequest = CType(Net.WebRequest.Create(strURL), Net.HttpWebRequest)
            objHttpRequest.Timeout = 10000
            objHttpResponse = CType(objHttpRequest.GetResponse(), Net.HttpWebResponse)
            Dim objResponseStream As IO.Stream = objHttpResponse.GetResponseStream()
            objStreamReader = New IO.StreamReader(objResponseStream)
            strWebContent = objStreamReader.ReadToEnd()

        Catch ex As Net.WebException

        Catch ex As Exception

        Finally
            If Not (objStreamReader Is Nothing) Then _
               objStreamReader.Close()
            If Not (objHttpResponse Is Nothing) Then _
               objHttpResponse.Close()
            objHttpRequest = Nothing
        End Try
        Return strWebContent
    End Function

    ''' <summary>
    ''' CRLF is turned into LF first so the split leaves no trailing CR on any line. A lone CR is
    ''' kept, and a final newline yields an empty last element: "a" CRLF "b" CRLF gives "a", "b",
    ''' "".
    ''' </summary>
    Private Function MultiLineStringToArrayList(ByVal sLongStr As String) As ArrayList
        sLongStr = sLongStr.Replace(Chr(13) & Chr(10), Chr(10))
        Return New ArrayList(sLongStr.Split(Chr(10)))
    End Function

    Function stock_get_position(ByVal mySymbol As String) As Double

    End Function

    Function get_portfolio_value() As Single

    End Function
End Module
