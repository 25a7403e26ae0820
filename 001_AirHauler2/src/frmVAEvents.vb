''' <summary>
''' Shows events fetched from a remote service and cached in a local SQLite table. On load, the
''' grid's columns are built once. Then populate_VA_Events asks the service for events relative to
''' the highest stored id, inserts any returned records, reloads every stored row newest-first into
''' the grid, and posts a second request. The refresh button reruns that path. The clear button
''' deletes all but the newest row, so the next refresh still sends the same starting id, and then
''' repopulates. The shared isMyVAEventsOpen flag is true from load until the form closes.
''' </summary>
Public Class frmVAEvents

    Dim myEventTable As New DataTable

    Private Sub frmVAEvents_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        isMyVAEventsOpen = True
        ' Columns must exist before rows are added, and this runs only once, because adding the
        ' same column names again would throw.
        setup_tables()

        populate_VA_Events()

    End Sub

    Public Sub setup_tables()

        With myEventTable
            .Columns.Add("Description")
            .Columns.Add("Timestamp", GetType(Date))
            .Columns.Add("Pilot")
            .Columns.Add("Amount")
            .Columns.Add("Location")
        End With

    End Sub

    Public Sub populate_VA_Events()

        ' Clear drops rows but keeps the columns, so each refresh rebuilds the grid from the
        ' database.
        myEventTable.Clear()

        Dim max_id As Integer = 0
        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()

        Dim sCmd As New Devart.Data.SQLite.SQLiteCommand("SELECT Max(VAEventId) FROM VAEvent", myConn)
        Dim obj = sCmd.ExecuteScalar

        ' An empty table returns DBNull, leaving max_id at 0.
        If Not IsDBNull(obj) Then max_id = obj

        Dim myPlayer As New Player
        ' The request is semicolon-separated and ends with the highest stored id, so a table whose
        ' top id is 42 sends "…;42".
        Dim myText As String = myPlayer.VACompanyID.ToString & ";" & myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";" & max_id
        Dim returned_message As String = post_text_to_web(VAURL & "VA/GetEventRelative.aspx", myText.ToString)

        Console.WriteLine(returned_message)

        sCmd.CommandText = "INSERT INTO VAEvent (VAEventId, VAEventDesc, VAEventUTC, VAEventPilot, VAEventAmount, VAEventLocation) VALUES (@id, @desc, @utc, @pilot, @amount, @location)"

        ' Records are separated by "<BR>" and fields by ";". Empty pieces, such as the one after a
        ' trailing "<BR>", are skipped below.
        Dim events = Split(returned_message, "<BR>")

        Dim i As Integer = 0

        For i = 0 To events.Count - 1

            If events(i) <> "" Then

                Dim event_details = Split(events(i), ";")

                ' Field 1 is never read. A record whose field 2 is empty is not stored.
                If event_details(2) <> "" Then  'Must have a description to be valid

                    sCmd.Parameters.Clear()

                    ' Fields 0, 3 and later are converted here: 0 must parse as an integer, and 3
                    ' as a date.
                    sCmd.Parameters.AddWithValue("@id", CInt(event_details(0)))
                    sCmd.Parameters.AddWithValue("@desc", event_details(2))
                    sCmd.Parameters.AddWithValue("@utc", CDate(event_details(3)))
                    sCmd.Parameters.AddWithValue("@pilot", event_details(4))
                    sCmd.Parameters.AddWithValue("@amount", event_details(5))
                    sCmd.Parameters.AddWithValue("@location", event_details(6))
                    sCmd.ExecuteNonQuery()

                End If

            End If

        Next

        sCmd.Parameters.Clear()
        ' Reads back every stored event, not only the new ones, ordered by UTC timestamp newest
        ' first.
        sCmd.CommandText = "SELECT * FROM VAEvent ORDER BY VAEventUTC DESC"
        Dim sRdr As Devart.Data.SQLite.SQLiteDataReader = sCmd.ExecuteReader()

        If sRdr.HasRows Then

            Dim row As DataRow

            While sRdr.Read

                row = myEventTable.NewRow
                row("Description") = sRdr("VAEventDesc")
                row("Timestamp") = sRdr("VAEventUTC")
                row("Pilot") = sRdr("VAEventPilot")
                row("Amount") = sRdr("VAEventAmount")
                row("Location") = sRdr("VAEventLocation")
                myEventTable.Rows.Add(row)

            End While

        End If

        sRdr.Close()
        myConn.Close()

        gridEvent.DataSource = myEventTable
        GridView3.BestFitColumns()

        ' The second request orders its fields differently, with the company id last, and its
        ' reply is not used.
        myText = myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VACompanyID.ToString & ";"
        myText = post_text_to_web(VAURL & "VA/POST/tick.aspx", myText)

    End Sub

    Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

        populate_VA_Events()

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick

        do_clear_log()

    End Sub

    Public Sub do_clear_log()

        Dim result As DialogResult = MessageBox("Do you want to clear the Event Log?  This will clear all but the last entry.", "Clear Event Log?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If result = DialogResult.Yes Then

            Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            myConn.Open()

            Dim sCmd As New Devart.Data.SQLite.SQLiteCommand("SELECT Max(VAEventId) FROM VAEvent", myConn)
            Dim obj = sCmd.ExecuteScalar

            Dim max_id As Integer = 0

            If Not IsDBNull(obj) Then max_id = CInt(obj)

            ' With no stored events, or a top id of 0, everything is deleted.
            If max_id = 0 Then

                sCmd.CommandText = "DELETE FROM VAEvent"

            Else

                ' The strict "<" keeps the row holding max_id.
                sCmd.CommandText = "DELETE FROM VAEvent WHERE VAEventId < @id"  'Keep the last row.
                sCmd.Parameters.AddWithValue("@id", max_id)

            End If

            sCmd.ExecuteNonQuery()

            myConn.Close()

            ' Repopulating refreshes the grid and fetches anything newer than the kept row.
            populate_VA_Events()

        End If

    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

        ExportToExcel(gridEvent, "VA Events")

    End Sub

    Private Sub frmVAEvents_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

        isMyVAEventsOpen = False

    End Sub

End Class
