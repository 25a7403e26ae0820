''' <summary>
''' Imports aircraft definitions from simulator configuration files into the SQLite Aircraft table
''' and its Aircraft_Cargo and Aircraft_Fuel child tables. parse_aircraft_FS and parse_aircraft both
''' count the [fltsim.N] sections, fill the shared variantName and textureName arrays and show
''' frmChooseVariants. They then insert or update one Aircraft row per section whose variation still
''' appears in variantName, and write its cargo stations, fuel tanks, fuel capacity, cargo capacity
''' and a computed new cost. Every key lookup goes through getIniString, which reopens and rescans
''' the file on each call, while check_cargo_stations, check_fuel_positions and check_engine_num
''' collect repeated entries. get_aircraft_details and get_aircraft_details_FS return a small
''' summary array read from section [fltsim.0].
''' </summary>
Module Module_Aircraft_Import_Parsing
    ''' <summary>
    ''' One entry per offered [fltsim.N] section, in the order offered. Both parse functions fill
    ''' it, hand it to frmChooseVariants, and afterwards compare each section's variation against it
    ''' to decide which sections are imported. Index k here and index k in textureName describe the
    ''' same section.
    ''' </summary>
    Public variantName(0) As String
    ''' <summary>
    ''' Texture folder suffix for the section at the same index in variantName. The thumbnail path
    ''' of a newly inserted aircraft is built from it.
    ''' </summary>
    Public textureName(0) As String

    ''' <summary>
    ''' Imports the user-selectable sections of one aircraft.cfg, taking speeds, weights, contact
    ''' points, stations and tanks from flight_model.cfg and engines from engines.cfg in the same
    ''' folder. Returns -1 when no section is selectable or the dialog is not confirmed. Otherwise
    ''' it returns the Aircraft id of the last section written, or 0 if no section matched. An
    ''' exception inside the import loop is shown in a message box and ends the loop, but rows
    ''' already written for earlier sections stay in the database.
    ''' </summary>
    Public Function parse_aircraft_FS(myFilename As String) As Integer
        Dim blnFoundAircraft As Boolean = False


        Dim myAircraftID As Integer = 0
        Dim objReader As IO.StreamReader
        Dim strLineBuffer As String
        Dim myNumAircraft As Integer = 0
        Dim myAircraftCount As Integer = 0
        ' The first pass only counts header lines. Any line containing "[FLTSIM." counts,
        ' including commented ones, and the count sets the range 0..n-1 of section numbers probed
        ' below. Sections are therefore only reached when they are numbered from 0 upward without
        ' gaps.
        objReader = System.IO.File.OpenText(myFilename)
        strLineBuffer = objReader.ReadLine
        Do Until strLineBuffer Is Nothing
            If InStr(strLineBuffer.ToUpper, "[FLTSIM.") > 0 Then
                myNumAircraft = myNumAircraft + 1
            End If
            strLineBuffer = objReader.ReadLine
        Loop
        objReader.Close()

        Dim x As Integer = 0
        Dim varchoice As DialogResult
        Dim i As Integer = 0

        ' Builds the offer list. myAircraftCount advances only for kept sections, so the arrays
        ' hold no slots for skipped ones. For example, if sections 0 and 2 are selectable and
        ' section 1 is not, index 1 of both arrays describes section 2.
        For i = 0 To myNumAircraft - 1
            ' Both arrays are resized after the selectable test, so they hold only the offered
            ' sections.
            Dim strUserChoice As String = Trim(getIniString("[fltsim." & i & "]", "isUserSelectable", myFilename))
            ' A missing isUserSelectable key is treated as "0". Any other text, such as "1", makes
            ' the section selectable.
            If strUserChoice = "" Then strUserChoice = "0"
            If strUserChoice = "0" Then Continue For
            ReDim Preserve variantName(myAircraftCount)
            ReDim Preserve textureName(myAircraftCount)
            Dim strVariation As String = Trim(getIniString("[fltsim." & i & "]", "ui_variation", myFilename))
            ' The default-livery token is shown to the user as "Default". The import loop applies
            ' the same mapping before comparing, so the names offered and the names matched stay
            ' equal.
            If strVariation = "TT:AIRCRAFT.LIVERY.DEFAULT" Then strVariation = "Default"
            variantName(myAircraftCount) = strVariation
            textureName(myAircraftCount) = Trim(getIniString("[fltsim." & i & "]", "texture", myFilename))

            myAircraftCount = myAircraftCount + 1
        Next

        '--- Ask for which variants to import for this aircraft.cfg
        '---    Piper PA-31
        '---    Airbus A300
        If myAircraftCount > 0 Then
            ' The dialog receives the variantName array itself. The import loop below compares
            ' against variantName after the dialog closes, so the array's content at that point
            ' decides what is imported.
            Dim chooseVariants As New frmChooseVariants(variantName)
            chooseVariants.StartPosition = FormStartPosition.CenterParent
            varchoice = chooseVariants.ShowDialog
            If varchoice <> DialogResult.OK Then Return -1
        Else
            ' With nothing selectable the user is warned and the function returns -1 before any
            ' database connection is opened.
            MessageBox("None of the variants within that aircraft.cfg are marked as 'User Selectable'" +
                  vbCrLf + vbCrLf +
                  "They may be AI aircraft only?  AH2 cannot import them at this time.", "No user selectable aircraft in aircraft.cfg", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return -1
        End If


        ' A single connection serves every query, insert and update of this import and is closed
        ' after the loop, even when the loop ends on an exception.
        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        Dim myCmd As Devart.Data.SQLite.SQLiteCommand
        myConn.Open()

        '---  Now search the lines inside the aircraft.cfg to find the details we need
        '
        '--    ADD Needed information:    To AH2 database
        '--             maxweight (max_gross_weight)
        '--             emptyweight (empty_weight)
        '--             cruisespeed (reference speed)
        '--             flapdamagespeed (max speed for flaps extend 0)
        '--             geardamagespeed (max gear damage speed)
        '
        '--    ADD Needed information:    To AH2 database
        '--             altitude of contact points
        '
        '--    PARSE Needed informationL
        '--             Weights negative to aircraft empty_weight
        '--             Weights positive to aircraft max_gross_weight
        '--             AHTotalCargoCapacity = sum(station_load.1 - station_load.6) + 
        '--                                   (Center Fuel Tank weight + Main fuel tank weight) * 6.7 lbs

        Dim myACWeight As Single = 0.0F
        Dim myACBalance As Single = 0.0F
        Dim myBrake As Boolean = False
        Dim myNumEngines As Integer = 0
        Dim i1 As Integer = 0
        Dim myStr As String = ""
        Dim blnUserChoice As Boolean = False
        Dim myTitle, myManu, myUIVar, myType As String
        myTitle = ""

        myManu = ""
        myUIVar = ""
        myType = ""
        Try
            ' Walks every section again, including those not offered, and imports a section only
            ' when its mapped variation equals some variantName entry. On a match, x is left at
            ' that entry, so textureName(x) further down names the texture of the same variant.
            ' Two sections sharing one variation both stop at the first equal entry.
            For i = 0 To myNumAircraft - 1
                blnUserChoice = False
                For x = 0 To variantName.Length - 1

                    Dim [variant] As String = Trim(getIniString("[fltsim." & i & "]", "ui_variation", myFilename))
                    If [variant] = "TT:AIRCRAFT.LIVERY.DEFAULT" Then [variant] = "Default"


                    Console.WriteLine(variantName(x) + "   >>>   " + Trim(getIniString("[fltsim." & i & "]", "ui_variation", myFilename)))

                    If variantName(x) = [variant] Then
                        blnUserChoice = True
                        Exit For
                    End If
                Next

                If Not blnUserChoice Then
                    Continue For
                End If
                myTitle = ""
                myManu = ""
                myUIVar = ""
                myType = ""

                myTitle = Trim(getIniString("[fltsim." & i & "]", "title", myFilename))

                ' Manufacturer and type come from the file-wide [GENERAL] section, so every
                ' variant in the file shares them. Title and variation come from the section
                ' itself.
                myManu = Trim(getIniString("[GENERAL]", "icao_manufacturer", myFilename))

                myUIVar = Trim(getIniString("[fltsim." & i & "]", "ui_variation", myFilename))
                myType = Trim(getIniString("[GENERAL]", "icao_type_designator", myFilename))

                ' Single quotes are doubled and double quotes are dropped in the same way on every
                ' import. The lookup below therefore compares against values that earlier imports
                ' stored in that same form.
                myTitle = Replace(myTitle, "'", "''")
                myManu = Replace(myManu, "'", "''")
                myUIVar = Replace(myUIVar, "'", "''")
                myType = Replace(myType, "'", "''")

                myTitle = Replace(myTitle, """", "")
                myManu = Replace(myManu, """", "")
                myUIVar = Replace(myUIVar, """", "")
                myType = Replace(myType, """", "")
                If myUIVar = "TT:AIRCRAFT.LIVERY.DEFAULT" Then myUIVar = "Default"

                ' An aircraft is identified by title, variation, manufacturer, type and FS
                ' version. A hit turns this command into an UPDATE of that row and a miss turns it
                ' into an INSERT. The parameters added here stay on the command and are reused by
                ' whichever text replaces the SELECT.
                myCmd = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Aircraft " +
                                                            "WHERE AircraftTitle = @title AND " +
                                                            "AircraftUIVar = @uivar AND " +
                                                            "AircraftManufacturer = @manu AND " +
                                                            "AircraftType = @type AND AircraftFSVersion = @fsver", myConn)
                myCmd.Parameters.AddWithValue("@title", myTitle)
                myCmd.Parameters.AddWithValue("@uivar", myUIVar)
                myCmd.Parameters.AddWithValue("@manu", myManu)
                myCmd.Parameters.AddWithValue("@type", myType)
                myCmd.Parameters.AddWithValue("@fsver", myFSVer)

                Dim myreader As Devart.Data.SQLite.SQLiteDataReader = myCmd.ExecuteReader
                If myreader.HasRows Then
                    myreader.Read()
                    myCmd.CommandText = "UPDATE Aircraft SET " +
                                     "AircraftTitle = @title, " +
                                     "AircraftManufacturer = @manu, " +
                                     "AircraftUIVar = @uivar, " +
                                     "AircraftType = @type, " +
                                     "AircraftIsDefault = @isdefault, " +
                                     "AircraftCruiseSpeed = @cruisespeed, " +
                                     "AircraftFlapDamageSpeed = @flapdamagespeed, " +
                                     "AircraftGearDamageSpeed = @geardamagespeed, " +
                                     "AircraftMaxWeight = @maxweight, " +
                                     "AircraftEmptyWeight = @emptyweight, " +
                                     "AircraftRetractable = @retractable, " +
                                     "AircraftFSVersion = @fsversion, " +
                                     "AircraftCargoPositions = @cargopositions, " +
                                     "AircraftNumEngines = @numEngines, " +
                                     "AircraftRange = @range, " +
                                     "AircraftFilename = @myFile " +
                                     "WHERE AircraftId = " & myreader("AircraftId")
                    ' The id is read before the reader closes. The UPDATE text embeds this id
                    ' directly instead of using a parameter.
                    myAircraftID = myreader("AircraftId")
                Else
                    myCmd.CommandText = "INSERT INTO Aircraft " +
                                        "(AircraftTitle, AircraftManufacturer, " +
                                        "AircraftUIVar, AircraftType, " +
                                        "AircraftIsDefault, AircraftCruiseSpeed, " +
                                        "AircraftFlapDamageSpeed, AircraftGearDamageSpeed, " +
                                        "AircraftMaxWeight, AircraftEmptyWeight, " +
                                        "AircraftRetractable, AircraftFSVersion, " +
                                        "AircraftCargoPositions, AircraftImage, AircraftIsDeluxe, " +
                                        "AircraftNumEngines, AircraftFSVersion, " +
                                        "AircraftRange, AircraftFuelBurnPerHour, AircraftFilename) " +
                                        "VALUES (@title, @manu, @uivar, @type, @isdefault, @cruisespeed, " +
                                        "@flapdamagespeed, @geardamagespeed, @maxweight, @emptyweight, " +
                                        "@retractable, @fsversion, @cargopositions, @image, 0, @numEngines, @fsver, @range, @fuelBurn, @myFile)"
                    ' 0 marks a new row. It selects the thumbnail branch below and, later, the
                    ' INSERT followed by last_insert_rowid.
                    myAircraftID = 0
                End If
                myreader.Close()
                myreader = Nothing

                '---  Try entering into the database.
                If myAircraftID > 0 Then

                Else
                    ' --- Get the aircraft thumbnail image
                    Dim myPath As String = IO.Path.GetDirectoryName(myFilename)
                    ' Only new rows get an image, because the UPDATE text has no @image. With
                    ' texture=BLUE the path becomes <folder>\texture.BLUE\thumbnail.jpg, and an
                    ' empty texture gives <folder>\texture\thumbnail.jpg. x must still be the
                    ' matched variant index here, so this read has to stay ahead of the
                    ' contact-point loop that reuses x.
                    Dim myTexture As String = textureName(x)
                    If myTexture = "" Then
                    Else
                        myTexture = "." & myTexture
                    End If
                    myPath = myPath & "\" & "texture" & myTexture & "\" & "thumbnail.jpg"

                    If System.IO.File.Exists(myPath) Then
                        Dim myImage As Bitmap

                        myImage = Image.FromFile(myPath, True)
                        myCmd.Parameters.Add(ImageToBlob("@image", myImage))
                    Else
                        ' Without a thumbnail, the parameter is still added with no value so that
                        ' the INSERT text finds @image.
                        myCmd.Parameters.Add("@image", Devart.Data.SQLite.SQLiteType.Blob)
                    End If
                End If
                myCmd.Parameters.Add("@isdefault", Devart.Data.SQLite.SQLiteType.Int32).Value = 0

                ' Both files are expected beside the chosen aircraft.cfg. getIniString opens them
                ' with File.OpenText, so a missing file throws and ends the loop through the outer
                ' Catch.
                Dim myAircraftPath As String = IO.Path.GetDirectoryName(myFilename) + "\flight_model.cfg"
                Dim myEnginePath As String = IO.Path.GetDirectoryName(myFilename) + "\engines.cfg"

                ' A missing speed key defaults to 0. getIniString returns only the text before the
                ' first space, so "cruise_speed = 180 ; knots" yields 180.
                myStr = getIniString("[Reference Speeds]", "cruise_speed", myAircraftPath)
                If myStr = "" Then myStr = "0"
                myCmd.Parameters.Add("@cruisespeed", Devart.Data.SQLite.SQLiteType.Double).Value = CSng(myStr)

                myStr = getIniString("[flaps.0]", "damaging-speed", myAircraftPath)
                If myStr = "" Then myStr = "0"
                myCmd.Parameters.Add("@flapdamagespeed", Devart.Data.SQLite.SQLiteType.Double).Value = CSng(myStr)

                ' The gear damage column is filled from the flaps.0 blowout-speed key.
                myStr = getIniString("[flaps.0]", "blowout-speed", myAircraftPath)
                If myStr = "" Then myStr = "0"
                myCmd.Parameters.Add("@geardamagespeed", Devart.Data.SQLite.SQLiteType.Double).Value = CSng(myStr)

                ' Unlike the speeds, the weights get no empty-string default, so a missing
                ' max_gross_weight makes CSng throw and ends the loop. The value is rounded to
                ' whole units, so 6499.6 is stored as 6500.
                myCmd.Parameters.Add("@maxweight", Devart.Data.SQLite.SQLiteType.Double).Value = Math.Round(CSng(getIniString("[WEIGHT_AND_BALANCE]", "max_gross_weight", myAircraftPath)), 0)
                Dim myEmptyWeight As Single = CSng(getIniString("[WEIGHT_AND_BALANCE]", "empty_weight", myAircraftPath))
                ' A zero or negative empty weight falls back to max gross weight. Max minus empty
                ' is then 0 in the cargo capacity formula below, which gives a negative capacity
                ' whenever the tanks hold fuel.
                If (myEmptyWeight < 0.0F) Or (myEmptyWeight = 0.0F) Then
                    myEmptyWeight = CSng(getIniString("[WEIGHT_AND_BALANCE]", "max_gross_weight", myAircraftPath))
                End If
                myCmd.Parameters.Add("@emptyweight", Devart.Data.SQLite.SQLiteType.Double).Value = myEmptyWeight

                Dim myindex2 As Integer = 0
                blnFoundAircraft = False
                x = 0

                Dim myDimensions As String
                ' The aircraft counts as retractable if any of point.0 to point.21 has first field
                ' 1, more than 14 fields, and field 11 above 0. For example,
                ' "1,0,0,-5,1800,0,0.5,30,0.2,2.5,0.7,4,4,0,0" has 15 fields, first field 1 and
                ' field 11 equal to 4, so it sets the flag. getIniString keeps only the text
                ' before the first space, so a value written with spaces after its commas reduces
                ' to its first field and cannot qualify.
                For x = 0 To 21
                    myDimensions = getIniString("[contact_points]", "point." & x, myAircraftPath)

                    If Not myDimensions = "" Then
                        Dim myStrList() As String = Split(myDimensions, ",")
                        ' Every field except the last is stripped of spaces. Only fields 0 and 11
                        ' are read afterwards.
                        For i1 = 0 To UBound(myStrList) - 1
                            myStrList(i1) = Trim(Replace(myStrList(i1), " ", ""))
                        Next


                        If Trim(myStrList(0)) = "" Then

                        Else
                            If CSng(myStrList(0)) = 1.0 Then
                                If UBound(myStrList, 1) > 13 Then

                                    If CSng(myStrList(11)) > 0.0 Then
                                        blnFoundAircraft = True


                                    End If
                                Else
                                End If
                            End If
                        End If

                    End If 'myDimensions

                Next

                myCmd.Parameters.Add("@retractable", Devart.Data.SQLite.SQLiteType.Int32)
                If blnFoundAircraft = True Then
                    myCmd.Parameters("@retractable").Value = 1
                Else
                    myCmd.Parameters("@retractable").Value = 0
                End If

                ' Both @fsversion and the @fsver added for the lookup hold myFSVer. The UPDATE
                ' uses @fsversion, and the INSERT text names both.
                myCmd.Parameters.Add("@fsversion", Devart.Data.SQLite.SQLiteType.Text).Value = myFSVer
                myCmd.Parameters.AddWithValue("@myFile", myFilename)

                Dim myAircraftRange As Double = 0.0
                ' The trimmed string is converted to Double on assignment, so a missing
                ' ui_max_range (an empty string) throws and is handled by the outer Catch.
                myAircraftRange = Trim(getIniString("[fltsim." & i & "]", "ui_max_range", myFilename))
                myCmd.Parameters.AddWithValue("@range", myAircraftRange)

                Dim myFuelBurnRate As Double = 0.0
                myFuelBurnRate = Trim(getIniString("[fltsim." & i & "]", "ui_fuel_burn_rate", myFilename))
                ' For example, a ui_fuel_burn_rate of 67.1 gives 67.1 / 6.71 = 10.0, which is then
                ' rounded to two decimals. Only the INSERT text uses @fuelBurn, so an existing row
                ' keeps its earlier burn rate.
                myFuelBurnRate = myFuelBurnRate / 6.71
                myFuelBurnRate = Math.Round(myFuelBurnRate, 2)
                myCmd.Parameters.AddWithValue("@fuelBurn", myFuelBurnRate)

                '  --  Query the list of cargo stations in the aircraft.cfg file, but don't enter them yet.            

                Dim myStations As Array = check_cargo_stations(myAircraftPath)


                ' check_cargo_stations returns at least one entry, so a file with no station_load
                ' lines still records one cargo position, which is inserted below with weight 0.
                myCmd.Parameters.Add("@cargopositions", Devart.Data.SQLite.SQLiteType.Int32).Value = myStations.Length
                ' Engines are counted from engines.cfg as lines containing "ENGINE.".
                Dim myNumEngine As Integer = check_engine_num(myEnginePath)
                myCmd.Parameters.Add("@numEngines", Devart.Data.SQLite.SQLiteType.Int32).Value = myNumEngine

                ' For a new row the INSERT runs through ExecuteScalar. The parameters are then
                ' cleared, and last_insert_rowid() on the same connection returns the id the row
                ' was given, which the child rows below need.
                If (myAircraftID = 0) Then
                    myCmd.ExecuteScalar()

                    myCmd.Parameters.Clear()
                    myCmd.CommandText = "select last_insert_rowid() as id;"
                    myAircraftID = myCmd.ExecuteScalar()
                Else
                    myCmd.ExecuteNonQuery()
                End If

                ' --- Clear any previous cargo/fuel positions so we don't get duplicates
                Dim myCmdD1 As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM Aircraft_Fuel " +
                                                        "WHERE Aircraft_Fuel_Aircraft = " & myAircraftID, myConn)
                myCmdD1.ExecuteNonQuery()
                myCmdD1.CommandText = "DELETE FROM Aircraft_Cargo " +
                                        "WHERE Aircraft_Cargo_Aircraft = " & myAircraftID
                myCmdD1.ExecuteNonQuery()

                '---  Enter the cargo stations for this aircraft.
                Dim myACargoPos As Single
                Dim myCmdC1 As New Devart.Data.SQLite.SQLiteCommand("INSERT INTO Aircraft_Cargo " +
                                                      "(Aircraft_Cargo_Aircraft, " +
                                                      "Aircraft_Cargo_Station, " +
                                                      "Aircraft_Cargo_Weight) " +
                                                      "VALUES (@aircraft, @station, @weight)", myConn)
                myCmdC1.Parameters.Add("@aircraft", Devart.Data.SQLite.SQLiteType.Int32)
                myCmdC1.Parameters.Add("@station", Devart.Data.SQLite.SQLiteType.Text)
                myCmdC1.Parameters.Add("@weight", Devart.Data.SQLite.SQLiteType.Double)

                ' myAirImport is indexed by section number. It is resized to end at index i and
                ' stores this section's id there, while slots for lower skipped sections keep
                ' whatever they held.
                ReDim Preserve myAirImport(i)
                myAirImport(i) = myAircraftID

                myACWeight = 0
                Dim j As Integer = 0


                ' Each entry is either "weight" or "weight,name" from check_cargo_stations. An
                ' entry without a name is stored under its position x. The weight text loses its
                ' quotes and is cut at its first inner space, and non-numeric text becomes "0".
                ' For example, the entry "\"170,Pilot" inserts station Pilot with weight 170, and
                ' an empty entry inserts station 0 with weight 0.
                For x = 0 To UBound(myStations)
                    Dim myStation() As String
                    myStation = Split(myStations(x), ",")
                    myCmdC1.Parameters("@aircraft").Value = myAircraftID
                    If UBound(myStation) > 0 Then
                        myCmdC1.Parameters("@station").Value = myStation(1)
                    Else
                        myCmdC1.Parameters("@station").Value = x
                    End If
                    myStation(0) = Replace(myStation(0), """", "")
                    myStation(0) = Trim(myStation(0))
                    If InStr(myStation(0), " ") > 1 Then
                        Dim strTemp As String = Split(myStation(0), " ")(0)
                        myStation(0) = strTemp
                    End If
                    If Not IsNumeric(myStation(0)) Then
                        myStation(0) = "0"
                    End If
                    myCmdC1.Parameters("@weight").Value = CSng(Replace(Replace(myStation(0), """", ""), ".0.0", ".0"))
                    myCmdC1.ExecuteNonQuery()
                    myACWeight = myACWeight + CSng(Replace(myStation(0), ".0.0", ".0"))
                    j = j + 1
                Next

                ' --  20101006     Get the fuel position for this aircraft.
                Dim myFuelPositions As Array = check_fuel_positions(myAircraftPath)
                Dim myCmdF1 As New Devart.Data.SQLite.SQLiteCommand("INSERT INTO Aircraft_Fuel " +
                                                     "(Aircraft_Fuel_Aircraft, " +
                                                     "Aircraft_Fuel_Station, " +
                                                     "Aircraft_Fuel_Amount) " +
                                                     "VALUES (@aircraft, @station, @amount)", myConn)
                myCmdF1.Parameters.Add("@aircraft", Devart.Data.SQLite.SQLiteType.Int32)
                myCmdF1.Parameters.Add("@station", Devart.Data.SQLite.SQLiteType.Text)
                myCmdF1.Parameters.Add("@amount", Devart.Data.SQLite.SQLiteType.Double)

                Dim myFuelStations As Integer = 0
                Dim myFuelTotal As Single = 0.0
                If Not IsNothing(myFuelPositions) Then
                    For x = 0 To UBound(myFuelPositions)
                        ' Empty slots and tank lines naming a fuel grade are skipped. A Nothing
                        ' slot also compares equal to "" in VB, so it is skipped too. Each kept
                        ' entry has the form "Name,capacity" as built by check_fuel_positions.
                        If myFuelPositions(x) <> "" And InStr(myFuelPositions(x), "Avgas") < 1 And InStr(myFuelPositions(x), "JetA") < 1 Then
                            Dim myFuelList() As String = Split(myFuelPositions(x), ",")

                            If myFuelList.Length > 1 Then
                                myCmdF1.Parameters("@aircraft").Value = myAircraftID
                                myCmdF1.Parameters("@station").Value = Replace(RTrim(LTrim(myFuelList(0))), vbTab, "")
                                ' For one specific manufacturer and type pair, a capacity written
                                ' as "46.5.0" is rewritten to "46.5" before conversion. Other
                                ' values only have ".0.0" reduced to ".0".
                                If myManu = "Carenado" And myType = "Seneca II" Then
                                    myFuelList(1) = Replace(myFuelList(1), "46.5.0", "46.5")
                                End If
                                ' For example, "LeftMain,40.0" inserts station LeftMain with
                                ' amount 40 and adds 40 to the running total and 1 to the station
                                ' count.
                                myCmdF1.Parameters("@amount").Value = CSng(Replace(myFuelList(1), ".0.0", ".0"))
                                myCmdF1.ExecuteNonQuery()
                                myFuelTotal += CSng(Replace(myFuelList(1), ".0.0", ".0"))
                                myFuelStations = myFuelStations + 1
                            End If
                        End If
                    Next
                End If

                ' The raw tank total is stored first because the capacity calculation below reads
                ' AircraftMaxFuelGallons back from the row.
                Dim myCommand5 As New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftMaxFuelGallons = @amount WHERE AircraftId = @myid", myConn)
                myCommand5.Parameters.AddWithValue("@amount", myFuelTotal)

                myCommand5.Parameters.AddWithValue("@myid", myAircraftID)

                myCommand5.ExecuteNonQuery()

                ' The fuel type comes from [fuel] in flight_model.cfg. A missing key is stored as
                ' "2".
                Dim myFuelType As String = getIniString("[fuel]", "fuel_type", myAircraftPath)
                If myFuelType = "" Then

                    myFuelType = "2"
                End If

                Dim myCommand6 As New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftFuelType = @fueltype WHERE AircraftId = @myid", myConn)

                myCommand6.Parameters.AddWithValue("@fueltype", myFuelType)
                myCommand6.Parameters.AddWithValue("@myid", myAircraftID)
                myCommand6.ExecuteNonQuery()

                Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftId = " & myAircraftID, myConn)
                Dim myReader1 As Devart.Data.SQLite.SQLiteDataReader
                myReader1 = myCommand.ExecuteReader()

                myReader1.Read()
                Dim myFuelWeight As Single = 6.7
                ' A fuel type of 1 is weighed at 6.0 per gallon and any other type at 6.7.
                If myReader1("AircraftFuelType") = 1 Then
                    myFuelWeight = 6.0
                Else
                    myFuelWeight = 6.7
                End If

                ' Cargo capacity is max weight minus empty weight minus fuel weight. For example,
                ' 6500 - 4200 - 100 * 6.7 = 1630, while with fuel type 1 the result is 6500 - 4200
                ' - 600 = 1700. The result is converted to Integer on assignment.
                Dim myCalcTotalCargoCapacity As Integer = myReader1("AircraftMaxWeight") - myReader1("AircraftEmptyWeight") -
                                                         (myReader1("AircraftMaxFuelGallons") * myFuelWeight)
                myReader1.Close()
                ' Any failure of this update is swallowed. The cost step then reads whatever
                ' capacity the row already held.
                Try
                    Dim myCommand7 As New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftFuelStations = @fuelstations, AircraftMaxFuelGallons = @maxfuelgallons, AircraftTotalCargoCapacity = ROUND(@totalcargo,0) WHERE AircraftId = " + myAircraftID.ToString, myConn)
                    myCommand7.Parameters.Add("@fuelstations", Devart.Data.SQLite.SQLiteType.Int32).Value = myFuelStations
                    ' Max fuel is stored again, this time as the tank total converted to Integer,
                    ' so 40.6 becomes 41.
                    myCommand7.Parameters.Add("@maxfuelgallons", Devart.Data.SQLite.SQLiteType.Double).Value = CInt(myFuelTotal)
                    myCommand7.Parameters.Add("@totalcargo", Devart.Data.SQLite.SQLiteType.Double).Value = myCalcTotalCargoCapacity
                    myCommand7.ExecuteNonQuery()
                Catch
                End Try

                ' The row is read again so that the cost uses the values just written.
                myReader1 = myCommand.ExecuteReader()
                myReader1.Read()


                Dim myAircraftFuelType As Integer
                myAircraftFuelType = myReader1("AircraftFuelType")
                Dim myAircraftUsefulLoad As Single

                myAircraftUsefulLoad = myReader1("AircraftMaxWeight") - myReader1("AircraftEmptyWeight")

                ' The useful load is overwritten with the stored cargo capacity. UL1 therefore
                ' works out to cargo capacity plus empty weight, so 1630 and 4200 give (1630 +
                ' 1630) / 2 + 4200 = 5830.
                myAircraftUsefulLoad = myReader1("AircraftTotalCargoCapacity")

                Dim UL1 As Single
                UL1 = ((myAircraftUsefulLoad + myReader1("AircraftTotalCargoCapacity")) / 2) + myReader1("AircraftEmptyWeight")
                myReader1.Close()

                ' A fuel type of 0 is costed as 2. The cost is 200000 times fuel type times (UL1 /
                ' 2391) raised to 1.15. With UL1 = 2391 and fuel type 2 this gives 200000 * 2 * 1
                ' = 400000, and doubling UL1 multiplies the cost by about 2.22.
                If myAircraftFuelType = 0 Then myAircraftFuelType = 2
                Dim myCordLevel As Double = UL1 / 2391
                Dim myNewCost As Single = CInt(200000 * myAircraftFuelType * Math.Pow(Math.Abs(myCordLevel), 1.15))

                Dim myCmdEndCost As New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftCostNew = ROUND(@costnew,0) WHERE AircraftId = " + myAircraftID.ToString, myConn)
                myCmdEndCost.Parameters.Add("@costnew", Devart.Data.SQLite.SQLiteType.Double).Value = myNewCost
                myCmdEndCost.ExecuteNonQuery()
            Next
        Catch ex As Exception
            ' Reached on the first failure in any section, which ends the loop. Only the inner
            ' exception is shown when there is one.
            If ex.InnerException IsNot Nothing Then
                MsgBox(ex.InnerException.ToString)
            Else
                MsgBox(ex.ToString)
            End If
        End Try

        Try
            ' Errors while closing are ignored so that the last id set is still returned.
            myConn.Close()
        Catch

        End Try

        Return myAircraftID
    End Function

    ''' <summary>
    ''' Imports sections from an aircraft.cfg that holds everything itself, so speeds, weights,
    ''' contact points, stations, tanks and engines are all read from myFilename. Every [fltsim.N]
    ''' section is offered, with no user-selectable filter and no default-livery mapping. Returns -1
    ''' on cancel and otherwise the last id written. Exceptions reach the caller after the Finally
    ''' closes the connections. Range, fuel burn and filename are not written here.
    ''' </summary>
    Public Function parse_aircraft(myFilename As String) As Integer
        Dim blnFoundAircraft As Boolean = False


        Dim myAircraftID As Integer = 0
        Dim objReader As IO.StreamReader
        Dim strLineBuffer As String
        Dim myNumAircraft As Integer = 0
        Dim myAircraftCount As Integer = 0
        objReader = System.IO.File.OpenText(myFilename)
        strLineBuffer = objReader.ReadLine
        Do Until strLineBuffer Is Nothing
            If InStr(strLineBuffer.ToUpper, "[FLTSIM.") > 0 Then
                myNumAircraft = myNumAircraft + 1
            End If
            strLineBuffer = objReader.ReadLine
        Loop
        objReader.Close()

        Dim x As Integer = 0
        Dim varchoice As DialogResult
        Dim i As Integer = 0

        ' The arrays get one entry per section, so section number i also indexes textureName, and
        ' the thumbnail lookup below relies on that.
        For i = 0 To myNumAircraft - 1
            ReDim Preserve variantName(myAircraftCount)
            ReDim Preserve textureName(myAircraftCount)
            variantName(myAircraftCount) = Trim(getIniString("[fltsim." & i & "]", "ui_variation", myFilename))
            textureName(myAircraftCount) = Trim(getIniString("[fltsim." & i & "]", "texture", myFilename))

            myAircraftCount = myAircraftCount + 1
        Next

        '--- Ask for which variants to import for this aircraft.cfg
        '---    Piper PA-31
        '---    Airbus A300
        If myAircraftCount > 0 Then
            ' With no sections the dialog is skipped and the loop below runs zero times, so the
            ' function returns 0.
            Dim chooseVariants As New frmChooseVariants(variantName)
            chooseVariants.StartPosition = FormStartPosition.CenterParent
            varchoice = chooseVariants.ShowDialog
            If varchoice <> DialogResult.OK Then Return -1
        End If


        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        Dim myCmd As Devart.Data.SQLite.SQLiteCommand
        myConn.Open()

        '---  Now search the lines inside the aircraft.cfg to find the details we need
        '
        '--    ADD Needed information:    To AH2 database
        '--             maxweight (max_gross_weight)
        '--             emptyweight (empty_weight)
        '--             cruisespeed (reference speed)
        '--             flapdamagespeed (max speed for flaps extend 0)
        '--             geardamagespeed (max gear damage speed)
        '
        '--    ADD Needed information:    To AH2 database
        '--             altitude of contact points
        '
        '--    PARSE Needed informationL
        '--             Weights negative to aircraft empty_weight
        '--             Weights positive to aircraft max_gross_weight
        '--             AHTotalCargoCapacity = sum(station_load.1 - station_load.6) + 
        '--                                   (Center Fuel Tank weight + Main fuel tank weight) * 6.7 lbs

        Dim myACWeight As Single = 0.0F
        Dim myACBalance As Single = 0.0F
        Dim myBrake As Boolean = False
        Dim myNumEngines As Integer = 0
        Dim i1 As Integer = 0
        Dim myStr As String = ""
        Dim blnUserChoice As Boolean = False
        Dim myTitle, myManu, myUIVar, myType As String
        myTitle = ""

        myManu = ""
        myUIVar = ""
        myType = ""
        Dim myConnD As Devart.Data.SQLite.SQLiteConnection = Nothing
        Dim myConnF As Devart.Data.SQLite.SQLiteConnection = Nothing
        Dim myConn5 As Devart.Data.SQLite.SQLiteConnection = Nothing
        Try
        For i = 0 To myNumAircraft - 1
            blnUserChoice = False
            For x = 0 To variantName.Length - 1

                Console.WriteLine(variantName(x) + "   >>>   " + Trim(getIniString("[fltsim." & i & "]", "ui_variation", myFilename)))

                ' Compares the raw ui_variation text. The arrays were filled with the same raw
                ' text, so no mapping is needed on either side.
                If variantName(x) = Trim(getIniString("[fltsim." & i & "]", "ui_variation", myFilename)) Then
                    blnUserChoice = True
                    Exit For
                End If
            Next

            If Not blnUserChoice Then
                Continue For
            End If
            myTitle = ""
            myManu = ""
            myUIVar = ""
            myType = ""

            myTitle = Trim(getIniString("[fltsim." & i & "]", "title", myFilename))

            ' Manufacturer and type come from each section's ui_manufacturer and ui_type keys, so
            ' variants of one file can differ. Quotes are doubled here but double quotes are not
            ' removed.
            myManu = Trim(getIniString("[fltsim." & i & "]", "ui_manufacturer", myFilename))
            myUIVar = Trim(getIniString("[fltsim." & i & "]", "ui_variation", myFilename))
            myType = Trim(getIniString("[fltsim." & i & "]", "ui_type", myFilename))

            myTitle = Replace(myTitle, "'", "''")
            myManu = Replace(myManu, "'", "''")
            myUIVar = Replace(myUIVar, "'", "''")
            myType = Replace(myType, "'", "''")

            myCmd = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Aircraft " +
                                                        "WHERE AircraftTitle = @title AND " +
                                                        "AircraftUIVar = @uivar AND " +
                                                        "AircraftManufacturer = @manu AND " +
                                                        "AircraftType = @type AND AircraftFSVersion = @fsver", myConn)
            myCmd.Parameters.AddWithValue("@title", myTitle)
            myCmd.Parameters.AddWithValue("@uivar", myUIVar)
            myCmd.Parameters.AddWithValue("@manu", myManu)
            myCmd.Parameters.AddWithValue("@type", myType)
            myCmd.Parameters.AddWithValue("@fsver", myFSVer)

            Dim myreader As Devart.Data.SQLite.SQLiteDataReader = myCmd.ExecuteReader
            If myreader.HasRows Then
                myreader.Read()
                ' This UPDATE writes only the columns listed, so range, filename and image of an
                ' existing row stay as they were.
                myCmd.CommandText = "UPDATE Aircraft SET " +
                                 "AircraftTitle = @title, " +
                                 "AircraftManufacturer = @manu, " +
                                 "AircraftUIVar = @uivar, " +
                                 "AircraftType = @type, " +
                                 "AircraftIsDefault = @isdefault, " +
                                 "AircraftCruiseSpeed = @cruisespeed, " +
                                 "AircraftFlapDamageSpeed = @flapdamagespeed, " +
                                 "AircraftGearDamageSpeed = @geardamagespeed, " +
                                 "AircraftMaxWeight = @maxweight, " +
                                 "AircraftEmptyWeight = @emptyweight, " +
                                 "AircraftRetractable = @retractable, " +
                                 "AircraftFSVersion = @fsversion, " +
                                 "AircraftCargoPositions = @cargopositions, " +
                                 "AircraftNumEngines = @numEngines " +
                                 "WHERE AircraftId = " & myreader("AircraftId")
                myAircraftID = myreader("AircraftId")
            Else
                myCmd.CommandText = "INSERT INTO Aircraft " +
                                    "(AircraftTitle, AircraftManufacturer, " +
                                    "AircraftUIVar, AircraftType, " +
                                    "AircraftIsDefault, AircraftCruiseSpeed, " +
                                    "AircraftFlapDamageSpeed, AircraftGearDamageSpeed, " +
                                    "AircraftMaxWeight, AircraftEmptyWeight, " +
                                    "AircraftRetractable, AircraftFSVersion, " +
                                    "AircraftCargoPositions, AircraftImage, AircraftIsDeluxe, " +
                                    "AircraftNumEngines, AircraftFSVersion) " +
                                    "VALUES (@title, @manu, @uivar, @type, @isdefault, @cruisespeed, " +
                                    "@flapdamagespeed, @geardamagespeed, @maxweight, @emptyweight, " +
                                    "@retractable, @fsversion, @cargopositions, @image, 0, @numEngines, @fsver)"
                myAircraftID = 0
            End If
            myreader.Close()
            myreader = Nothing

            '---  Try entering into the database.
            If myAircraftID > 0 Then

            Else
                ' --- Get the aircraft thumbnail image
                Dim myPath As String = IO.Path.GetDirectoryName(myFilename)
                ' Indexed by section number i, which matches how the arrays were filled in this
                ' function.
                Dim myTexture As String = textureName(i)
                If myTexture = "" Then
                Else
                    myTexture = "." & myTexture
                End If
                myPath = myPath & "\" & "texture" & myTexture & "\" & "thumbnail.jpg"

                If System.IO.File.Exists(myPath) Then
                    Dim myImage As Bitmap

                    myImage = Image.FromFile(myPath, True)
                    myCmd.Parameters.Add(ImageToBlob("@image", myImage))
                Else
                    myCmd.Parameters.Add("@image", Devart.Data.SQLite.SQLiteType.Blob)
                End If
            End If
            myCmd.Parameters.Add("@isdefault", Devart.Data.SQLite.SQLiteType.Int32).Value = 0
            ' Every value from here on is read from the chosen file itself rather than from a
            ' flight_model.cfg beside it.
            myStr = getIniString("[Reference Speeds]", "cruise_speed", myFilename)
            If myStr = "" Then myStr = "0"
            myCmd.Parameters.Add("@cruisespeed", Devart.Data.SQLite.SQLiteType.Double).Value = CSng(myStr)

            myStr = getIniString("[flaps.0]", "damaging-speed", myFilename)
            If myStr = "" Then myStr = "0"
            myCmd.Parameters.Add("@flapdamagespeed", Devart.Data.SQLite.SQLiteType.Double).Value = CSng(myStr)

            myStr = getIniString("[flaps.0]", "blowout-speed", myFilename)
            If myStr = "" Then myStr = "0"
            myCmd.Parameters.Add("@geardamagespeed", Devart.Data.SQLite.SQLiteType.Double).Value = CSng(myStr)

            myCmd.Parameters.Add("@maxweight", Devart.Data.SQLite.SQLiteType.Double).Value = Math.Round(CSng(getIniString("[WEIGHT_AND_BALANCE]", "max_gross_weight", myFilename)), 0)
            Dim myEmptyWeight As Single = CSng(getIniString("[WEIGHT_AND_BALANCE]", "empty_weight", myFilename))
            If (myEmptyWeight < 0.0F) Or (myEmptyWeight = 0.0F) Then
                myEmptyWeight = CSng(getIniString("[WEIGHT_AND_BALANCE]", "max_gross_weight", myFilename))
            End If
            myCmd.Parameters.Add("@emptyweight", Devart.Data.SQLite.SQLiteType.Double).Value = myEmptyWeight

            Dim myindex2 As Integer = 0
            blnFoundAircraft = False
            x = 0

            Dim myDimensions As String
            For x = 0 To 21
                myDimensions = getIniString("[contact_points]", "point." & x, myFilename)

                If Not myDimensions = "" Then
                    Dim myStrList() As String = Split(myDimensions, ",")
                    For i1 = 0 To UBound(myStrList) - 1
                        myStrList(i1) = Trim(Replace(myStrList(i1), " ", ""))
                    Next


                    If Trim(myStrList(0)) = "" Then

                    Else
                        If CSng(myStrList(0)) = 1.0 Then
                            If UBound(myStrList, 1) > 13 Then

                                If CSng(myStrList(11)) > 0.0 Then
                                    blnFoundAircraft = True


                                End If
                            Else
                            End If
                        End If
                    End If

                End If 'myDimensions

            Next

            myCmd.Parameters.Add("@retractable", Devart.Data.SQLite.SQLiteType.Int32)
            If blnFoundAircraft = True Then
                myCmd.Parameters("@retractable").Value = 1
            Else
                myCmd.Parameters("@retractable").Value = 0
            End If

            myCmd.Parameters.Add("@fsversion", Devart.Data.SQLite.SQLiteType.Text).Value = myFSVer

            '  --  Query the list of cargo stations in the aircraft.cfg file, but don't enter them yet.            

            Dim myStations As Array = check_cargo_stations(myFilename)


            myCmd.Parameters.Add("@cargopositions", Devart.Data.SQLite.SQLiteType.Int32).Value = myStations.Length
            Dim myNumEngine As Integer = check_engine_num(myFilename)
            myCmd.Parameters.Add("@numEngines", Devart.Data.SQLite.SQLiteType.Int32).Value = myNumEngine
            ' The INSERT parameters stay on the command. Changing only the text to
            ' last_insert_rowid() on the same myConn returns the new id.
            If (myAircraftID = 0) Then
                myCmd.ExecuteNonQuery()
                myCmd.CommandText = "select last_insert_rowid() as id;"
                myAircraftID = myCmd.ExecuteScalar()
            Else
                myCmd.ExecuteNonQuery()
            End If
            ' Deletes and cargo inserts run on a separate connection that is opened for each
            ' section and closed after the cargo loop. They need the final id, which is why this
            ' step follows the insert.
            myConnD = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myConnD.Open()

            ' --- Clear any previous cargo/fuel positions so we don't get duplicates
            Dim myCmdD1 As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM Aircraft_Fuel " +
                                                    "WHERE Aircraft_Fuel_Aircraft = " & myAircraftID, myConnD)
            myCmdD1.ExecuteNonQuery()
            myCmdD1.CommandText = "DELETE FROM Aircraft_Cargo " +
                                    "WHERE Aircraft_Cargo_Aircraft = " & myAircraftID
            myCmdD1.ExecuteNonQuery()

            '---  Enter the cargo stations for this aircraft.
            Dim myACargoPos As Single
            Dim myCmdC1 As New Devart.Data.SQLite.SQLiteCommand("INSERT INTO Aircraft_Cargo " +
                                                  "(Aircraft_Cargo_Aircraft, " +
                                                  "Aircraft_Cargo_Station, " +
                                                  "Aircraft_Cargo_Weight) " +
                                                  "VALUES (@aircraft, @station, @weight)", myConnD)
            myCmdC1.Parameters.Add("@aircraft", Devart.Data.SQLite.SQLiteType.Int32)
            myCmdC1.Parameters.Add("@station", Devart.Data.SQLite.SQLiteType.Text)
            myCmdC1.Parameters.Add("@weight", Devart.Data.SQLite.SQLiteType.Double)

            ReDim Preserve myAirImport(i)
            myAirImport(i) = myAircraftID

            myACWeight = 0
            Dim j As Integer = 0


            For x = 0 To UBound(myStations)
                Dim myStation() As String
                myStation = Split(myStations(x), ",")
                myCmdC1.Parameters("@aircraft").Value = myAircraftID
                If UBound(myStation) > 0 Then
                    myCmdC1.Parameters("@station").Value = myStation(1)
                Else
                    myCmdC1.Parameters("@station").Value = x
                End If
                myStation(0) = Replace(myStation(0), """", "")
                myStation(0) = Trim(myStation(0))
                If InStr(myStation(0), " ") > 1 Then
                    Dim strTemp As String = Split(myStation(0), " ")(0)
                    myStation(0) = strTemp
                End If
                If Not IsNumeric(myStation(0)) Then
                    myStation(0) = "0"
                End If
                myCmdC1.Parameters("@weight").Value = CSng(Replace(Replace(myStation(0), """", ""), ".0.0", ".0"))
                myCmdC1.ExecuteNonQuery()
                myACWeight = myACWeight + CSng(Replace(myStation(0), ".0.0", ".0"))
                j = j + 1
            Next

            ' The fuel lines are gathered after the cargo connection closes, and they get their
            ' own connection below.
            myConnD.Close()
            ' --  20101006     Get the fuel position for this aircraft.
            Dim myFuelPositions As Array = check_fuel_positions(myFilename)
            myConnF = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myConnF.Open()
            Dim myCmdF1 As New Devart.Data.SQLite.SQLiteCommand("INSERT INTO Aircraft_Fuel " +
                                                 "(Aircraft_Fuel_Aircraft, " +
                                                 "Aircraft_Fuel_Station, " +
                                                 "Aircraft_Fuel_Amount) " +
                                                 "VALUES (@aircraft, @station, @amount)", myConnF)
            myCmdF1.Parameters.Add("@aircraft", Devart.Data.SQLite.SQLiteType.Int32)
            myCmdF1.Parameters.Add("@station", Devart.Data.SQLite.SQLiteType.Text)
            myCmdF1.Parameters.Add("@amount", Devart.Data.SQLite.SQLiteType.Double)

            Dim myFuelStations As Integer = 0
            Dim myFuelTotal As Single = 0.0
            If Not IsNothing(myFuelPositions) Then
                For x = 0 To UBound(myFuelPositions)
                    If myFuelPositions(x) <> "" And InStr(myFuelPositions(x), "Avgas") < 1 And InStr(myFuelPositions(x), "JetA") < 1 Then
                        Dim myFuelList() As String = Split(myFuelPositions(x), ",")

                        If myFuelList.Length > 1 Then
                            myCmdF1.Parameters("@aircraft").Value = myAircraftID
                            myCmdF1.Parameters("@station").Value = Replace(RTrim(LTrim(myFuelList(0))), vbTab, "")
                            If myManu = "Carenado" And myType = "Seneca II" Then
                                myFuelList(1) = Replace(myFuelList(1), "46.5.0", "46.5")
                            End If
                            myCmdF1.Parameters("@amount").Value = CSng(Replace(myFuelList(1), ".0.0", ".0"))
                            myCmdF1.ExecuteNonQuery()
                            myFuelTotal += CSng(Replace(myFuelList(1), ".0.0", ".0"))
                            myFuelStations = myFuelStations + 1
                        End If
                    End If
                Next
            End If
            myConnF.Close()

            ' Fuel total, fuel type and both row reads share this connection. The capacity and
            ' cost updates below go through myConn instead.
            myConn5 = New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            myConn5.Open()
            Dim myCommand5 As New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftMaxFuelGallons = @amount WHERE AircraftId = @myid", myConn5)
            myCommand5.Parameters.AddWithValue("@amount", myFuelTotal)

            myCommand5.Parameters.AddWithValue("@myid", myAircraftID)

            myCommand5.ExecuteNonQuery()

            Dim strFueltype As String = getIniString("[fuel]", "fuel_type", myFilename)
            If strFueltype = "" Then

                strFueltype = "2"
            End If

            Dim myCommand6 As New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftFuelType = @fueltype WHERE AircraftId = @myid", myConn5)

            myCommand6.Parameters.AddWithValue("@fueltype", strFueltype)
            myCommand6.Parameters.AddWithValue("@myid", myAircraftID)
            myCommand6.ExecuteNonQuery()

            Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftId = " & myAircraftID, myConn5)
            Dim myReader1 As Devart.Data.SQLite.SQLiteDataReader
            myReader1 = myCommand.ExecuteReader()

            myReader1.Read()
            Dim myFuelWeight As Single = 6.7
            If myReader1("AircraftFuelType") = 1 Then
                myFuelWeight = 6.0
            Else
                myFuelWeight = 6.7
            End If

            Dim myCalcTotalCargoCapacity As Integer = myReader1("AircraftMaxWeight") - myReader1("AircraftEmptyWeight") -
                                                     (myReader1("AircraftMaxFuelGallons") * myFuelWeight)
            myReader1.Close()
            Try
                ' Failures of this update are swallowed, as in parse_aircraft_FS.
                Dim myCommand7 As New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftFuelStations = @fuelstations, AircraftMaxFuelGallons = @maxfuelgallons, AircraftTotalCargoCapacity = ROUND(@totalcargo,0) WHERE AircraftId = " + myAircraftID.ToString, myConn)
                myCommand7.Parameters.Add("@fuelstations", Devart.Data.SQLite.SQLiteType.Int32).Value = myFuelStations
                myCommand7.Parameters.Add("@maxfuelgallons", Devart.Data.SQLite.SQLiteType.Double).Value = CInt(myFuelTotal)
                myCommand7.Parameters.Add("@totalcargo", Devart.Data.SQLite.SQLiteType.Double).Value = myCalcTotalCargoCapacity
                myCommand7.ExecuteNonQuery()
            Catch
            End Try

            myReader1 = myCommand.ExecuteReader()
            myReader1.Read()


            Dim myAircraftFuelType As Integer
            myAircraftFuelType = myReader1("AircraftFuelType")
            Dim myAircraftUsefulLoad As Single

            myAircraftUsefulLoad = myReader1("AircraftMaxWeight") - myReader1("AircraftEmptyWeight")

            myAircraftUsefulLoad = myReader1("AircraftTotalCargoCapacity")

            Dim UL1 As Single
            UL1 = ((myAircraftUsefulLoad + myReader1("AircraftTotalCargoCapacity")) / 2) + myReader1("AircraftEmptyWeight")


            myReader1.Close()
            myConn5.Close()

            ' The cost formula matches parse_aircraft_FS: 200000 times fuel type (0 counted as 2)
            ' times (UL1 / 2391) raised to 1.15.
            If myAircraftFuelType = 0 Then myAircraftFuelType = 2
            Dim myCordLevel As Double = UL1 / 2391
            Dim myNewCost As Single = CInt(200000 * myAircraftFuelType * Math.Pow(Math.Abs(myCordLevel), 1.15))

            Dim myCmdEndCost As New Devart.Data.SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftCostNew = ROUND(@costnew,0) WHERE AircraftId = " + myAircraftID.ToString, myConn)
            myCmdEndCost.Parameters.Add("@costnew", Devart.Data.SQLite.SQLiteType.Double).Value = myNewCost
            myCmdEndCost.ExecuteNonQuery()
        Next

        Finally
            ' Any exception still reaches the caller once the connections are closed.
            myConn.Close()
            ' Each extra connection is created only inside the loop, so it is Nothing if the loop
            ' never reached that point. Otherwise the last one created is closed here, which
            ' matters when an exception left it open.
            If myConnD IsNot Nothing Then myConnD.Close()
            If myConnF IsNot Nothing Then myConnF.Close()
            If myConn5 IsNot Nothing Then myConn5.Close()
        End Try
        Return myAircraftID
    End Function


    ''' <summary>
    ''' Returns a three-element array holding the title and ui_manufacturer of section [fltsim.0].
    ''' latestNum keeps its default of 0, so that section is the one read, and slot 2 is left as
    ''' Nothing.
    ''' </summary>
    Public Function get_aircraft_details(myFilename As String) As Object
        Dim myArray(2) As String
        Dim objReader As IO.StreamReader
        Dim strLineBuffer As String
        Dim myNumAircraft As Integer = -1
        objReader = System.IO.File.OpenText(myFilename)
        strLineBuffer = objReader.ReadLine
        Do Until strLineBuffer Is Nothing
            If InStr(strLineBuffer.ToUpper, "[FLTSIM.") > 0 Then

                ' Header lines starting with "//" are not counted.
                If Left(strLineBuffer.ToUpper, 2) <> "//" Then
                    myNumAircraft = myNumAircraft + 1
                End If

            End If
            strLineBuffer = objReader.ReadLine
        Loop
        objReader.Close()

        Dim latestNum As Integer

        Dim myUIVar As String = ""
        Try
            ' An exception while reading leaves the remaining slots as Nothing instead of reaching
            ' the caller.
            myArray(0) = Trim(getIniString("[fltsim." & latestNum & "]", "title", myFilename))
            myArray(1) = Trim(getIniString("[fltsim." & latestNum & "]", "ui_manufacturer", myFilename))
        Catch ex As Exception

        End Try
        Return myArray
    End Function

    ''' <summary>
    ''' Returns a four-element array: the title of [fltsim.0] without quotes, icao_manufacturer from
    ''' [general], and "1" or "0" in slot 2. Slot 3 is left as Nothing.
    ''' </summary>
    Public Function get_aircraft_details_FS(myFilename As String) As Object
        Dim myArray(3) As String
        Dim objReader As IO.StreamReader
        Dim strLineBuffer As String
        Dim myNumAircraft As Integer = -1
        Dim blnUserSelectable As Boolean = False
        objReader = System.IO.File.OpenText(myFilename)
        strLineBuffer = objReader.ReadLine
        Do Until strLineBuffer Is Nothing
            If InStr(strLineBuffer.ToUpper, "[FLTSIM.") > 0 Then

                If Left(strLineBuffer.ToUpper, 2) <> "//" Then
                    myNumAircraft = myNumAircraft + 1
                End If

            End If
            ' The flag is set per file, not per section. It needs the exact upper-cased text
            ' "ISUSERSELECTABLE = 1" with single spaces, so "isUserSelectable=1" leaves it "0".
            If InStr(strLineBuffer.ToUpper, "ISUSERSELECTABLE = 1") Then
                blnUserSelectable = True
            End If
            strLineBuffer = objReader.ReadLine
        Loop
        objReader.Close()

        Dim latestNum As Integer

        Dim myUIVar As String = ""
        Try
            myArray(0) = Trim(getIniString("[fltsim." & latestNum & "]", "title", myFilename))
            myArray(0) = Replace(myArray(0), """", "")
            myArray(1) = Trim(getIniString("[general]", "icao_manufacturer", myFilename))
            If blnUserSelectable Then
                myArray(2) = "1"
            Else
                myArray(2) = "0"
            End If

        Catch ex As Exception

        End Try
        Return myArray
    End Function

    ''' <summary>
    ''' Returns the value of myKey from the first section whose header text appears in a line,
    ''' comparing both in upper case. Returns "" when the section or key is missing or its lines are
    ''' too short. The file is reopened and rescanned on each call.
    ''' </summary>
    Public Function getIniString(mySection As String, myKey As String, myFilename As String, Optional l As Integer = 0) As String
        Dim objReader As IO.StreamReader
        Dim strReturn As String
        Dim current As Integer = -1
        Dim myFuelPositions() As Object = Nothing

        Dim i As Integer = 0


        mySection = UCase(mySection)
        myKey = UCase(myKey)

        objReader = System.IO.File.OpenText(myFilename)

        Dim strLineBuffer As String

        strLineBuffer = objReader.ReadLine
        Do Until strLineBuffer Is Nothing

            ' mySection includes its brackets, so "[FLTSIM.1]" does not match a "[FLTSIM.10]"
            ' header, but it does match anywhere inside a line. Lines starting with "//" are
            ' ignored, and only the first matching section is collected.
            If (InStr(UCase(strLineBuffer), mySection) > 0) And (Left(strLineBuffer, 2) <> "//") Then

                strLineBuffer = objReader.ReadLine

                ' Collection stops at a line whose trimmed text starts with "[". It also stops
                ' at the end of the file, after the file's final line has been
                ' collected.
                Do While strLineBuffer IsNot Nothing AndAlso Left(Trim(strLineBuffer), 1) <> "["
                    If (strLineBuffer <> vbCrLf) Or (strLineBuffer <> "") Then
                        ReDim Preserve myFuelPositions(i)

                        myFuelPositions(i) = strLineBuffer
                        i = i + 1
                    End If

                    strLineBuffer = objReader.ReadLine
                Loop

                Exit Do
            End If
            strLineBuffer = objReader.ReadLine
        Loop
        objReader.Close()

        If myFuelPositions Is Nothing Then
            Return ""
        Else
            ' --- Blank lines, including one at the end of the section, are skipped by the length check
            ' --- Not really needed, but nice for thoroughness
            For i = 0 To UBound(myFuelPositions)

                If Len(myFuelPositions(i).ToString) > 2 Then
                    If InStr(myFuelPositions(i), "=") > 0 Then

                        ' The key is the text before the first "=", upper-cased, with tabs and
                        ' surrounding spaces removed. For example, "  Cruise_Speed<tab>= 180"
                        ' matches CRUISE_SPEED.
                        Dim Str1 As String = UCase(RTrim(Left(myFuelPositions(i), (InStr(myFuelPositions(i), "=")) - 1)))
                        Str1 = Replace(Str1, vbTab, "")
                        Str1 = Trim(Str1)

                        If Str1 = myKey Then
                            ' A TITLE value keeps its spaces and quotes, so title = "My Plane" //
                            ' note returns "My Plane" with the quotes still on, and the callers
                            ' strip them.
                            If myKey = "TITLE" Then
                                Str1 = Replace(Right(myFuelPositions(i), Len(myFuelPositions(i)) - InStr(myFuelPositions(i), "=")), """", """")
                            Else
                                ' Other keys lose their quotes and keep only the text before the
                                ' first space, so cruise_speed = 180.0 ; knots returns 180.0, and
                                ' a comma-separated list with spaces returns its first item.
                                Str1 = Replace(Right(myFuelPositions(i), Len(myFuelPositions(i)) - InStr(myFuelPositions(i), "=")), """", "")
                                Str1 = Trim(Str1)
                                Dim strArray() As String
                                strArray = Split(Str1, " ")
                                If strArray.Count > 1 Then
                                    Str1 = strArray(0)
                                End If
                            End If

                            ' "//" is checked before ";". Either marker cuts the value at its
                            ' position, and the remainder is then trimmed.
                            If InStr(Str1, "//") <> 0 Then
                                Str1 = RTrim(Left(Str1, InStr(Str1, "//") - 1))
                            ElseIf InStr(Str1, ";") <> 0 Then
                                Str1 = RTrim(Left(Str1, InStr(Str1, ";") - 1))
                            End If
                            Str1 = Trim(Str1)
                            Return Str1

                        End If

                    End If 'has equal

                End If
            Next


            '**  Needed only as we are reading only the information we need from the .cfg file...
            '**    Having less than 2 isn't enough to get the information we need
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Returns one string per non-commented line containing "STATION_LOAD.": the first comma field
    ''' after its last "=", with ",name" appended from the station_name lines in the same order. For
    ''' station_load.0 = "170, -2.0, 0.0, 0.0", the entry starts as "170 with the leading quote,
    ''' which callers remove. With no load lines the result is a single empty string.
    ''' </summary>
    Public Function check_cargo_stations(myfilename As String) As Array
        Dim objReader As IO.StreamReader
        Dim strLineBuffer, myStr As String
        Dim i, x As Integer
        Dim myCargoPos() As Array
        i = 0
        objReader = System.IO.File.OpenText(myfilename)

        strLineBuffer = objReader.ReadLine

        Dim myArray(0) As String
        myArray(0) = ""
        i = 0
        Do Until strLineBuffer Is Nothing
            If InStr(strLineBuffer.ToUpper, "STATION_LOAD.") > 0 Then

                If Left(strLineBuffer.ToUpper, 2) <> "//" Then
                    ReDim Preserve myArray(i)
                    Dim myList As Object = Split(strLineBuffer, ",")
                    myStr = Right(myList(0), Len(myList(0)) - (InStrRev(myList(0), "=")))
                    myStr = Trim(Replace(myStr, "=", ""))
                    myArray(i) = myStr

                    i = i + 1
                End If

            End If
            strLineBuffer = objReader.ReadLine
        Loop

        objReader.Close()

        ' The second pass reopens the file and pairs the i-th name line with the i-th load entry.
        ' Names and loads must therefore appear in the same order, and there must be no more names
        ' than loads.
        objReader = System.IO.File.OpenText(myfilename)

        strLineBuffer = objReader.ReadLine
        i = 0


        Do Until strLineBuffer Is Nothing
            If InStr(strLineBuffer.ToUpper, "STATION_NAME.") > 0 Then
                If Left(strLineBuffer.ToUpper, 2) <> "//" Then

                    Dim myList As Object = Split(strLineBuffer, "=")
                    ' Uses the text between the first and second "=" with quotes removed, so
                    ' station_name.0 = "Pilot" appends ",Pilot".
                    myStr = Replace(myList(1), """", "")
                    myStr = Trim(myStr)
                    myArray(i) = myArray(i) + "," + myStr

                    i = i + 1
                End If
            End If
            strLineBuffer = objReader.ReadLine
        Loop

        objReader.Close()


        Return myArray
    End Function

    ''' <summary>
    ''' Returns tank entries from [FUEL] sections as "Name,capacity", where capacity is the fourth
    ''' comma field. They are ordered LeftMain, RightMain, LeftAux, RightAux, LeftTip, RightTip,
    ''' External1, External2, Center1, Center2, Center3, then Center. Returns Nothing when no tank
    ''' line is collected.
    ''' </summary>
    Public Function check_fuel_positions(myfilename As String) As Array
        Dim myFuelPositions() As String = Nothing
        Dim objReader As IO.StreamReader
        Dim strLineBuffer As String
        Dim i As Integer = 0
        Dim x As Integer = 0
        Dim n As Integer = 0

        objReader = System.IO.File.OpenText(myfilename)
        Dim test As Boolean = False

        strLineBuffer = objReader.ReadLine
        Do Until strLineBuffer Is Nothing

            ' The header is matched anywhere in a line, ignoring case. After the inner loop stops
            ' at a "[" line, the outer ReadLine moves past that line, so a directly following
            ' [FUEL] header would be missed.
            If strLineBuffer.ToUpper.Contains("[FUEL]") Then

                strLineBuffer = objReader.ReadLine

                ' The [FUEL] section ends at a line starting with "[" in column one, or at the
                ' end of the file, after the file's last line has been processed.
                Do Until strLineBuffer Is Nothing OrElse Left(strLineBuffer, 1) = "["

                    ' Comment lines, lines without "=", the listed non-tank keys and blank lines
                    ' are ignored. Of the rest, only lines starting with CENT, LEFT, EXTE or RIGH
                    ' in any case are kept, with any trailing "//" comment cut off.
                    If Left(strLineBuffer, 2) = "//" Then
                    ElseIf InStr(strLineBuffer, "=") = 0 Or InStr(strLineBuffer, "fuel_type") > 0 _
                        Or InStr(strLineBuffer, "number_of_tank_selectors") > 0 _
                        Or InStr(strLineBuffer, "engine_driven_pump") Or InStr(strLineBuffer, "electric_pump") _
                        Or InStr(strLineBuffer, "fuel_dump_rate") _
                        Or strLineBuffer = "" Or strLineBuffer = vbCrLf Then   ' Do nothing with these lines
                    Else
                        If Left(strLineBuffer, 4).ToUpper = "CENT" Or Left(strLineBuffer, 4).ToUpper = "LEFT" Or
                    Left(strLineBuffer, 4).ToUpper = "EXTE" Or Left(strLineBuffer, 4).ToUpper = "RIGH" Then
                            ReDim Preserve myFuelPositions(x)
                            If InStr(strLineBuffer, "//") <> 0 Then
                                strLineBuffer = RTrim(Left(strLineBuffer, InStr(strLineBuffer, "//") - 1))
                            End If
                            myFuelPositions(x) = strLineBuffer
                            x = x + 1
                        End If
                    End If

                    strLineBuffer = objReader.ReadLine

                Loop

            End If

            strLineBuffer = objReader.ReadLine
        Loop

        objReader.Close()
        ' Each pass moves the lines with one prefix into myAval and blanks them in the source, so
        ' no line is taken twice. Center comes last so that Center1 to Center3 are placed by their
        ' own passes first. A line matching none of the prefixes, such as "LeftOuter = ...", is
        ' not carried over, and if nothing matches myAval keeps a single Nothing slot.
        Dim myAval(0) As String
        i = 0
        n = 0
        If Not IsNothing(myFuelPositions) Then

            For i = 0 To myFuelPositions.Length - 1
                If Left(myFuelPositions(i), 8).ToUpper = "LeftMain".ToUpper Then
                    ReDim Preserve myAval(n)
                    myAval(n) = myFuelPositions(i)
                    myFuelPositions(i) = ""
                    n = n + 1
                End If
            Next

            For i = 0 To myFuelPositions.Length - 1
                If Left(myFuelPositions(i), 9).ToUpper = "RightMain".ToUpper Then
                    ReDim Preserve myAval(n)
                    myAval(n) = myFuelPositions(i)
                    myFuelPositions(i) = ""
                    n = n + 1
                End If
            Next

            For i = 0 To myFuelPositions.Length - 1
                If Left(myFuelPositions(i), 7).ToUpper = "LeftAux".ToUpper Then
                    ReDim Preserve myAval(n)
                    myAval(n) = myFuelPositions(i)
                    myFuelPositions(i) = ""
                    n = n + 1
                End If
            Next

            For i = 0 To myFuelPositions.Length - 1
                If Left(myFuelPositions(i), 8).ToUpper = "RightAux".ToUpper Then
                    ReDim Preserve myAval(n)
                    myAval(n) = myFuelPositions(i)
                    myFuelPositions(i) = ""
                    n = n + 1
                End If
            Next

            For i = 0 To myFuelPositions.Length - 1
                If Left(myFuelPositions(i), 7).ToUpper = "LeftTip".ToUpper Then
                    ReDim Preserve myAval(n)
                    myAval(n) = myFuelPositions(i)
                    myFuelPositions(i) = ""
                    n = n + 1
                End If
            Next

            For i = 0 To myFuelPositions.Length - 1
                If Left(myFuelPositions(i), 8).ToUpper = "RightTip".ToUpper Then
                    ReDim Preserve myAval(n)
                    myAval(n) = myFuelPositions(i)
                    myFuelPositions(i) = ""
                    n = n + 1
                End If
            Next

            For i = 0 To myFuelPositions.Length - 1
                If Left(myFuelPositions(i), 9).ToUpper = "External1".ToUpper Then
                    ReDim Preserve myAval(n)
                    myAval(n) = myFuelPositions(i)
                    myFuelPositions(i) = ""
                    n = n + 1
                End If
            Next

            For i = 0 To myFuelPositions.Length - 1
                If Left(myFuelPositions(i), 9).ToUpper = "External2".ToUpper Then
                    ReDim Preserve myAval(n)
                    myAval(n) = myFuelPositions(i)
                    myFuelPositions(i) = ""
                    n = n + 1
                End If
            Next

            For i = 0 To myFuelPositions.Length - 1
                If Left(myFuelPositions(i), 7).ToUpper = "Center1".ToUpper Then
                    ReDim Preserve myAval(n)
                    myAval(n) = myFuelPositions(i)
                    myFuelPositions(i) = ""
                    n = n + 1
                End If
            Next

            For i = 0 To myFuelPositions.Length - 1
                If Left(myFuelPositions(i), 7).ToUpper = "Center2".ToUpper Then
                    ReDim Preserve myAval(n)
                    myAval(n) = myFuelPositions(i)
                    myFuelPositions(i) = ""
                    n = n + 1
                End If
            Next

            For i = 0 To myFuelPositions.Length - 1
                If Left(myFuelPositions(i), 7).ToUpper = "Center3".ToUpper Then
                    ReDim Preserve myAval(n)
                    myAval(n) = myFuelPositions(i)
                    myFuelPositions(i) = ""
                    n = n + 1
                End If
            Next

            For i = 0 To myFuelPositions.Length - 1
                If Left(myFuelPositions(i), 6).ToUpper = "Center".ToUpper Then
                    ReDim Preserve myAval(n)
                    myAval(n) = myFuelPositions(i)
                    myFuelPositions(i) = ""
                    n = n + 1
                End If
            Next

            myFuelPositions = myAval
            '   Keep the tank name and its capacity (4th item)

            Dim myMList() As String
            Dim myCount As Integer = 0
            ' For example, "LeftMain = -3.0, -8.0, 0.0, 40.0, 0.0" becomes "LeftMain,40.0".
            ' Entries with fewer than five comma fields are not rewritten, and rewritten entries
            ' are packed from index 0 of the same array.
            For x = 0 To UBound(myFuelPositions)

                Dim myPart As Object = Split(myFuelPositions(x), "=")
                Dim mySplit As Object = Split(myFuelPositions(x), ",")
                If UBound(mySplit) > 3 Then
                    myFuelPositions(myCount) = RTrim(myPart(0)) + "," + Trim(mySplit(3))
                    myCount = myCount + 1
                End If
            Next
        End If

        Return myFuelPositions
    End Function

    ''' <summary>
    ''' Counts non-commented lines whose upper-cased text contains "ENGINE.", so engine.0 and
    ''' engine.1 lines give 2. Any other line containing that text is counted as well.
    ''' </summary>
    Public Function check_engine_num(myfilename As String) As Integer
        Dim myNum As Integer = 0
        Dim objReader As IO.StreamReader
        objReader = System.IO.File.OpenText(myfilename)
        Dim strLineBuffer As String = objReader.ReadLine
        Dim myNumEngines As Integer = 0
        Do Until strLineBuffer Is Nothing
            If InStr(strLineBuffer.ToUpper, "ENGINE.") > 0 Then

                If Left(strLineBuffer.ToUpper, 2) <> "//" Then
                    myNumEngines = myNumEngines + 1
                End If

            End If
            strLineBuffer = objReader.ReadLine
        Loop

        objReader.Close()

        myNum = myNumEngines

        Return myNum

    End Function


End Module
