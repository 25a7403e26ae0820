' Maintains two airport lists held in the SQLite database: airports whose AirportDisabled flag is
' set, and airports named in the SurfaceIgnore table, each shown in its own grid beside its own
' map. Load creates the column schemas in setup_table before either populate routine adds rows,
' and sets the shared isMyAirportManagementOpen flag, which FormClosed clears. Disabling by a
' typed ICAO or from a text file sets AirportDisabled to 1, re-enabling sets it to 0, and each
' change reloads the disabled grid. Focusing a row in either grid redraws that grid's map: it
' queries enabled airports inside the visible bounds and draws markers only for those not already
' on the first overlay.
Imports Devart.Data.SQLite

Public Class frmAirportManagement
    ''' <summary>
    ''' Rows of the disabled list keep the hidden ID column, which do_remove_airport uses only as a
    ''' "row is focused" check.
    ''' </summary>
    Dim myTable As New DataTable
    Dim myTable2 As New DataTable

    Private Sub frmAirportManagement_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        isMyAirportManagementOpen = False
    End Sub

    Private Sub frmAirportManagement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isMyAirportManagementOpen = True

        Gmap_INIT(myMap)
        ' Only the first map gets this zoom; myMap2 keeps whatever Gmap_INIT leaves it with.
        myMap.Zoom = 13


        Gmap_INIT(myMap2)


        '---------------------------------------------

        setup_table()

        populate_airports()

        populate_surface_ignore()

    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Dim f As New frmCoLocated
        f.WindowState = FormWindowState.Maximized
        f.StartPosition = FormStartPosition.CenterParent
        f.ShowDialog()
    End Sub

    Sub populate_airports()
        ' The grid is detached before the rows are cleared and rebound afterwards, so each reload
        ' rebuilds the list from the database without keeping old rows.
        GridControl1.DataSource = Nothing
        myTable.Rows.Clear()

        Dim myQuery As String = ""
        Dim myConnection As New SQLiteConnection(myStaticConnectionString)
        myConnection.Open()

        ' Any nonzero AirportDisabled value counts as disabled here, not only the 1 written by
        ' this form.
        myQuery = "SELECT * FROM Airport WHERE AirportDisabled <> 0 ORDER BY AirportICAO ASC"
        Dim myCMD As New SQLiteCommand(myQuery, myConnection)
        Dim myread As SQLiteDataReader = myCMD.ExecuteReader
        If myread.HasRows Then

            Dim newRow As DataRow
            While myread.Read

                newRow = myTable.NewRow
                newRow("ID") = myread("AirportID")
                newRow("ICAO") = myread("AirportICAO")
                newRow("Name") = myread("AirportName")
                newRow("City") = myread("AirportCity")
                newRow("Country") = myread("AirportCountry")
                newRow("State") = myread("AirportState")
                newRow("Runways") = myread("AirportRunways")
                newRow("Longest RWY") = myread("AirportLongestRunway")
                myTable.Rows.Add(newRow)
            End While
        End If
        myConnection.Close()
        GridControl1.DataSource = myTable
        ' The ID column is bound but hidden; rebinding can restore it, so it is hidden again on
        ' every reload.
        GridView1.Columns("ID").Visible = False
        GridView1.BestFitColumns()
    End Sub

    Sub setup_table()
        ' Columns are added without a type, so every cell is stored as a String even when the
        ' source is numeric.
        With myTable.Columns
            .Add("ID")
            .Add("ICAO")
            .Add("Name")
            .Add("City")
            .Add("Country")
            .Add("State")
            .Add("Runways")
            .Add("Longest RWY")
        End With

        ' This second table has no ID column; its rows are identified only by ICAO.
        With myTable2.Columns
            .Add("ICAO")
            .Add("Name")
            .Add("City")
            .Add("Country")
            .Add("State")
            .Add("Runways")
            .Add("Longest RWY")
        End With

    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        do_remove_airport()

    End Sub
    Sub do_remove_airport()
        ' With no focused row the value is Nothing, which compares as 0, so an empty grid shows no
        ' prompt.
        If GridView1.GetFocusedRowCellValue("ID") > 0 Then
            Dim myResult As DialogResult = MessageBox("Enable this airport: " & GridView1.GetFocusedRowCellValue("ICAO") & "?", "Re-enable Airport?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If myResult = DialogResult.Yes Then
                Dim myQuery As String = ""
                Dim myConnection As New SQLiteConnection(myStaticConnectionString)
                myConnection.Open()

                ' Matching on ICAO rather than the hidden ID re-enables every Airport row with
                ' that code.
                myQuery = "UPDATE Airport SET AirportDisabled = 0 WHERE AirportICAO = @icao"
                Dim myCMD As New SQLiteCommand(myQuery, myConnection)
                myCMD.Parameters.AddWithValue("@icao", GridView1.GetFocusedRowCellValue("ICAO"))
                myCMD.ExecuteNonQuery()
                myConnection.Close()

                populate_airports()

            End If

        End If
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        populate_airports()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        'Add Airport..
        Dim f As New frmSDText
        f.Text = "Disable Airport"
        f.LabelControl1.Text = "Enter ICAO code for airport"
        f.StartPosition = FormStartPosition.CenterParent
        If f.ShowDialog <> Windows.Forms.DialogResult.OK Then
            f.Dispose()
            Exit Sub
        End If
        Dim myRunway As String = f.TextEdit1.Text

        If myRunway <> "" Then

            ' Input is upper-cased, so "egll" is stored as "EGLL" for the match; codes longer than
            ' 8 characters are rejected before any database work.
            Dim icao As String = f.TextEdit1.Text.ToUpper
            If icao.Length > 8 Then
                MessageBox("Please Enter a valid ICAO code!", "Code too long!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' The dialog is disposed on every exit path: cancel, an over-long code, and the
                ' normal end below.
                f.Dispose()
                Exit Sub
            End If
            Dim myQuery As String = ""
            Dim myConnection As New SQLiteConnection(myStaticConnectionString)
            myConnection.Open()
            myQuery = "UPDATE Airport SET AirportDisabled = 1 WHERE AirportICAO = @ICAO"
            Dim myCMD As New SQLiteCommand(myQuery, myConnection)
            myCMD.Parameters.AddWithValue("@ICAO", icao)
            Dim G As Integer = myCMD.ExecuteNonQuery
            ' The count is the number of rows matched, so an unknown ICAO updates nothing and
            ' shows no message, while the grid is still reloaded.
            If G > 0 Then MessageBox("Airport Added to Disabled list!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            myConnection.Close()
            populate_airports()

        End If
        f.Dispose()
    End Sub
    Sub redraw_map()
        ' ViewArea is read only after positioning, so the bounds passed on reflect the new view
        ' rather than the previous one.
        GMap_Position_Airport(GridView1.GetFocusedRowCellValue("ICAO"), myMap)


        draw_airports_in_view(myMap, myMap.ViewArea.LocationTopLeft.Lat, myMap.ViewArea.LocationTopLeft.Lng, myMap.ViewArea.LocationRightBottom.Lat, myMap.ViewArea.LocationRightBottom.Lng)

        ' The focused airport is drawn by a separate call after the bulk pass, because
        ' do_airport_in_view draws only airports with AirportDisabled = 0.
        Gmap_Draw_Airport(GridView1.GetFocusedRowCellValue("ICAO"), myMap, "", "", "", False)

    End Sub
    Sub redraw_map2()
        GMap_Position_Airport(GridView2.GetFocusedRowCellValue("ICAO"), myMap2)


        draw_airports_in_view(myMap2, myMap2.ViewArea.LocationTopLeft.Lat, myMap2.ViewArea.LocationTopLeft.Lng, myMap2.ViewArea.LocationRightBottom.Lat, myMap2.ViewArea.LocationRightBottom.Lng)

        Gmap_Draw_Airport(GridView2.GetFocusedRowCellValue("ICAO"), myMap2, "", "", "", False)

    End Sub
    ''' <summary>
    ''' These fields carry the target map and the corner coordinates from draw_airports_in_view into
    ''' do_airport_in_view.
    ''' </summary>
    Private AirportDrawMap As GMap.NET.WindowsForms.GMapControl
    Private AirportLat1, AirportLat2 As Double
    Private AirportLon1, AirportLon2 As Double

    Sub draw_airports_in_view(myMap, lat1, lon1, lat2, lon2)
        AirportDrawMap = myMap
        AirportLat1 = lat1
        AirportLat2 = lat2
        AirportLon1 = lon1
        AirportLon2 = lon2
        do_airport_in_view(AirportDrawMap.Zoom)

    End Sub
    Function do_airport_in_view(ZoomLevel As Double)
        Dim t1, t2, t3, t4, t5 As Double
        Dim i As Integer

        Dim myICAO As String

        t1 = AirportLat1
        t2 = AirportLat2
        t3 = AirportLon1
        t4 = AirportLon2
        ' The corners are ordered so the BETWEEN-style test works: a top-left latitude of 51.6 and
        ' a bottom-right latitude of 51.4 give t1 = 51.4 and t2 = 51.6.
        If t2 < t1 Then
            t5 = t1
            t1 = t2
            t2 = t5
        End If

        If t4 < t3 Then
            t5 = t3
            t3 = t4
            t4 = t5
        End If

        Dim myQuery, myQuery2 As String
        myQuery = ""

        Dim SQLFilter = ""

        Dim ZoomLevels() As String
        ZoomLevels = Split(ZoomLOD, ",")

        ' The comparisons are strict, so an airport lying exactly on an edge of the view is not
        ' returned.
        myQuery = "SELECT AirportICAO FROM Airport  WHERE AirportDisabled = 0 AND (AirportLon > @lon1 AND AirportLon < @lon2) AND (AirportLat > @lat1 AND AirportLat < @lat2)" & SQLFilter

        Dim myQuery3 As String = ""

        Dim myConnection As New SQLiteConnection(myStaticConnectionString)
        myConnection.Open()
        Dim myCMD As New SQLiteCommand(myQuery, myConnection)

        myCMD.Parameters.AddWithValue("@lon1", t3)
        myCMD.Parameters.AddWithValue("@lon2", t4)
        myCMD.Parameters.AddWithValue("@lat1", t1)
        myCMD.Parameters.AddWithValue("@lat2", t2)
        Dim myread As SQLiteDataReader = myCMD.ExecuteReader()


        Dim APCount As Boolean = True
        Dim APSurface As Boolean = True
        Dim APD As Boolean = True

        Dim RWY_Long As Double = 0

        Dim Direction_Ignore As Boolean = False

        Dim myMarkers(0) As String
        Dim mCount As Integer = 0
        Dim NoMarker As Boolean
        Dim GMap_MarkerTag As GMap.NET.WindowsForms.GMapMarker

        While myread.Read
            NoMarker = False

            ' Markers are recognised by a Tag of "@" plus the ICAO on overlay 0; airports already
            ' marked there are skipped, so repeated redraws don't stack duplicate markers.
            For Each GMap_MarkerTag In AirportDrawMap.Overlays(0).Markers
                If GMap_MarkerTag.Tag = "@" & myread("AirportICAO") Then
                    NoMarker = True
                    Exit For
                End If
            Next

            If Not NoMarker Then
                ' The array grows by one slot per new airport; with no new airports, mCount stays
                ' 0 and the single initial slot remains Nothing, but it is still passed to the
                ' drawing loop.
                ReDim Preserve myMarkers(mCount)
                myMarkers(mCount) = myread("AirportICAO")
                mCount = mCount + 1
            End If
        End While

        Dim myIcon_Color As String = "Red"
        Dim ToolTip As String = ""
        For i = 0 To myMarkers.Length - 1
            ToolTip = ""
            ' Exceptions from drawing one airport are swallowed, so the loop continues with the
            ' rest.
            Try
                Gmap_Draw_Airport(myMarkers(i), AirportDrawMap, myIcon_Color, ToolTip, "", False)
            Catch
            End Try
        Next

        myread.Close()
        myConnection.Close()

        myConnection = Nothing
        myread = Nothing
        Return True
    End Function

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        redraw_map()

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        populate_surface_ignore()
    End Sub

    Sub populate_surface_ignore()

        ' Rows are cleared and refilled in the same DataTable that stays bound to GridControl2.
        myTable2.Rows.Clear()

        Dim myQuery As String = ""
        Dim myConnection As New SQLiteConnection(myStaticConnectionString)
        myConnection.Open()

        ' The inner join drops any SurfaceIgnore ICAO that has no matching Airport row, so such
        ' entries never appear in this grid.
        myQuery = "SELECT SurfaceIgnore.ICAO, Airport.AirportName, Airport.AirportCity, Airport.AirportRegion, Airport.AirportCountry, Airport.AirportState, Airport.AirportRunways, Airport.AirportLongestRunway FROM SurfaceIgnore INNER JOIN Airport ON SurfaceIgnore.ICAO = Airport.AirportICAO ORDER BY SurfaceIgnore.ICAO ASC"
        Dim myCMD As New SQLiteCommand(myQuery, myConnection)
        Dim myread As SQLiteDataReader = myCMD.ExecuteReader
        If myread.HasRows Then

            Dim newRow As DataRow
            While myread.Read

                newRow = myTable2.NewRow
                newRow("ICAO") = myread("ICAO")
                newRow("Name") = myread("AirportName")
                newRow("City") = myread("AirportCity")
                newRow("Country") = myread("AirportCountry")
                newRow("State") = myread("AirportState")
                newRow("Runways") = myread("AirportRunways")
                newRow("Longest RWY") = myread("AirportLongestRunway")
                myTable2.Rows.Add(newRow)
            End While
        End If
        myConnection.Close()
        GridControl2.DataSource = myTable2

    End Sub

    Private Sub GridView2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView2.FocusedRowChanged
        redraw_map2()

    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' The returned value is not inspected; the list is reloaded either way to show whatever
        ' the call changed.
        Dim res As Boolean = process_Ignore_Surface_Damage_list()
        populate_surface_ignore()
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        populate_airports()
        populate_surface_ignore()

    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        do_batch()
    End Sub
    Sub do_batch()
        MessageBox("To use this feature, you must supply AH with a " &
                   "Text (.txt) file with individual ICAO codes on each line.", "AirHauler 2", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Dim myList As String = ""
        Dim res As DialogResult = OpenFileDialog1.ShowDialog
        If res = Windows.Forms.DialogResult.OK Then myList = OpenFileDialog1.FileName


        If myList <> "" Then

            ' Each line is used exactly as read, without trimming or upper-casing, so it must
            ' match the stored AirportICAO character for character.
            Dim myLines() As String = IO.File.ReadAllLines(myList)

            Dim myQuery As String = ""
            Dim myConnection As New SQLiteConnection(myStaticConnectionString)
            myConnection.Open()

            myQuery = "UPDATE Airport SET AirportDisabled = 1 WHERE AirportICAO = @ICAO"
            ' One parameterised command is prepared once and reused; only the parameter value
            ' changes for each line.
            Dim myCMD As New SQLiteCommand(myQuery, myConnection)
            myCMD.Parameters.AddWithValue("@ICAO", "")
            Dim i As Integer = 0
            Dim J As Integer = 0
            Dim G As Integer

            For i = 0 To myLines.Length - 1
                myCMD.Parameters("@ICAO").Value = myLines(i)
                G = myCMD.ExecuteNonQuery
                ' J counts lines whose update matched at least one row, so a code repeated in the
                ' file is counted again each time it appears.
                If G > 0 Then
                    J = J + 1

                End If
            Next

            MessageBox(J.ToString & " Airports Added to Disabled list!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)

            myConnection.Close()

            ' Only the disabled-airport grid is refreshed, since the batch changes nothing in
            ' SurfaceIgnore.
            populate_airports()


        End If


    End Sub

End Class
