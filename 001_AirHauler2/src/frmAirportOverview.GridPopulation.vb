' Fills the airport overview form's tabs for one airport code: chart images, commodity market,
' cargo jobs, missions, fleet, pilots, passenger routes and base stock. Each populate routine
' opens its own SQLite connection, reads rows, binds a grid and closes the connection. Commodity
' prices come from the static database and everything else from the player database. Several
' routines also set tab captions from row counts and enable or disable buttons from the rows just
' loaded. Charts are read from a local cache folder when matching files exist; otherwise they are
' downloaded, shown and written back to that folder as bitmaps.
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraNavBar
Imports System.IO
Imports Devart.Data.SQLite
Imports System.ComponentModel
Imports System.Net
Imports System.Web

Partial Public Class frmAirportOverview
    Inherits DevExpress.XtraEditors.XtraForm

    ' ICAO codes whose charts are shown in the image slider

    ' Data tables

    Public Sub populate_charts_work()
        ' The slider's current images are copied to a list before clearing, so each one can be
        ' disposed once it has left the slider and its bitmap resources are released before new
        ' charts load.
        Try
            Dim oldImages As New List(Of Image)(ImageSlider1.Images)
            ImageSlider1.Images.Clear()
            For Each oldImage As Image In oldImages
                oldImage.Dispose()
            Next
            Dim x As String = ""
            ' With no airport codes queued, the slider is left empty.
            If chartICAO.Count = 0 Then Exit Sub
            For Each x In chartICAO
                If x <> "" Then
                    ' Any cache file whose name starts with the code matches, whatever its
                    ' extension, so every cached chart for that code is loaded; a code that is the
                    ' prefix of a longer code also picks up that code's files.
                    Dim FILE_NAME As String() = Directory.GetFiles(JAChartCacheDirectory, x & "*")
                    If FILE_NAME.Length > 0 Then
                        For Each foundFile As String In FILE_NAME
                            ' A Bitmap built from a path keeps that file open until it is
                            ' disposed, which happens at the next refresh above.
                            Dim myImage As New Bitmap(foundFile)
                            ImageSlider1.Images.Add(myImage)
                        Next
                    Else ' Download the charts from the web, so we can update the local cache
                        ' On a cache miss the server is asked for this code's chart list; the
                        ' reply is split on semicolons into file names below.
                        Dim mySite As String = "http://www.chartserver.example/Airport/AirportCache/airport.php?icao=" & x
                        Dim siteData As String = ""
                        Using client As New WebClient(), reader As New StreamReader(client.OpenRead(mySite))
                            siteData = reader.ReadToEnd()
                        End Using
                        ' An empty reply skips straight to the next airport code.
                        If siteData = "" Then GoTo NextOne
                        Dim mySplit = Split(siteData, ";")
                        For i = 0 To mySplit.Length - 1
                            ' Empty entries are skipped, e.g. "a.jpg;b.jpg;" splits into three
                            ' items and the third is empty.
                            If mySplit(i) = "" Then GoTo skipper
                            Dim MyWebClient2 As New WebClient()
                            Dim bytes() As Byte
                            bytes = MyWebClient2.DownloadData("http://www.chartserver.example/Airport/AirportCache/" & mySplit(i))

                            ' STREAM THE BYTES
                            Dim stream As New MemoryStream(bytes)

                            ' The stream stays open because an image created from a stream needs
                            ' that stream for the image's whole lifetime.
                            Dim myImage As Bitmap = Image.FromStream(stream)
                            ImageSlider1.Images.Add(myImage)

                            ' CACHE THE BITMAP
                            Dim myImage2 As Bitmap = myImage.Clone
                            ' Cache write failures are swallowed: the chart is already displayed
                            ' and the loop carries on with the next file.
                            Try
                                ' The cached copy keeps the listed name with .jpg replaced by
                                ' .bmp, e.g. "X.jpg" becomes "X.bmp", which the prefix search
                                ' above finds on the next load.
                                Dim cachePath As String = JAChartCacheDirectory & "\" & Replace(mySplit(i), ".jpg", ".bmp")
                                ' The file is written only when the combined path resolves
                                ' strictly under the cache folder, so a listed name that climbs
                                ' out of it, for example through "..", is not saved.
                                If IsPathInsideFolder(JAChartCacheDirectory, cachePath) Then
                                    myImage2.Save(cachePath, System.Drawing.Imaging.ImageFormat.Bmp)
                                End If
                            Catch ex As Exception

                            End Try
