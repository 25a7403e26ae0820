' Downloads a line-feed separated list of airport ICAO codes from the web server and adds each
' code not already present to the SurfaceIgnore table of the static database. The function returns
' False only when there is no internet connection. Once connected it returns True even when the
' download or a database step throws; the error text then goes to the console. The database
' connection is opened before the request and closed on both the success path and the error path.
Imports System.IO
Imports System.Net


Module Module_Downloadables


    Function process_Ignore_Surface_Damage_list() As Boolean

        If HaveInternetConnection() = True Then

            'Open db
            Dim staticConnection As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            staticConnection.Open()

            Try

                'Go on webserver and download the list
                Dim FilePath2 As String = AH2WebURL & "IgnoreList.txt"
                Dim line As String

                Dim _HttpWebRequest As HttpWebRequest = HttpWebRequest.Create(FilePath2)
                _HttpWebRequest.Timeout = 5000
                Dim _HttpWebResponse As HttpWebResponse = _HttpWebRequest.GetResponse
                Dim _StreamReader As StreamReader
                _StreamReader = New StreamReader(_HttpWebResponse.GetResponseStream)
                line = _StreamReader.ReadToEnd
                _StreamReader.Close()
                ' Splitting on line feed alone leaves an empty last entry when the file ends with
                ' a newline; the check below skips such entries.
                Dim sites As String() = Split(line, vbLf)

                Dim i As Integer = 0

                Dim dataCommand As New Devart.Data.SQLite.SQLiteCommand("", staticConnection)
                ' One parameter is created here and reused for every entry; the SELECT and the
                ' INSERT both read the same @icao value set in the loop.
                dataCommand.Parameters.AddWithValue("@icao", " ")

                For i = 0 To sites.Count - 1
                    If sites(i) <> "" Then
                        'stops erroring out if double space at end of list

                        dataCommand.CommandText = "SELECT * FROM SurfaceIgnore WHERE ICAO = @icao"
                        dataCommand.Parameters("@icao").Value = Trim(sites(i))
                        Dim dataReader = dataCommand.ExecuteReader()

                        Dim alreadyListed As Boolean = False
                        If dataReader.HasRows = True Then
                            dataReader.Read()
                            ' A code already in the table is not inserted again. A code repeated
                            ' in the downloaded list is inserted once, because the SELECT for the
                            ' repeat finds the row added earlier.
                            If IsDBNull(dataReader("ICAO")) = False Then alreadyListed = True
                        End If
                        ' The reader is closed before the same command is switched to the INSERT.
                        dataReader.Close()

                        If alreadyListed = False Then
                            dataCommand.CommandText = "INSERT INTO SurfaceIgnore (ICAO) VALUES (@icao)"
                            dataCommand.ExecuteNonQuery()
                        End If
                    End If
                Next

                staticConnection.Close()
                Return True

            Catch ex As Exception
                staticConnection.Close()
                Console.WriteLine("SurfaceIgnore execption: " & ex.Message)
                Return True
            End Try
        Else
            'no internet connection
            Return False
        End If

    End Function

End Module
