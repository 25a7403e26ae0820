' Event handlers on the main ribbon form send ribbon buttons and tile-bar tiles to menu routines,
' and timers refresh shared state. Most handlers just call an mnu_ routine, and tile handlers then
' close the tile bar's dropdown. The timers do four jobs: they ask the virtual-airline server for
' item counts shown in button captions, push in-flight updates to whichever child forms are open,
' regrow airport stock in the local SQLite database, and start job generation. Child-form handling
' depends on isMy...Open flags and form variables that the rest of the partial class shares.
Imports System.Drawing.Bitmap
Imports System.Data.SqlClient
Imports System.Net
Imports System.Text
Imports System.IO

Imports Devart.Data
Imports Devart.Data.SQLite
Imports DevExpress.XtraBars


Imports ImDiskNet
Imports DevExpress.XtraEditors

Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Returns False, after showing a message, when a freshly built Player has VACompanyID 0,
    ''' meaning no virtual-airline membership. Otherwise it returns True. It is declared without a
    ''' return type, so callers receive a boxed Boolean.
    ''' </summary>
    Public Function check_VA()
        Dim myplayer As New Player
        If myplayer.VACompanyID = 0 Then
            ' crap off to VA
            MessageBox("You need to Own, or be a member of a Virtual Airline!", "No VA!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Ribbon buttons for the virtual-airline views call the same mnu_do_VA_ routines as the
    ''' matching tiles further down, so a change to a routine affects both entry points.
    ''' </summary>
    Private Sub btnVAPilots_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVAPilots.ItemClick
        mnu_do_VA_Pilots()
    End Sub
    Private Sub btVABases_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVABases.ItemClick
        mnu_do_VA_bases()
    End Sub
    Private Sub btnVAFleet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVAFleet.ItemClick
        mnu_do_VA_Fleet()
    End Sub
    Private Sub btnVAPax_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVAPax.ItemClick
        mnu_do_VA_Pax()
    End Sub
    Private Sub btnVAEvents_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVAEvents.ItemClick
        mnu_do_VA_Events()
    End Sub
    Private Sub btnVACargoJobs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVACargoJobs.ItemClick
        mnu_do_VA_Cargo()
    End Sub
    ''' <summary>
    ''' Refreshes the five virtual-airline ribbon captions with counts from the server. The player's
    ''' company ID, email and password are posted as one semicolon-terminated string.
    ''' </summary>
    Public Sub populate_VA_numbers()
        Try
            Dim myString As String = ""
            Dim strArr() As String
            Dim myPlayer As New Player
            ' SET COMPANY ID, and VA login and pass
            If myPlayer.VACompanyID = 0 Then
                btnVABases.Caption = "VA Bases"
                btnVAPilots.Caption = "VA Pilots"
                btnVAFleet.Caption = "VA Fleet"
                btnVACargoJobs.Caption = "VA Cargo Jobs"
                btnVAPax.Caption = "VA Pax Routes"
                Return
            End If
            myString = myPlayer.VACompanyID.ToString + ";" _
                + myPlayer.VAEmailAddress + ";" _
                + myPlayer.VAUserPassword + ";"

            Dim theReply As String = post_text_to_web(VAURL & "VA/getItemNums.aspx", myString)
            ' InStr is 1-based and returns 0 when the text is absent, so any "ERROR" in the reply
            ' leaves the current captions unchanged.
            If InStr(theReply, "ERROR") > 0 Then
                Exit Sub
            End If
            ' populate the above information in VA
            strArr = Split(theReply, ",")
            ' strarr(0) = bases
            ' strarr(1) = pilots
            ' strarr(2) = fleet
            ' strarr(3) = cargo jobs
            ' strarr(4) = pax jobs
            If CInt(strArr(0)) > 0 Then
                btnVABases.Caption = "VA Bases (" & CInt(strArr(0)) & ")"
            Else
                btnVABases.Caption = "VA Bases"
            End If
            If CInt(strArr(1)) > 0 Then
                btnVAPilots.Caption = "VA Pilots (" & CInt(strArr(1)) & ")"
            Else
                btnVAPilots.Caption = "VA Pilots"
            End If
            If CInt(strArr(2)) > 0 Then
                btnVAFleet.Caption = "VA Fleet (" & CInt(strArr(2)) & ")"
            Else
                btnVAFleet.Caption = "VA Fleet"
            End If
            If CInt(strArr(3)) > 0 Then
                btnVACargoJobs.Caption = "VA Cargo Jobs (" & CInt(strArr(3)) & ")"
            Else
                btnVACargoJobs.Caption = "VA Cargo Jobs"
            End If
            If CInt(strArr(4)) > 0 Then
                btnVAPax.Caption = "VA Pax Routes (" & CInt(strArr(4)) & ")"
            Else
                btnVAPax.Caption = "VA Pax Routes"
            End If


            Return
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Calls populate_VA_numbers on each tick, so the captions keep following the server without
    ''' the user asking.
    ''' </summary>
    Private Sub Timer_VA_Numbers_Tick(sender As Object, e As EventArgs) Handles Timer_VA_Numbers.Tick
        populate_VA_numbers()
    End Sub

    Private Sub btnAllJobs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAllJobs.ItemClick
        mnu_avail_jobs()
    End Sub
    ''' <summary>
    ''' Sets the caption of the available-jobs button to the given text and returns True. There is
    ''' no declared return type.
    ''' </summary>
    Public Function set_avail_caption(ByVal mystring As String)
        btnAllJobs.Caption = mystring
        Return True
    End Function
    Private Sub btnVAChat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVAChat.ItemClick
        mnu_do_VA_chat()
    End Sub
    ''' <summary>
    ''' Each open flag guards its form variable, so a closed form is never touched. The flight
    ''' tracker has two forms, and is_XP chooses which one gets the update.
    ''' </summary>
    Private Sub Timer_AI_InFlight_Update_Tick(sender As Object, e As EventArgs) Handles Timer_AI_InFlight_Update.Tick
        ' simply update any open forms when updating cases comes along
        If isMyFleetOpen Then myFleetFrm.populate_AI_in_flight()
        If isMyCargoJobsOpen Then myCargoJobs.populate_AI_in_flight()
        If isMyAllJobsOpen Then myAllJobs.populate_AI_in_flight()
        If isMyOverviewOpen Then myOverview.populate_AI_in_flight()
        If isMyBasesOpen Then myBases.populate_AI_in_flight()
        If ismyFlightTrackerOpen Then
            If is_XP = False Then
                myFlightTracker.populate_AI_in_flight()
            Else
                myFlightTrackerXP.populate_AI_in_flight()
            End If
        End If

    End Sub
    Private Sub BarButtonItem33_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem33.ItemClick
        mnu_do_con_stockfinder()
    End Sub

    Private Sub BarButtonItem34_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem34.ItemClick
        mnu_do_con_parts()
    End Sub

    Private Sub StockUpdateTimer_Tick(sender As Object, e As EventArgs) Handles StockUpdateTimer.Tick

        FIRE_update_stock_levels()
    End Sub
    ''' <summary>
    ''' Grows stock toward its nominal level in the local SQLite AirportPrices table, in proportion
    ''' to the whole minutes since each row's last update. The function always returns True. A
    ''' failure is only written to the console.
    ''' </summary>
    Public Function FIRE_update_stock_levels()
        Dim connection As SQLiteConnection = Nothing
        Dim builder As SQLiteCommand = Nothing
        Try
            Console.WriteLine("Stock Update Fire!")
            connection = New SQLiteConnection(myStaticConnectionString)
            connection.Open()

            builder = New SQLiteCommand("", connection)


            ' AirportPricesPCDelta is spread over three days and counted per minute. For example,
            ' a delta of 4320 gives 4320/3/24/60 = 1 unit per minute, so 90 elapsed minutes add
            ' 90. Elapsed minutes come from the JulianDay difference times 24*60, cast to an
            ' integer, so partial minutes are dropped. The timestamp is reset in the same
            ' statement, so the next tick measures from now. Only rows below nominal are changed,
            ' and that includes their timestamp.
            builder.CommandText = "UPDATE AirportPrices SET " & _
                                    "AirportPricesStockCurrent = Cast(AirportPricesStockCurrent + (((AirportPricesPCDelta) / 3 / 24 / 60) * (Cast ((JulianDay(CURRENT_TIMESTAMP) - JulianDay(AirportPricesLastStockUpdate)) * 24 * 60 As Integer))) as Integer), " & _
                                    "AirportPricesLastStockUpdate = CURRENT_TIMESTAMP " & _
                                    "WHERE (AirportPricesStockCurrent < AirportPricesStockNominal)"
            ' ExecuteNonQuery returns the number of rows changed, which is logged to the console.
            Console.WriteLine(builder.ExecuteNonQuery().ToString)
            connection.Close()
            ' Clearing the variable after Close means Finally disposes only the command on
            ' success. On an exception, both the command and the connection are disposed.
            connection = Nothing

        Catch ex As Exception
            Console.WriteLine(ex.Message)
        Finally
            If builder IsNot Nothing Then builder.Dispose()
            If connection IsNot Nothing Then connection.Dispose()
        End Try
        Return True
    End Function
    Private Sub BarButtonItem35_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem35.ItemClick
        ' Opens a modal dialog centred on this form. A form shown with ShowDialog is not disposed
        ' when it closes, so it is disposed here.
        Dim newImp As New frmMakeRunwaysImporter
        newImp.StartPosition = FormStartPosition.CenterParent
        newImp.ShowDialog()
        newImp.Dispose()
    End Sub

    Private Sub BarButtonItem36_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem36.ItemClick
        mnu_do_options_manual()
    End Sub

    Private Sub btnLedger_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLedger.ItemClick
        mnu_do_ledger()
    End Sub

    Private Sub BarButtonItem37_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem37.ItemClick

    End Sub

    ''' <summary>
    ''' Each tile handler runs its menu routine and then calls HideDropDownWindow, so the tile bar's
    ''' dropdown closes after a choice. Several tiles share a routine: 8 and 1 open the overview
    ''' map, 2 and 5 pax routes, 15 and 9 available missions, 19 and 10 the fleet, 35 and 12 the
    ''' factory, 41 and 13 the aircraft market, 45 and 40 aircraft management, 49 and 14 options,
    ''' and 33 and 52 the job board.
    ''' </summary>
    Private Sub TileBarItem8_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem8.ItemClick
        mnu_do_overview_map()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem6_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem6.ItemClick
        mnu_avail_jobs()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem7_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem7.ItemClick
        mnu_Accepted_jobs()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem2_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem2.ItemClick
        mnu_pax_routes()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem3_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem3.ItemClick
        mnu_do_pax_adhoc()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem15_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem15.ItemClick
        mnu_do_avail_mission()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem16_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem16.ItemClick
        mnu_do_accepted_mission()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem17_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem17.ItemClick
        Do_Aid()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem18_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem18.ItemClick
        mnu_do_bases()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem19_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem19.ItemClick
        mnu_do_fleet()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem20_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem20.ItemClick
        mnu_do_pilots()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem23_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem23.ItemClick
        mnu_do_info()
        TileBar1.HideDropDownWindow()
    End Sub

    Private Sub TileBarItem21_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem21.ItemClick
        mnu_do_finance()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem22_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem22.ItemClick
        mnu_do_ledger()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem24_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem24.ItemClick
        mnu_do_personal()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem25_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem25.ItemClick
        ' Do_VA_Company runs only when do_VA returns True. The dropdown closes either way. Tile 11
        ' repeats this logic.
        If do_VA() = True Then
            Do_VA_Company()
        End If
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem26_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem26.ItemClick
        mnu_do_VA_bases()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem27_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem27.ItemClick
        mnu_do_VA_Pilots()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem28_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem28.ItemClick
        mnu_do_VA_Fleet()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem29_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem29.ItemClick
        mnu_do_VA_Cargo()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem30_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem30.ItemClick
        mnu_do_VA_Pax()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem31_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem31.ItemClick
        mnu_do_VA_Events()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem32_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem32.ItemClick
        mnu_do_VA_chat()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem33_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem33.ItemClick
        mnu_do_VA_job_BBS()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem34_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem34.ItemClick
        mnu_do_VA_hiring()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem35_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem35.ItemClick
        mnu_do_con_factory()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem36_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem36.ItemClick
        mnu_do_con_items()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem37_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem37.ItemClick
        mnu_do_con_stockfinder()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem38_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem38.ItemClick
        mnu_do_con_construction()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem39_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem39.ItemClick
        mnu_do_con_parts()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem41_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem41.ItemClick
        mnu_do_market_aircraft()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem42_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem42.ItemClick
        mnu_do_market_crew()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem43_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem43.ItemClick
        mnu_do_market_2nd_hand()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem44_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem44.ItemClick
        mnu_do_market_Loan()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem45_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem45.ItemClick
        mnu_do_management_aircraft()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem46_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem46.ItemClick
        mnu_do_management_airport()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem47_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem47.ItemClick
        mnu_do_management_custom()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem48_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem48.ItemClick
        mnu_do_management_scenery()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem49_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem49.ItemClick
        mnu_do_options_options()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem50_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem50.ItemClick
        mnu_do_office_designer()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem51_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem51.ItemClick
        mnu_do_options_manual()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem1_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem1.ItemClick
        mnu_do_overview_map()
        TileBar1.HideDropDownWindow()
    End Sub

    Private Sub TileBarItem5_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem5.ItemClick
        mnu_pax_routes()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem9_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem9.ItemClick
        mnu_do_avail_mission()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem10_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem10.ItemClick
        mnu_do_fleet()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem11_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem11.ItemClick
        ' Same gate as tile 25: the company view opens only when do_VA returns True.
        If do_VA() = True Then
            Do_VA_Company()
        End If
        TileBar1.HideDropDownWindow()
    End Sub

    Private Sub TileBarItem12_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem12.ItemClick
        mnu_do_con_factory()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem13_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem13.ItemClick
        mnu_do_market_aircraft()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem40_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem40.ItemClick
        mnu_do_management_aircraft()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBar1_Click(sender As Object, e As EventArgs) Handles TileBar1.Click

    End Sub

    Private Sub TileBarItem14_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem14.ItemClick
        mnu_do_options_options()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub TileBarItem52_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItem52.ItemClick
        mnu_do_VA_job_BBS()
        TileBar1.HideDropDownWindow()

    End Sub

    Private Sub BarButtonItem38_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem38.ItemClick
        ' Shown without ShowDialog and without an MdiParent, so this form floats on its own and
        ' the handler returns at once.
        Dim myForm As New MFS_ACF_Import
        myForm.Show()
    End Sub

    Private Sub BarButtonItem40_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem40.ItemClick

        mnu_do_company_job_BBS()
    End Sub

    Private Sub btnPandemic_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPandemic.ItemClick
        ' Keeps one map instance. If the flag says the map is open, the existing form is brought
        ' forward. Otherwise a new form is created as a maximised MDI child of myMainForm.
        If isMyPanMapOpen = True Then
            myPanMap.BringToFront()
        Else
            myPanMap = New frmPanMap
            myPanMap.StartPosition = FormStartPosition.CenterParent
            myPanMap.WindowState = FormWindowState.Maximized
            myPanMap.MdiParent = myMainForm
            myPanMap.Show()
        End If
    End Sub

    ''' <summary>
    ''' Counts ticks and generates jobs once the count reaches 20. During a flight the count keeps
    ''' rising past 20 and is not reset, so generation fires on the first tick after inFlight turns
    ''' False. The count then starts again from 0.
    ''' </summary>
    Private Sub Job_Gen_Timer_Tick(sender As Object, e As EventArgs) Handles Job_Gen_Timer.Tick
        jobGenTimerCount += 1

        If jobGenTimerCount >= 20 Then
            If inFlight = False Then

                jobGenTimerCount = 0
                NEW_Generate_Jobs(False)
            End If
        End If

    End Sub

    Private Sub BarButtonItem42_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem42.ItemClick
        ' Opens the mission detail with fixed arguments and does not depend on any selection.
        do_mission_detail("EGLL", False, 6, 1)
    End Sub

    Private Sub BarButtonItem43_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem43.ItemClick
        ' Posts a form-encoded body to the server's BaseUp page. The username and password go in
        ' custom request headers, not in the body.
        Dim myRequest As HttpWebRequest = DirectCast(WebRequest.Create(VAURL & "VA/POST/BaseUp.aspx"), HttpWebRequest)

        myRequest.ContentType = "application/x-www-form-urlencoded"
        myRequest.Headers("Username") = "testpilot"
        myRequest.Headers("Password") = "<password>"
        myRequest.Method = WebRequestMethods.Http.Post

        Dim MyParameters As String
        MyParameters = "1234;Fruit & Veg;23;Testing @ comments;"

        ' UrlEncode escapes the ";", "&", "@" and spaces in the value, and turns spaces into "+".
        ' Without this, the "&" inside "Fruit & Veg" would be read as a separator between form
        ' fields.
        Dim encoded As String = "&data1=" + WebUtility.UrlEncode(MyParameters)

        Dim byteArray As Byte() = Encoding.UTF8.GetBytes(encoded)
        ' ContentLength must be set from the encoded bytes before GetRequestStream opens the body
        ' for writing.
        myRequest.ContentLength = byteArray.Length

        Using dataStream As Stream = myRequest.GetRequestStream()
            dataStream.Write(byteArray, 0, byteArray.Length)
            dataStream.Close()
        End Using

        Dim mystring As String = ""
        ' GetResponse sends the request and waits for the reply, and the whole response text is
        ' shown in a message box.
        Using myResponse As WebResponse = myRequest.GetResponse()
            Using sr As StreamReader = New StreamReader(myResponse.GetResponseStream)
                mystring = sr.ReadToEnd
            End Using
        End Using

        MessageBox(mystring, "AirHauler 2", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub BarButtonItem44_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem44.ItemClick
        Console.WriteLine([Double].MaxValue)

        Return

    End Sub

    Private Sub BarButtonItem45_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem45.ItemClick
        ' Both branches run between SuspendDrawing and ResumeDrawing on this form.
        SuspendDrawing(Me)


        ' When the market flag is set, the existing form is brought forward. Otherwise a new
        ' maximised MDI child of this form is shown.
        If isMyCommodMarketOpen = True Then
            myCommodMarket.BringToFront()
        Else
            Dim myMarket As New frmOpenMarket
            myMarket.StartPosition = FormStartPosition.CenterParent
            myMarket.MdiParent = Me
            myMarket.WindowState = FormWindowState.Maximized
            myMarket.Show()
        End If
        ResumeDrawing(Me)

    End Sub

    ''' <summary>
    ''' Holds two coordinate pairs, an integer type, two flags and a text. As a Structure it is
    ''' copied on assignment, so changing a field of a copy leaves the original unchanged.
    ''' </summary>
    Public Structure BoxStruct
        Public x1 As Single
        Public y1 As Single
        Public x2 As Single
        Public y2 As Single
        Public [type] As Integer
        Public float As Boolean
        Public max As Boolean
        Public text As String
    End Structure
End Class
