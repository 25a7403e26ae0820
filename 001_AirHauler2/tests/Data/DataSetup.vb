''' <summary>Set-up for the data tests: the schema of a data file, to compare before and after a data step.</summary>
Public Module DataSetup
    ''' <summary>Every table and column of a database file, as its CREATE TABLE statements (the indexes are made by update_schema itself).</summary>
    Public Function Schema(file As String) As String
        Using con As New Devart.Data.SQLite.SQLiteConnection("Data Source=" & file)
            con.Open()
            Using cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT name || ': ' || sql FROM sqlite_master WHERE type = 'table' ORDER BY name", con)
                Using reader = cmd.ExecuteReader()
                    Dim lines As New List(Of String)
                    While reader.Read()
                        lines.Add(reader.GetString(0))
                    End While
                    Return String.Join(vbLf, lines)
                End Using
            End Using
        End Using
    End Function
End Module
