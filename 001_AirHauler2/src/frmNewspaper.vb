''' <summary>
''' Shows the company's news items (News rows not deleted), newest first, with the focused
''' item's text below. Delete marks the focused item deleted, the flag show_news counts by.
''' </summary>
Public Class frmNewspaper
    ''' <summary>
    ''' Bound to the grid; its columns are added once in Load and its rows are replaced on each
    ''' populate_news.
    ''' </summary>
    Dim newsTable As New DataTable

    Private Sub frmNewspaper_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With newsTable
            .Columns.Add("NewsId", GetType(Integer))
            .Columns.Add("Date", GetType(Date))
            .Columns.Add("Headline")
            .Columns.Add("Location")
            .Columns.Add("Pilot")
            .Columns.Add("Aircraft")
            .Columns.Add("Body")
        End With
        populate_news()
    End Sub

    Sub populate_news()
        ' The same table object is emptied and refilled, so a reload after Delete does not repeat
        ' rows.
        newsTable.Rows.Clear()
        Dim myDB As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myDB.Open()
        ' The grid shows rows in reader order, so this ORDER BY puts the newest first;
        ' soft-deleted rows are filtered out here.
        Dim sqlComm As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM News WHERE NewsDeleted = 0 ORDER BY NewsDate DESC", myDB)
        Dim dr As Devart.Data.SQLite.SQLiteDataReader = sqlComm.ExecuteReader
        Do While dr.Read
            Dim r As DataRow = newsTable.NewRow
            r("NewsId") = dr("NewsId")
            r("Date") = dr("NewsDate")
            r("Headline") = dr("NewsSubject")
            r("Location") = dr("NewsLocation")
            r("Pilot") = dr("NewsPilot")
            r("Aircraft") = dr("NewsAircraft")
            r("Body") = dr("NewsBody")
            newsTable.Rows.Add(r)
        Loop
        dr.Close()
        myDB.Close()

        GridControl1.DataSource = newsTable
        GridView1.Columns("NewsId").Visible = False
        ' Body is shown in txtBody instead, and NewsId stays in the row for Delete.
        GridView1.Columns("Body").Visible = False
        GridView1.Columns("Date").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        ' ddMM is "dd/MM" or "MM/dd", as set by the Options dialog's US dates choice, so a US
        ' setup reads MM/dd/yyyy HH:mm.
        GridView1.Columns("Date").DisplayFormat.FormatString = ddMM & "/yyyy HH:mm"
        GridView1.BestFitColumns()
        ' Refreshes the text for whatever row is focused after rebinding, or clears it when no
        ' rows remain.
        show_body()
    End Sub

    Sub show_body()
        ' A negative handle means no data row is focused, as in an empty grid.
        If GridView1.FocusedRowHandle > -1 Then
            txtBody.Text = GridView1.GetFocusedRowCellValue("Body").ToString
        Else
            txtBody.Text = ""
        End If
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        show_body()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        Dim myDB As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myDB.Open()
        ' The row is only flagged, not removed; the next populate_news drops it through its
        ' NewsDeleted = 0 filter.
        Dim sqlComm As New Devart.Data.SQLite.SQLiteCommand("UPDATE News SET NewsDeleted = 1 WHERE NewsId = @id", myDB)
        sqlComm.Parameters.AddWithValue("@id", GridView1.GetFocusedRowCellValue("NewsId"))
        sqlComm.ExecuteNonQuery()
        myDB.Close()
        populate_news()
    End Sub
End Class
