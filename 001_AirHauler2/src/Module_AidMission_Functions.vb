' Downloads a list of humanitarian aid missions as text and inserts any new, unexpired ones into
' the player database's Mission table. It records the highest accepted ID in the Env table's
' AidMissionLastId row. That stored value is the watermark process_aid_missions compares each
' incoming ID against, read through get_last_aid_mission_id. The other functions query unexpired
' aid missions (MissionAid not 0) by destination and commodity, look for one at or near an
' airport, and post a status string to a web page.
Imports Devart.Data.SQLite
Imports Devart.Common
Imports DevExpress.XtraEditors


Module Module_AidMission_Functions

    ''' <summary>
    ''' Records are separated by ";;;" and fields by ";". Fields are read as: 0 ID, 1 reputation
    ''' award, 2 start ICAO, 3 end ICAO, 4 expiry date, 5 quantity, 6 commodity, 7 description text.
    ''' Returns True on every path that does not throw, including a failed download.
    ''' </summary>
    Public Function process_aid_missions()

        Dim CON As New SQLiteConnection(myPlayerConnectionString)
        CON.Open()

        ' Collects the accepted IDs, growing by one element per accepted record.
        Dim myIDArray(0) As Integer
        Dim myIDCount As Integer = 0
        Dim myHightestID As Integer = 0

        Dim myData As String = ""

        Try
            Dim myURL As String = AH2WebURL & "AidMissLive.txt"
            Dim myReq As System.Net.HttpWebRequest
            myReq = System.Net.WebRequest.Create(myURL)
            ' A download failing or taking over 5 seconds returns True at once, with nothing
            ' inserted.
            myReq.Timeout = 5000
            Dim myResp As System.Net.HttpWebResponse
            myResp = myReq.GetResponse()
            Dim myStreamReader As New System.IO.StreamReader(myResp.GetResponseStream())
            myData = myStreamReader.ReadToEnd()
            myStreamReader.Close()
        Catch
            Return True
        End Try

        myData = Trim(myData)

        Dim myArray() As String
        myArray = Split(myData, ";;;")

        Dim myCount As Integer = 0

        'Do stuff to create the object of the item
        Try
        ' Stopping at Count-2 skips the last element, which is empty after a trailing separator.
        ' For example, "a;;;b;;;" splits to "a", "b", "" and only indices 0 and 1 are read.
        For myCount = 0 To myArray.Count - 2

            If myArray(myCount) = "" Then
                ' An empty record or blank ID ends the whole loop rather than skipping to the next
                ' record.
                Exit For
            End If

            Dim mySubArray() As String
            mySubArray = Split(myArray(myCount), ";")

            If Trim(mySubArray(0)) = "" Or mySubArray(0) = " " Then
                Exit For
            End If

            ' A record is accepted only if its ID is above the stored watermark and its expiry
            ' day, taken as ending at 23:59:59, is later than the current UTC time. The watermark
            ' is written only after the loop, so it is the same for every record in one run.
            ' myHightestID holds the last accepted ID, which is the largest only if the feed lists
            ' IDs in ascending order.
            If CInt(mySubArray(0)) > get_last_aid_mission_id() And CDate(mySubArray(4) & " 23:59:59") > Now.ToUniversalTime Then
                myHightestID = mySubArray(0)
                ReDim Preserve myIDArray(myIDCount)
                myIDArray(myIDCount) = myHightestID
                myIDCount += 1

                Dim sqlQuery As String = "INSERT INTO Mission (MissionType, MissionStartICAO, MissionEndICAO, MissionDistance, MissionName, MissionDescription, MissionExpiry, MissionTimeLimit, MissionFee, MissionPercentComplete, MissionCommodity, MissionCommodityPrice, MissionCommodityLimit, MissionQuantity, MissionAid, MissionAidRef, MissionRepAward) "
                ' Time limit, fee and percent complete are fixed at 0, and MissionAid at 1, which
                ' the queries below test for.
                sqlQuery += " VALUES (@Type, @Start, @End, @Distance, @Name, @Description, @Expiry, 0,0,0, @Commodity, @Price, @Limit, @Quantity, 1, @Ref, @Rep)"

                Dim sqlComm As New SQLiteCommand(sqlQuery, CON)
                sqlComm.Parameters.Add("@Type", CType(20, SQLiteType))
                sqlComm.Parameters("@Type").Value = 6
                sqlComm.Parameters.Add("@Start", CType(3, SQLiteType))
                sqlComm.Parameters("@Start").Value = mySubArray(2)
                sqlComm.Parameters.Add("@End", CType(3, SQLiteType))
                sqlComm.Parameters("@End").Value = mySubArray(3)
                sqlComm.Parameters.Add("@Distance", CType(2, SQLiteType))
                sqlComm.Parameters("@Distance").Value = AirportDistance(mySubArray(2), mySubArray(3))
                sqlComm.Parameters.Add("@Name", CType(3, SQLiteType))
                sqlComm.Parameters("@Name").Value = ""
                sqlComm.Parameters.Add("@Description", CType(3, SQLiteType))
                sqlComm.Parameters("@Description").Value = "AID: " & mySubArray(7)
                sqlComm.Parameters.Add("@Expiry", CType(10, SQLiteType))
                sqlComm.Parameters("@Expiry").Value = CDate(mySubArray(4) & " 23:59:59")
                sqlComm.Parameters.Add("@Commodity", CType(20, SQLiteType))
                sqlComm.Parameters("@Commodity").Value = CInt(mySubArray(6))
                sqlComm.Parameters.Add("@Price", CType(20, SQLiteType))
                sqlComm.Parameters("@Price").Value = 0
                sqlComm.Parameters.Add("@Limit", CType(2, SQLiteType))
                ' Field 5 supplies both the commodity limit and the quantity.
                sqlComm.Parameters("@Limit").Value = CDbl(mySubArray(5))
                sqlComm.Parameters.Add("@Quantity", CType(2, SQLiteType))
                sqlComm.Parameters("@Quantity").Value = CDbl(mySubArray(5))
                sqlComm.Parameters.Add("@Ref", CType(20, SQLiteType))
                sqlComm.Parameters("@Ref").Value = CInt(mySubArray(0))
                sqlComm.Parameters.Add("@Rep", CType(2, SQLiteType))
                sqlComm.Parameters("@Rep").Value = CDbl(mySubArray(1))
                sqlComm.ExecuteNonQuery()
                sqlComm.Dispose()
            End If

        Next
        Catch
            ' On any parse or insert error, the connection is disposed and the exception rethrown.
            ' Rows already inserted stay, and the watermark is not updated.
            CON.Dispose()
            Throw
        End Try

        'Need to log last job as highest ID
        Dim myReturn As Boolean = False

        ' The watermark is updated only when at least one record was accepted. The integer is
        ' concatenated directly into the SQL text.
        If myHightestID > 0 Then

            Dim updateDB As New SQLiteConnection(myPlayerConnectionString)
            updateDB.Open()

            Dim strSQL As String = "UPDATE Env SET EnvValue = " & myHightestID.ToString & " WHERE EnvItem = 'AidMissionLastId'"
            Dim Comm As SQLiteCommand = New SQLiteCommand(strSQL, updateDB)

            Comm.ExecuteNonQuery()
            updateDB.Close()

            myReturn = True

        End If

        CON.Close()
        CON.Dispose()

        If myReturn = True Then

            ' The accepted-jobs list is refreshed and the user notified only when new missions
            ' were stored.
            myMainForm.pop_accepted_jobs()
            MessageBox("New Humanitarian Aid Missions are available!", "Aid Missions!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        Return True

    End Function

    Public Function get_last_aid_mission_id() As Integer
        Dim myReply = fn_GetDBVar("p", "Env", "EnvValue", "EnvItem = 'AidMissionLastId'")
        ' A missing or NULL setting counts as 0, so on the first run every positive ID passes the
        ' check.
        If myReply Is Nothing Or IsDBNull(myReply) Then
            myReply = 0
        End If
        Return CInt(myReply)
    End Function

    ''' <summary>
    ''' Returns True when an unexpired aid mission ends at myICAO for the given commodity. Only the
    ''' first returned row is checked.
    ''' </summary>
    Public Function Humanitarian_at_Icao(ByVal myICAO, ByVal CargoType) As Boolean

        Dim myReturn = False

        Dim CON As New SQLiteConnection(myPlayerConnectionString)
        CON.Open()

        Dim SQL = "SELECT * FROM Mission WHERE MissionAid <> 0 AND MissionEndICAO = @icao AND MissionCommodity = @myCommod AND MissionExpiry > @myDate"
        Dim Comm As New SQLiteCommand(SQL, CON)
        Comm.Parameters.AddWithValue("@icao", myICAO)
        Comm.Parameters.AddWithValue("@myCommod", CargoType)
        Comm.Parameters.AddWithValue("@myDate", Now.ToUniversalTime)
        Dim dr As SQLiteDataReader = Comm.ExecuteReader

        If dr.HasRows Then
            dr.Read()

            If dr("MissionId") > 0 Then
                myReturn = True
            End If

        End If

        dr.Close()
        CON.Close()

        Return myReturn

    End Function

    ''' <summary>
    ''' Runs the same query as Humanitarian_at_Icao but returns the first row's MissionId, or 0 when
    ''' there is none.
    ''' </summary>
    Public Function Humanitarian_at_Icao_ID(ByVal myICAO, ByVal CargoType) As Integer

        Dim myReturn As Integer = 0

        Dim CON As New SQLiteConnection(myPlayerConnectionString)
        CON.Open()

        Dim SQL = "SELECT * FROM Mission WHERE MissionAid <> 0 AND MissionEndICAO = @icao AND MissionCommodity = @myCommod AND MissionExpiry > @myDate"
        Dim Comm As New SQLiteCommand(SQL, CON)
        Comm.Parameters.AddWithValue("@icao", myICAO)
        Comm.Parameters.AddWithValue("@myCommod", CargoType)
        Comm.Parameters.AddWithValue("@myDate", Now.ToUniversalTime)
        Dim dr As SQLiteDataReader = Comm.ExecuteReader

        If dr.HasRows Then
            dr.Read()

            If dr("MissionId") > 0 Then
                myReturn = dr("MissionId")
            End If

        End If

        dr.Close()
        CON.Close()

        Return myReturn

    End Function

    ''' <summary>
    ''' Like Humanitarian_at_Icao, but matches any commodity.
    ''' </summary>
    Public Function Humanitarian_Any_at_Icao(ByVal myICAO) As Boolean

        Dim myReturn = False

        Dim CON As New SQLiteConnection(myPlayerConnectionString)
        CON.Open()

        Dim SQL = "SELECT * FROM Mission WHERE MissionAid <> 0 AND MissionEndICAO = @icao AND MissionExpiry > @myDate"
        Dim Comm As New SQLiteCommand(SQL, CON)
        Comm.Parameters.AddWithValue("@icao", myICAO)
        Comm.Parameters.AddWithValue("@myDate", Now.ToUniversalTime)
        Dim dr As SQLiteDataReader = Comm.ExecuteReader

        If dr.HasRows Then
            dr.Read()

            If dr("MissionId") > 0 Then
                myReturn = True
            End If

        End If

        dr.Close()
        CON.Close()

        Return myReturn

    End Function

    ''' <summary>
    ''' Reads every unexpired aid mission in reader order. It returns myICAO on an exact destination
    ''' match. Otherwise it returns the first destination whose distance from myICAO, as given by
    ''' AirportDistance, is 150 or less. It returns "" when neither is found.
    ''' </summary>
    Public Function Humanitarian_check_market(ByVal myICAO) As String

        Dim myReturn As String = ""
        'this function will check if the current location is a humanitarian destination, or very close

        Dim CON As New SQLiteConnection(myPlayerConnectionString)
        CON.Open()

        Dim SQL = "SELECT * FROM Mission WHERE MissionAid <> 0  AND MissionExpiry > @myDate"
        Dim Comm As New SQLiteCommand(SQL, CON)
        Comm.Parameters.AddWithValue("@myDate", Now.ToUniversalTime)
        Dim dr As SQLiteDataReader = Comm.ExecuteReader

        If dr.HasRows Then

            While dr.Read()


                If dr("MissionEndICAO") = myICAO Then
                    'direct Match
                    myReturn = myICAO
                    Exit While

                Else
                    Dim myDestinationAirport As New Airport(dr("MissionEndICAO").ToString)

                    ' A destination that cannot be loaded as an Airport (ID 0) is skipped for the
                    ' distance test.
                    If myDestinationAirport.ID = 0 Then
                        myReturn = ""
                    Else
                        'If it doesnt match, check if it is nearby
                        If AirportDistance(myICAO, dr("MissionEndICAO")) <= 150 Then
                            'its close, consider it a match!
                            myReturn = dr("MissionEndICAO")
                            Exit While
                        End If
                    End If

                End If


            End While
        End If

        dr.Close()
        CON.Close()

        Return myReturn

    End Function

    ''' <summary>
    ''' Returns True when the server replies "OK" and False after showing a message for any other
    ''' reply. An exception is swallowed, and the function then reaches its end without a Return, so
    ''' it yields Nothing.
    ''' </summary>
    Public Function Humanitarian_status_upload(ByVal mystr As String)

        Try
            Dim ReturnMessage As String = post_text_to_web(VAURL & "VA/POST/HumanUp.aspx", mystr.ToString)
            If ReturnMessage = "OK" Then
                Return True
            ElseIf ReturnMessage = "ERROR - PERMISSION" Then
                XtraMessageBox.Show("You do not have permission to Transfer aircraft to this VA!", "Insufficent Permissions!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            Else
                XtraMessageBox.Show("An error occured, please try again later!", "Failure!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If

        Catch ex As Exception
        End Try

    End Function

End Module
