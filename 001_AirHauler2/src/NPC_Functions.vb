''' <summary>
''' Creates NPC records for an airport according to the company's reputation, turns a reputation
''' score into a text label, and gives crew candidates, pilots and NPCs a portrait and background
''' picture. The picture path runs the same way for all three: the first word of the person's name
''' is looked up in the static database's Names table to get a gender, an age class is drawn at
''' random, and Get_Eth turns the home airport's coordinates into an ethnicity code. Those three
''' values select a random matching row from the NPC picture database, and a random BACK row of type
''' 2 is picked for the background. Both IDs are then written back to the person's row in the player
''' database. NPC_update_pics drives do_pic_for_NPC over every NPC still missing either picture.
''' </summary>
Module NPC_Functions

    ''' <summary>
    ''' Works out how many NPCs to add for myICAO from the reputation tier and the NPCs already
    ''' counted there, then constructs that many. It returns True whatever happens.
    ''' </summary>
    Public Function NPC_Generate_for_ICAO(ByVal myICAO As String) As Object
        Dim anonDALCon As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        anonDALCon.Open()
        Dim anonDALCmd As New Devart.Data.SQLite.SQLiteCommand("", anonDALCon)
        'Amount
        anonDALCmd.CommandText = "SELECT COUNT(NPCId) FROM NPC WHERE NPCDefaultICAO = @icao"
        anonDALCmd.Parameters.AddWithValue("@icao", myICAO)
        Dim result As Object = anonDALCmd.ExecuteScalar()
        Dim num_existing As Integer = 0
        If Not IsDBNull(result) Then
            num_existing = CInt(result)
        End If
        Dim num_needed As Integer = 0
        Dim user_allowed As Integer = 0
        ' Each branch calls Company_get_rep again. The tiers give 4 at 90 or more, 3 at 70 to 89,
        ' 2 at 50 to 69, 1 at 40 to 49, and 0 below 40. Below 30 the empty Else leaves the
        ' starting value of 0.
        If Company_get_rep() >= 90 Then
            user_allowed = 4
        ElseIf Company_get_rep() >= 80 Then
            user_allowed = 3
        ElseIf Company_get_rep() >= 70 Then
            user_allowed = 3
        ElseIf Company_get_rep() >= 60 Then
            user_allowed = 2
        ElseIf Company_get_rep() >= 50 Then
            user_allowed = 2
        ElseIf Company_get_rep() >= 40 Then
            user_allowed = 1
        ElseIf Company_get_rep() >= 30 Then
            user_allowed = 0
        Else
        End If
        ' An owned base with no NPCs gets exactly one, whatever the reputation. Otherwise the
        ' result is the tier allowance minus those already there. For example, reputation 75 with
        ' 1 existing gives 3 - 1 = 2.
        If Base_check_base_owned(myICAO, False) And num_existing = 0 Then
            num_needed = 1
        Else
            num_needed = user_allowed - num_existing
        End If
        ' The subtraction goes negative when more NPCs exist than the tier allows, for example 2
        ' existing at reputation 35 gives 0 - 2. Clamping it to 0 skips the loop.
        If num_needed <= 0 Then
            num_needed = 0
        End If
        If num_needed <= 0 Then
        Else
            For i = 0 To num_needed - 1
                ' rnd.Next(0, 100) yields 0 to 99. Values 51 to 99 become 2 and values 0 to 50
                ' become 1, so 1 is slightly more likely (51 against 49 values). The result is
                ' passed as the NPC constructor's second argument.
                Dim xGen As Integer = rnd.Next(0, 100)
                If xGen > 50 Then
                    xGen = 2
                Else
                    xGen = 1
                End If
                ' Any exception while building one NPC is swallowed. That iteration produces
                ' nothing and the loop carries on with the next.
                Try
                    Dim xNPC As New NPC(myICAO, xGen)
                    Console.WriteLine(xNPC.Name)
                    ' Lets the Windows Forms message loop run between constructions so the UI
                    ' keeps repainting during a long batch.
                    Application.DoEvents()
                Catch
                End Try
            Next
        End If
        anonDALCon.Close()
        anonDALCon = Nothing
        Return True
    End Function
    ''' <summary>
    ''' Maps a 0 to 100 reputation onto nine labels in steps of ten. Each test is a strict
    ''' less-than, so 29.9 is "Disliked" and 30 is "Wary". Negative values fall into "Hated".
    ''' </summary>
    Public Function NPC_RepText(ByVal _rep As Double) As String
        Dim returnValue As String = ""
        If _rep < 20 Then
            ' <20 = Hated
            returnValue = "Hated"
        ElseIf _rep < 30 Then
            '20-29 = Disliked
            returnValue = "Disliked"
        ElseIf _rep < 40 Then
            '30-39 = Wary
            returnValue = "Wary"
        ElseIf _rep < 50 Then
            '40-49 = Ambivilent
            returnValue = "Ambivalent"
        ElseIf _rep < 60 Then
            '50-59 = Liked
            returnValue = "Liked"
        ElseIf _rep < 70 Then
            '60-69 = Trusted
            returnValue = "Trusted"
        ElseIf _rep < 80 Then
            '70-79 = Confidante 
            returnValue = "Confidante"
        ElseIf _rep < 90 Then
            '80-89 = Best Friend 
            returnValue = "Best Friend"
        ElseIf _rep < 101 Then
            '90-100 = Soul Mate 
            returnValue = "Soul Mate"
        Else
            ' Reached only for values of 101 or more. Anything from 90 up to but not including
            ' 101, such as 100.5, is still "Soul Mate".
            returnValue = "Unknown"
        End If
        Return returnValue
    End Function
    ''' <summary>
    ''' Finds every NPC whose CrewPic or CrewBack is 0 or NULL and fills both pictures in ascending
    ''' NPCId order. It returns True.
    ''' </summary>
    Public Function NPC_update_pics() As Object
        Dim anonDALCon As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        anonDALCon.Open()
        Dim anonDALCmd As New Devart.Data.SQLite.SQLiteCommand( _
             "SELECT NPCId FROM NPC WHERE (CrewPic = 0 Or CrewPic IS NULL) Or (CrewBack = 0 Or CrewBack IS NULL) ORDER BY NPCId ASC", _
             anonDALCon)
        Dim anonDALReader As Devart.Data.SQLite.SQLiteDataReader = anonDALCmd.ExecuteReader()
        If anonDALReader.HasRows Then
            While anonDALReader.Read()
                ' do_pic_for_NPC opens its own connections and writes to the NPC table while this
                ' reader is still open on the same table.
                Call do_pic_for_NPC(CInt(anonDALReader("NPCId")))
            End While
        End If
        anonDALReader.Close()
        anonDALCon.Close()
        Return True
    End Function
    ''' <summary>
    ''' Assigns pictures to a crew candidate by id. The age class uses the candidate's Rank, and the
    ''' result is written to the Crew table.
    ''' </summary>
    Function do_pic_for_Crew(ByVal id As Integer) As Object
        Dim gender As Integer = 1
        Dim xCrew As New CrewCandidate(id)
        ' Only the text before the first space is used as the first name. If the name has no
        ' space, the whole name is used.
        Dim xStr As String() = Split(xCrew.Name, " ")
        Dim Str_First As String = xStr(0)
        Dim UserConnC As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        UserConnC.Open()
        Dim UserCmd As New Devart.Data.SQLite.SQLiteCommand( _
                    "SELECT * FROM Names WHERE First = @first", _
                        UserConnC)
        UserCmd.Parameters.AddWithValue("@first", Str_First)
        Dim UserReaderA As Devart.Data.SQLite.SQLiteDataReader = UserCmd.ExecuteReader()
        ' If the Gender column can't be converted, the error is swallowed and gender stays at 1.
        ' When no Names row matches, gender also stays at 1.
        Try
            If UserReaderA.HasRows Then
                UserReaderA.Read()
                gender = CInt(UserReaderA("Gender"))
            End If
        Catch
        End Try
        UserReaderA.Close()
        UserConnC.Close()
        Dim str_Age As String = "Y"
        Dim rank_val As Integer = xCrew.Rank * 5
        ' Higher rank makes "A" more likely. For example, rank 4 gives a threshold of 20, so a
        ' roll of 1 to 19 gives "A" and 20 or more keeps "Y".
        Dim c_Age As Integer = Helper_functions_fn.fn_getRandom(1, 100)
        If c_Age < (xCrew.Rank * 5) Then
            str_Age = "A"
        End If
        Dim str_ICAO As String = ""
        ' A DBNull home airport, or an empty string, is replaced by a random airport for this
        ' lookup only. The candidate itself is not updated.
        If Not IsDBNull(xCrew.HomeAirport) Then
            str_ICAO = xCrew.HomeAirport
        Else
            str_ICAO = airport_choose_random(0)
        End If
        If str_ICAO = "" Then
            str_ICAO = airport_choose_random(0)
        End If
        Dim str_eth As String = Get_Eth(str_ICAO)
        Dim passIdPic As Integer = 0
        Dim passIdBack As Integer = 0
        Dim passBackType As Integer = 2
        ' Any failure in the picture database, including the connection, is swallowed. The IDs
        ' then stay 0 and 0 is what gets written.
        Try
            Dim xNPC As New Devart.Data.SQLite.SQLiteConnection(myNPCConnectionString)
            xNPC.Open()
            ' ORDER BY RANDOM() LIMIT 1 picks one matching picture at random. If nothing matches
            ' this gender, ethnicity and age combination, the picture ID stays 0.
            Dim UserCmd1 As New Devart.Data.SQLite.SQLiteCommand( _
                            "SELECT * FROM NPC WHERE Gender = @gender AND Eth = @eth AND Age = @age ORDER BY RANDOM() LIMIT 1", _
                            xNPC)
            UserCmd1.Parameters.AddWithValue("@gender", gender)
            UserCmd1.Parameters.AddWithValue("@eth", str_eth)
            UserCmd1.Parameters.AddWithValue("@age", str_Age)
            Dim myReader1 As Devart.Data.SQLite.SQLiteDataReader = UserCmd1.ExecuteReader()
            If myReader1.HasRows Then
                myReader1.Read()
                passIdPic = CInt(myReader1("ID"))
            End If
            myReader1.Close()
            Console.WriteLine(Str_First & " - " & gender.ToString & " - " & passIdPic.ToString)
            UserCmd1.Parameters.Clear()
            ' The parameters are cleared because the background query has no placeholders;
            ' BackType is built into the text from the fixed local value 2. The same command and
            ' connection on the picture database are reused.
            UserCmd1.CommandText = "SELECT * FROM BACK WHERE BackType = " & passBackType.ToString & " ORDER BY RANDOM() LIMIT 1"
            myReader1 = UserCmd1.ExecuteReader()
            If myReader1.HasRows Then
                myReader1.Read()
                passIdBack = CInt(myReader1("ID"))
            End If
            myReader1.Close()
            xNPC.Close()
        Catch ex As Exception
        End Try
        ' The UPDATE runs even when a lookup failed, so 0 can be stored for either picture.
        Dim xCon As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        xCon.Open()
        Dim xcmd2 As New Devart.Data.SQLite.SQLiteCommand( _
                        "UPDATE Crew SET CrewPic = @pic, CrewBack = @back WHERE CrewId = @id", xCon)
        xcmd2.Parameters.AddWithValue("@pic", passIdPic)
        xcmd2.Parameters.AddWithValue("@back", passIdBack)
        xcmd2.Parameters.AddWithValue("@id", id)
        xcmd2.ExecuteNonQuery()
        xCon.Close()
        Return True
    End Function
    ''' <summary>
    ''' Same flow as do_pic_for_Crew but for a Pilot, writing to the Pilot table keyed by PilotId.
    ''' </summary>
    Function do_pic_for_Pilot(ByVal id As Integer) As Object
        Dim gender As Integer = 1
        Dim xCrew As New Pilot(id)
        Dim xStr As String() = Split(xCrew.Name, " ")
        Dim Str_First As String = xStr(0)
        Dim UserConnC As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        UserConnC.Open()
        Dim UserCmd As New Devart.Data.SQLite.SQLiteCommand( _
                    "SELECT * FROM Names WHERE First = @first", _
                        UserConnC)
        UserCmd.Parameters.AddWithValue("@first", Str_First)
        Dim UserReaderA As Devart.Data.SQLite.SQLiteDataReader = UserCmd.ExecuteReader()
        ' Unlike the crew version, this Names read has no Try, so a bad Gender value raises an
        ' exception out of the function.
        If UserReaderA.HasRows Then
            UserReaderA.Read()
            gender = CInt(UserReaderA("Gender"))
        End If
        UserReaderA.Close()
        UserConnC.Close()
        Dim str_Age As String = "Y"
        Dim rank_val As Integer = xCrew.Rank * 5
        Dim c_Age As Integer = Helper_functions_fn.fn_getRandom(1, 100)
        If c_Age < (xCrew.Rank * 5) Then
            str_Age = "A"
        End If
        Dim str_ICAO As String = ""
        ' A DBNull home airport is replaced by a random airport, which is saved on the pilot so
        ' later calls reuse it. An empty string is not replaced here and goes straight to Get_Eth.
        If Not IsDBNull(xCrew.HomeAirport) Then
            str_ICAO = xCrew.HomeAirport
        Else
            str_ICAO = airport_choose_random(0)
            xCrew.HomeAirport = str_ICAO
            xCrew.Save()
        End If
        Dim str_eth As String = Get_Eth(str_ICAO)
        Dim passIdPic As Integer = 0
        Dim passIdBack As Integer = 0
        Dim passBackType As Integer = 2
        Try
            Dim xNPC As New Devart.Data.SQLite.SQLiteConnection(myNPCConnectionString)
            xNPC.Open()
            Dim UserCmd1 As New Devart.Data.SQLite.SQLiteCommand( _
                            "SELECT * FROM NPC WHERE Gender = @gender AND Eth = @eth AND Age = @age ORDER BY RANDOM() LIMIT 1", _
                             xNPC)
            UserCmd1.Parameters.AddWithValue("@gender", gender)
            UserCmd1.Parameters.AddWithValue("@eth", str_eth)
            UserCmd1.Parameters.AddWithValue("@age", str_Age)
            Dim myReader1 As Devart.Data.SQLite.SQLiteDataReader = UserCmd1.ExecuteReader()
            If myReader1.HasRows Then
                myReader1.Read()
                passIdPic = CInt(myReader1("ID"))
            End If
            myReader1.Close()
            UserCmd1.Parameters.Clear()
            UserCmd1.CommandText = "SELECT * FROM BACK WHERE BackType = " & passBackType.ToString & " ORDER BY RANDOM() LIMIT 1"
            myReader1 = UserCmd1.ExecuteReader()
            If myReader1.HasRows Then
                myReader1.Read()
                passIdBack = CInt(myReader1("ID"))
            End If
            myReader1.Close()
            xNPC.Close()
        Catch ex As Exception
        End Try
        Dim xCon As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        xCon.Open()
        Dim xcmd2 As New Devart.Data.SQLite.SQLiteCommand( _
                        "UPDATE Pilot SET CrewPic = @pic, CrewBack = @back WHERE PilotId = @id", xCon)
        xcmd2.Parameters.AddWithValue("@pic", passIdPic)
        xcmd2.Parameters.AddWithValue("@back", passIdBack)
        xcmd2.Parameters.AddWithValue("@id", id)
        xcmd2.ExecuteNonQuery()
        xCon.Close()
        Return True
    End Function
    ''' <summary>
    ''' Same flow for an NPC. The age class uses a fixed threshold instead of rank, and the airport
    ''' comes from the NPC's ICAO property.
    ''' </summary>
    Function do_pic_for_NPC(ByVal id As Integer) As Object
        Dim gender As Integer = 1
        Dim xCrew As New NPC(id)
        Dim xStr As String() = Split(xCrew.Name, " ")
        Dim Str_First As String = xStr(0)
        Dim UserConnC As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        UserConnC.Open()
        Dim UserCmd As New Devart.Data.SQLite.SQLiteCommand( _
                    "SELECT * FROM Names WHERE First = @first", _
                        UserConnC)
        UserCmd.Parameters.AddWithValue("@first", Str_First)
        Dim UserReaderA As Devart.Data.SQLite.SQLiteDataReader = UserCmd.ExecuteReader()
        If UserReaderA.HasRows Then
            UserReaderA.Read()
            gender = CInt(UserReaderA("Gender"))
        End If
        UserReaderA.Close()
        UserConnC.Close()
        Dim str_Age As String = "Y"
        Dim c_Age As Integer = Helper_functions_fn.fn_getRandom(1, 100)
        ' A roll below 75 gives "A", so "A" is much more likely than "Y" for NPCs.
        If c_Age < 75 Then
            str_Age = "A"
        End If
        Dim str_ICAO As String = xCrew.ICAO
        Dim str_eth As String = Get_Eth(str_ICAO)
        Dim passIdPic As Integer = 0
        Dim passIdBack As Integer = 0
        Dim passBackType As Integer = 2
        Try
            Dim xNPC As New Devart.Data.SQLite.SQLiteConnection(myNPCConnectionString)
            xNPC.Open()
            Dim UserCmd1 As New Devart.Data.SQLite.SQLiteCommand( _
                            "SELECT * FROM NPC WHERE Gender = @gender AND Eth = @eth AND Age = @age ORDER BY RANDOM() LIMIT 1", _
                            xNPC)
            UserCmd1.Parameters.AddWithValue("@gender", gender)
            UserCmd1.Parameters.AddWithValue("@eth", str_eth)
            UserCmd1.Parameters.AddWithValue("@age", str_Age)
            Dim myReader1 As Devart.Data.SQLite.SQLiteDataReader = UserCmd1.ExecuteReader()
            If myReader1.HasRows Then
                myReader1.Read()
                passIdPic = CInt(myReader1("ID"))
            End If
            myReader1.Close()
            UserCmd1.Parameters.Clear()
            UserCmd1.CommandText = "SELECT * FROM BACK WHERE BackType = " & passBackType.ToString & " ORDER BY RANDOM() LIMIT 1"
            myReader1 = UserCmd1.ExecuteReader()
            If myReader1.HasRows Then
                myReader1.Read()
                passIdBack = CInt(myReader1("ID"))
            End If
            myReader1.Close()
            xNPC.Close()
        Catch ex As Exception
        End Try
        Dim xCon As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        xCon.Open()
        Dim xcmd2 As New Devart.Data.SQLite.SQLiteCommand( _
                        "UPDATE NPC SET CrewPic = @pic, CrewBack = @back WHERE NPCId = @id", xCon)
        xcmd2.Parameters.AddWithValue("@pic", passIdPic)
        xcmd2.Parameters.AddWithValue("@back", passIdBack)
        xcmd2.Parameters.AddWithValue("@id", id)
        ' If either ID came back as 0, this row still matches the query in NPC_update_pics and
        ' will be picked up again on its next run.
        xcmd2.ExecuteNonQuery()
        xCon.Close()
        Return True
    End Function

    ''' <summary>
    ''' Looks up the airport's latitude and longitude, sorts it into one of eight areas, then draws
    ''' a weighted random ethnicity code from W, B, L or A for that area.
    ''' </summary>
    Public Function Get_Eth(ByVal ICAO As String) As String
        Dim Return_Val As String = "W"
        Dim str_ICAO As String = ICAO
        Dim passArea As Integer = 4
        Dim passLat As Double
        Dim passLon As Double
        Dim xAirp As New Airport(str_ICAO)
        passLat = xAirp.Lat
        passLon = xAirp.Lon
        ' The branches are tested in order. The first three cover every latitude for longitudes
        ' from -180 to 30, so areas 4 and 5 are only reached for longitudes above 30 up to 60, and
        ' areas 6 to 8 for longitudes above 60. For example, latitude 51.5 with longitude -0.5
        ' gives area 2, and latitude 25 with longitude 45 gives area 5. Coordinates that match no
        ' branch keep the starting area of 4.
        If passLat >= 60 And (passLon >= -180 And passLon <= 30) Then
            passArea = 1    'NW Europe
        ElseIf passLat > 10 And passLat <= 60 And (passLon >= -180 And passLon <= 30) Then
            passArea = 2    'Central Europe
        ElseIf passLat <= 10 And (passLon >= -180 And passLon <= 30) Then
            passArea = 3    'S Europe+Afr
        ElseIf passLat > 30 And (passLon >= -30 And passLon <= 60) Then
            passArea = 4    'N Zafrica + W Asia
        ElseIf passLat <= 30 And (passLon >= -30 And passLon <= 60) Then
            passArea = 5    'S Afr
        ElseIf passLat >= 60 And passLon >= 60 Then
            passArea = 8    'Siberia
        ElseIf passLat >= -10 And passLat < 60 And passLon >= 60 Then
            passArea = 6    'C Asia
        ElseIf passLat < -10 And passLon >= 60 Then
            passArea = 7    'SEAsia
        End If
        Dim c_eth As Integer = Helper_functions_fn.fn_getRandom(1, 100)
        ' Each case compares the roll against rising cumulative cut-offs. For area 1, a roll of 1
        ' to 60 gives W, 61 to 65 gives B, 66 to 80 gives L and 81 to 100 gives A. So the gap
        ' between two cut-offs is the share out of 100 for that code.
        Select Case passArea
            Case 1  'NW & UK
                If c_eth <= 60 Then
                    Return_Val = "W"
                ElseIf c_eth <= 65 Then
                    Return_Val = "B"
                ElseIf c_eth <= 80 Then
                    Return_Val = "L"
                ElseIf c_eth <= 100 Then
                    Return_Val = "A"
                End If
            Case 2  'Central 
                If c_eth <= 58 Then
                    Return_Val = "W"
                ElseIf c_eth <= 78 Then
                    Return_Val = "B"
                ElseIf c_eth <= 93 Then
                    Return_Val = "L"
                ElseIf c_eth <= 100 Then
                    Return_Val = "A"
                End If
            Case 3  'S EUrope & N Africa
                If c_eth <= 20 Then
                    Return_Val = "W"
                ElseIf c_eth <= 35 Then
                    Return_Val = "B"
                ElseIf c_eth <= 90 Then
                    Return_Val = "L"
                ElseIf c_eth <= 100 Then
                    Return_Val = "A"
                End If
            Case 4  'ZAfrica + W Asia
                If c_eth <= 70 Then
                    Return_Val = "W"
                ElseIf c_eth <= 90 Then
                    Return_Val = "B"
                ElseIf c_eth <= 95 Then
                    Return_Val = "L"
                ElseIf c_eth <= 100 Then
                    Return_Val = "A"
                End If
            Case 5  'S Afr
                If c_eth <= 20 Then
                    Return_Val = "W"
                ElseIf c_eth <= 96 Then
                    Return_Val = "B"
                ElseIf c_eth <= 98 Then
                    Return_Val = "L"
                ElseIf c_eth <= 100 Then
                    Return_Val = "A"
                End If
            Case 6  'C Asia
                If c_eth <= 10 Then
                    Return_Val = "W"
                ElseIf c_eth <= 20 Then
                    Return_Val = "B"
                ElseIf c_eth <= 25 Then
                    Return_Val = "L"
                ElseIf c_eth <= 100 Then
                    Return_Val = "A"
                End If
            Case 7  'SE Asia
                If c_eth <= 65 Then
                    Return_Val = "W"
                ElseIf c_eth <= 72 Then
                    Return_Val = "B"
                ElseIf c_eth <= 77 Then
                    Return_Val = "L"
                ElseIf c_eth <= 100 Then
                    Return_Val = "A"
                End If
            Case 8  'Siberia - hardly anyone
                If c_eth <= 60 Then
                    Return_Val = "W"
                ElseIf c_eth <= 65 Then
                    Return_Val = "B"
                ElseIf c_eth <= 70 Then
                    Return_Val = "L"
                ElseIf c_eth <= 100 Then
                    Return_Val = "A"
                End If
        End Select
        ' "W" is returned unchanged only when the roll exceeds 100, since every case's first test
        ' catches any lower roll.
        Return Return_Val
    End Function

End Module
