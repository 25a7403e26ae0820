' Finds pairs of enabled airports that lie within one nautical mile of each other, lists each pair
' in a grid, and writes back to the Airport table the side the user flags as disabled. The search
' loops over every enabled airport. For each one it runs a bounding-box query on a second
' connection, then checks the exact distance, skips pairs already in the table in either order,
' and puts the airport with the larger AirportSize in slot 1. Moving the grid focus redraws the
' focused pair on the map. The check-box buttons and the cell handler keep one side per row
' flagged before the save button runs its UPDATE.
Imports DevExpress.XtraGrid.Views.Base
Imports GMap.NET.WindowsForms
Imports Devart.Data.SQLite
Public Class frmCoLocated
    ''' <summary>
    ''' Form-level table that backs the grid; it keeps its rows between searches, so a second search
    ''' appends to the first and the duplicate check also sees earlier results.
    ''' </summary>
    Dim mytable As New DataTable
    Dim AirportDrawMap As GMapControl
    ''' <summary>
    ''' Bounds stored by draw_airports_in_view and read back by do_airport_in_view.
    ''' </summary>
    Dim AirportLat1, AirportLat2, AirportLon1, AirportLon2 As Double

    Private Sub frmCoLocated_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Gmap_INIT(myMap)
        myMap.Zoom = 13
        ' Runs once per load; calling setup_table again on the same mytable would fail because the
        ' column names already exist.
        setup_table()
    End Sub

    Public Sub setup_table()

        ' Only the two Disable columns are typed Boolean; columns added without a type default to
        ' String, so separation, IDs and names are held as text.
        mytable.Columns.Add("Disable 1", Type.GetType("System.Boolean"))
        mytable.Columns.Add("ID1")
        mytable.Columns.Add("ICAO 1")
        mytable.Columns.Add("Name 1")
        mytable.Columns.Add("City 1")
        mytable.Columns.Add("Separation Distance (NM)")
        mytable.Columns.Add("ID2")
        mytable.Columns.Add("ICAO 2")
        mytable.Columns.Add("Name 2")
        mytable.Columns.Add("City 2")
        mytable.Columns.Add("Disable 2", Type.GetType("System.Boolean"))

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click


        ' DoEvents lets the button text repaint before the long, blocking search loop starts.
        SimpleButton1.Text = "Searching..."
        Application.DoEvents()


        Me.Cursor = Cursors.WaitCursor
        Console.WriteLine(Now)

        ' Two connections are opened because reader2 stays open on conn for the whole outer loop
        ' while command3 is executed once per airport on conn2.
        Dim conn As New SQLiteConnection(myStaticConnectionString)
        conn.Open()
        Dim conn2 As New SQLiteConnection(myStaticConnectionString)
        conn2.Open()

        Dim rc1, rc2 As Object
        Dim sql1, sql2 As String

        ' rc1 counts every Airport row, disabled ones included, and is used only as the
        ' denominator of the progress percentage.
        sql1 = "SELECT COUNT(AirportID) FROM Airport"
        Dim command1 As New SQLiteCommand(sql1, conn)
        rc1 = command1.ExecuteScalar

        ' Outer set: enabled airports only, largest longest-runway first; each row drives one
        ' neighbour query.
        sql2 = "SELECT * FROM Airport WHERE AirportDisabled = 0 ORDER BY AirportLongestRunway DESC"
        Dim command2 As New SQLiteCommand(sql2, conn)
        Dim reader2 As SQLiteDataReader = command2.ExecuteReader()


        ' The box bounds are strict and the outer airport is excluded by ICAO, so an airport is
        ' never paired with itself.
        Dim command3 As New SQLiteCommand("SELECT * FROM Airport WHERE AirportICAO <> @icao AND AirportDisabled  = 0 AND (AirportLat > @lat1 AND AirportLat < @lat2) AND (AirportLon > @lon1 AND AirportLon < @lon2)", conn2)
        ' Parameters are created once with placeholder values and only their Value is reassigned
        ' for each outer airport.
        command3.Parameters.AddWithValue("@icao", "")
        command3.Parameters.AddWithValue("@lat1", 0.0F)
        command3.Parameters.AddWithValue("@lat2", 0.0F)
        command3.Parameters.AddWithValue("@lon1", 0.0F)
        command3.Parameters.AddWithValue("@lon2", 0.0F)
        ' One nautical mile is one minute of latitude, so the box reaches the full 1 NM test radius.
        Dim checklat As Single = 1.0F / 60.0F
        Dim mycount, counter As Integer
        mycount = 0
        counter = 0

        If reader2.HasRows = True Then
            While reader2.Read()


                Dim found1 As String = ""
                Dim airportseparation As Single = 0.0F

                ' A degree of longitude shrinks with latitude, so the longitude half-width is widened to match.
                Dim checklon As Double = checklat / Math.Max(Math.Cos(CDbl(reader2("AirportLat")) * Math.PI / 180.0), 0.0001)
                With command3
                    .Parameters("@icao").Value = reader2("AirportICAO")
                    ' Example: an airport at latitude 51.5 searches latitudes strictly between
                    ' about 51.4833 and 51.5167.
                    .Parameters("@lat1").Value = reader2("AirportLat") - checklat
                    .Parameters("@lat2").Value = reader2("AirportLat") + checklat
                    .Parameters("@lon1").Value = reader2("AirportLon") - checklon
                    .Parameters("@lon2").Value = reader2("AirportLon") + checklon
                End With

                ' reader3 is closed at the end of each outer pass before command3 is executed
                ' again with new bounds.
                Dim reader3 As SQLiteDataReader = command3.ExecuteReader()
                If reader3.HasRows = True Then

                    While reader3.Read()

                        ' The box is only a coarse filter, because its corners lie beyond 1 NM, so
                        ' the distance call in nautical units decides the match.
                        If distance(reader2("AirportLat"), reader2("AirportLon"), reader3("AirportLat"), reader3("AIrportLon"), "N"c) < 1 Then
                            Dim has_record As Boolean = False
                            ' Each close pair is met twice, once with A outer and B inner and
                            ' again the other way round, so both orderings are checked to keep a
                            ' single row per pair.
                            For xx = 0 To mytable.Rows.Count - 1
                                Dim myrow As DataRow = mytable.Rows(xx)
                                If myrow("ICAO 1") = reader2("AirportICAO") And myrow("ICAO 2") = reader3("AirportICAO") Then
                                    has_record = True
                                    Exit For
                                ElseIf myrow("ICAO 1") = reader3("AirportICAO") And myrow("ICAO 2") = reader2("AirportICAO") Then
                                    has_record = True
                                    Exit For
                                End If
                            Next

                            If has_record = False Then
                                Dim myrow As DataRow = mytable.NewRow

                                ' The airport with the larger AirportSize goes into slot 1; on a
                                ' tie the Else branch runs, so the inner airport (reader3) takes
                                ' slot 1.
                                If reader2("AirportSize") > reader3("AirportSize") Then
                                    myrow("ID1") = reader2("AirportId")
                                    myrow("ICAO 1") = reader2("AirportICAO")
                                    myrow("Name 1") = reader2("AirportName")
                                    myrow("City 1") = reader2("AirportCity")
                                    myrow("Disable 1") = False

                                    myrow("Separation Distance (NM)") = Math.Round(distance(reader2("AirportLat"), reader2("AirportLon"), reader3("AirportLat"), reader3("AIrportLon"), "N"c), 2)
                                    myrow("ID2") = reader3("AirportId")
                                    myrow("ICAO 2") = reader3("AirportICAO")
                                    myrow("Name 2") = reader3("AirportName")
                                    myrow("City 2") = reader3("AirportCity")
                                    myrow("Disable 2") = False
                                Else
                                    myrow("ID2") = reader2("AirportId")
                                    myrow("ICAO 2") = reader2("AirportICAO")
                                    myrow("Name 2") = reader2("AirportName")
                                    myrow("City 2") = reader2("AirportCity")
                                    myrow("Disable 2") = False

                                    myrow("Separation Distance (NM)") = Math.Round(distance(reader2("AirportLat"), reader2("AirportLon"), reader3("AirportLat"), reader3("AIrportLon"), "N"c), 2)
                                    myrow("ID1") = reader3("AirportId")
                                    myrow("ICAO 1") = reader3("AirportICAO")
                                    myrow("Name 1") = reader3("AirportName")
                                    myrow("City 1") = reader3("AirportCity")
                                    myrow("Disable 1") = False
                                End If


                                mytable.Rows.Add(myrow)
                            End If
                        End If
                    End While
                End If
                reader3.Close()
                mycount = mycount + 1
                counter = counter + 1
                ' counter is tested after it is incremented, so the text refreshes every 501
                ' airports. Example: rc1 = 20000 and mycount = 5010 gives
                ' Math.Round(100/20000*5010) = 25%.
                If counter > 500 Then
                    SimpleButton1.Text = "Searching... " & (Math.Round((100 / rc1) * mycount, 0)).ToString & "%"
                    Application.DoEvents()
                    counter = 0
                End If
            End While
        End If


        ' The readers are closed before their connections.
        reader2.Close()
        conn.Close()
        conn2.Close()

        ' The table is bound only after the search ends. ID columns are hidden but stay in the row
        ' data, and rows are sorted ascending by the separation column.
        GridControl1.DataSource = mytable
        GridView1.Columns("ID1").Visible = False
        GridView1.Columns("ID2").Visible = False
        With GridView1.Columns("Separation Distance (NM)")
            .SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
            .SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            .AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        ' Focusing the first row lets the FocusedRowChanged handler draw that pair when the focus
        ' actually moves.
        GridView1.FocusedRowHandle = 0
        GridView1.BestFitColumns()

        Me.Cursor = Cursors.Default
        Console.WriteLine(Now)
        ' RowCount counts every row in the grid, including rows left over from earlier searches.
        SimpleButton1.Text = "Complete: " & GridView1.RowCount & " Found!"
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        ' Anything other than Yes leaves the database untouched.
        Dim x As Windows.Forms.DialogResult = MessageBox("Mark selected Airports Disabled?", "Mark Disabled?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If x <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        Else
            Me.Cursor = Cursors.WaitCursor
            Dim conn As New SQLiteConnection(myStaticConnectionString)
            conn.Open()

            Dim cmd As New SQLiteCommand("", conn)
            ' One command is reused for every row; only the @icao value changes between
            ' executions.
            cmd.CommandText = "UPDATE Airport SET AirportDisabled = 1 WHERE AirportICAO = @icao"
            cmd.Parameters.AddWithValue("@icao", "")

            ' Disable 1 takes precedence, so a row with both boxes ticked disables only ICAO 1,
            ' and each row issues at most one UPDATE.
            For row = 0 To GridView1.RowCount - 1
                Dim myicao As String = ""
                If GridView1.GetRowCellValue(row, "Disable 1") = True Then
                    myicao = GridView1.GetRowCellValue(row, "ICAO 1")
                ElseIf GridView1.GetRowCellValue(row, "Disable 2") = True Then
                    myicao = GridView1.GetRowCellValue(row, "ICAO 2")
                End If

                ' Rows with neither box ticked leave myicao empty and are skipped.
                If myicao <> "" Then
                    cmd.Parameters("@icao").Value = myicao
                    cmd.ExecuteNonQuery()
                End If

            Next
            conn.Close()
            Me.Cursor = Cursors.Default
            MessageBox("Airport Status Updated!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The list in myAirportManagement is refreshed, and setting DialogResult closes the
            ' form when it was shown with ShowDialog.
            myAirportManagement.populate_airports()
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    ''' <summary>
    ''' Centres the map on the focused pair's ICAO 1, then draws markers for both airports of the
    ''' pair.
    ''' </summary>
    Public Sub redraw_map()

        GMap_Position_Airport(GridView1.GetFocusedRowCellValue("ICAO 1"), myMap)
        Gmap_Draw_Airport(GridView1.GetFocusedRowCellValue("ICAO 1"), myMap, "", "", "", False)

        Gmap_Draw_Airport(GridView1.GetFocusedRowCellValue("ICAO 2"), myMap, "", "", "", False)

    End Sub

    ''' <summary>
    ''' Stores the given map and corner coordinates in form fields, then loads airports using that
    ''' map's current zoom.
    ''' </summary>
    Public Sub draw_airports_in_view(myMap, lat1, lon1, lat2, lon2)

        AirportDrawMap = myMap

        AirportLat1 = lat1
        AirportLat2 = lat2
        AirportLon1 = lon1
        AirportLon2 = lon2

        ' Only the zoom comes from the map passed in; do_airport_in_view checks and draws markers
        ' on the form's own myMap.
        do_airport_in_view(AirportDrawMap.Zoom)

    End Sub


    ''' <summary>
    ''' Queries enabled airports inside the stored bounds and at the zoom's gate threshold, then
    ''' draws the ones that do not yet have a marker. Drawing errors are ignored, and it always
    ''' returns True.
    ''' </summary>
    Public Function do_airport_in_view(ZoomLevel As Double)

        Dim Lat1 = AirportLat1
        Dim Lat2 = AirportLat2
        Dim Lon1 = AirportLon1
        Dim Lon2 = AirportLon2


        ' The bounds are normalised so the lower value comes first. Example: Lat1 = 51.6 and Lat2
        ' = 51.4 are swapped to 51.4 and 51.6, which the strict BETWEEN-style test needs.
        If Lat2 < Lat1 Then
            Dim Temp1 = Lat1
            Dim Temp2 = Lat2
            Lat1 = Temp2
            Lat2 = Temp1
        End If
        If Lon2 < Lon1 Then
            Dim Temp1 = Lon1
            Dim Temp2 = Lon2
            Lon2 = Temp1
            Lon1 = Temp2
        End If
        Dim query As String
        Dim myLOD, myZOOM As String
        myLOD = ""
        Dim mylods() As String
        ' ZoomLOD is a comma-separated list, and entry ZoomLevel - 3 becomes the minimum
        ' AirportGates appended as text to the query. Example: zoom 13 picks index 10, the
        ' eleventh entry, and a zoom below 3 gives a negative index.
        mylods = Split(ZoomLOD, ",")

        '-------- REACTIVATE AIRPORT GATES IF ALL AIRPORTS AVAILABLE IS USED
        myLOD = " AND AirportGates >= " & mylods(ZoomLevel - 3)

        query = "SELECT AirportICAO FROM Airport " & _
                " WHERE AirportDisabled = 0 AND (AirportLon > @lon1 AND AirportLon < @lon2) AND (AirportLat > @lat1 AND AirportLat < @lat2)" & myLOD
        myZOOM = ""

        Dim conn As New SQLiteConnection(myStaticConnectionString)
        conn.Open()

        Dim command = New SQLiteCommand(query, conn)
        command.Parameters.AddWithValue("@lon1", Lon1)
        command.Parameters.AddWithValue("@lon2", Lon2)
        command.Parameters.AddWithValue("@lat1", Lat1)
        command.Parameters.AddWithValue("@lat2", Lat2)

        Dim reader = command.ExecuteReader()

        Dim add As Boolean = True
        Dim remove As Boolean = True
        Dim found As Boolean = True
        Dim smallsize As Double = 0

        Dim removelist() As String
        ' removelist starts with one empty slot, which the first ICAO found fills.
        ReDim removelist(0)
        Dim ri As Integer = 0
        Dim skip As Boolean = False

        While reader.Read()

            skip = False
            ' An airport counts as already drawn when a marker in overlay 0 has Tag "@" plus its
            ' ICAO; only ICAOs without such a marker are collected.
            For Each marker As GMap.NET.WindowsForms.GMapMarker In myMap.Overlays(0).Markers
                If marker.Tag = "@" & reader("AirportICAO") Then
                    skip = True
                    Exit For
                End If
            Next

            If skip = False Then
                ' The array grows by one slot for each collected ICAO.
                ReDim Preserve removelist(ri)
                removelist(ri) = reader("AirportICAO")
                ri = ri + 1
            End If

        End While

        Dim color As String = "Red"
        ' When nothing was collected, the array still holds its single empty slot, so one draw
        ' call is made with Nothing.
        For ri = 0 To removelist.Length - 1

            myZOOM = ""
            ' Each draw is wrapped in its own Try, so one failing airport does not stop the rest.
            Try
                Gmap_Draw_Airport(removelist(ri), myMap, color, myZOOM, "", False)
            Catch ex As Exception

            End Try

        Next

        reader.Close()

        conn.Close()

        conn = Nothing
        reader = Nothing
        Return True

    End Function

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    ''' <summary>
    ''' Each focus move redraws the newly focused pair on the map.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        redraw_map()
    End Sub

    ''' <summary>
    ''' Flags slot 1 of every row and clears slot 2, so the save disables every ICAO 1 airport.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        For x = 0 To GridView1.RowCount - 1
            GridView1.SetRowCellValue(x, "Disable 1", True)
            GridView1.SetRowCellValue(x, "Disable 2", False)
        Next
    End Sub

    ''' <summary>
    ''' Flags slot 2 of every row and clears slot 1.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        For x = 0 To GridView1.RowCount - 1
            GridView1.SetRowCellValue(x, "Disable 1", False)
            GridView1.SetRowCellValue(x, "Disable 2", True)
        Next
    End Sub

    ''' <summary>
    ''' Ticking one side clears the other on the focused row, which is the row being edited when the
    ''' user clicks a box. Columns are matched by their Name, not by their field name.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridView1.CellValueChanged

        If e.Column.Name = "colDisable1" Then
            If e.Value = True Then
                GridView1.SetFocusedRowCellValue("Disable 2", False)
            End If
        ElseIf e.Column.Name = "colDisable2" Then
            If e.Value = True Then
                GridView1.SetFocusedRowCellValue("Disable 1", False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears both flags on every row, so a save then changes nothing.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        For x = 0 To GridView1.RowCount - 1
            GridView1.SetRowCellValue(x, "Disable 1", False)
            GridView1.SetRowCellValue(x, "Disable 2", False)
        Next
    End Sub
End Class
