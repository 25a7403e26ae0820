Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports GMap.NET.WindowsForms.ToolTips
Public Class frmCustomAirports
    ''' <summary>
    ''' Clears the shared open-form flag that the Load handler sets, so it reads True only while
    ''' this window is open.
    ''' </summary>
    Private Sub frmCustomAirports_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        isMyCustomAirportOpen = False
    End Sub

    Private Sub frmCustomAirports_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isMyCustomAirportOpen = True

        ' The map is initialised before anything is drawn because populate_map works on
        ' myMap.Overlays(0), which must already exist; the map is centred last, after the grid and
        ' markers are loaded.
        Gmap_INIT(myMap)
        populate_airports()
        populate_map()
        do_map_pos()

    End Sub
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Dim passMeIcao As String = ""
        ' An id of 0 with an empty ICAO opens the dialog for a new airport, while the edit button
        ' passes the focused row's id and ICAO.
        Dim frm As New frmAddCustomAirport(0, passMeIcao)

 
        frm.StartPosition = FormStartPosition.CenterParent
        ' The grid and map are refreshed only when the dialog returns OK, so a cancelled dialog
        ' leaves the current view untouched.
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            populate_all()
        End If
        frm.Dispose()
    End Sub

    Sub populate_airports()
        ' The adapter's connection string is reset on each fill, so every reload reads from the
        ' static database.
        AirportTableAdapter.Connection.ConnectionString = myStaticConnectionString
        Me.AirportTableAdapter.Fill(Me.StaticDataSet.Airport)

    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Dim theIcao As String = ""
        ' A null ICAO in the focused row is passed to the dialog as an empty string.
        If IsDBNull(GridView1.GetFocusedRowCellValue("AirportICAO")) = False Then
            theIcao = GridView1.GetFocusedRowCellValue("AirportICAO")
        End If

        Dim myOtherform As New frmAddCustomAirport(GridView1.GetFocusedRowCellValue("AirportId"), theIcao)
        myOtherform.Text = "Edit Custom Airport"
        myOtherform.StartPosition = FormStartPosition.CenterParent
        If myOtherform.ShowDialog = Windows.Forms.DialogResult.OK Then
            populate_all()
        End If
        myOtherform.Dispose()

    End Sub

    ''' <summary>
    ''' Both the grid and the map markers are rebuilt so that they show the same rows after any add,
    ''' edit or delete.
    ''' </summary>
    Sub populate_all()
        populate_airports()
        populate_map()

    End Sub

    Sub populate_map()
        Dim thetmpconn As New SQLiteConnection(myStaticConnectionString)
        Dim thetmpcomm As New SQLiteCommand
        Dim thetmpred As SQLiteDataReader


        thetmpconn.Open()
        Dim airCount As Integer = 0

        ' Existing markers are cleared first, so repeated refreshes do not stack duplicate
        ' markers.
        myMap.Overlays(0).Markers.Clear()


        thetmpcomm.Connection = thetmpconn
        ' Every custom airport is drawn, including disabled ones; only do_map_pos filters on
        ' AirportDisabled.
        thetmpcomm.CommandText = "SELECT AirportICAO FROM Airport WHERE AirportCustom = 1"
        thetmpred = thetmpcomm.ExecuteReader
        Do While thetmpred.Read = True

            ' An exception while drawing one airport is swallowed, so the remaining airports are
            ' still drawn.
            Try
                If IsDBNull(thetmpred("AirportICAO")) = False Then
                    Gmap_Draw_Airport(thetmpred("AirportICAO"), myMap, "", "", "", False)
                End If
            Catch

            End Try
        Loop
        thetmpred.Close()

        thetmpconn.Close()

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        populate_all()
    End Sub

    Sub do_map_pos()
        Dim thetmpconn As New SQLiteConnection(myStaticConnectionString)
        Dim thetmpcomm As SQLiteCommand
        Dim thetmpred As SQLiteDataReader


        thetmpconn.Open()
        ' The map is centred on the first enabled custom airport the query returns. With no such
        ' row, the map keeps its current position.
        thetmpcomm = New SQLiteCommand("SELECT AirportICAO FROM Airport WHERE AirportDisabled = 0 AND AirportCustom = 1", thetmpconn)
        thetmpred = thetmpcomm.ExecuteReader

        If thetmpred.HasRows = True Then
            thetmpred.Read()
            If IsDBNull(thetmpred("AirportICAO")) = False Then
                GMap_Position_Airport(thetmpred("AirportICAO"), myMap)
            End If
        End If

        thetmpred.Close()

        thetmpconn.Close()

    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Dim result As DialogResult = XtraMessageBox.Show("Do you want to delete this Custom Airport?", "Delete Custom Airport", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = Windows.Forms.DialogResult.Yes Then
            Dim airportId As Integer = CInt(GridView1.GetFocusedRowCellValue("AirportId"))
            Dim thetmpdconn As New SQLiteConnection(myStaticConnectionString)
            Dim thetmpdcomm As SQLiteCommand

            thetmpdconn.Open()
            ' The airport row is removed first; its gates and runways are then deleted by the same
            ' id on the same command.
            thetmpdcomm = New SQLiteCommand("DELETE FROM Airport WHERE AirportId = " & airportId.ToString, thetmpdconn)
            thetmpdcomm.ExecuteNonQuery()

            'now clear gates
            thetmpdcomm.CommandText = "DELETE FROM Gate WHERE GateAirport = @id"
            ' The @id parameter is added once and stays on the reused command, so the runway
            ' delete below binds the same id without adding it again.
            thetmpdcomm.Parameters.AddWithValue("@id", airportId)
            thetmpdcomm.ExecuteNonQuery()

            'now clear runways
            thetmpdcomm.CommandText = "DELETE FROM Runway WHERE RunwayAirportId = @id"
            thetmpdcomm.ExecuteNonQuery()

            thetmpdconn.Close()
            thetmpdconn = Nothing

            'update grid

            populate_all()
            XtraMessageBox.Show("Airport Deleted!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If IsDBNull(GridView1.GetFocusedRowCellValue("AirportICAO")) = False Then
            ' Rows with a null or blank ICAO are skipped. Otherwise the map pans to the
            ' coordinates the Airport object reports for that ICAO.
            If GridView1.GetFocusedRowCellValue("AirportICAO") <> "" Then
                Dim thePosition As New Airport(GridView1.GetFocusedRowCellValue("AirportICAO").ToString)
                myMap.Position = New PointLatLng(thePosition.Lat, thePosition.Lon)
            End If
        End If
    End Sub

    Private Sub myMap_OnMarkerClick(ByVal item As GMap.NET.WindowsForms.GMapMarker, _
                                ByVal e As MouseEventArgs) Handles myMap.OnMarkerClick

        ' Only tags that start with "@" are handled, and the ICAO is whatever follows the prefix.
        ' For example, "@ABCD" has length 5, so Right(tag, 4) gives "ABCD".
        If (Strings.Left(item.Tag, 1) = "@") Then
            Dim theTag As String = Strings.Right(item.Tag, item.Tag.ToString.Length - 1)

            Dim i As Integer = 0

            ' The grid is scanned from the top, and the loop stops at the first row whose ICAO
            ' equals the tag text.
            For i = 0 To GridView1.RowCount - 1
                If (GridView1.GetRowCellValue(i, "AirportICAO") = theTag) Then
                    GridView1.SelectRow(i)
                    Exit For
                End If
            Next

        End If

    End Sub

End Class
