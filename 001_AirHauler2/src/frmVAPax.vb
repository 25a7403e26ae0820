''' <summary>
''' Lists the virtual airline's passenger routes in a grid and lets the player fly the focused one.
''' Load raises the open flag, builds the columns and fills the grid. The refresh button refills it.
''' The fly button hands the hidden ID of the focused row to Setup_VA_PAX_SECTOR and refills the
''' grid once a flight starts. setup_tables must run once, before any fill, because rows are written
''' by column name and adding a column twice throws.
''' </summary>
Public Class frmVAPax

    Private myPaxTable As New DataTable

    Private Sub frmVAPax_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isMyVAPaxOpen = True
        setup_tables()
        populate_VA_Pax()
    End Sub

    ''' <summary>
    ''' Every column is an untyped string column, so the ID and the numbers are stored as text.
    ''' </summary>
    Sub setup_tables()
        With myPaxTable
            .Columns.Add("ID")
            .Columns.Add("Flight No")
            .Columns.Add("From ICAO")
            .Columns.Add("To ICAO")
            .Columns.Add("Type")
            .Columns.Add("Day")
            .Columns.Add("Departs")
            .Columns.Add("Duration Mins")
            .Columns.Add("Distance")
            .Columns.Add("Economy")
            .Columns.Add("Premium")
            .Columns.Add("Business")
            .Columns.Add("First")
            .Columns.Add("In Flight")
            .Columns.Add("Last Flown")
            .Columns.Add("Last Flown By")
            .Columns.Add("Created By")
        End With
    End Sub

    Public Sub populate_VA_Pax()
        ' Clear empties the rows but keeps the columns, so the table can be refilled on every
        ' refresh.
        myPaxTable.Clear()

        Dim myPlayer As New Player
        ' Fields go in the order company id, email, password, as for getPax.aspx without a route.
        Dim myPost As String = myPlayer.VACompanyID.ToString & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";"
        Dim recstring As String = post_text_to_web(VAURL & "VA/getPaxList.aspx", myPost)

        ' An error or empty reply leaves the table empty, but the grid is still bound and
        ' tick.aspx is still posted.
        If recstring <> "ERROR" And recstring <> "LOCAL ERROR" And recstring <> "" Then
            ' One route a record, split on "<BR>", in the getPax layout that VARoute reads.
            Dim recArray() As String = Split(recstring, "<BR>")
            For t As Integer = 0 To recArray.Count - 1
                If recArray(t) <> "" Then
                    ' Each non-empty record needs at least 21 fields with a numeric first field.
                    ' Fields 1, 2, 12 and 16 are not read.
                    Dim cells() As String = Split(recArray(t), ";")
                    Dim myrow As DataRow = myPaxTable.NewRow
                    myrow("ID") = CInt(cells(0))
                    myrow("Created By") = Trim(cells(3))
                    myrow("From ICAO") = Trim(cells(4))
                    myrow("To ICAO") = Trim(cells(5))
                    myrow("Type") = Trim(cells(6))
                    myrow("Economy") = Trim(cells(7))
                    myrow("Premium") = Trim(cells(8))
                    myrow("Business") = Trim(cells(9))
                    myrow("First") = Trim(cells(10))
                    myrow("Day") = Trim(cells(11))
                    myrow("In Flight") = Trim(cells(13))
                    myrow("Last Flown") = Trim(cells(14))
                    myrow("Last Flown By") = Trim(cells(15))
                    myrow("Distance") = Trim(cells(17))
                    myrow("Duration Mins") = Trim(cells(18))
                    ' The departure is given in minutes after midnight, shown as VARoute shows it.
                    myrow("Departs") = New Date(2104, 12, 1).AddMinutes(CInt(Trim(cells(19)))).ToShortTimeString
                    myrow("Flight No") = Trim(cells(20))
                    myPaxTable.Rows.Add(myrow)
                End If
            Next
        End If

        gridPax.DataSource = myPaxTable
        ' The ID stays in the table, hidden, because do_fly_route reads it from the focused row.
        GridView1.Columns("ID").Visible = False
        GridView1.BestFitColumns()

        ' After each fill, the user name, password, email and company id are posted to tick.aspx.
        ' The reply is not checked.
        myPost = myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VACompanyID.ToString & ";"
        myPost = post_text_to_web(VAURL & "VA/POST/tick.aspx", myPost)
    End Sub

    Sub do_fly_route()
        ' With no focused row the value converts to 0, so nothing is booked.
        Dim myid As Integer = GridView1.GetFocusedRowCellValue("ID")
        If myid = 0 Then Exit Sub

        ' Setup_VA_PAX_SECTOR chooses the aircraft, books the passengers and starts the flight;
        ' it returns True once the flight is under way.
        If Setup_VA_PAX_SECTOR(myid) = True Then
            ' Refilling picks up the route's new In Flight and Last Flown values from the server.
            populate_VA_Pax()
        End If
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        populate_VA_Pax()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        do_fly_route()
    End Sub

    ''' <summary>
    ''' The flag raised on load drops only when the form closes.
    ''' </summary>
    Private Sub frmVAPax_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        isMyVAPaxOpen = False
    End Sub

End Class