skipper:
                        Next

NextOne:
                    End If
                End If

            Next
        Catch ex As Exception
            ' Any failure, such as a network or file error, stops loading for the remaining codes;
            ' images added before it stay in the slider.
            Console.WriteLine("Chart loading: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when target resolves to a path strictly inside baseDir.
    ''' </summary>
    Private Function IsPathInsideFolder(ByVal baseDir As String, ByVal target As String) As Boolean
        ' The base is normalised to end in exactly one backslash (Nothing becomes an empty
        ' string), so "C:\Cache" tests the prefix "C:\Cache\" and does not accept
        ' "C:\CacheOther\a.bmp".
        Dim baseFull As String = Path.GetFullPath(If(baseDir, "").TrimEnd("\"c, "/"c) & "\")
        Dim targetFull As String = Path.GetFullPath(target)
        ' The length check rejects the folder itself; case is ignored, as in Windows paths.
        Return targetFull.StartsWith(baseFull, StringComparison.OrdinalIgnoreCase) AndAlso targetFull.Length > baseFull.Length
    End Function

    ''' <summary>
    ''' Rebuilds the buyable commodity list for an airport, then opens or closes the market panel;
    ''' noRedraw suppresses the map redraw for the focused commodity.
    ''' </summary>
    Public Sub populate_commod(ByVal myICAO As String, Optional ByVal noRedraw As Boolean = False)
        ' Populates the current commodity prices at local airport
        Dim sqlconn As SQLiteConnection
        sqlconn = New SQLiteConnection(myStaticConnectionString)
        Dim cmd As SQLiteCommand
        Dim mySQL As String
        Dim dr As SQLiteDataReader

        sqlconn.Open()
        ' The shared table is cleared first, so it holds only this airport's prices.
        myCommodTable.Rows.Clear()

        ' Only tier-1 cargo types that can be bought and are currently in stock are listed;
        ' because the WHERE tests CargoType columns, price rows without a matching CargoType drop
        ' out despite the outer join.
        mySQL = "SELECT AirportPrices.*, CargoType.CargoTypeDesc FROM AirportPrices LEFT OUTER JOIN CargoType ON AirportPrices.AirportPricesCargoId = CargoType.CargoTypeId WHERE AirportPricesICAO = @myICAO AND CargoType.CargoTypeCanBuy <> 0 AND CargoType.CargoTypeTier = 1 AND AirportPricesStockCurrent > 0 ORDER BY CargoType.CargoTypeDesc"
        cmd = New SQLiteCommand(mySQL, sqlconn)
        cmd.Parameters.AddWithValue("@myICAO", myICAO)
        dr = cmd.ExecuteReader()
        If dr.HasRows Then
            While dr.Read()
                Dim dr2 As DataRow = myCommodTable.NewRow
                dr2("Id") = dr("AirportPricesId")
                dr2("Commodity") = dr("CargoTypeDesc")
                dr2("Price") = dr("AirportPricesPrice")
                dr2("Current Stock") = CInt(dr("AirportPricesStockCurrent"))
                ' Owned stock takes one extra lookup per listed commodity.
                dr2("My Stock") = commod_Get_owned_stock_at_airport(dr("AirportPricesCargoId"), myICAO, True, 0)
                dr2("CargoId") = dr("AirportPricesCargoId")
                myCommodTable.Rows.Add(dr2)
            End While
        End If

        'Populate CommodMarketGrid
        GridCommod.DataSource = myCommodTable
        ' Id and CargoId stay in the table for lookups but are hidden from the grid.
        GridView2.Columns("Id").Visible = False
        GridView2.Columns("CargoId").Visible = False
        GridView2.Columns("Price").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridView2.Columns("Price").DisplayFormat.FormatString = "c2"
        ' The map is redrawn for the focused row only while the commodity tab is showing.
        If XtraTabControl1.SelectedTabPage.Name = "tabCommod" Then
            If noRedraw = False Then
                map_draw_commods(GridView2.GetFocusedRowCellValue("CargoId"), GridView2.GetFocusedRowCellValue("Price"))
            End If
        End If

        sqlconn.Close()
        sqlconn = Nothing

        ' Check for closed market rules
        'Humanitarian...
        Dim myAP As New Airport(myICAO)
        ' An empty grid means nothing buyable is in stock here, which is reported as no market.
        ' Otherwise a non-empty result from Humanitarian_check_market is shown as the crisis
        ' location and the market is closed.
        If GridView2.RowCount = 0 Then ' Check to see if we actually have a market there

            lblMarketClosed.Text = "No commodity market at " & myICAO
            closedPanel.Visible = True
            GridCommod.Enabled = False
            btnCommodBuy.Enabled = False
            btnCommodSell.Enabled = False
        Else
            Dim isClosed As String = ""
            isClosed = Humanitarian_check_market(myICAO)
            If isClosed <> "" Then
                lblMarketClosed.Text = "Market closed due to Humanitarian Crisis at " & isClosed
                closedPanel.Visible = True
                GridCommod.Enabled = False
                btnCommodBuy.Enabled = False
                btnCommodSell.Enabled = False
            Else
                closedPanel.Visible = False
                GridCommod.Enabled = True
                btnCommodBuy.Enabled = True
                btnCommodSell.Enabled = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Lists uncompleted cargo jobs that leave from or arrive at the airport in one table, marked
    ''' Out or In, then restores the selection; it always returns 1.
    ''' </summary>
    Public Function populate_jobs(ByVal myICAO As String)

        ' isPopulating stays True while the job table is rebuilt and bound, and is cleared before
        ' the selection is restored.
        isPopulating = True
        Dim mycount As Integer = 0
        myJobTable.Rows.Clear()
        Dim sqlconn As SQLiteConnection
        sqlconn = New SQLiteConnection(myPlayerConnectionString)

        Dim mySQL As String
        Dim cmd As SQLiteCommand
        Dim dr As SQLiteDataReader

        sqlconn.Open()

        ' Get all the jobs we can do from the DB (only those available in game day - those that are beyond don't show)
        mySQL = "SELECT * FROM CargoJobs WHERE JobCompleted = 0 AND (JobFromICAO LIKE @myICAO) AND (JobExpiry > @mydate OR JobInProgress <> 0) ORDER BY JobInProgress DESC, JobExpiry ASC"
        ' Outgoing jobs must be unexpired, or already in progress whatever their expiry;
        ' in-progress jobs sort first, then the soonest expiry.
        cmd = New SQLiteCommand(mySQL, sqlconn)
        cmd.Parameters.AddWithValue("@mydate", Now)
        cmd.Parameters.AddWithValue("@myICAO", myICAO)
        dr = cmd.ExecuteReader()
        If dr.HasRows Then
            While dr.Read()
                Dim dr2 As DataRow = myJobTable.NewRow
                dr2("JobId") = dr("JobId")
                dr2("InOut") = "Out"
                dr2("From ICAO") = dr("JobFromICAO")
                dr2("To ICAO") = dr("JobToICAO")
                dr2("Dist (NM)") = dr("JobDistance")
                dr2("Cargo") = dr("JobCargoDesc")
                dr2("Quantity") = dr("JobWeightLbs")
                dr2("Fee") = dr("JobFee")
                dr2("JobInProgress") = dr("JobInProgress")
                dr2("Expires") = dr("JobExpiry")
                dr2("JobCompleted") = dr("JobCompleted")
                dr2("Delivered") = dr("JobDelivered")
                myJobTable.Rows.Add(dr2)
                mycount = mycount + 1
            End While
        End If

        ' The reader is closed before the same command runs again on this connection.
        dr.Close()

        ' Get all arriving jobs
        mySQL = "SELECT * FROM CargoJobs WHERE JobCompleted = 0 AND (JobToICAO LIKE @myICAO)"
        ' The reused command still carries @mydate, but this query uses only @myICAO, so arriving
        ' jobs are listed regardless of expiry. A job whose origin and destination are both this
        ' airport appears twice, once Out and once In.
        cmd.CommandText = mySQL
        dr = cmd.ExecuteReader()
        If dr.HasRows Then
            While dr.Read()
                Dim dr2 As DataRow = myJobTable.NewRow
                dr2("JobId") = dr("JobId")
                dr2("InOut") = "In"
                dr2("From ICAO") = dr("JobFromICAO")
                dr2("To ICAO") = dr("JobToICAO")
                dr2("Dist (NM)") = dr("JobDistance")
                dr2("Cargo") = dr("JobCargoDesc")
                dr2("Quantity") = dr("JobWeightLbs")
                dr2("Fee") = dr("JobFee")
                dr2("JobInProgress") = dr("JobInProgress")
                dr2("Expires") = dr("JobExpiry")
                dr2("JobCompleted") = dr("JobCompleted")
                myJobTable.Rows.Add(dr2)
                mycount = mycount + 1
            End While
        End If

        dr.Close()
        Gridjobs.DataSource = myJobTable
        GridView1.BestFitColumns()
        isPopulating = False

        ' The caption counts both directions, e.g. 3 out and 2 in gives "Cargo Jobs (5)".
        If mycount > 0 Then
            XtraTabPage1.Text = "Cargo Jobs (" & mycount.ToString & ")"
        Else
            XtraTabPage1.Text = "Cargo Jobs"
        End If

        ' If there are no jobs here, let's make sure the job detail reflects this
        If mycount = 0 And XtraTabControl1.SelectedTabPage.Tag = "Cargo" Then
            Dim myAP As New Airport(myICAO)
            txtJobDetailDesc.Text = myAP.GetInfo(False, False)
        End If
        ' A previously selected job is found again by JobId and refocused; if it is no longer
        ' listed, focus stays where the rebind left it.
        If lastSelected > 0 Then
            Dim i As Integer
            For i = 0 To GridView1.RowCount - 1
                If GridView1.GetRowCellValue(i, "JobId") = lastSelected Then
                    GridView1.SelectRow(i)
                    GridView1.SelectRows(i, i)
                    GridView1.FocusedRowHandle = i
                    Exit For

                End If
            Next
        Else
            ' Without a previous selection, detail is loaded for the row focused after rebinding,
            ' and only then is row 0 explicitly selected and focused.
            populate_job_detail(GridView1.GetFocusedRowCellValue("JobId"))
            If GridView1.RowCount > 0 Then
                GridView1.SelectRow(0)
                GridView1.FocusedRowHandle = 0
            End If
        End If

        sqlconn.Close()
        sqlconn = Nothing
        Return 1
    End Function

    ''' <summary>
    ''' Lists the airport's unresolved missions and shows detail for the focused one.
    ''' </summary>
    Public Sub populate_mission(ByVal myICAO As String)
        ' Populates the details of the missions (humanitarian aid) to show here ONLY in the active state
        txtMissionDesc.Text = ""
        lblMissionExpiry.Text = "00:00:00"
        lblMissionFee.Text = "0,000.00"
        btnFlyMission.Enabled = False
        btnAcceptMission.Enabled = False
        btnSupplyGoods.Enabled = False

        myMissionTable.Rows.Clear()
        Dim sqlconn As SQLiteConnection
        sqlconn = New SQLiteConnection(myPlayerConnectionString)

        Dim mySQL As String
        Dim cmd As SQLiteCommand
        Dim dr As SQLiteDataReader

        sqlconn.Open()

        ' A mission is listed if it starts or ends here and its MissionResult is still 0.
        mySQL = "SELECT * FROM Mission WHERE (MissionStartICAO = @myICAO OR MissionEndICAO = @myICAO) AND MissionResult = 0"
        cmd = New SQLiteCommand(mySQL, sqlconn)
        cmd.Parameters.AddWithValue("@myICAO", myICAO)
        dr = cmd.ExecuteReader()
        If dr.HasRows Then
            While dr.Read()
                Dim dr2 As DataRow = myMissionTable.NewRow
                dr2("MissionId") = dr("MissionId")
                dr2("Start") = dr("MissionStartICAO")
                ' End stays blank when it is null or equals Start, e.g. a round trip from this
                ' airport shows only its start.
                If Not IsDBNull(dr("MIssionEndICAO")) Then
                    If dr("MissionStartICAO") = dr("MissionEndICAO") Then
                    Else
                        dr2("End") = dr("MissionEndICAO")
                    End If
                End If
                dr2("Dist (NM)") = dr("MissionDistance")
                dr2("Name") = dr("MissionName")
                dr2("Description") = dr("MissionDescription")
                dr2("Expires") = dr("MissionExpiry")
                dr2("Time Limit") = dr("MissionTimeLimit")
                dr2("Fee") = dr("MissionFee")
                dr2("Quantity") = dr("MissionQuantity")
                dr2("% Complete") = dr("MissionPercentComplete")
                myMissionTable.Rows.Add(dr2)
            End While
        End If

        GridMission.DataSource = myMissionTable
        Dim myCount As Integer = 0
        If myMissionTable.Rows.Count > 0 Then
            XtraTabPage5.Text = "Missions (" & myMissionTable.Rows.Count.ToString & ")"
            ' Details load only when the focused row has a positive MissionId.
            If GridView4.GetFocusedRowCellValue("MissionId") > 0 Then
                populate_mission_details(GridView4.GetFocusedRowCellValue("MissionId"))
            End If
        Else
            XtraTabPage5.Text = "Missions"
        End If

        sqlconn.Close()
        sqlconn = Nothing
    End Sub

    ''' <summary>
    ''' Binds the aircraft parked at the airport (not flying) into a fresh table on each call.
    ''' </summary>
    Public Sub populate_fleet(ByVal myICAO As String)

        Dim sqltable As New DataTable
        Dim sqlconn As SQLiteConnection
        sqlconn = New SQLiteConnection(myPlayerConnectionString)

        sqlconn.Open()

        Dim mySQL As String
        mySQL = "SELECT * FROM Fleet WHERE FleetLocation = @myICAO AND FleetISFLYING = 0"
        Dim da As New SQLiteDataAdapter(mySQL, sqlconn)
        da.SelectCommand.Parameters.AddWithValue("@myICAO", myICAO)
        Dim cb As New SQLiteCommandBuilder(da)

        da.Fill(sqltable)

        gridFleet.DataSource = sqltable

        sqlconn.Close()
        sqlconn = Nothing
    End Sub


    ''' <summary>
    ''' Binds the pilots located at the airport, loaded the same way as the fleet grid.
    ''' </summary>
    Public Sub populate_pilots(ByVal myICAO As String)
        Dim sqltable As New DataTable
        Dim sqlconn As SQLiteConnection
        sqlconn = New SQLiteConnection(myPlayerConnectionString)

        sqlconn.Open()

        Dim mySQL As String
        mySQL = "SELECT * FROM Pilot WHERE PilotLocation = @myICAO"
        Dim da As New SQLiteDataAdapter(mySQL, sqlconn)
        da.SelectCommand.Parameters.AddWithValue("@myICAO", myICAO)
        Dim cb As New SQLiteCommandBuilder(da)

        da.Fill(sqltable)

        gridPilot.DataSource = sqltable

        sqlconn.Close()
        sqlconn = Nothing
    End Sub

    ''' <summary>
    ''' Lists the scheduled passenger sectors departing the airport and sets the tab caption from
    ''' their count.
    ''' </summary>
    Public Sub populate_pax(ByVal myICAO As String)
        ' Populate list of Departures

        myPaxTable.Clear()
        Dim mycount As Integer = 0
        Dim sqlconn As SQLiteConnection
        sqlconn = New SQLiteConnection(myPlayerConnectionString)


        Dim mySQL As String
        Dim cmd As SQLiteCommand
        Dim dr As SQLiteDataReader

        sqlconn.Open()

        ' Get the scheduled sectors departing from this airport
        cmd = New SQLiteCommand("SELECT SectorID, SectorToICAO, SectorFlightTime, SectorDepartDay, SectorDepartMins, FleetDesc, FleetRegistry, FleetID FROM Sector LEFT JOIN Fleet ON SectorFleetId = Fleet.FleetId WHERE SectorFromICAO = @myicao", sqlconn)
        cmd.Parameters.AddWithValue("@myicao", myICAO)
        dr = cmd.ExecuteReader
        ' Each departing sector becomes one row; the LEFT JOIN keeps sectors with no assigned
        ' aircraft, whose Aircraft cell is then null.
        While dr.Read()
            Dim dr2 As DataRow = myPaxTable.NewRow
            dr2.Item("ID") = dr.Item("SectorID")
            dr2.Item("To ICAO") = dr.Item("SectorToICAO")
            dr2.Item("City") = airport_get_city(dr.Item("SectorToICAO"))

            ' Get nice readable departure time
            Dim myTime As String = ""
            ' Days 1 to 7 map to Monday through Sunday; any other value gives no day prefix.
            Select Case dr("SectorDepartDay")
                Case 1
                    myTime = "Mon "
                Case 2
                    myTime = "Tue "
                Case 3
                    myTime = "Wed "
                Case 4
                    myTime = "Thu "
                Case 5
                    myTime = "Fri "
                Case 6
                    myTime = "Sat "
                Case 7
                    myTime = "Sun "
            End Select
            ' Departure minutes after midnight are added to a fixed midnight, and only the time
            ' part is used. For example, day 1 with 570 minutes reads "Mon  09:30" (two spaces,
            ' since the prefix already ends in one); the time format follows the current culture.
            Dim RawTime As Date = New Date(2014, 12, 1, 0, 0, 0)
            RawTime = RawTime.AddMinutes(dr("SectorDepartMins"))
            myTime = myTime & " " & RawTime.ToShortTimeString
            dr2.Item("Scheduled Time (Z)") = myTime
            dr2.Item("Aircraft") = dr.Item("FleetDesc")
            ' Distance is worked out from the two airports rather than read from the sector.
            dr2.Item("Dist (NM)") = AirportDistance(myICAO, dr.Item("SectorToICAO"))
            dr2.Item("Duration") = dr.Item("SectorFlightTime")
            myPaxTable.Rows.Add(dr2)
            mycount = mycount + 1
        End While

        dr.Close()
        sqlconn.Close()
        sqlconn = Nothing
        GridPax.DataSource = myPaxTable

        If mycount = 0 Then
            XtraTabPage2.Text = "Pax Routes"
        Else
            XtraTabPage2.Text = "Pax Routes (" & mycount.ToString & ")"
        End If
    End Sub

    ''' <summary>
    ''' Binds the cargo held at the airport's base.
    ''' </summary>
    Public Sub populate_stock(ByVal myICAO As String)
        Dim sqltable As New DataTable
        Dim sqlconn As SQLiteConnection
        sqlconn = New SQLiteConnection(myPlayerConnectionString)
        Dim mySQL As String = ""
        sqlconn.Open()

        ' Checked includes stock tied to a job, mission or VA job (any of those ids non-zero);
        ' unchecked shows only free stock.
        If chkStockIncJobItems.Checked = True Then
            mySQL = "SELECT * FROM BaseCargo WHERE BaseCargoICAO = @myICAO"
        Else
            mySQL = "SELECT * FROM BaseCargo WHERE BaseCargoICAO = @myICAO AND BaseCargoJobId = 0 AND BaseCargoMissionId = 0 AND BaseCargoVAJobId = 0"
        End If
        Dim da As New SQLiteDataAdapter(mySQL, sqlconn)
        da.SelectCommand.Parameters.AddWithValue("@myICAO", myICAO)
        Dim cb As New SQLiteCommandBuilder(da)

        da.Fill(sqltable)

        gridStock.DataSource = sqltable

        sqlconn.Close()
        sqlconn = Nothing
    End Sub

    ''' <summary>
    ''' Shows the description and buy and sell limits for one AirportPrices row; an id of 0 or less
    ''' clears the panel and disables both buttons.
    ''' </summary>
    Public Sub populate_commod_detail(ByVal myID As Integer)
        If myID > 0 Then
            Dim sqlconn As SQLiteConnection
            sqlconn = New SQLiteConnection(myStaticConnectionString)
            sqlconn.Open()
            Dim cmd As SQLiteCommand
            Dim dr As SQLiteDataReader
            cmd = New SQLiteCommand("SELECT * FROM AirportPrices WHERE AirportPricesId = " & myID.ToString, sqlconn)
            dr = cmd.ExecuteReader()
            Dim mycode As String = ""
            Dim mycargoid As Integer = 0
            ' An unknown id closes the reader and connection and returns without changing either
            ' button.
            If dr.HasRows Then
                dr.Read()
                mycode = dr("AirportPricesICAO")
                mycargoid = dr("AirportPricesCargoId")
                Dim myCommod As New Commod(mycargoid, "")
                txtCommodDesc.Text = myCommod.Desc

                ' The buy limit is the airport's current stock, rounded with no decimals, e.g.
                ' 1234 shows "Buy (max: 1,234)" in a culture that groups with commas.
                If dr("AirportPricesStockCurrent") > 0 Then
                    btnCommodBuy.Enabled = True
                    btnCommodBuy.Text = "Buy (max: " & FormatNumber(dr("AirportPricesStockCurrent"), 0) & ")"
                Else
                    btnCommodBuy.Enabled = False
                    btnCommodBuy.Text = "Buy"
                End If
            Else
                dr.Close()
                sqlconn.Close()
                Exit Sub
            End If
            dr.Close()
            cmd = Nothing

            sqlconn.Close()
            sqlconn = Nothing

            ' A cargo id of 0 returns early, leaving the sell button unchanged.
            If mycargoid = 0 Then
                Exit Sub
            End If

            ' The sell limit is the player's own stock of this cargo at the airport code read from
            ' the price row.
            Dim mycargocount As Double = commod_Get_owned_stock_at_airport(mycargoid, mycode, True, 0)
            If mycargocount = 0 Then
                btnCommodSell.Enabled = False
                btnCommodSell.Text = "Sell"
            Else
                btnCommodSell.Text = "Sell (max: " & FormatNumber(mycargocount, 0) & ")"
                btnCommodSell.Enabled = True
            End If

        Else 'clear this down required
            txtCommodDesc.Text = ""
            btnCommodBuy.Enabled = False
            btnCommodSell.Enabled = False
        End If
    End Sub

End Class
