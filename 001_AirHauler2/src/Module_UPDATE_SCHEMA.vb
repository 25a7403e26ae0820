' Brings the static world database and the player company database up to the tables, columns and
' data the rest of the program reads; update_schema runs the four routines in a fixed order.
' Nearly every change sits in its own Try with an empty or logging Catch, so a step that throws is
' skipped and the next one still runs. For example, an ALTER fails once its column exists, which
' lets most steps be attempted on every start. Steps that must happen once are gated on a version
' number read at the start of each pass: from the DBVer table for the static database and from the
' Env store for the company database. Each gated step writes its new version after its statements.
' After both passes, engine counts are copied from a side database and pilot type ratings are
' copied in from other company files that carry the same ProcID.
Imports DevExpress.XtraSplashScreen

Module Module_UPDATE_SCHEMA

    ''' <summary>
    ''' The static pass runs first, then the company pass, then engine_fix and Type_Rating_Check.
    ''' Type_Rating_Check filters on PilotTypeRatingSim, a column the company pass adds and
    ''' back-fills. On a database that lacks that column, it must therefore run after
    ''' UPDATE_SCHEMA_COMPANY.
    ''' </summary>
    Sub update_schema()
        UPDATE_SCHEMA_STATIC()
        UPDATE_SCHEMA_COMPANY()
        engine_fix()
        Type_Rating_Check()
    End Sub
    ''' <summary>
    ''' Works on the static database, except for a few blocks that open the player database: the two
    ''' player indexes, the Jewellery and Microwave Ovens updates, and the Fleet fuel-type update.
    ''' Each block creates its own connection rather than sharing one, and each has its own Try, so
    ''' the blocks run one after another whatever happened in the block before.
    ''' </summary>
    Sub UPDATE_SCHEMA_STATIC()
        ' Read once, before any block runs. Blocks that write a new DBVer do not refresh this
        ' local, so every gate below compares against the version the database had on entry.
        ' Example: a database at 1000 runs the 1001 block, the below-1010 block, the below-2024
        ' block and, under MFS, the below-2025 block, all in the same call.
        Dim dbver As Integer = CInt(fn_GetDBVar("s", "DBVer", "DBVer", "ID = 1"))

        Try
            Dim mycon As Devart.Data.SQLite.SQLiteConnection
            Dim mycmd As Devart.Data.SQLite.SQLiteCommand

            mycon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            mycon.Open()
            mycmd = New Devart.Data.SQLite.SQLiteCommand("", mycon)
            ' All eleven index statements share one Try. IF NOT EXISTS passes over an index that
            ' is already there, so the later statements, including the two player-database
            ' indexes, still run on every start.
            mycmd.CommandText = "CREATE Index IF NOT EXISTS PricesAirport ON AirportPrices( AirportPricesAirport )"
            mycmd.ExecuteNonQuery()
            mycmd.CommandText = "CREATE Index IF NOT EXISTS PricesICAO ON AirportPrices( AirportPricesICAO )"
            mycmd.ExecuteNonQuery()
            mycmd.CommandText = "CREATE Index IF NOT EXISTS LatLon On NavData(Lat, Lon)"
            mycmd.ExecuteNonQuery()
            mycmd.CommandText = "CREATE Index IF NOT EXISTS LonLat On NavData(Lon, Lat)"
            mycmd.ExecuteNonQuery()
            mycmd.CommandText = "CREATE Index IF NOT EXISTS AirportLatLon On Airport( AirportLat, AirportLon )"
            mycmd.ExecuteNonQuery()
            mycmd.CommandText = "CREATE Index IF NOT EXISTS AirportLonLat On Airport( AirportLon, AirportLat )"
            mycmd.ExecuteNonQuery()
            mycmd.CommandText = "CREATE Index IF NOT EXISTS RunwayId ON Runway(RunwayAirportId)"
            mycmd.ExecuteNonQuery()
            mycmd.CommandText = "CREATE Index IF NOT EXISTS RunwayICAO ON Runway(RunwayAirportICAO)"
            mycmd.ExecuteNonQuery()
            mycmd.CommandText = "CREATE Index IF NOT EXISTS RunwayLatLon On Runway(RunwayLat, RunwayLon)"
            mycmd.ExecuteNonQuery()
            ' The static connection is closed before the player database is opened. The player
            ' indexes reuse the same Try, so a failing static statement above still skips them.
            mycon.Close()
            Dim myPCon As Devart.Data.SQLite.SQLiteConnection
            myPCon = New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            myPCon.Open()
            Dim myTCmd As Devart.Data.SQLite.SQLiteCommand = New Devart.Data.SQLite.SQLiteCommand("", myPCon)
            myTCmd.CommandText = "CREATE Index IF NOT EXISTS JobCompletedAt ON CargoJobs( JobCompletedAt )"
            myTCmd.ExecuteNonQuery()
            myTCmd.CommandText = "CREATE Index IF NOT EXISTS JobExpiry ON CargoJobs( JobExpiry )"
            myTCmd.ExecuteNonQuery()
            myPCon.Close()
        Catch ex As Exception
        End Try

        'Quicker Bootup
        Try
            ' Runs only when the starting version is exactly 1000. It drops price rows with no
            ' stock left and every ForSale row, then records 1001 so a later start does not repeat
            ' it.
            If dbver = 1000 Then
                Dim myScon As Devart.Data.SQLite.SQLiteConnection
                Dim myScom As Devart.Data.SQLite.SQLiteCommand
                myScon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
                myScon.Open()
                myScom = New Devart.Data.SQLite.SQLiteCommand("DELETE FROM AirportPrices WHERE AirportPricesStockCurrent <= 0", myScon)
                myScom.ExecuteNonQuery()
                myScom.CommandText = "DELETE FROM ForSale"
                myScom.ExecuteNonQuery()
                myScom.CommandText = "UPDATE DBVer SET DBVer = 1001"
                myScom.ExecuteNonQuery()
                myScon.Close()
                myScon = Nothing
            End If

        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try

        'Fix Cargo Priority
        Try
            Dim myScon As Devart.Data.SQLite.SQLiteConnection
            Dim myScom As Devart.Data.SQLite.SQLiteCommand
            myScon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myScon.Open()
            ' The two CargoType priorities are set on every start, with no version gate. The same
            ' two updates run again on the player database's CargoType in UPDATE_SCHEMA_COMPANY.
            myScom = New Devart.Data.SQLite.SQLiteCommand("UPDATE CargoType SET CargoTypePriority = 0 WHERE CargoTypeId = 13", myScon)
            myScom.ExecuteNonQuery()
            myScom.CommandText = "UPDATE CargoType SET CargoTypePriority = 1 WHERE CargoTypeId = 302"
            myScom.ExecuteNonQuery()
            myScon.Close()
            myScon = Nothing
        Catch ex As Exception

        End Try


        'Fix missing aircraft data
        Try
            Dim myScon As Devart.Data.SQLite.SQLiteConnection
            Dim myScom As Devart.Data.SQLite.SQLiteCommand
            myScon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myScon.Open()
            ' Replaces NULL weights with 0 and NULL types with an empty string. The SimBrief
            ' matching pass further down splits and compares AircraftType as a string, and a NULL
            ' would not convert to one.
            myScom = New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftMaxWeight = 0 WHERE AircraftMaxWeight IS NULL", myScon)
            myScom.ExecuteNonQuery()
            myScom.CommandText = "UPDATE Aircraft SET AircraftType = '' WHERE AircraftType IS NULL"
            myScom.ExecuteNonQuery()
            myScon.Close()
            myScon = Nothing
        Catch ex As Exception

        End Try

        'Update Gold Bullion, Jewelllery
        Try
            Dim myScon As Devart.Data.SQLite.SQLiteConnection
            Dim myScom As Devart.Data.SQLite.SQLiteCommand
            myScon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myScon.Open()
            ' The Jewellery tier change is applied to both databases. The price rows for cargo id
            ' 8 are removed from the static database only, and the Microwave Ovens recipe is set
            ' in the player database only.
            myScom = New Devart.Data.SQLite.SQLiteCommand("UPDATE CargoType SET CargoTypeTier = 3 WHERE CargoTypeDesc = 'Jewellery'", myScon)
            myScom.ExecuteNonQuery()
            myScom.CommandText = "DELETE FROM AirportPrices WHERE AirportPricesCargoId = 8"
            myScom.ExecuteNonQuery()
            myScon.Close()
            myScom.CommandText = "UPDATE CargoType SET CargoTypeTier = 3 WHERE CargoTypeDesc = 'Jewellery'"
            ' The static connection is closed, pointed at the player database and reopened. myScom
            ' stays bound to myScon, so the Jewellery text already set on it runs a second time,
            ' this time against the player database.
            myScon.ConnectionString = myPlayerConnectionString
            myScon.Open()
            myScom.ExecuteNonQuery()
            myScom.CommandText = "UPDATE CargoType SET CargoTypeRecipe = '79,79,80,81' WHERE CargoTypeDesc = 'Microwave Ovens'"
            myScom.ExecuteNonQuery()
            myScon.Close()
            myScon = Nothing

        Catch ex As Exception

        End Try

        'Deactivated Airports
        Try
            Dim myScon As Devart.Data.SQLite.SQLiteConnection
            Dim myScom As Devart.Data.SQLite.SQLiteCommand
            myScon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myScon.Open()
            ' SQLite's ADD COLUMN has no IF NOT EXISTS form. On every start after the first, this
            ' ALTER throws a duplicate-column error and the empty Catch absorbs it. The same
            ' pattern applies to each ungated ALTER and CREATE TABLE below.
            myScom = New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Airport ADD COLUMN AirportDisabled INTEGER DEFAULT 0", myScon)
            myScom.ExecuteNonQuery()
            myScon.Close()
            myScon = Nothing
        Catch ex As Exception

        End Try

        Try
            Dim myScon As Devart.Data.SQLite.SQLiteConnection
            Dim myScom As Devart.Data.SQLite.SQLiteCommand
            myScon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myScon.Open()
            ' Creates a one-column table keyed on ICAO text. From the second start on, the CREATE
            ' throws because the table exists, and the Catch absorbs it.
            myScom = New Devart.Data.SQLite.SQLiteCommand("CREATE TABLE SurfaceIgnore ('ICAO'  text NOT NULL, PRIMARY KEY ('ICAO' ASC), CONSTRAINT 'icao' UNIQUE ('ICAO'));", myScon)
            myScom.ExecuteNonQuery()
            myScon.Close()
            myScon = Nothing
        Catch ex As Exception

        End Try

        'Parts Recipe/Cost Change
        Try
            Dim myScon As Devart.Data.SQLite.SQLiteConnection
            Dim myScom As Devart.Data.SQLite.SQLiteCommand
            myScon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myScon.Open()
            ' The recipes of cargo types 300, 301 and 302 are overwritten on every start, each
            ' with tier 3 and 20 recipe minutes. Recipes are comma-separated text lists. The same
            ' three values are written again to the player database near the end of
            ' UPDATE_SCHEMA_COMPANY.
            myScom = New Devart.Data.SQLite.SQLiteCommand("UPDATE CargoType SET CargoTypeRecipe = '81,87,87',CargoTypeTier = 3, CargoTypeRecipeTimeMins = 20 WHERE CargoTypeId = 300", myScon)
            myScom.ExecuteNonQuery()
            myScon.Close()
            myScon = Nothing
        Catch ex As Exception

        End Try

        'Parts Recipe/Cost Change
        Try
            Dim myScon As Devart.Data.SQLite.SQLiteConnection
            Dim myScom As Devart.Data.SQLite.SQLiteCommand
            myScon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myScon.Open()
            myScom = New Devart.Data.SQLite.SQLiteCommand("UPDATE CargoType SET CargoTypeRecipe = '14,46,47',CargoTypeTier = 3, CargoTypeRecipeTimeMins = 20 WHERE CargoTypeId = 301", myScon)
            myScom.ExecuteNonQuery()
            myScon.Close()
            myScon = Nothing
        Catch ex As Exception

        End Try

        'Parts Recipe/Cost Change
        Try
            Dim myScon As Devart.Data.SQLite.SQLiteConnection
            Dim myScom As Devart.Data.SQLite.SQLiteCommand
            myScon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myScon.Open()
            myScom = New Devart.Data.SQLite.SQLiteCommand("UPDATE CargoType SET CargoTypeRecipe = '12,12', CargoTypeTier = 3, CargoTypeRecipeTimeMins = 20 WHERE CargoTypeId = 302", myScon)
            myScom.ExecuteNonQuery()
            myScon.Close()
            myScon = Nothing
        Catch ex As Exception

        End Try

        Try
            Dim myScon As Devart.Data.SQLite.SQLiteConnection
            Dim myScom As Devart.Data.SQLite.SQLiteCommand
            myScon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myScon.Open()
            ' Adds a swap flag defaulting to 0; existing rows take the default.
            myScom = New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Aircraft ADD COLUMN AircraftSwap INTEGER DEFAULT 0", myScon)
            myScom.ExecuteNonQuery()
            myScon.Close()
            myScon = Nothing
        Catch ex As Exception

        End Try
        Console.WriteLine("RECALC FUEL.......")
        Try
            Dim i As Integer = 0
            Dim myScon As Devart.Data.SQLite.SQLiteConnection
            Dim myScom As Devart.Data.SQLite.SQLiteCommand
            Dim myRead As Devart.Data.SQLite.SQLiteDataReader

            myScon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myScon.Open()
            ' Picks airports whose 100LL or Jet A price is above 3. Only the ICAO column of each
            ' row is used; everything else goes through the Airport object built from it.
            myScom = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Airport WHERE AirportGallon100LL > 3 OR AirportGallonJetA > 3", myScon)
            myRead = myScom.ExecuteReader
            Dim ii As Integer = 0
            Dim myAirport As Airport
            If myRead.HasRows Then
                ' The wait-form text is changed only when at least one airport matches. It is then
                ' updated with a running count, for example "Adjusting Incorrect Fuel Prices (12)"
                ' after the twelfth airport.
                SplashScreenManager.Default.SetWaitFormDescription("Adjusting Incorrect Fuel Prices")
                Do While myRead.Read
                    ii += 1
                    ' Each airport is reloaded by ICAO and Recalc_fuel is called on it while this
                    ' reader stays open on myScon. The prices are logged before and after, so the
                    ' console shows each change as a pair of lines.
                    myAirport = New Airport(myRead("AirportICAO").ToString)
                    Console.WriteLine(myAirport.ICAO & ", " & myAirport.USG_100LL & ", " & myAirport.USG_JetA)
                    myAirport.Recalc_fuel()
                    Console.WriteLine(myAirport.ICAO & ", " & myAirport.USG_100LL & ", " & myAirport.USG_JetA)
                    i += 1
                    SplashScreenManager.Default.SetWaitFormDescription("Adjusting Incorrect Fuel Prices (" & ii.ToString & ")")
                Loop
            End If
            myRead.Close()
            myScon.Close()
            myScon = Nothing

        Catch ex As Exception

        End Try

        Try
            Dim myScon As Devart.Data.SQLite.SQLiteConnection
            Dim myScom As Devart.Data.SQLite.SQLiteCommand

            myScon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myScon.Open()
            ' The two ALTERs share one Try, so AircraftNoATC is reached only when
            ' AircraftNetworked was added in the same run. The UPDATEs zero the new columns on
            ' existing rows and, like the second ALTER, run only on the start where the first
            ' ALTER succeeds.
            myScom = New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Aircraft ADD COLUMN AircraftNetworked INTEGER DEFAULT 0", myScon)
            myScom.ExecuteNonQuery()
            myScom.CommandText = "UPDATE Aircraft SET AircraftNetworked = 0"
            myScom.ExecuteNonQuery()
            myScom.CommandText = "ALTER TABLE Aircraft ADD COLUMN AircraftNoATC INTEGER DEFAULT 0"
            myScom.ExecuteNonQuery()
            myScom.CommandText = "UPDATE Aircraft SET AircraftNoATC = 0"
            myScom.ExecuteNonQuery()
            myScon.Close()
            myScon = Nothing
        Catch ex As Exception
        End Try
        Try
            'Tail in AircraftConfig


            Dim myScon As Devart.Data.SQLite.SQLiteConnection
            Dim myScom As Devart.Data.SQLite.SQLiteCommand

            myScon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myScon.Open()
            ' Adds an empty text column for the configuration title; nothing in this block fills
            ' it.
            myScom = New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Aircraft ADD COLUMN AircraftConfigTitle TEXT", myScon)
            myScom.ExecuteNonQuery()

            myScon.Close()
            myScon = Nothing
        Catch ex As Exception
        End Try


        Try


            Dim myScon As Devart.Data.SQLite.SQLiteConnection
            Dim myScom As Devart.Data.SQLite.SQLiteCommand
            Dim myReadCon As Devart.Data.SQLite.SQLiteConnection
            Dim myRead As Devart.Data.SQLite.SQLiteDataReader
            Dim aType As String
            Dim aSplit As String()
            Dim evaltype As SimBreifType

            myScon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myScon.Open()
            ' The ALTER and the whole matching pass share one Try. On starts where AircraftSBType
            ' already exists, the ALTER throws and the pass below is skipped with it, so the
            ' matching runs only on the start where the column is created.
            myScom = New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Aircraft ADD COLUMN AircraftSBType TEXT", myScon)
            myScom.ExecuteNonQuery()

            ' Called before the loop, which walks mySimBriefList for every aircraft row.
            populate_SB_list()


            ' The updates go through this second connection to the static database while the
            ' reader holds myScon.
            myReadCon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myReadCon.Open()
            myScom.CommandText = "SELECT * FROM Aircraft"

            ' myScom, still bound to myScon, is reused to read every aircraft row.
            myRead = myScom.ExecuteReader
            If myRead.HasRows Then
                Do While myRead.Read
                    ' aType is the first space-separated word of the type: for a type "A B" it is
                    ' "A". An empty type splits into a single empty element, so aSplit(0) always
                    ' exists.
                    aSplit = Split(myRead("AircraftType"), " ")
                    aType = Trim(aSplit(0))

                    ' The SimBrief list is searched in order, and the first entry that passes any
                    ' of four tests writes its TypeString and ends the search. The tests are: the
                    ' entry's Aircraft against the full type, then against the first word, then
                    ' its TypeString against the full type, then against the first word. Tests run
                    ' per entry, so an earlier entry matching by the last test beats a later entry
                    ' whose Aircraft equals the full type. A row with no match keeps a NULL
                    ' AircraftSBType.
                    For Each evaltype In mySimBriefList
                        ' Right(s, Len(s) - 1) drops the first character, so an entry value "X123"
                        ' also matches a type "123". If an entry's value is empty, the length
                        ' passed is -1; Right then raises an ArgumentException, and the outer
                        ' Catch ends the whole pass.
                        If evaltype.Aircraft = myRead("AircraftType") Or Right(evaltype.Aircraft, Len(evaltype.Aircraft) - 1) = myRead("AircraftType") Then
                            Dim myUPcmd As Devart.Data.SQLite.SQLiteCommand
                            myUPcmd = New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftSBType = @new WHERE AircraftId = @id", myReadCon)
                            myUPcmd.Parameters.AddWithValue("@new", evaltype.TypeString)
                            myUPcmd.Parameters.AddWithValue("@id", myRead("AircraftId"))
                            myUPcmd.ExecuteNonQuery()
                            Exit For
                        End If


                        If evaltype.Aircraft = aType Or Right(evaltype.Aircraft, Len(evaltype.Aircraft) - 1) = aType Then

                            Dim myUPcmd As Devart.Data.SQLite.SQLiteCommand
                            myUPcmd = New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftSBType = @new WHERE AircraftId = @id", myReadCon)
                            myUPcmd.Parameters.AddWithValue("@new", evaltype.TypeString)
                            myUPcmd.Parameters.AddWithValue("@id", myRead("AircraftId"))
                            myUPcmd.ExecuteNonQuery()
                            Exit For
                        End If

                        If evaltype.TypeString = myRead("AircraftType") Or Right(evaltype.TypeString, Len(evaltype.TypeString) - 1) = myRead("AircraftType") Then
                            Dim myUPcmd As Devart.Data.SQLite.SQLiteCommand
                            myUPcmd = New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftSBType = @new WHERE AircraftId = @id", myReadCon)
                            myUPcmd.Parameters.AddWithValue("@new", evaltype.TypeString)
                            myUPcmd.Parameters.AddWithValue("@id", myRead("AircraftId"))
                            myUPcmd.ExecuteNonQuery()
                            Exit For
                        End If


                        If evaltype.TypeString = aType Or Right(evaltype.TypeString, Len(evaltype.TypeString) - 1) = aType Then

                            Dim myUPcmd As Devart.Data.SQLite.SQLiteCommand
                            myUPcmd = New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftSBType = @new WHERE AircraftId = @id", myReadCon)
                            myUPcmd.Parameters.AddWithValue("@new", evaltype.TypeString)
                            myUPcmd.Parameters.AddWithValue("@id", myRead("AircraftId"))
                            myUPcmd.ExecuteNonQuery()
                            Exit For
                        End If

                    Next
                Loop
            End If
            ' The reader is closed before both connections, and the update connection is closed
            ' before the reader's own.
            myRead.Close()
            myReadCon.Close()
            myScon.Close()
            myScon = Nothing
        Catch ex As Exception


        End Try


        Try
            ' Runs for any version below 1010, including a database moved to 1001 by the earlier
            ' block in this call. It seeds each price row's nominal stock from its current stock
            ' and stamps the current time. The DBVer write is the last statement, so if the ALTER
            ' throws, the version is not changed and the block is tried again on the next start.
            If dbver < 1010 Then
                Console.WriteLine("Updating Schema for Dynamic Stock!")

                Dim mycon As Devart.Data.SQLite.SQLiteConnection
                Dim mycmd As Devart.Data.SQLite.SQLiteCommand

                mycon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
                mycon.Open()
                mycmd = New Devart.Data.SQLite.SQLiteCommand("", mycon)
                mycmd.CommandText = "ALTER TABLE AirportPrices ADD COLUMN AirportPricesLastStockUpdate TEXT"
                mycmd.ExecuteNonQuery()
                mycmd.CommandText = "UPDATE AirportPrices SET AirportPricesStockNominal = AirportPricesStockCurrent, AirportPricesLastStockUpdate = CURRENT_TIMESTAMP"
                mycmd.ExecuteNonQuery()
                mycmd.CommandText = "UPDATE DBVer SET DBVer = 1010"
                mycmd.ExecuteNonQuery()
                mycon.Close()
                mycon = Nothing
            End If
            'end update
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try

        'Aircraft FileName ------------------------------------------------------------------------------------
        Try
            ' Every database below 2024 gets the filename column and is moved to 2024. After the
            ' 1010 block has run, this block writes 2024 in the same call.
            If dbver < 2024 Then
                Console.WriteLine("Updating Schema for Aircraft Filename!")

                Dim mycon As Devart.Data.SQLite.SQLiteConnection
                Dim mycmd As Devart.Data.SQLite.SQLiteCommand

                mycon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
                mycon.Open()
                mycmd = New Devart.Data.SQLite.SQLiteCommand("", mycon)
                mycmd.CommandText = "ALTER TABLE Aircraft ADD COLUMN AircraftFilename TEXT"
                mycmd.ExecuteNonQuery()
                mycmd.CommandText = "UPDATE DBVer SET DBVer = 2024"
                mycmd.ExecuteNonQuery()
                mycon.Close()
                mycon = Nothing
            End If
            'end update
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
        Try
            If is_MFS = True Then
                ' Runs only under MFS. Below 2025, it adds the config-title column, copies
                ' AircraftTitle into it for every row and records 2025. Outside MFS, the version
                ' stays at 2024.
                If dbver < 2025 Then
                    Console.WriteLine("Updating Schema for Aircraft Config Title!")

                    Dim mycon As Devart.Data.SQLite.SQLiteConnection
                    Dim mycmd As Devart.Data.SQLite.SQLiteCommand

                    mycon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
                    mycon.Open()
                    mycmd = New Devart.Data.SQLite.SQLiteCommand("", mycon)
                    mycmd.CommandText = "ALTER TABLE Aircraft ADD COLUMN AircraftConfigTitle TEXT"
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "UPDATE Aircraft SET AircraftConfigTitle = AircraftTitle"
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "UPDATE DBVer SET DBVer = 2025"
                    mycmd.ExecuteNonQuery()
                    mycon.Close()
                    mycon = Nothing
                End If
            End If
            'end update
        Catch ex As Exception

        End Try

        Try
            If is_MFS = True Then


                Dim mycon As Devart.Data.SQLite.SQLiteConnection
                Dim mycmd As Devart.Data.SQLite.SQLiteCommand

                mycon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
                mycon.Open()
                ' Passenger caps for three specific rows are rewritten on every MFS start. Title
                ' and id must both match, so a row where only one of them matches is left alone.
                mycmd = New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftMaxPax = 5 WHERE AircraftTitle = 'Asobo Baron G58' AND AircraftId = 27", mycon)
                mycmd.ExecuteNonQuery()
                mycon.Close()
                mycon = Nothing
            End If

        Catch ex As Exception

        End Try
        Try
            If is_MFS = True Then


                Dim mycon As Devart.Data.SQLite.SQLiteConnection
                Dim mycmd As Devart.Data.SQLite.SQLiteCommand

                mycon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
                mycon.Open()
                mycmd = New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftMaxPax = 5 WHERE AircraftTitle = 'TBM 930 Asobo' AND AircraftId = 20", mycon)
                mycmd.ExecuteNonQuery()
                mycon.Close()
                mycon = Nothing
            End If

        Catch ex As Exception

        End Try
        Try
            If is_MFS = True Then


                Dim mycon As Devart.Data.SQLite.SQLiteConnection
                Dim mycmd As Devart.Data.SQLite.SQLiteCommand

                mycon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
                mycon.Open()
                mycmd = New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftMaxPax = 6 WHERE AircraftTitle = 'DA62 Asobo' AND AircraftId = 32", mycon)
                mycmd.ExecuteNonQuery()
                mycon.Close()
                mycon = Nothing
            End If

        Catch ex As Exception

        End Try

        Try
            If is_MFS = True Then
                Dim mycon As Devart.Data.SQLite.SQLiteConnection
                Dim mycmd As Devart.Data.SQLite.SQLiteCommand

                mycon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
                mycon.Open()
                mycmd = New Devart.Data.SQLite.SQLiteCommand("", mycon)
                ' One parameterised command is re-executed with a new @id value each time, setting
                ' fuel type 1 on eighteen aircraft ids in the static Aircraft table.
                mycmd.CommandText = "UPDATE Aircraft SET AircraftFuelType = 1 WHERE AircraftId = @id"
                mycmd.Parameters.AddWithValue("@id", 5)
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 8
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 9
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 12
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 15
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 16
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 17
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 19
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 21
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 22
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 23
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 25
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 26
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 27
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 28
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 29
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 30
                mycmd.ExecuteNonQuery()
                mycmd.Parameters("@id").Value = 31
                mycmd.ExecuteNonQuery()
                ' A second connection to the player database applies the identical id list to
                ' Fleet through FleetAircraftId, so Fleet rows pointing at these aircraft get the
                ' same fuel type. No transaction wraps the updates, so a throw partway through
                ' keeps those already run.
                Dim myPcon As Devart.Data.SQLite.SQLiteConnection
                Dim myPcmd As Devart.Data.SQLite.SQLiteCommand
                myPcon = New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
                myPcon.Open()
                myPcmd = New Devart.Data.SQLite.SQLiteCommand("UPDATE FLEET SET FleetFuelType = 1 WHERE FleetAircraftId = @id", myPcon)
                myPcmd.Parameters.AddWithValue("@id", 5)
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 8
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 9
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 12
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 15
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 16
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 17
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 19
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 21
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 22
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 23
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 25
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 26
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 27
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 28
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 29
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 30
                myPcmd.ExecuteNonQuery()
                myPcmd.Parameters("@id").Value = 31
                myPcmd.ExecuteNonQuery()
                myPcon.Close()
                mycon.Close()
                mycon = Nothing
            End If

        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Works on the player database through one connection opened here and closed at the end. The
    ''' first large Try holds the version-gated steps and the every-start cleanup. A statement in it
    ''' without its own Try, such as the Fleet and Pilot resets, ends that whole Try on failure;
    ''' control then goes to the logged Catch, and the separate blocks after it still run.
    ''' </summary>
    Sub UPDATE_SCHEMA_COMPANY()

        ' The version is read from the Env store as a Double. As in the static pass, this local is
        ' never updated, so each gate compares against the starting value. Env_Save_Value records
        ' progress step by step, so a later failure keeps the versions already saved.
        Dim dbver As Double = Env_Load_Value("DBVer")

        Dim mycon As Devart.Data.SQLite.SQLiteConnection
        mycon = New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        mycon.Open()

        Try
            ' Exact match on 1000: fleet rows left in transit that are not unavailable (0 or NULL)
            ' become idle, and every AI_Task row is deleted.
            If dbver = 1000 Then
                Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE Fleet SET FleetInactive = 0, FleetStatus = 'Idle' WHERE FleetStatus = 'In Transit' AND (FleetUnavailable = 0 OR FleetUnavailable IS NULL)", mycon)
                mycmd.ExecuteNonQuery()
                mycmd.CommandText = "DELETE FROM AI_Task"
                mycmd.ExecuteNonQuery()
                Env_Save_Value("DBVer", , , 1001)
            End If

            'Reset pilots
            If dbver < 1002 Then
                Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE Pilot SET PilotBusy = 0, PilotStatus = 'Idle'", mycon)
                mycmd.ExecuteNonQuery()
                Env_Save_Value("DBVer", , , 1002)
            End If

            'Update DB Version
            If dbver < 1003 Then 'Add 2 extra Nominals

                ' The inserts have their own Try, so a duplicate key on an existing nominal id
                ' does not stop the version write that follows. Both inserts share it, so if id 20
                ' already exists, id 21 is not inserted either.
                Try
                    Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("INSERT INTO L_Nominal (L_NominalId, L_NominalDesc) VALUES (20, 'Travel Costs')", mycon)
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "INSERT INTO L_Nominal (L_NominalId, L_NominalDesc) VALUES (21, 'Insurance')"
                    mycmd.ExecuteNonQuery()
                Catch
                End Try

                Env_Save_Value("DBVer", , , 1003)
            End If

            'Update DB Version
            If dbver < 1004 Then

                Try
                    Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("INSERT INTO L_Nominal (L_NominalId, L_NominalDesc) VALUES (22, 'Personal Account')", mycon)
                    mycmd.ExecuteNonQuery()
                Catch
                End Try

                Env_Save_Value("DBVer", , , 1004)
            End If

            ' Adds the sector ident and pilot description columns, refreshes each factory, then
            ' sets sector idents through the two helpers below, which open their own player
            ' connections. The recipe for cargo type 19 is written to both the player and the
            ' static databases. 1005 is saved only when every statement here succeeds; the blocks
            ' below still save their own higher versions either way.
            If dbver < 1005 Then 'Sector ID change
                Try
                    Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Sector ADD COLUMN SectorIdent TEXT", mycon)
                    mycmd.ExecuteNonQuery()

                    mycmd.CommandText = "ALTER TABLE Pilot ADD COLUMN PilotDesc TEXT"
                    mycmd.ExecuteNonQuery()

                    schema_factory_refresh()
                    schema_set_Sector_ident()

                    mycmd.CommandText = "UPDATE CargoType SET CargoTypeRecipe = '79,80,82' WHERE CargoTypeId = 19"
                    mycmd.ExecuteNonQuery()

                    Dim myacon As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
                    myacon.Open()

                    Dim myacmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE CargoType SET CargoTypeRecipe = '79,80,82' WHERE CargoTypeId = 19", myacon)
                    myacmd.ExecuteNonQuery()
                    myacon.Close()

                    ' Turns on the LoadFLTFromPath setting as part of this step. A boolean setting
                    ' goes in the third argument of Env_Save_Value, while versions go in the
                    ' fourth.
                    Env_Save_Value("LoadFLTFromPath", , True)

                    Env_Save_Value("DBVer", , , 1005)
                Catch ex As Exception

                End Try
            End If

            ' Unlike the 1005 block, the version is also saved in the Catch, so 1006 is recorded
            ' even when the two columns already exist. The 1007 block below follows the same rule.
            If dbver < 1006 Then
                Try
                    Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE FleetCargo ADD COLUMN FleetCargoTimeElapsed INTEGER", mycon)
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "ALTER TABLE BaseCargo ADD COLUMN BaseCargoTimeElapsed INTEGER"
                    mycmd.ExecuteNonQuery()
                    Env_Save_Value("DBVer", , , 1006)
                Catch ex As Exception
                    Env_Save_Value("DBVer", , , 1006)
                End Try
            End If

            If dbver < 1007 Then

                Try
                    Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Fleet ADD COLUMN FleetMission INTEGER", mycon)
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "UPDATE Fleet SET FleetMission = 0"
                    mycmd.ExecuteNonQuery()

                    Env_Save_Value("DBVer", , , 1007)
                Catch ex As Exception
                    Env_Save_Value("DBVer", , , 1007)
                End Try
            End If

            'Show FS Traffic added
            If dbver < 1010 Then

                Try
                    ' Inserts the ShowFSTraffic setting as true, with its name and value passed as
                    ' parameters. 1010 is saved whether or not the insert succeeds.
                    Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("INSERT INTO Env (EnvItem, EnvBool) VALUES (@myitem, @mybool) ", mycon)
                    mycmd.Parameters.AddWithValue("@myitem", "ShowFSTraffic")
                    mycmd.Parameters.AddWithValue("@mybool", True)
                    mycmd.ExecuteNonQuery()


                    Env_Save_Value("DBVer", , , 1010)
                Catch ex As Exception
                    Env_Save_Value("DBVer", , , 1010)
                End Try
            End If


            If dbver < 1011 Then

                Try
                    ' Adds the three local position columns and zeroes them on existing fleet
                    ' rows. 1011 is saved only if all four statements succeed.
                    Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Fleet ADD COLUMN FleetLocalX FLOAT", mycon)
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "ALTER TABLE Fleet ADD COLUMN FleetLocalY FLOAT"
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "ALTER TABLE Fleet ADD COLUMN FleetLocalZ FLOAT"
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "UPDATE Fleet SET FleetLocalX = 0, FleetLocalY = 0, FleetLocalZ = 0"
                    mycmd.ExecuteNonQuery()

                    Env_Save_Value("DBVer", , , 1011)
                Catch ex As Exception
                End Try
            End If

            'Change priorities
            Try
                ' The same priority values as the static pass, written to the player database's
                ' CargoType on every start.
                Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE CargoType SET CargoTypePriority = 0 WHERE CargoTypeId = 13", mycon)
                mycmd.ExecuteNonQuery()
                mycmd.CommandText = "UPDATE CargoType SET CargoTypePriority = 1 WHERE CargoTypeId = 302"
                mycmd.ExecuteNonQuery()
            Catch ex As Exception

            End Try
            'Remove Bad Stock Queue entries
            Try
                Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM RepLog WHERE RepLogTimestamp = @mydate", mycon)
                ' Removes RepLog rows whose timestamp equals the DateTime minimum, 0001-01-01 at
                ' midnight.
                mycmd.Parameters.AddWithValue("@mydate", CDate("0001-01-01 00:00:00.000000"))
                mycmd.ExecuteNonQuery()

            Catch ex As Exception

            End Try


            ' On every start, available fleet aircraft go back to idle and not flying. A row is
            ' left alone when its status is 'In Transit' and its reason is 'Impounded', or when
            ' FleetUnavailable is not 0. NULL also blocks the update: with status 'In Transit' and
            ' a NULL reason the OR yields NULL, and a NULL FleetUnavailable fails the equality,
            ' unlike the 1000 block, which also accepts IS NULL.
            Dim commandString As String = "UPDATE Fleet SET FleetInactive = 0, FleetIsFlying = 0, FleetStatus = 'Idle' WHERE (FleetStatus <> 'In Transit' OR FleetUnavailableReason <> 'Impounded') AND FleetUnavailable = 0"
            Dim myCmd_fleet As New Devart.Data.SQLite.SQLiteCommand(commandString, mycon)
            myCmd_fleet.ExecuteNonQuery()

            ' Every pilot is set idle and not busy on every start, whatever it was doing.
            Dim commandString_P As String = "UPDATE Pilot SET PilotStatus = 'Idle', PilotBusy = 0"
            Dim myCmd_Pilot As New Devart.Data.SQLite.SQLiteCommand(commandString_P, mycon)
            myCmd_Pilot.ExecuteNonQuery()

            ' Empty cargo lines in fleets and bases are deleted here, and missions with a negative
            ' quantity just below. Rows whose quantity is NULL are kept, because neither NULL = 0
            ' nor NULL < 0 is true.
            Dim commandString1 As String = "DELETE FROM FleetCargo WHERE FleetCargoQuantity = 0"
            Dim myCmd_FleetCargo As New Devart.Data.SQLite.SQLiteCommand(commandString1, mycon)
            myCmd_FleetCargo.ExecuteNonQuery()

            Dim commandString2 As String = "DELETE FROM BaseCargo WHERE BaseCargoQuantity = 0"
            Dim myCmd_BaseCargo As New Devart.Data.SQLite.SQLiteCommand(commandString2, mycon)
            myCmd_BaseCargo.ExecuteNonQuery()


            'Purge Broken Missions
            Dim commandString3 As String = "DELETE FROM Mission WHERE MissionQuantity < 0"
            Dim myCmd_Purge As New Devart.Data.SQLite.SQLiteCommand(commandString3, mycon)
            myCmd_Purge.ExecuteNonQuery()

            'Add Insurance to FleetTable
            Try
                ' Both insurance columns share one Try, so FleetInsuranceNextDue is added only
                ' when FleetInsurancePremium is added in the same run.
                Dim commandString4 As String = "ALTER TABLE Fleet ADD COLUMN FleetInsurancePremium REAL"
                Dim myCmd_FleetIns As New Devart.Data.SQLite.SQLiteCommand(commandString4, mycon)
                myCmd_FleetIns.ExecuteNonQuery()
                myCmd_FleetIns.CommandText = "ALTER TABLE Fleet ADD COLUMN FleetInsuranceNextDue TEXT"
                myCmd_FleetIns.ExecuteNonQuery()
            Catch ex As Exception

            End Try
            'Add Time Elapsed to Mission Table
            Try
                ' The remaining column additions each have their own Try, so an existing column on
                ' one table does not stop the next.
                Dim commandString4 As String = "ALTER TABLE Mission ADD COLUMN MissionTimeElapsed INTEGER"
                Dim myCmd_FleetIns As New Devart.Data.SQLite.SQLiteCommand(commandString4, mycon)
                myCmd_FleetIns.ExecuteNonQuery()
            Catch ex As Exception

            End Try
            'Add Description to VA Log
            Try
                Dim commandString4 As String = "ALTER TABLE RepLog ADD COLUMN RepLogDesc TEXT"
                Dim myCmd_FleetIns As New Devart.Data.SQLite.SQLiteCommand(commandString4, mycon)
                myCmd_FleetIns.ExecuteNonQuery()
            Catch ex As Exception

            End Try
            'Add Description to AI_Job
            Try
                Dim commandString4 As String = "ALTER TABLE AI_Job ADD COLUMN AI_Job_Activity_Destination TEXT"
                Dim myCmd_FleetIns As New Devart.Data.SQLite.SQLiteCommand(commandString4, mycon)
                myCmd_FleetIns.ExecuteNonQuery()
            Catch ex As Exception

            End Try
            'Add Sim to Type Rating
            Try
                Dim commandString4 As String = "ALTER TABLE PilotTypeRating ADD COLUMN PilotTypeRatingSim TEXT"
                Dim myCmd_FleetIns As New Devart.Data.SQLite.SQLiteCommand(commandString4, mycon)
                myCmd_FleetIns.ExecuteNonQuery()
            Catch ex As Exception

            End Try
            Try
                Dim commandString4 As String = "ALTER TABLE Fleet ADD COLUMN FleetFail TEXT"
                Dim myCmd_FleetIns As New Devart.Data.SQLite.SQLiteCommand(commandString4, mycon)
                myCmd_FleetIns.ExecuteNonQuery()
            Catch ex As Exception

            End Try

            'Update TypeRating
            Try
                ' Type ratings with no sim recorded are stamped with the current FSVer setting.
                ' Ratings copied in by Type_Rating_Check are inserted without a sim, so they get
                ' it here on the next start.
                Dim commandString4 As String = "UPDATE PilotTypeRating SET PilotTypeRatingSim = @mysim WHERE PilotTypeRatingSIM IS NULL"
                Dim myCmd_FleetIns As New Devart.Data.SQLite.SQLiteCommand(commandString4, mycon)
                myCmd_FleetIns.Parameters.AddWithValue("@mysim", Env_Load_String("FSVer"))
                myCmd_FleetIns.ExecuteNonQuery()
            Catch ex As Exception

            End Try

            'Fix Stranded Home/Trainee Pilots
            Try
                ' Pilots with no fleet aircraft (fleet id 0) also get crew id 0.
                Dim commandString4 As String = "UPDATE Pilot SET PilotCrewId = 0 WHERE PilotFleetId = 0"
                Dim myCmd_FleetIns As New Devart.Data.SQLite.SQLiteCommand(commandString4, mycon)
                myCmd_FleetIns.ExecuteNonQuery()
            Catch ex As Exception

            End Try

            Try
                ' Fills in a premium for insured aircraft whose premium is 0. A NULL premium does
                ' not equal 0, so such rows are not picked. Each row is loaded as a FleetAircraft
                ' and saved through that class while this reader stays open on mycon.
                Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Fleet WHERE FleetInsured <> 0 AND FleetInsurancePremium = 0", mycon)
                Dim myRead As Devart.Data.SQLite.SQLiteDataReader = mycmd.ExecuteReader
                If myRead.HasRows Then
                    Do While myRead.Read
                        Dim myItem As New FleetAircraft(myRead("FleetId"))
                        Dim myPremium As Double = 0
                        ' The monthly premium is a tenth of the purchase cost spread over twelve
                        ' months. If that gives 0, the Aircraft record's CostNew is used instead.
                        ' The result is then raised by 20% per claim and rounded by CInt. Example:
                        ' a purchase cost of 120000 gives 1000; with 2 claims, 1000 × 1.4 = 1400.
                        myPremium = (myItem.PurchaseCost * 0.1) / 12
                        If myPremium = 0 Then
                            Dim eval_Aircraft As New Aircraft(myItem.AircraftId)
                            myPremium = (eval_Aircraft.CostNew * 0.1) / 12
                        End If
                        myPremium = CInt(myPremium * (1 + myItem.NumClaims * 0.2))
                        myItem.InsurancePremium = myPremium
                        myItem.Save()
                    Loop
                End If
                myRead.Close()
            Catch ex As Exception

            End Try

            'Remove Null SEctor
            Try
                ' Sectors with no origin ICAO are deleted.
                Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM Sector WHERE SectorFromICAO IS NULL", mycon)
                myCmd.ExecuteNonQuery()

            Catch ex As Exception

            End Try

            'Set FleetCargoVAJobId to nil if nil
            Try
                ' NULL VA job ids on fleet cargo become 0.
                Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE FleetCargo SET FleetCargoVAJobId = 0 WHERE FleetCargoVAJobId IS NULL", mycon)
                myCmd.ExecuteNonQuery()

            Catch ex As Exception

            End Try

            'Purge Skill 5 entries
            Try
                ' Deletes skill rows where all eighteen PS fields equal 5. A row with any other
                ' value, or a NULL, in any one field is kept.
                Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM PilotSkill WHERE PSM1 = 5 AND PSM2 = 5 and PSM3 = 5 and PSC1 = 5 and PSC2 = 5 AND PSC3 = 5 and PSC4 = 5 and PSP1 = 5 and PSP2 = 5 and PSP3 = 5 and PSP4 = 5 and PSA1 = 5 and PSA2 = 5 and PSA3 = 5 and PSA4 = 5 AND PST1 = 5 AND PST2 = 5 AND PST3 = 5", mycon)
                myCmd.ExecuteNonQuery()

            Catch ex As Exception

            End Try

            'Purge 0 Time elapsed...
            Try
                ' NULL elapsed times on fleet cargo become 0. The column itself is added by the
                ' 1006 block.
                Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE FleetCargo SET FleetCargoTimeElapsed = 0 WHERE FleetCargoTimeElapsed IS NULL", mycon)
                myCmd.ExecuteNonQuery()

            Catch ex As Exception

            End Try


            Try
                ' Missions at 100 percent complete get result 1; this runs on every start and
                ' rewrites the same value.
                Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE Mission SET MissionResult = 1 WHERE MissionPercentComplete = 100", mycon)
                myCmd.ExecuteNonQuery()

            Catch ex As Exception

            End Try
            Try 'Add column Player.PlayerTT
                ' The PilotLog sum is reached only on the start where PlayerTT is first added. On
                ' later starts the ALTER throws and the sum is skipped, so past flight durations
                ' are added to the player's total time once. An empty PilotLog gives NULL from
                ' SUM, and nothing is added.
                Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Player ADD COLUMN PlayerTT INTEGER", mycon)
                myCmd.ExecuteNonQuery()
                myCmd.CommandText = "SELECT SUM(Duration) FROM PilotLog"
                Dim prd As Object
                prd = myCmd.ExecuteScalar()
                If Not IsDBNull(prd) Then
                    Dim pdes As New Player
                    pdes.TotalTime += CInt(prd)
                    pdes.Save()
                End If
            Catch ex As Exception

            End Try

            'Add Table PilotLog
            Try
                ' Creates the flight log table with an autoincrement id. SQLite accepts the
                ' Timestamp, DOUBLE and BIT type names as written and derives each column's
                ' affinity from them. Once the table exists, the CREATE throws and the Catch
                ' absorbs it.
                Dim mystr As String = "CREATE TABLE 'PilotLog' (" & vbCrLf & _
                    "'ID'  INTEGER PRIMARY KEY AUTOINCREMENT," & vbCrLf & _
                    "'FromICAO'  TEXT," & vbCrLf & _
                    "'ToICAO'  TEXT," & vbCrLf & _
                    "'TOTime'  Timestamp," & vbCrLf & _
                    "'TDTime'  Timestamp," & vbCrLf & _
                    "'TOFuel'  DOUBLE DEFAULT 0," & vbCrLf & _
                    "'TDFuel'  DOUBLE DEFAULT 0," & vbCrLf & _
                    "'MaxAlt'  DOUBLE DEFAULT 0," & vbCrLf & _
                    "'MaxPitch'  DOUBLE DEFAULT 0," & vbCrLf & _
                    "'MaxRoll'  DOUBLE DEFAULT 0," & vbCrLf & _
                    "'MaxSpeed'  INTEGER DEFAULT 0," & vbCrLf & _
                    "'MinG'  DOUBLE DEFAULT 0," & vbCrLf & _
                    "'MinGExceeded'  BIT DEFAULT 0," & vbCrLf & _
                    "'MaxG'  DOUBLE DEFAULT 0," & vbCrLf & _
                    "'MaxGExceeded'  BIT DEFAULT 0," & vbCrLf & _
                    "'Stall'  BIT DEFAULT 0," & vbCrLf & _
                    "'Overspeed'  BIT DEFAULT 0," & vbCrLf & _
                    "'LandingDesc'  TEXT," & vbCrLf & _
                    "'GearDown'  BIT DEFAULT 0," & vbCrLf & _
                    "'Surface'  TEXT," & vbCrLf & _
                    "'SurfaceDamage'  DOUBLE DEFAULT 0," & vbCrLf & _
                    "'LandingDamage'  DOUBLE DEFAULT 0," & vbCrLf & _
                    "'VSI'  DOUBLE DEFAULT 0," & vbCrLf & _
                    "'Speed'  INTEGER DEFAULT 0," & vbCrLf & _
                    "'Pitch'  DOUBLE DEFAULT 0," & vbCrLf & _
                    "'Roll'  DOUBLE DEFAULT 0," & vbCrLf & _
                    "'Heading'  INTEGER DEFAULT 0," & vbCrLf & _
                    "'Windspeed'  INTEGER DEFAULT 0," & vbCrLf & _
                    "'WindDirection'  INTEGER DEFAULT 0," & vbCrLf & _
                    "'PaxSat'  DOUBLE DEFAULT 0," & vbCrLf & _
                    "'DepartureDelta'  DOUBLE DEFAULT 0," & vbCrLf & _
                    "'ArrivalDelta'  DOUBLE DEFAULT 0," & vbCrLf & _
                    "'NumPax'  INTEGER DEFAULT 0," & vbCrLf & _
                    "'Duration'  INTEGER DEFAULT 0," & vbCrLf & _
                    "'IsPax'  BIT DEFAULT 0," & vbCrLf & _
                    "'CargoOnboard'  DOUBLE DEFAULT 0," & vbCrLf & _
                    "'AircraftDesc'  TEXT," & vbCrLf & _
                    "'AircraftType'  TEXT," & vbCrLf & _
                    "'AircraftFSType'  TEXT," & vbCrLf & _
                    "'AircraftManufacturer'  TEXT" & vbCrLf & _
                    ");"

                Dim mySchemaCmd As New Devart.Data.SQLite.SQLiteCommand(mystr, mycon)
                mySchemaCmd.ExecuteNonQuery()

            Catch ex As Exception
            End Try
            'Add Table VAEvent
            Try
                ' Creates the VA event table on the first start; later starts throw at CREATE and
                ' continue.
                Dim mystr As String = "CREATE TABLE 'VAEvent' (" & vbCrLf & _
                    "'VAEventId'  INTEGER PRIMARY KEY AUTOINCREMENT," & vbCrLf & _
                    "'VAEventDesc'  TEXT," & vbCrLf & _
                    "'VAEventUTC'  timestamp," & vbCrLf & _
                    "'VAEventPilot'  TEXT," & vbCrLf & _
                    "'VAEventAmount'  DOUBLE," & vbCrLf & _
                    "'VAEventLocation'  TEXT" & vbCrLf & _
                    ")"

                Dim mySchemaCmd As New Devart.Data.SQLite.SQLiteCommand(mystr, mycon)
                mySchemaCmd.ExecuteNonQuery()

            Catch ex As Exception
            End Try

        Catch ex As Exception
            ' Logs whatever ended the large Try early; the blocks below each have their own Try
            ' and still run.
            Console.WriteLine(ex.Message)
        End Try

        Try


            If dbver < 1008 Then 'Add field Mission.MissionExpAccept

                ' mycon is reopened if it is not open. The 1008 step then adds MissionExpAccept
                ' and copies each mission's expiry into it, so existing missions start with
                ' matching values.
                If mycon.State <> ConnectionState.Open Then mycon.Open()
                Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Mission ADD COLUMN MissionExpAccept datetime", mycon)
                mySQLcmd.ExecuteNonQuery()
                mySQLcmd.CommandText = "UPDATE Mission SET MissionExpAccept = MissionExpiry"
                mySQLcmd.ExecuteNonQuery()
                Env_Save_Value("DBVer", , , 1008)

            End If
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
        Try


            If dbver < 1009 Then 'Add field for FleetPax.FleetPaxVARouteId

                ' Below 1009, adds the VA route id to fleet passengers; 1009 is saved only if the
                ' ALTER succeeds.
                If mycon.State <> ConnectionState.Open Then mycon.Open()
                Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE FleetPax ADD COLUMN FleetPaxVARouteId integer", mycon)
                mySQLcmd.ExecuteNonQuery()
                Env_Save_Value("DBVer", , , 1009)

            End If
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try

        'Add table AutoSave
        Try

            ' Creates the Autosave table, one column per saved item: route, times, passenger
            ' counts and income per cabin class, position, fuel tanks as text, and flight-plan
            ' endpoints.
            Dim mystr As String = "CREATE TABLE 'Autosave' (" & vbCrLf & _
                    "'ID'  INTEGER PRIMARY KEY AUTOINCREMENT," & vbCrLf & _
                    "'Timestamp'  DATETIME," & vbCrLf & _
                    "'Path'  TEXT," & vbCrLf & _
                    "'FromICAO'  TEXT," & vbCrLf & _
                    "'ToICAO'  TEXT," & vbCrLf & _
                    "'TOTime'  DATETIME," & vbCrLf & _
                    "'LandingTime'  DATETIME," & vbCrLf & _
                    "'PaxNum'  INTEGER," & vbCrLf & _
                    "'IsPax'  INTEGER," & vbCrLf & _
                    "'IsVA'  INTEGER," & vbCrLf & _
                    "'MissionID'  INTEGER," & vbCrLf & _
                    "'PaxSectorID'  INTEGER," & vbCrLf & _
                    "'VAPaxID'  INTEGER," & vbCrLf & _
                    "'FlightPhase'  INTEGER," & vbCrLf & _
                    "'FleetId'  INTEGER," & vbCrLf & _
                    "'AD_UsedEco'  INTEGER," & vbCrLf & _
                    "'AD_UsedPrem'  INTEGER," & vbCrLf & _
                    "'AD_UsedBus'  INTEGER," & vbCrLf & _
                    "'AD_UsedFirst'  INTEGER," & vbCrLf & _
                    "'AD_TotalPax'  INTEGER," & vbCrLf & _
                    "'AD_IncomeEco'  DOUBLE," & vbCrLf & _
                    "'AD_IncomePrem'  DOUBLE," & vbCrLf & _
                    "'AD_IncomeBus'  DOUBLE," & vbCrLf & _
                    "'AD_IncomeFirst'  DOUBLE," & vbCrLf & _
                    "'AD_TotalIncome'  DOUBLE," & vbCrLf & _
                    "'AD_PaxWeight'  DOUBLE," & vbCrLf & _
                    "'AD_PaxLuggageWeight'  DOUBLE," & vbCrLf & _
                    "'Airspeed'  INTEGER," & vbCrLf & _
                    "'Lat'  DOUBLE," & vbCrLf & _
                    "'Lon'  DOUBLE," & vbCrLf & _
                    "'Alt'  DOUBLE," & vbCrLf & _
                    "'FuelTank'  TEXT," & vbCrLf & _
                    "'Hdg'  DOUBLE," & vbCrLf & _
                    "'PaxSat'  DOUBLE," & vbCrLf & _
                    "'FP_From'  TEXT," & vbCrLf & _
                    "'FP_To'  TEXT" & vbCrLf & _
                    ");"
            ' Reopens mycon if needed before the CREATE runs.
            If mycon.State <> ConnectionState.Open Then mycon.Open()
            Dim mySchemaCmd As New Devart.Data.SQLite.SQLiteCommand(mystr, mycon)
            mySchemaCmd.ExecuteNonQuery()

        Catch ex As Exception
        End Try

        'Smaller Parts Amount for Tier 3


        Try
            ' Repeats the static pass's recipes for cargo types 300 to 302 on the player
            ' database's CargoType. Each update has its own Try, so one failure does not block the
            ' other two.
            Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE CargoType SET CargoTypeRecipe = '81,87,87', CargoTypeTier = 3, CargoTypeRecipeTimeMins = 20 WHERE CargoTypeId = 300", mycon)
            myCmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE CargoType SET CargoTypeRecipe = '14,46,47', CargoTypeTier = 3, CargoTypeRecipeTimeMins = 20 WHERE CargoTypeId = 301", mycon)
            myCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE CargoType SET CargoTypeRecipe = '12,12',CargoTypeTier = 3, CargoTypeRecipeTimeMins = 20 WHERE CargoTypeId = 302", mycon)
            myCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            ' Both factory queue columns share one Try, so the second is added only when the first
            ' is added in the same run.
            Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE FactoryQueue ADD COLUMN FactoryQuantityProduced integer", mycon)
            mySQLcmd.ExecuteNonQuery()
            mySQLcmd.CommandText = "ALTER TABLE FactoryQueue ADD COLUMN FactoryQueueLastProcessed datetime"
            mySQLcmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            'add last activity time to base table
            Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Base ADD COLUMN BaseLastActivity TIMESTAMP", mycon)
            mySQLcmd.ExecuteNonQuery()
            ' Existing bases are stamped with the current time, only on the start where the column
            ' is added.
            mySQLcmd.CommandText = "UPDATE Base SET BaseLastActivity = @mydate"
            mySQLcmd.Parameters.AddWithValue("@mydate", Now)
            mySQLcmd.ExecuteNonQuery()

        Catch ex As Exception

        End Try
        Try
            'FleetPax Mission association
            Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE FleetPax ADD COLUMN FleetPaxMissionId INTEGER", mycon)
            mySQLcmd.ExecuteNonQuery()

        Catch ex As Exception

        End Try
        Try
            'Overland Fleet Association
            Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Overland ADD COLUMN OverlandCargoItemId INTEGER", mycon)
            mySQLcmd.ExecuteNonQuery()

        Catch ex As Exception

        End Try
        Try
            'Cargo Intransit
            Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE BaseCargo ADD COLUMN BaseCargoInTransit INTEGER", mycon)
            ' Existing base cargo starts as not in transit (0). Later starts skip this UPDATE
            ' because the ALTER throws first.
            mySQLcmd.ExecuteNonQuery()
            mySQLcmd.CommandText = "UPDATE BaseCargo SET BaseCargoInTransit = 0"
            mySQLcmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            'ConFacQueCraftId
            Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE ConFacQueue ADD COLUMN ConFacQueueAircraftId INTEGER", mycon)
            mySQLcmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try

            'Purge NPCs and missions
            If dbver = 1010 Then
                Dim mysql As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM NPC", mycon)
                mysql.ExecuteNonQuery()
                mysql.CommandText = "DELETE FROM MISSION"
                mysql.ExecuteNonQuery()
                mysql.CommandText = "DELETE FROM MissionPax"
                mysql.ExecuteNonQuery()
                mysql.CommandText = "DELETE FROM MissionWaypoint"
                mysql.ExecuteNonQuery()
                mysql.CommandText = "DELETE FROM NPCRepLog"
                mysql.ExecuteNonQuery()
                Env_Save_Value("DBVer", , , 1011)
            End If
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try


        'Add Pilot Home Field
        Try
            ' HomeAirport is declared without a type, which SQLite accepts. Crew and Pilot each
            ' get the column in their own Try.
            Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Crew ADD COLUMN HomeAirport", mycon)
            mySQLcmd.ExecuteNonQuery()
        Catch
        End Try

        Try
            Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Pilot ADD COLUMN HomeAirport", mycon)
            mySQLcmd.ExecuteNonQuery()
        Catch
        End Try

        Try
            ' CrewPic and CrewBack are added and zeroed on Crew, Pilot and NPC alike. Each table
            ' has its own Try, so an existing column on one table does not stop the others.
            Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Crew ADD COLUMN CrewPic integer", mycon)
            mySQLcmd.ExecuteNonQuery()
            mySQLcmd.CommandText = "ALTER TABLE Crew ADD COLUMN CrewBack integer"
            mySQLcmd.ExecuteNonQuery()
            mySQLcmd.CommandText = "UPDATE Crew SET CrewPic = 0"
            mySQLcmd.ExecuteNonQuery()
            mySQLcmd.CommandText = "Update Crew SET CrewBack = 0"
            mySQLcmd.ExecuteNonQuery()

        Catch ex As Exception
        End Try
        Try
            Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Pilot ADD COLUMN CrewPic integer", mycon)
            mySQLcmd.ExecuteNonQuery()
            mySQLcmd.CommandText = "ALTER TABLE Pilot ADD COLUMN CrewBack integer"
            mySQLcmd.ExecuteNonQuery()
            mySQLcmd.CommandText = "UPDATE Pilot SET CrewPic = 0"
            mySQLcmd.ExecuteNonQuery()
            mySQLcmd.CommandText = "Update Pilot SET CrewBack = 0"
            mySQLcmd.ExecuteNonQuery()

        Catch ex As Exception
        End Try
        Try
            Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE NPC ADD COLUMN CrewPic integer", mycon)
            mySQLcmd.ExecuteNonQuery()
            mySQLcmd.CommandText = "ALTER TABLE NPC ADD COLUMN CrewBack integer"
            mySQLcmd.ExecuteNonQuery()
            mySQLcmd.CommandText = "UPDATE NPC SET CrewPic = 0"
            mySQLcmd.ExecuteNonQuery()
            mySQLcmd.CommandText = "Update NPC SET CrewBack = 0"
            mySQLcmd.ExecuteNonQuery()

        Catch ex As Exception
        End Try

        Try
            ' Adds a BLOB column for the pilot's own picture; existing rows get NULL.
            Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Pilot ADD COLUMN OwnPic BLOB", mycon)
            mySQLcmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        ' The three Factory columns are added in an inner Try whose failure is ignored, so the
        ' UPDATE still runs when they already exist. Every factory is marked completed at its
        ' opening date with 100 percent. 1012 is saved only if that UPDATE succeeds.
        If dbver < 1012 Then

            Try
                Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Factory ADD COLUMN FactoryCompletedAt TIMESTAMP", mycon)
                Try
                    mySQLcmd.ExecuteNonQuery()
                    mySQLcmd.CommandText = "ALTER TABLE Factory ADD COLUMN FactoryCompleted INTEGER"
                    mySQLcmd.ExecuteNonQuery()
                    mySQLcmd.CommandText = "ALTER TABLE Factory ADD COLUMN FactoryPercentComplete INTEGER"
                    mySQLcmd.ExecuteNonQuery()
                Catch

                End Try
                mySQLcmd.CommandText = "UPDATE Factory SET FactoryCompletedAt = FactoryOpeningDate, FactoryCompleted = 1, FactoryPercentComplete = 100"
                mySQLcmd.ExecuteNonQuery()
                Env_Save_Value("DBVer", , , 1012)

            Catch ex As Exception

            End Try

        End If

        ' Below 1013, sets the master volume setting to 100 and records 1013.
        If dbver < 1013 Then
            Env_Save_Value("MasterVolume", , , 100)
            Env_Save_Value("DBVer", , , 1013)
        End If
        'Fleet Table ConfigTitle
        Try
            ' Copies FleetFlightSimAircraft into the new config-title column; this runs only on
            ' the start where the column is added.
            Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("ALTER TABLE Fleet ADD COLUMN FleetConfigTitle TEXT", mycon)
            mySQLcmd.ExecuteNonQuery()
            mySQLcmd.CommandText = "UPDATE Fleet SET FleetConfigTitle = FleetFlightSimAircraft"
            mySQLcmd.ExecuteNonQuery()

        Catch ex As Exception
        End Try

        Try
            If is_MFS = True Then
                ' Mirrors the static MFS passenger caps on Fleet rows, matched by the sim aircraft
                ' title alone, with no id check.
                Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE Fleet SET FleetMaxPax = 5 WHERE FleetFlightSimAircraft = 'Asobo Baron G58'", mycon)
                mySQLcmd.ExecuteNonQuery()
            End If
        Catch ex As Exception
        End Try

        Try
            If is_MFS = True Then
                Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE Fleet SET FleetMaxPax = 5 WHERE FleetFlightSimAircraft = 'TBM 930 Asobo'", mycon)
                mySQLcmd.ExecuteNonQuery()
            End If
        Catch ex As Exception
        End Try
        Try
            If is_MFS = True Then
                Dim mySQLcmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE Fleet SET FleetMaxPax = 6 WHERE FleetFlightSimAircraft = 'DA62 Asobo'", mycon)
                mySQLcmd.ExecuteNonQuery()
            End If
        Catch ex As Exception
        End Try

        ' Closes the single player connection that every block above shared.
        mycon.Close()
        mycon = Nothing
    End Sub

    ''' <summary>
    ''' Loads each factory by id through clsFactory, calls updateRequires and saves it, using a
    ''' player connection separate from the one UPDATE_SCHEMA_COMPANY holds open. Any exception ends
    ''' the loop and is absorbed, so factories after the failing one are not refreshed.
    ''' </summary>
    Sub schema_factory_refresh()
        Try

            Dim mycon As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            mycon.Open()

            Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT FactoryId FROM Factory", mycon)
            Dim myreader As Devart.Data.SQLite.SQLiteDataReader = mycmd.ExecuteReader
            If myreader.HasRows Then
                Do While myreader.Read
                    Dim myTmp As New clsFactory(myreader("FactoryId"))
                    myTmp.updateRequires()
                    myTmp.Save()
                Loop
            End If
            myreader.Close()
            mycon.Close()
            mycon = Nothing

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Gives every sector an ident made of the company's AirlineID followed by the sector id,
    ''' zero-padded to four digits. For example, AirlineID "AB" and id 7 give "AB0007". PadLeft
    ''' never truncates, so id 12345 gives "AB12345". The company object is built once, before the
    ''' loop, and reused for every sector.
    ''' </summary>
    Sub schema_set_Sector_ident()
        Try
            Dim myCo As New clsCompany
            Dim mycon As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            mycon.Open()

            Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT SectorId FROM Sector", mycon)
            Dim myreader As Devart.Data.SQLite.SQLiteDataReader = mycmd.ExecuteReader
            If myreader.HasRows Then
                Do While myreader.Read
                    Dim myTmp As New clsSector(myreader("SectorId"))
                    myTmp.Ident = myCo.AirlineID & myTmp.ID.ToString.PadLeft(4, "0"c)
                    myTmp.Save()
                Loop
            End If
            myreader.Close()
            mycon.Close()
            mycon = Nothing

        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Fills in engine counts for static Aircraft rows with 0 engines by looking up a row with the
    ''' same type and manufacturer in StaticTemp.db. Three connections are used: one holds the
    ''' reader over the zero-engine rows, one queries the temp file, and a third, also on the static
    ''' database, runs the updates while that reader is open. Any exception logs its message and
    ''' closes whichever connections were opened.
    ''' </summary>
    Sub engine_fix()
        Dim mycon As Devart.Data.SQLite.SQLiteConnection = Nothing
        Dim myScon As Devart.Data.SQLite.SQLiteConnection = Nothing
        Dim myPCon As Devart.Data.SQLite.SQLiteConnection = Nothing


        Try

            ' The temp connection string is built here rather than taken from a setting. It uses
            ' ticks for dates, a WAL journal and no pooling, and sets FailIfMissing off so opening
            ' does not fail when the file is absent.
            Dim mysqb As New Devart.Data.SQLite.SQLiteConnectionStringBuilder
            mysqb.ReadUncommitted = True
            mysqb.DateTimeFormat = Devart.Data.SQLite.SQLiteDateFormats.Ticks
            mysqb.DefaultCommandTimeout = 500
            mysqb.MinPoolSize = 0
            mysqb.MaxPoolSize = 100
            mysqb.Pooling = False
            mysqb.FailIfMissing = False
            mysqb.LegacyFileFormat = False
            mysqb.JournalMode = Devart.Data.SQLite.JournalMode.WAL

            ' The temp file is looked for in the application's startup folder.
            mysqb.DataSource = Application.StartupPath & "\StaticTemp.db"
            Dim mysqp As String = mysqb.ConnectionString
            mycon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            mycon.Open()
            myScon = New Devart.Data.SQLite.SQLiteConnection(mysqp)
            myScon.Open()
            myPCon = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myPCon.Open()


            Dim myCmd As Devart.Data.SQLite.SQLiteCommand
            Dim myCmp As Devart.Data.SQLite.SQLiteCommand
            Dim myCmu As Devart.Data.SQLite.SQLiteCommand
            Dim myrdr As Devart.Data.SQLite.SQLiteDataReader
            Dim myrdu As Devart.Data.SQLite.SQLiteDataReader
            myCmd = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftNumEngines = 0", mycon)
            myrdr = myCmd.ExecuteReader
            If myrdr.HasRows Then
                Do While myrdr.Read
                    ' Only the first matching temp row is read; further rows with the same type
                    ' and manufacturer are ignored.
                    myCmp = New Devart.Data.SQLite.SQLiteCommand("SELECT AircraftNumEngines FROM Aircraft WHERE AircraftType = @type AND AircraftManufacturer = @manu", myScon)
                    myCmp.Parameters.AddWithValue("@type", myrdr("AircraftType"))
                    myCmp.Parameters.AddWithValue("@manu", myrdr("AircraftManufacturer"))
                    myrdu = myCmp.ExecuteReader
                    If myrdu.HasRows Then
                        myrdu.Read()
                        ' A temp count of 0 or less leaves the static row at 0, and nothing is
                        ' logged for it.
                        If myrdu("AircraftNumEngines") > 0 Then
                            myCmu = New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftNumEngines = @engines WHERE AircraftId = @id", myPCon)
                            myCmu.Parameters.AddWithValue("@engines", myrdu("AircraftNumEngines"))
                            myCmu.Parameters.AddWithValue("@id", myrdr("AircraftId"))
                            myCmu.ExecuteNonQuery()
                            Console.WriteLine(myrdr("AircraftType") & ", " & myrdr("AircraftManufacturer") & ": " & myrdu("AircraftNumEngines"))
                        End If
                    End If
                    myrdu.Close()
                Loop
            End If
            myrdr.Close()
            myScon.Close()
            mycon.Close()
            myPCon.Close()


        Catch ex As Exception
            Console.WriteLine(ex.Message)
            ' Each connection is closed only if it was created before the exception, since the
            ' three start as Nothing.
            If myPCon IsNot Nothing Then myPCon.Close()
            If myScon IsNot Nothing Then myScon.Close()
            If mycon IsNot Nothing Then mycon.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Copies the first pilot's type ratings into the current company database from other company
    ''' files that carry this install's ProcID.
    ''' </summary>
    Sub Type_Rating_Check()
        Dim procID As String = ""
        Try
            ' On first use, the ProcID setting is created from GetProcID, which is then called
            ' again for the local value. Both calls must return the same string for the stored id
            ' and the id compared below to agree. If nothing is set because loading fails, the
            ' routine ends at the check below.
            procID = Env_Load_String("ProcID")
            If procID = "" Then
                Env_Save_Value("ProcID", GetProcID)
                procID = GetProcID()
            End If
        Catch
            Console.WriteLine("Proc Not found!")
        End Try
        If procID = "" Then Exit Sub

        Dim myDI As New IO.DirectoryInfo((myAppPath & "\Company"))
        ' Every file in the Company folder is visited, newest first by last write time, and opened
        ' as SQLite. A file that cannot be opened or queried is closed and skipped by the inner
        ' Catch.
        Dim files = From f In myDI.GetFiles Order By f.LastWriteTime Descending
        Dim fn As String
        Dim myFIName As IO.FileInfo
        Dim myPIDTest As Object
        Dim mySimRow As DataRow
        ' The current player database stays open across the whole loop and receives all inserts.
        Dim myCon As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myCon.Open()

        For Each myFIName In files
            Dim mycon2 As Devart.Data.SQLite.SQLiteConnection = Nothing
            Try
                Console.WriteLine("-> COMPANY: " & myFIName.Name)
                fn = "data source=" & myFIName.FullName
                mycon2 = New Devart.Data.SQLite.SQLiteConnection(fn)
                mycon2.Open()

                Dim myProcCmd As New Devart.Data.SQLite.SQLiteCommand("SELECT EnvStr FROM Env WHERE EnvStr = @id AND EnvItem = 'ProcID'", mycon2)
                myProcCmd.Parameters.AddWithValue("@id", procID)

                myPIDTest = myProcCmd.ExecuteScalar
                ' When no Env row with this ProcID exists, ExecuteScalar returns Nothing and the
                ' file is skipped.
                If IsDBNull(myPIDTest) Or myPIDTest Is Nothing = True Then
                    Console.WriteLine("-> Skip it")
                ElseIf myPIDTest.ToString = procID Then
                    Try
                        myProcCmd.Parameters.Clear()
                        ' Only ratings for pilot 1 under the current FSVer are read from the other
                        ' file.
                        myProcCmd.CommandText = "SELECT * FROM PilotTypeRating WHERE PilotTypeRatingPilot = 1 AND PilotTypeRatingSim = @mysim"
                        myProcCmd.Parameters.AddWithValue("@mysim", Env_Load_String("FSVer"))
                        Dim ProcRead As Devart.Data.SQLite.SQLiteDataReader = myProcCmd.ExecuteReader
                        If ProcRead.HasRows Then
                            Do While ProcRead.Read
                                ' The check against the current database ignores the sim column,
                                ' so a rating of the same type under any sim counts as already
                                ' held.
                                Dim myCheck As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM PilotTypeRating WHERE PilotTypeRatingPilot = 1 AND PilotTypeRatingType = @myType", myCon)
                                myCheck.Parameters.AddWithValue("@myType", ProcRead("PilotTypeRatingType"))
                                Dim myCheckReader As Devart.Data.SQLite.SQLiteDataReader = myCheck.ExecuteReader
                                Dim mySkip As Boolean = False
                                If myCheckReader.HasRows Then
                                    myCheckReader.Read()
                                    ' A found row counts as held only when its id is above 0.
                                    If myCheckReader("PilotTypeRatingId") > 0 Then
                                        mySkip = True
                                        Console.WriteLine("-> " & ProcRead("PilotTypeRatingType") & ", Got already")
                                    End If
                                End If
                                myCheckReader.Close()
                                If mySkip = False Then
                                    ' The copy keeps the original award time but sets no sim.
                                    ' UPDATE_SCHEMA_COMPANY stamps such NULL sims with FSVer on
                                    ' the next start.
                                    Dim myIns As New Devart.Data.SQLite.SQLiteCommand("INSERT INTO PilotTypeRating (PilotTypeRatingType, PilotTypeRatingPilot, PilotTypeRatingAwarded) VALUES (@mytype, 1, @mytime)", myCon)
                                    myIns.Parameters.AddWithValue("@mytype", ProcRead("PilotTypeRatingType"))
                                    myIns.Parameters.AddWithValue("@mytime", ProcRead("PilotTypeRatingAwarded"))
                                    myIns.ExecuteNonQuery()
                                    Console.WriteLine("-> " & ProcRead("PilotTypeRatingType") & ", Added")
                                End If
                            Loop
                        Else
                            Console.WriteLine("-> None to check")
                        End If
                        ProcRead.Close()


                    Catch ex As Exception
                        Console.WriteLine("-> " & ex.Message)
                    End Try
                End If
                mycon2.Close()
            Catch ex As Exception
                ' Closes the file's connection when opening or querying it failed, then moves on
                ' to the next file.
                If mycon2 IsNot Nothing Then mycon2.Close()
            End Try

        Next
        myCon.Close()
    End Sub
End Module
