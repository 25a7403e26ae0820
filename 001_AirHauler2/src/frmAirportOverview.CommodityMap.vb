' Plots commodity prices on the map. When the commodity tab is selected, the focused grid row's
' cargo id and price are passed to map_draw_commods, which clears every map overlay and queries
' enabled airports inside the visible map area, filtered by a gate minimum that depends on zoom.
' It then looks up each airport's price for that cargo and draws a green or red labelled marker.
' Other handlers export the stock grid, redraw the map for two other tabs, refresh AI traffic on a
' timer, and clear the isMyOverviewOpen flag on close.
Imports DevExpress.LookAndFeel
Imports Microsoft.FlightSimulator.SimConnect
Imports System.Runtime.InteropServices
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports Devart.Data.SQLite
Imports System.Device.Location
Imports AirHauler2.ELROVEX.GpsEngine
Imports AirHauler2.ELROVEX
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmAirportOverview
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' Sends the commodity grid to the shared Excel export under the name "Stocks".
        ExportToExcel(GridCommod, "Stocks")
    End Sub
    ''' <summary>
    ''' Price is the reference value that each airport's stored price for CommodId is compared
    ''' against. The method ends by setting isRedraw back to False.
    ''' </summary>
    Sub map_draw_commods(CommodId As Integer, Price As Double)
        Dim myLatTop, myLatBot, myLonL, myLonR As Double

        myLatTop = myMap.ViewArea.LocationTopLeft.Lat
        myLatBot = myMap.ViewArea.LocationRightBottom.Lat
        myLonL = myMap.ViewArea.LocationTopLeft.Lng
        myLonR = myMap.ViewArea.LocationRightBottom.Lng
        Dim i As Integer = 0

        'Remove any example markers and routes that may have been created
        For i = 0 To myMap.Overlays.Count - 1
            myMap.Overlays.Item(i).Routes.Clear()
            myMap.Overlays.Item(i).Markers.Clear()
        Next i

        Dim temp As Double

        ' The query uses strict lat1 < AirportLat < lat2, so the smaller latitude must come first.
        ' For example, a top of 50 and a bottom of 40 give lat1 = 40 and lat2 = 50; unswapped, no
        ' airport would match.
        If myLatBot < myLatTop Then
            temp = myLatTop
            myLatTop = myLatBot
            myLatBot = temp
        End If

        ' Longitudes are ordered the same way so @lon1 is the lower bound.
        If myLonR < myLonL Then
            temp = myLonL
            myLonL = myLonR
            myLonR = temp
        End If
        Dim mySQL As String
        Dim sZoomSQL As String
        sZoomSQL = ""
        Dim SplitZoom() As String = Split(ZoomLOD, ",")
        ' ZoomLOD holds comma-separated gate minimums, one for each zoom level starting at 3. At
        ' zoom 5, index 2 is read, so only airports with at least that many gates are queried.
        sZoomSQL = " AND AirportGates >= " & SplitZoom(CInt(myMap.Zoom - 3))

        mySQL = "SELECT AirportICAO FROM Airport " & _
                " WHERE AirportDisabled = 0 AND " & _
                "(AirportLon > @lon1 AND AirportLon < @lon2) AND " & _
                "(AirportLat > @lat1 AND AirportLat < @lat2)" & sZoomSQL

        Dim frmT As String = ""

        Dim con As New SQLiteConnection(myStaticConnectionString)
        con.Open()

        Dim myCMD As New Devart.Data.SQLite.SQLiteCommand(mySQL, con)

        myCMD.Parameters.AddWithValue("@lon1", myLonL)
        myCMD.Parameters.AddWithValue("@lon2", myLonR)
        myCMD.Parameters.AddWithValue("@lat1", myLatTop)
        myCMD.Parameters.AddWithValue("@lat2", myLatBot)
        Dim myReader As SQLiteDataReader = myCMD.ExecuteReader()
        Dim locpass As Boolean = True

        Dim isTown As Boolean = True
        Dim isCity As Boolean = True
        Dim AirportSize As Double = 0
        Dim hasUSA As Boolean = False

        'Retrieve price
        Dim pricecon As New SQLiteConnection(myStaticConnectionString)
        pricecon.Open()
        ' One command serves every airport. Only the @icao value is set inside the loop, replacing
        ' the initial value before each execution.
        Dim priceCMD As New SQLiteCommand("", pricecon)
        priceCMD.CommandText = "SELECT AirportPricesPrice FROM AirportPrices " & _
        "WHERE AirportPricesPrice > 0 AND AirportPricesICAO = @icao AND AirportPricesCargoId = @cargoId"
        priceCMD.Parameters.AddWithValue("@icao", "icao")
        priceCMD.Parameters.AddWithValue("@cargoId", CommodId)

        ' For each airport in view, the price query runs on its own connection while the reader
        ' walks the airport rows.
        While myReader.Read()
            priceCMD.Parameters("@icao").Value = myReader("AIrportICAO")
            Dim myprice As Double = 0
            ' The SQL already drops prices of 0 or below. When no positive price is stored,
            ' myprice stays 0 and no marker is drawn.
            Dim ExecPrice As Object = priceCMD.ExecuteScalar
            If IsDBNull(ExecPrice) = False Then
                If ExecPrice <> 0 Then
                    myprice = ExecPrice
                End If
            End If
            If myprice > 0 Then
                Dim ppText As String = "Red"

                ' A price above the reference is green; an equal or lower price is red. For
                ' example, with Price 100 and myprice 120, the result is Green, and the label
                ' shows 120 as currency followed by (+20).
                If myprice > Price Then
                    ppText = "Green"
                Else
                    ppText = "Red"
                End If
                'Calculate Difference in markup
                Dim pdiffText As String = ""
                If myprice > Price Then
                    pdiffText = "+" & FormatNumber(myprice - Price, 0)
                Else
                    pdiffText = FormatNumber(myprice - Price, 0)
                End If

                frmT = FormatCurrency(myprice, 0) & "  (" & pdiffText & ")"

                ' A drawing error for one airport is swallowed so the remaining airports still get
                ' markers.
                Try
                    Gmap_Draw_Airport(myReader("AirportICAO"), myMap, ppText, frmT, "", False)
                Catch
                End Try

            End If
        End While

        ' The reader is closed before the connections it and the price command depend on.
        myReader.Close()
        pricecon.Close()
        con.Close()
        con = Nothing
        pricecon = Nothing
        myReader = Nothing
        isRedraw = False
    End Sub


    Private Sub XtraTabControl1_TabIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XtraTabControl1.TabIndexChanged
    End Sub
    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        If XtraTabControl1.SelectedTabPage.Name = "tabCommod" Then
            ' The focused row's CargoId and Price choose the commodity and reference price to
            ' plot.
            map_draw_commods(CInt(GridView2.GetFocusedRowCellValue("CargoId")), CDbl(GridView2.GetFocusedRowCellValue("Price")))
        ElseIf XtraTabControl1.SelectedTabPage.Name = "XtraTabPage1" Or XtraTabControl1.SelectedTabPage.Name = "XtraTabPage5" Then
            redraw_map(True)
        End If

    End Sub

    Private Sub Gridjobs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gridjobs.Click

    End Sub

    Private Sub picZoomOut_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picZoomOut.EditValueChanged

    End Sub

    Private Sub picZoomIn_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picZoomIn.EditValueChanged
    End Sub

    Private Sub frmAirportOverview_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Clearing this shared flag records that the overview form is no longer open.
        isMyOverviewOpen = False
    End Sub

    Private Sub AI_InFlight_Timer_Tick(sender As Object, e As EventArgs) Handles AI_InFlight_Timer.Tick
        ' Each tick redraws the AI aircraft currently in flight on myMap.
        populate_AI_in_flight()
    End Sub

    Function populate_AI_in_flight()
        GMap_populate_AI_in_flight(myMap)
    End Function

    Private Sub myMap_MouseLeave(sender As Object, e As EventArgs) Handles myMap.MouseLeave

    End Sub
End Class
