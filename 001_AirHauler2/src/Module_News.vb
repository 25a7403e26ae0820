''' <summary>
''' Stores and shows in-game news items in the player database. News_Add_Entry inserts one News row
''' from its arguments. show_news opens the newspaper dialog only when at least one row with
''' NewsDeleted = 0 exists.
''' </summary>
Module Module_News
    Public Function News_Add_Entry(timestamp As DateTime, subject As String, body As String, Optional location As String = "", Optional pilot As String = "", Optional aircraft As String = "") As Integer
        Dim newID As Integer = 0

        Dim myDB As New Devart.Data.SQLite.SQLiteConnection
        myDB.ConnectionString = myPlayerConnectionString
        myDB.Open()

        ' Omitted optional arguments are stored as empty strings, not NULL, and NewsDeleted is not
        ' set by this insert.
        Dim sqlComm As New Devart.Data.SQLite.SQLiteCommand("INSERT INTO News (NewsDate, NewsSubject, NewsBody, NewsLocation, NewsPilot, NewsAircraft) VALUES (@date, @subject, @body, @location, @pilot, @aircraft)", myDB)

        sqlComm.Parameters.AddWithValue("@date", timestamp)
        sqlComm.Parameters.AddWithValue("@subject", subject)
        sqlComm.Parameters.AddWithValue("@body", body)
        sqlComm.Parameters.AddWithValue("@location", location)
        sqlComm.Parameters.AddWithValue("@pilot", pilot)
        sqlComm.Parameters.AddWithValue("@aircraft", aircraft)
        sqlComm.ExecuteNonQuery()
        myDB.Close()
        myDB = Nothing

        Return newID
    End Function

    Public Function show_news()
        Dim myDB As New Devart.Data.SQLite.SQLiteConnection
        myDB.ConnectionString = myPlayerConnectionString
        myDB.Open()

        Dim sql As String = "SELECT Count(NewsId) FROM News WHERE NewsDeleted = 0"
        Dim fsa As New Devart.Data.SQLite.SQLiteCommand(sql, myDB)

        Dim numrecords As Object = fsa.ExecuteScalar
        Dim DisplayNews As Boolean = False

        ' The IsDBNull guard keeps a DBNull scalar from reaching CInt, and any positive count
        ' enables the dialog.
        If Not IsDBNull(numrecords) Then
            If CInt(numrecords) > 0 Then
                DisplayNews = True
            End If
        End If
        ' The connection is closed before the modal dialog opens, so it is not held while the
        ' player reads. The form is disposed once ShowDialog returns.
        myDB.Close()

        'Display news
        If DisplayNews = True Then
            Dim myNSForm As New frmNewspaper
            myNSForm.StartPosition = FormStartPosition.CenterParent
            myNSForm.ShowDialog()
            myNSForm.Dispose()
        End If

        Return True
    End Function
End Module
