' A passenger-route form that loads saved routes into a grid and draws them on a map, shows
' details for the focused route, and turns the focused route into a flight. Load sets the shared
' open flag, prepares the map, fills the grid and draws non-deleted routes; FormClosing clears the
' flag. Changing the focused row refreshes the detail text, distance and estimated time. The
' fly-now path fills the shared myAdHocJob with revenue, timings and weights, then hands the fleet
' id to PaxJobFlyNow.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Public Class frmSimplePax

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Because myaircraft starts at zero, the fleet chooser always opens. Cancelling any of the
        ' three dialogs (aircraft, departure, arrival) exits before the later ones appear.
        Dim myaircraft As Integer = 0
        'get aircraft
        If myaircraft = 0 Then
            Dim frm3 = New frmSDFleetChooser2(2, -1, False, "", False, False, True, 0)
            frm3.StartPosition = FormStartPosition.CenterParent
            If frm3.ShowDialog <> DialogResult.OK Then
                frm3.Dispose()
                Exit Sub
            End If
            myaircraft = frm3.GetSelectedId
            frm3.Dispose()
            frm3.Dispose()
        End If

        Dim msgicao As String
        Dim fromicao As String = ""
        Dim toicao As String = ""

        'get DEPARTURE airport
        msgicao = "Choose DEPARTURE Airport"
        ' Departure and arrival each use their own chooser instance, and Text is set to the prompt
        ' so the user can tell which end is being picked.
        Dim frm4 = New frmSDAirportChooser(False, False, False, 0, 0, "", False)
        frm4.StartPosition = FormStartPosition.CenterParent
        frm4.Text = msgicao
        If frm4.ShowDialog <> DialogResult.OK Then
            frm4.Dispose()
            Exit Sub
        End If
        fromicao = frm4.myICAO
        frm4.Dispose()

        'get ARRIVAL airport
        msgicao = "Choose ARRIVAL Airport"
        Dim frm5 = New frmSDAirportChooser(False, False, False, 0, 0, "", False)
        frm5.StartPosition = FormStartPosition.CenterParent
        frm5.Text = msgicao
        If frm5.ShowDialog <> DialogResult.OK Then
            frm5.Dispose()
            Exit Sub
        End If
        toicao = frm5.myICAO
        frm5.Dispose()


    End Sub

    Private Sub frmSimplePax_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' This is the counterpart of the True set in Load, so isMySimplePaxOpen reflects whether
        ' this form is open.
        isMySimplePaxOpen = False
    End Sub

    Private Sub frmSimplePax_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is assigned before populate_routes runs later in this handler.
        SqLiteConnection1.ConnectionString = myPlayerConnectionString
        isMySimplePaxOpen = True

        'gmap init
        Gmap_INIT(myMap)

        'gmap draw 
        Gmap_Draw_Bases(myMap, False)
        ' Airports are drawn only for the current visible bounds, using the view's top-left and
        ' bottom-right corners. The map is then moved to the first base.
        GMap_draw_airports_in_view(myMap, myMap.ViewArea.LocationTopLeft.Lat, myMap.ViewArea.LocationTopLeft.Lng, myMap.ViewArea.LocationRightBottom.Lat, myMap.ViewArea.LocationRightBottom.Lng)
        GMap_Position_Airport(base_get_first(), myMap)

        'populate routes
        populate_routes()
        draw_map_routes()

    End Sub

    ''' <summary>
    ''' The route overlay (index 0) is cleared first, so repeated refreshes do not stack duplicate
    ''' paths. Then one path is drawn for each PaxRoute row whose RouteDeleted is 0, with the To
    ''' ICAO passed before the From ICAO.
    ''' </summary>
    Sub draw_map_routes()
        'clear existing routes
        myMap.Overlays(0).Routes.Clear()

        Dim mycon1 = New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        Dim mycmd1 As Devart.Data.SQLite.SQLiteCommand
        Dim myread1 As Devart.Data.SQLite.SQLiteDataReader

        mycon1.Open()

        mycmd1 = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM PaxRoute WHERE RouteDeleted = 0", mycon1)

        myread1 = mycmd1.ExecuteReader
        If myread1.HasRows Then
            Do While myread1.Read
                GMap_draw_path(myread1("RouteToICAO"), myread1("RouteFromICAO"), myread1("RouteId"), myMap, False, False, False, "")
            Loop
        End If
        myread1.Close()
        myread1 = Nothing
        mycmd1 = Nothing
        mycon1.Close()
        mycon1 = Nothing
    End Sub


    Sub populate_routes()
        ' The dataset is cleared before filling so that a refresh replaces rows instead of
        ' appending them. Any fill error is swallowed, which leaves the grid empty.
        DS_SimplePax_RouteList1.Clear()

        Try
            SDA_SimplePac_RouteList.Fill(DS_SimplePax_RouteList1)
        Catch
        End Try

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' The grid is refreshed before the map, which matches the order used in Load.
        populate_routes()
        draw_map_routes()
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        FLy_selected_now()
    End Sub

    ''' <summary>
    ''' Everything here comes from the grid's focused row. Cancel only disposes the direction
    ''' dialog. When CheckEdit1 is checked, the flight goes From to To; otherwise the route is flown
    ''' in reverse.
    ''' </summary>
    Sub FLy_selected_now()

        'create popup
        Dim frm3 = New frmSimplePaxDirection(GridView1.GetFocusedRowCellValue("RouteFromICAO"), GridView1.GetFocusedRowCellValue("RouteToICAO"))
        frm3.StartPosition = FormStartPosition.CenterParent
        Dim res As DialogResult = frm3.ShowDialog

        'chose departure
        Dim fromicao, toicao

        If res = DialogResult.Cancel Then
            frm3.Dispose()
        Else
            'direction
            If frm3.CheckEdit1.Checked = True Then
                fromicao = GridView1.GetFocusedRowCellValue("RouteFromICAO")
                toicao = GridView1.GetFocusedRowCellValue("RouteToICAO")
            Else
                fromicao = GridView1.GetFocusedRowCellValue("RouteToICAO")
                toicao = GridView1.GetFocusedRowCellValue("RouteFromICAO")
            End If

            'departure time
            Dim timeleavefrom As Date = frm3.TimeEdit1.Time

            myAdHocJob = Nothing

            'set up myadhoc job
            Dim myfleetid As Integer = GridView1.GetFocusedRowCellValue("RouteFleetId")
            Dim legcount As Integer = 1
            ' The dialog supplies only a time of day, which is joined to today's date and
            ' converted back to a Date. For example, 14:30 becomes today at 14:30.
            timeleavefrom = Now.ToShortDateString.ToString & " " & timeleavefrom.ToShortTimeString
            Dim myrouteid As Integer = GridView1.GetFocusedRowCellValue("RouteID")

            'get the route's ticket prices
            Dim priceecon As Object = Nothing
            Dim pricebus As Object = Nothing
            Dim priceprem As Object = Nothing
            Dim pricefirst As Object = Nothing
            Dim mycon2 = New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            mycon2.Open()
            Dim mycmd2 = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM PaxRoute WHERE RouteId = :RouteId", mycon2)
            mycmd2.Parameters.AddWithValue("RouteId", myrouteid)
            Dim myread2 As Devart.Data.SQLite.SQLiteDataReader = mycmd2.ExecuteReader
            If myread2.HasRows Then
                myread2.Read()
                priceecon = myread2("RoutePriceEcon")
                priceprem = myread2("RoutePricePrem")
                pricebus = myread2("RoutePriceBus")
                pricefirst = myread2("RoutePriceFirst")
            End If
            myread2.Close()
            myread2 = Nothing
            mycon2.Close()
            mycon2 = Nothing

            'ticket sales
            Dim myrevenue As Array = PaxOps_AdHoc_Revenue(fromicao, toicao, myfleetid, legcount, timeleavefrom, priceecon, priceprem, pricebus, pricefirst)
            MsgBox("Ticket Sales: " & myrevenue(4) & " : " & FormatCurrency(myrevenue(5), 2))

            myAdHocJob.TotalPax = myrevenue(4)
            myAdHocJob.IncomeEco = myrevenue(0)
            myAdHocJob.IncomePrem = myrevenue(1)
            myAdHocJob.IncomeBus = myrevenue(2)
            myAdHocJob.IncomeFirst = myrevenue(3)
            myAdHocJob.TotalIncome = myrevenue(5)
            myAdHocJob.FromICAO = fromicao
            myAdHocJob.ToICAO = toicao
            myAdHocJob.FleetId = CStr(myfleetid)

            'get from time & to time from time passed from dialog
            myAdHocJob.takeOffTime = Now.ToShortDateString & " " & timeleavefrom.ToShortTimeString

            'flight sim start time before take off
            Dim fsstartparts() As String = Split(frm3.cboFSstart.Text, " ")
            ' Only the leading number in cboFSstart's text is used as minutes, and 1 is read as
            ' 60. For example, "30 ..." starts the sim 30 minutes before take-off, while "1 ..."
            ' starts it 60 minutes before.
            Dim fsstartmins As Integer = CInt(fsstartparts(0))
            If fsstartmins = 1 Then fsstartmins = 60
            myAdHocJob.FSStartTime = myAdHocJob.takeOffTime.AddMinutes(-1 * fsstartmins)

            'landing time
            Dim flightmins As Double = AirportDistance(fromicao, toicao) / fleet_Get_Cruise_Speed(myfleetid) * 60 + 15
            myAdHocJob.landingTime = myAdHocJob.takeOffTime.AddMinutes(flightmins)

            'boarding times
            Dim boardstart As Date = myAdHocJob.takeOffTime
            ' Boarding starts at take-off minus (TotalPax / Boarding_PaxPerMinute + 5) minutes and
            ' ends 5 minutes before take-off. For example, 100 passengers at a rate of 20 start
            ' boarding 10 minutes before take-off, which gives 5 minutes of boarding.
            boardstart = boardstart.AddMinutes(-1 * (myAdHocJob.TotalPax / Boarding_PaxPerMinute + 5))
            myAdHocJob.paxAllBoardedTime = myAdHocJob.takeOffTime.AddMinutes(-5)
            myAdHocJob.paxStartBoardingTime = boardstart

            'pax weights
            If myAdHocJob.TotalPax > 0 Then
                myAdHocJob.PaxWeight = pax_calc_weight(myAdHocJob.TotalPax)
                myAdHocJob.PaxLuggageWeight = Pax_calc_luggage(myAdHocJob.TotalPax, fromicao, toicao)
            Else
                myAdHocJob.PaxWeight = 0
                myAdHocJob.PaxLuggageWeight = 0
            End If
            myAdHocJob.OverridePositionCheck = True

            ' The dialog is disposed only after its checkbox, time and start-offset controls have
            ' been read.
            frm3.Dispose()
            frm3 = Nothing

            ' The job is complete at this point and is passed on by fleet id.
            PaxJobFlyNow.do_PAX_fly_now(myfleetid, 0)
        End If
    End Sub

    Private Sub XtraTabPage1_Paint(sender As Object, e As PaintEventArgs) Handles XtraTabPage1.Paint

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        populate_Route_Details()

    End Sub

    ''' <summary>
    ''' Route details are built for the focused row. The method exits when RouteID reads 0, and the
    ''' text box is reset before two airport info blocks are appended.
    ''' </summary>
    Sub populate_Route_Details()

        Dim myid As Integer = 0
        myid = GridView1.GetFocusedRowCellValue("RouteID")
        If myid = 0 Then Exit Sub

        Dim fromicao As String = ""
        Dim toicao As String = ""

        fromicao = GridView1.GetFocusedRowCellValue("RouteFromICAO")
        toicao = GridView1.GetFocusedRowCellValue("RouteToICAO")

        Dim tmpairport1 As New Airport(fromicao)
        Dim tmpairport2 As New Airport(toicao)

        txtJobDetailDesc.Text = ""
        txtJobDetailDesc.Text += vbCrLf & vbCrLf & "Departure Information: " & vbCrLf & tmpairport1.GetInfo(False, False)
        txtJobDetailDesc.Text += vbCrLf & vbCrLf & "Arrival Information: " & vbCrLf & tmpairport2.GetInfo(False, False)

        ' Assigning the distance to an Integer rounds it to whole NM before it is displayed and
        ' divided.
        Dim mydist As Integer = AirportDistance(fromicao, toicao)
        Dim myspeed As Double = fleet_Get_Cruise_Speed(GridView1.GetFocusedRowCellValue("RouteFleetId"))

        lblDistance.Text = "Distance: " & mydist.ToString & " NM"

        ' The estimate leaves out the 15-minute allowance that FLy_selected_now adds. For example,
        ' 250 NM at 500 shows 30.00 mins.
        lblEstFlightTime.Text = "Est. Flight Time: " & FormatNumber(mydist / myspeed * 60, 2) & " mins"

    End Sub

    Private Sub LabelControl2_Click(sender As Object, e As EventArgs) Handles lblEstFlightTime.Click

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' This button and BarButtonItem3 start the same fly-now path for the focused route.
        FLy_selected_now()
    End Sub
End Class
