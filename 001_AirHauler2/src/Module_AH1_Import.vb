' Converts an AirHauler 1 company file (an Access database read through OLE DB) into a new SQLite
' company database made from the BlankPlayer.db template. do_AH1_Import runs the conversion in a
' fixed order: company, bases, fleet, the player pilot, then the other pilots. Each step writes a
' line to ImportLog. The three helper functions check entries against the static database or the
' new company file, using module fields that do_AH1_Import sets first. Airports and aircraft
' missing from the static data are skipped, and their cost is refunded as company cash.
Imports System.Collections.Specialized

Module Module_AH1_Import
    ''' <summary>
    ''' Emptied at the start of each import and then filled step by step, so after a call it holds
    ''' only the log of the latest import; it is public so callers can read it.
    ''' </summary>
    Public ImportLog As New List(Of String)
    Dim ImportFilename As String
    ''' <summary>
    ''' Connection string of the newly created company database, set part-way through do_AH1_Import;
    ''' Import_first_base opens it, so that helper only works after the new file exists.
    ''' </summary>
    Dim tempConnStr As String
    ''' <summary>
    ''' Simulator version code chosen by do_AH1_Import; Import_CheckAircraftValid filters the static
    ''' Aircraft table by it, so the helper gives correct results only after an import has set it.
    ''' </summary>
    Dim newVer As String
    ''' <summary>
    ''' Returns the full path of the new company .db file when the import finishes. It reads the AH1
    ''' file through ah1conn and writes the new file through tempconn, reusing one command object
    ''' for each connection throughout.
    ''' </summary>
    Public Function do_AH1_Import(myfilename As String, NewCompanyName As String, NewFSVer As String, FSPath As String) As String
        ImportLog.Clear()
        ImportFilename = myfilename
        Dim myVer As String = "X"

        ' Maps the display name of the simulator to the version code stored in the static Aircraft
        ' table, e.g. "Prepar3d V3" gives "P3D3"; any unrecognised text falls back to "X".
        If NewFSVer = "FSX" Then
            myVer = "X"
        ElseIf NewFSVer = "FSX:SE" Then
            myVer = "X:SE"
        ElseIf NewFSVer = "Prepar3d V1" Then
            myVer = "P3D"
        ElseIf NewFSVer = "Prepar3d V2" Then
            myVer = "P3D2"
        ElseIf NewFSVer = "Prepar3d V3" Then
            myVer = "P3D3"
        ElseIf NewFSVer = "Prepar3d V4" Then
            myVer = "P3D4"
        Else
            'just make sure we get something
            myVer = "X"
        End If

        newVer = myVer

        'opens the ah1 database and reads it.
        Dim ah1conn As New OleDb.OleDbConnection("Provider=MICROSOFT.ACE.OLEDB.12.0; Data Source=" & myfilename & "; JET OLEDB:Database Password=YOUR_DATABASE_PASSWORD")
        ah1conn.Open()
        ImportLog.Add("Opened " & myfilename)
        ' The file counts as an AH1 company only if CompanyDetails has a row with ID 1; that row
        ' provides cash and reputation for the new company.
        Dim ah1cmd As New OleDb.OleDbCommand("SELECT * FROM CompanyDetails WHERE ID = 1", ah1conn)
        Dim ah1rdr As OleDb.OleDbDataReader
        ah1rdr = ah1cmd.ExecuteReader
        If ah1rdr.HasRows = False Then
            MessageBox("This is not a valid AirHauler 1 company file!", "Wrong Company File?", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ah1rdr.Close()
            ah1conn.Close()
            Exit Function
        End If
        ah1rdr.Read()

        Dim tempFSVer As String = ah1rdr.Item("CompanyFSVersion")

        'creates the company directory
        If Strings.Right(FSPath, 1) <> "\" Then
            FSPath = FSPath + "\"
        End If
        Dim NewFsDir As String = FSPath
        ' The current long time is appended so that repeated imports under one company name get
        ' different files. Characters not allowed in file names are then stripped: with a time
        ' string of "14:05:09", "Acme" becomes "Acme140509".
        Dim CompanyFileName As String = NewCompanyName & Now.ToLongTimeString

        For Each c As Char In System.IO.Path.GetInvalidFileNameChars()
            CompanyFileName = CompanyFileName.Replace(c, "")
        Next

        'copies the blank player file & opens the new database
        Try
            ' The new company starts as a copy of the blank template database in the Company
            ' folder. If the copy fails (for example, because the target already exists), the AH1
            ' connection is closed and nothing else is written.
            IO.File.Copy(Application.StartupPath & "\BlankPlayer.db", myAppPath & "\Company\" & CompanyFileName & ".db")
        Catch ex As Exception
            MessageBox("An error occured saving the company file!", "Error saving company file", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ah1conn.Close()
            Return False
        End Try
        Dim tempConn As New Devart.Data.SQLite.SQLiteConnection("data source=" & myAppPath & "\Company\" & CompanyFileName & ".db")
        tempConn.Open()

        'sets the strings for pulling the databses back out
        tempConnStr = "data source=" & myAppPath & "\Company\" & CompanyFileName & ".db"
        ' The shared player connection string is pointed at the new file before any Airport,
        ' Aircraft, FleetAircraft or Pilot objects are created below.
        myPlayerConnectionString = tempConnStr

        Dim tempcmd As New Devart.Data.SQLite.SQLiteCommand("", tempConn)

        'create the company
        tempcmd.CommandText = "INSERT INTO Company (CompanyId, CompanyName, CompanyDesc, CompanyCash, CompanyRep, CompanyCargoRep, CompanyPaxRep, CompanyMissionRep, CompanyMorale, CompanyPaxMultipleEcon, CompanyPaxMultiplePrem, CompanyPaxMultipleBus, CompanyPaxMultipleFirst) VALUES (1,@companyName,@companyName,@cash,@totalRep,@cargoRep,50,50,80, 1.0, 2.0, 4.0, 8.0)"
        tempcmd.Parameters.AddWithValue("@companyName", NewCompanyName)
        tempcmd.Parameters.AddWithValue("@cash", ah1rdr.Item("CompanyCurrentCash"))
        ' Overall reputation averages the AH1 reputation with two fixed values of 50. For example,
        ' a reputation of 80 gives (80+50+50)/3 = 60, and 70 gives 56.67, which CInt rounds to 57.
        tempcmd.Parameters.AddWithValue("@totalRep", CInt((ah1rdr.Item("CompanyReputation") + 50 + 50) / 3))
        tempcmd.Parameters.AddWithValue("@cargoRep", ah1rdr.Item("CompanyReputation"))
        tempcmd.ExecuteNonQuery()
        ' tempcmd is reused for every insert, so its parameters must be cleared between statements
        ' or stale names would carry into the next one.
        tempcmd.Parameters.Clear()
        ' The reader must be closed before ah1cmd runs another query on the same connection.
        ah1rdr.Close()
        ImportLog.Add("Created Company")


        'do the bases
        ImportLog.Add("IMPORTING BASES")
        ah1cmd.CommandText = "SELECT * FROM Base"
        ah1rdr = ah1cmd.ExecuteReader()
        If ah1rdr.HasRows Then
            Do While ah1rdr.Read()
                ' A base is kept only if its ICAO code exists in the static Airport table.
                ' Otherwise its AH1 opening cost is added back to the company cash.
                If import_checkValid(ah1rdr.Item("BaseAirportICAO")) = False Then
                    'failed valid check, so we don't care
                    'just give them their cash back
                    tempcmd.CommandText = "UPDATE Company SET CompanyCash = (CompanyCash + @myval) WHERE CompanyId = 1"
                    tempcmd.Parameters.AddWithValue("@myval", ah1rdr.Item("BaseOpeningCost"))
                    tempcmd.ExecuteNonQuery()
                    ImportLog.Add("Base " & ah1rdr.Item("BaseAirportICAO") & " - airport not found, credited " & ah1rdr.Item("BaseOpeningCost"))
                Else
                    'page down the base info
                    Dim myAirport As New Airport(ah1rdr.Item("BaseAirportICAO").ToString)
                    Dim myGates As Integer = myAirport.Gates
                    If myGates > 50 Then myGates = 50
                    If myGates = 0 Then myGates = 1


                    Dim mycommand As String = "INSERT INTO Base (BaseICAO, BaseName, BaseCity, BaseState, BaseCountry, BaseOpeningDate, BaseOpeningCost, BaseMonthlyRental, BaseNextRentDue, BaseInactive, BaseFuelStorage, BaseFuelCurrent_JetA1, BaseFuelCurrent_100LL, BaseCommodStorage, BaseStatus, BasePercentageComplete, BaseCompletionDate, BaseCommodStorage, BasePercentageComplete)"
                    mycommand += " VALUES (@myICAO, @myName, @myCity, @myState, @myCountry, @myOpenDate, @myOpenCost, @myRental, @myRentDue, 0,0,0,0,5000, @status, 0, @mydate, 5000, 100)"

                    tempcmd.CommandText = mycommand
                    tempcmd.Parameters.Add("@myICAO", DbType.String)
                    tempcmd.Parameters.Add("@myName", DbType.String)
                    tempcmd.Parameters.Add("@myCity", DbType.String)
                    tempcmd.Parameters.Add("@myState", DbType.String)
                    tempcmd.Parameters.Add("@myCountry", DbType.String)
                    tempcmd.Parameters.Add("@myOpenDate", DbType.DateTime)
                    tempcmd.Parameters.Add("@myOpenCost", DbType.Double)
                    tempcmd.Parameters.Add("@myRental", DbType.Double)
                    tempcmd.Parameters.Add("@myRentDue", DbType.DateTime)

                    tempcmd.Parameters("@myICAO").Value = myAirport.ICAO
                    tempcmd.Parameters("@myName").Value = myAirport.Name
                    tempcmd.Parameters("@myCity").Value = myAirport.City
                    tempcmd.Parameters("@myState").Value = myAirport.State
                    tempcmd.Parameters("@myCountry").Value = myAirport.Country
                    tempcmd.Parameters("@myOpenDate").Value = Now
                    ' CInt rounds cost and rental to whole numbers using banker's rounding on .5:
                    ' 1234.5 becomes 1234 and 1235.5 becomes 1236.
                    tempcmd.Parameters("@myOpenCost").Value = CInt(myAirport.OpeningCost)
                    tempcmd.Parameters("@myRental").Value = CInt(myAirport.MonthlyRental)
                    tempcmd.Parameters("@myRentDue").Value = Now.AddMonths(1)
                    tempcmd.Parameters.AddWithValue("@status", "Active")
                    ' The completion date is set ten minutes in the past, so the base already
                    ' counts as completed when the company is opened.
                    tempcmd.Parameters.AddWithValue("@mydate", Now.AddMinutes(-10))
                    tempcmd.ExecuteNonQuery()
                    tempcmd.Parameters.Clear()
                    ImportLog.Add("Base " & ah1rdr.Item("BaseAirportICAO") & " - Created")
                End If
            Loop
        End If

        ah1rdr.Close()

        'do the fleet
        ImportLog.Add("IMPORTING FLEET")
        ah1cmd.CommandText = "SELECT * FROM Fleet"
        ah1rdr = ah1cmd.ExecuteReader()
        If ah1rdr.HasRows Then
            Do While ah1rdr.Read()
                'compare and import the aircraft
                If CBool(Import_CheckAircraftValid(ah1rdr.Item("FleetFlightSimAircraft"), ah1rdr.Item("FleetFlightSimVariation"))) = True Then
                    ' The split is on " - " with spaces, so "Boeing - 737-800" gives "Boeing" and
                    ' "737-800", and the hyphen inside the type is kept.
                    Dim myFsA = Strings.Split(ah1rdr.Item("FleetFlightSimAircraft"), " - ", , CompareMethod.Binary)
                    Dim tempAircraft As New Aircraft(myFsA(1).Trim)
                    Dim tempLocation As String
                    'get the location, or the first base
                    If import_checkValid(ah1rdr.Item("FleetCurrentLocation")) = True Then
                        tempLocation = ah1rdr.Item("FleetCurrentLocation")
                    Else
                        tempLocation = Import_first_base()
                    End If

                    Dim tempPurchaseDate As Date = Now
                    ' A missing AH1 purchase date is replaced with the current time.
                    If IsDBNull(ah1rdr.Item("FleetPurchaseDate")) = False Then
                        tempPurchaseDate = ah1rdr.Item("FleetPurchaseDate")
                    End If
                    Dim tempFleetId As Integer
                    Dim myhours As Integer = 1
                    Dim mytime As Integer = 0

                    ' Add_to_Fleet creates the fleet record and returns its id, which is then
                    ' loaded as a FleetAircraft so the AH1-specific fields can be set on it.
                    tempFleetId = tempAircraft.Add_to_Fleet(tempLocation, ah1rdr.Item("FleetPurchasePrice"), tempPurchaseDate, myhours, mytime, False, False)
                    Dim importedFleet As New FleetAircraft(tempFleetId)

                    ' Any nonzero FleetLeased value counts as leased; the deposit, monthly fee,
                    ' next due date and paid-to-date amount are then copied across unchanged.
                    If ah1rdr.Item("FleetLeased") <> 0 Then
                        importedFleet.Leased = True
                        importedFleet.LeaseDeposit = ah1rdr.Item("FleetLeasedDeposit")
                        importedFleet.MonthlyRental = ah1rdr.Item("FleetLeasedMonthlyFee")
                        importedFleet.MonthlyRentalNextDue = ah1rdr.Item("FleetLeasedMonthlyNextDue")
                        importedFleet.LeasePaidToDate = ah1rdr.Item("FleetLeasedPaidToDate")
                    End If

                    importedFleet.Desc = ah1rdr.Item("FleetDesc")
                    If IsDBNull(ah1rdr.Item("FleetRegistry")) = False Then
                        importedFleet.Registry = ah1rdr.Item("FleetRegistry")
                    End If

                    ' The lease, description and registry changes made above are only persisted by
                    ' this Save call.
                    importedFleet.Save()

                    ImportLog.Add(ah1rdr.Item("FleetDesc") & " added at " & tempLocation)
                Else
                    ' The refund reuses the UPDATE on company 1. The parameter added here is
                    ' cleared by the next successful aircraft's insert path or by the pilot
                    ' section.
                    tempcmd.CommandText = "UPDATE Company SET CompanyCash = (CompanyCash + @myval) WHERE CompanyId = 1"
                    tempcmd.Parameters.AddWithValue("@myval", ah1rdr.Item("FleetPurchasePrice"))
                    tempcmd.ExecuteNonQuery()
                    ImportLog.Add(ah1rdr.Item("FleetFlightSimAircraft") & " - aircraft not found in StaticDb, credited  " & ah1rdr.Item("FleetPurchasePrice"))
                End If
            Loop
        End If
        ah1rdr.Close()

        'pilots
        ImportLog.Add("IMPORT PILOTS")
        'playerID 1 record
        ah1cmd.CommandText = "SELECT * FROM Pilot WHERE PilotId = 1"
        ah1rdr = ah1cmd.ExecuteReader()
        ah1rdr.Read()
        tempcmd.CommandText = "INSERT INTO Pilot (PilotId, PilotName, PilotRank, PilotLocation, PilotDeleted, PilotJoinDate) VALUES (1,@playerHandle,@rank,@location,0, @joinDate)"
        tempcmd.Parameters.AddWithValue("@playerHandle", ah1rdr.Item("PilotName"))
        tempcmd.Parameters.AddWithValue("@rank", ah1rdr.Item("PilotRank"))
        Dim plrLocation As String
        If import_checkValid(ah1rdr.Item("PilotLocation")) = True Then
            plrLocation = ah1rdr.Item("PilotLocation")
        Else
            plrLocation = Import_first_base()
        End If
        tempcmd.Parameters.AddWithValue("@location", plrLocation)
        tempcmd.Parameters.AddWithValue("@joinDate", Now)
        tempcmd.ExecuteNonQuery()
        tempcmd.Parameters.Clear()
        ' The pilot name fills both the player handle and the player name; Pilot_Get_Rank_Text
        ' turns the numeric AH1 rank into its text form.
        tempcmd.CommandText = "INSERT INTO Player (PlayerId, PlayerHandle, PlayerName, PlayerCash, PlayerExp, PlayerRank, PlayerRankText, PlayerHasCompany) VALUES (1,@playerHandle,@playerName,0,0,@rank,@rankText,1)"
        tempcmd.Parameters.AddWithValue("@playerHandle", ah1rdr.Item("PilotName"))
        tempcmd.Parameters.AddWithValue("@playerName", ah1rdr.Item("PilotName"))
        tempcmd.Parameters.AddWithValue("@rank", ah1rdr.Item("PilotRank"))
        tempcmd.Parameters.AddWithValue("@rankText", Pilot_Get_Rank_Text(ah1rdr.Item("PilotRank")))
        tempcmd.ExecuteNonQuery()
        ah1rdr.Close()
        ImportLog.Add("Import Player Success")

        'now cycle through the rest
        ah1cmd.CommandText = "SELECT * FROM Pilot WHERE PilotID > 1"
        ah1cmd.Parameters.Clear()
        ah1rdr = ah1cmd.ExecuteReader()
        If ah1rdr.HasRows Then
            Do While ah1rdr.Read
                tempcmd.CommandText = "INSERT INTO Pilot (PilotName, PilotRank, PilotLocation, PilotDeleted, PilotJoinDate, PilotLastPayDay, PilotMonthlySalary, PilotStatus, PilotNextPayDay, PilotPTime, PilotPDamage, PilotPPay, PilotPrepair, PilotJobsCompleted, PilotJobsFailed) VALUES (@playerHandle,@rank,@location,0, @joinDate, @lastPayDay, @salary,'Idle', @nextPayDay, @pTime, @pDamage, @pPay, @pRepair, @jobsCompleted, @jobsFailed)"
                tempcmd.Parameters.Clear()
                tempcmd.Parameters.AddWithValue("@playerHandle", ah1rdr.Item("PilotName"))
                ' Each pilot is inserted with rank 0; the rank is worked out afterwards by
                ' Check_Rank, so it is not copied straight from AH1.
                tempcmd.Parameters.AddWithValue("@rank", 0)
                Dim plrPlace As String
                If import_checkValid(ah1rdr.Item("PilotLocation")) = True Then
                    plrPlace = ah1rdr.Item("PilotLocation")
                Else
                    plrPlace = Import_first_base()
                End If
                tempcmd.Parameters.AddWithValue("@location", plrPlace)
                tempcmd.Parameters.AddWithValue("@joinDate", Now)
                tempcmd.Parameters.AddWithValue("@lastPayDay", Now)
                tempcmd.Parameters.AddWithValue("@salary", ah1rdr.Item("PilotPay"))
                tempcmd.Parameters.AddWithValue("@nextPayDay", Now.AddMonths(1))
                tempcmd.Parameters.AddWithValue("@pTime", ah1rdr.Item("PilotPTime"))
                tempcmd.Parameters.AddWithValue("@pDamage", ah1rdr.Item("PilotPDamage"))
                tempcmd.Parameters.AddWithValue("@pPay", ah1rdr.Item("PilotPPay"))
                tempcmd.Parameters.AddWithValue("@pRepair", ah1rdr.Item("PilotPRepair"))
                tempcmd.Parameters.AddWithValue("@jobsCompleted", ah1rdr.Item("PilotJobsCompleted"))
                tempcmd.Parameters.AddWithValue("@jobsFailed", ah1rdr.Item("PilotJobsFailed"))

                ' The AH1 rank is doubled for use in this file: AH1 rank 5 gives 10. That value is
                ' used for the MTOW lookup and as the upper bound for the number of type ratings.
                Dim myRank As Integer = ah1rdr.Item("PilotRank") * 2

                tempcmd.ExecuteNonQuery()
                tempcmd.Parameters.Clear()

                ' last_insert_rowid returns the id from the most recent insert on this connection,
                ' so it must run straight after the pilot insert and before any other insert.
                tempcmd.CommandText = "SELECT last_insert_rowid()"
                Dim tempPilotId As Integer
                tempPilotId = tempcmd.ExecuteScalar

                Dim tempPilot As New Pilot(tempPilotId)

                'do the rank here (otherwise we can get to 40 without actually flying)
                tempPilot.Check_Rank(True)

                'Do the type ratings
                'This sets the max MTOW of the planes this pilot can fly, if this guy could fly Econ 777's, 747's and A380's (ish)
                '3 t/r ratings, he gets 3 high value aircraft, etc. 
                Dim tempMTOWrank As Double = Pilot_Get_MTOW_for_Rank(myRank)
                Dim tempTYPErank As Integer = 1
                Dim tempTypeCount As Integer = 1

                ' The lower bound is the AH1 rank minus 3, but never below 1. AH1 rank 5 passes 2
                ' and 10 to fn_getRandom, and the result is how many type ratings this pilot
                ' should get.
                tempTYPErank = ah1rdr.Item("PilotRank") - 3
                If tempTYPErank < 1 Then tempTYPErank = 1

                tempTYPErank = fn_getRandom(tempTYPErank, myRank)

                Dim AircraftTypeCount As Integer = 0
                ' The distinct aircraft types are counted from the Fleet table of the new company,
                ' which holds only the aircraft imported above.
                tempcmd.CommandText = "SELECT DISTINCT FleetFlightSimType FROM Fleet"
                Dim countRdr As Devart.Data.SQLite.SQLiteDataReader = tempcmd.ExecuteReader
                Dim gotTypeCount As Integer = 0
                If countRdr.HasRows Then
                    Do While countRdr.Read
                        gotTypeCount = gotTypeCount + 1
                    Loop
                End If
                AircraftTypeCount = gotTypeCount

                'if tempTYPErank is less than AircraftTypeCount, then we pick tempTYPErank types at random
                'If it's equal or higher, then we'll just grab the full lot
                If tempTYPErank >= AircraftTypeCount Then
                    tempcmd.CommandText = "SELECT DISTINCT FleetFlightSimType FROM Fleet"
                    Dim atRdr As Devart.Data.SQLite.SQLiteDataReader = tempcmd.ExecuteReader
                    If atRdr.HasRows Then
                        Do While atRdr.Read
                            tempcmd.CommandText = "INSERT INTO PilotTypeRating (PilotTypeRatingPilot, PilotTypeRatingType, PilotTypeRatingAwarded, PilotTypeRatingInformed) VALUES (@pilotId, @type, @mydate, 1)"
                            tempcmd.Parameters.Clear()
                            tempcmd.Parameters.AddWithValue("@pilotId", tempPilotId)
                            tempcmd.Parameters.AddWithValue("@type", atRdr("FleetFlightSimType"))
                            tempcmd.Parameters.AddWithValue("@mydate", Now)
                            tempcmd.ExecuteNonQuery()
                        Loop
                    End If
                    countRdr.Close()
                Else
                    ' ORDER BY RANDOM() shuffles the list; the loop below then picks further
                    ' random entries from it.
                    Dim atDataReader As New Devart.Data.SQLite.SQLiteCommand("SELECT DISTINCT FleetFlightSimType AS AircraftType FROM Fleet  ORDER BY RANDOM()", tempConn)
                    Dim atdR As Devart.Data.SQLite.SQLiteDataReader = atDataReader.ExecuteReader
                    Dim atList As New StringCollection
                    If atdR.HasRows Then
                        Do While atdR.Read
                            If IsDBNull(atdR("AircraftType")) = False Then
                                atList.Add(atdR("AircraftType"))
                            End If
                        Loop
                    End If
                    atdR.Close()
                    Dim l As Integer = 0
                    'Randomly select target aircraft type (for specialized pilot)
                    For l = 1 To tempTYPErank
                        Dim g As Integer = atList.Count - 1
                        Dim h As Integer = fn_getRandom(0, g)
                        tempcmd.CommandText = "INSERT INTO PilotTypeRating (PilotTypeRatingPilot, PilotTypeRatingType, PilotTypeRatingAwarded, PilotTypeRatingInformed) VALUES (@pilotId, @type, @mydate, 1)"
                        tempcmd.Parameters.Clear()
                        tempcmd.Parameters.AddWithValue("@pilotId", tempPilotId)
                        tempcmd.Parameters.AddWithValue("@type", atList(h))
                        tempcmd.Parameters.AddWithValue("@mydate", Now)
                        tempcmd.ExecuteNonQuery()
                        ' Removing the chosen type means the next pick cannot award the same type
                        ' twice.
                        atList.RemoveAt(h)
                    Next
                End If

                ImportLog.Add("Created Pilot " & ah1rdr.Item("PilotName") & " at " & plrPlace)
                tempcmd.Parameters.Clear()
            Loop
            ah1rdr.Close()
        End If

        ' Both connections are closed only after all pilots are done; Import_first_base opens its
        ' own connection, so it works while tempConn is still open.
        ah1conn.Close()
        tempConn.Close()
        ImportLog.Add("IMPORT COMPLETE")
        Return myAppPath & "\Company\" & CompanyFileName & ".db"
    End Function
    ''' <summary>
    ''' Returns True when the static Airport table has at least one row whose AirportICAO equals the
    ''' given code. It opens and closes its own static database connection on every call, so each
    ''' base, aircraft and pilot check costs one connection.
    ''' </summary>
    Public Function import_checkValid(ICAO As String) As Boolean
        Dim validFound As Boolean = False

        Dim tempConn As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        tempConn.Open()
        Dim tempCMD As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Airport WHERE AirportICAO = @icao", tempConn)
        tempCMD.Parameters.AddWithValue("@icao", ICAO)
        Dim tempRDR As Devart.Data.SQLite.SQLiteDataReader = tempCMD.ExecuteReader
        If tempRDR.HasRows Then
            validFound = True
        End If
        tempRDR.Close()
        tempConn.Close()
        tempConn = Nothing
        Return validFound
    End Function
    ''' <summary>
    ''' Returns True when the static Aircraft table has a row matching the manufacturer and type
    ''' parsed from the name, plus the version in newVer. The caller converts the result with CBool.
    ''' </summary>
    Public Function Import_CheckAircraftValid(FSName As String, UIVar As String)
        Dim validFound As Boolean = False
        ' The name must contain " - ", or indexing the second part below fails; the manufacturer
        ' and type are trimmed before being compared.
        Dim myFSA = Strings.Split(FSName, " - ", , CompareMethod.Binary)

        Dim tempConn As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        tempConn.Open()
        Dim tempCMD As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftManufacturer = @manu AND AircraftType = @type AND AircraftFSVersion = @ver", tempConn)
        tempCMD.Parameters.AddWithValue("@manu", myFSA(0).Trim)
        tempCMD.Parameters.AddWithValue("@type", myFSA(1).Trim)
        tempCMD.Parameters.AddWithValue("@ver", newVer)
        Dim tempRDR As Devart.Data.SQLite.SQLiteDataReader = tempCMD.ExecuteReader
        If tempRDR.HasRows = True Then
            validFound = True
        End If
        tempRDR.Close()
        tempConn.Close()
        tempConn = Nothing
        Return validFound
    End Function
    ''' <summary>
    ''' Returns the ICAO of a base in the new company file, used as the fallback location for
    ''' aircraft and pilots.
    ''' </summary>
    Public Function Import_first_base() As String

        ' KSEA is returned when the new file has no base rows or the first row has a null ICAO.
        Dim BaseID As String = "KSEA"

        Dim tempConn As New Devart.Data.SQLite.SQLiteConnection(tempConnStr)
        tempConn.Open()
        ' With LIMIT 1 and no ORDER BY, the base returned is the first row SQLite produces; no
        ' particular base is guaranteed.
        Dim tempcmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Base LIMIT 1", tempConn)
        Dim tempRDR As Devart.Data.SQLite.SQLiteDataReader = tempcmd.ExecuteReader

        If tempRDR.HasRows Then
            tempRDR.Read()
            If IsDBNull(tempRDR("BaseICAO")) = False Then
                BaseID = tempRDR("BaseICAO")
            End If
        End If
        tempRDR.Close()
        tempConn.Close()

        Return BaseID
    End Function

End Module
