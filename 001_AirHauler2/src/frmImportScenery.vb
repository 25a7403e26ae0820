' Imports flight-simulator airport scenery into the static SQLite airport database and then closes
' player bases whose airports are gone. The button handler picks one of two importers. The classic
' path hands scenery.cfg to BglFiles.loadAirports, while the MFS path reads the Local= folders of
' scenery.cfg itself, parses each BGL with BglFile and fills "TT" placeholder names from
' ttdata.txt, which striptt.exe writes. Both paths then clear AirportFound, walk the resulting
' airport dictionary to insert or update Airport rows and rebuild Gate and Runway rows, and
' finally check every Base row in the player database. The form fields newCount and updateCount
' accumulate across both paths and feed the closing summary.
Imports Devart.Data.SQLite
Imports System.IO
Imports sz.BglAnalyser
Imports System.Linq
Imports DevExpress.XtraEditors

Public Class frmImportScenery

    Dim airportCount As Integer = 0
    ''' <summary>
    ''' Incremented once per airport whose ID is not above zero. As a form field it is not reset
    ''' when an import starts, so a second run on the same form instance adds to the first.
    ''' </summary>
    Dim newCount As Integer = 0
    ''' <summary>
    ''' Incremented only for existing airports whose position, elevation, runway or gate count
    ''' differ from the scenery. A forced rewrite of an unchanged airport does not count here.
    ''' </summary>
    Dim updateCount As Integer = 0
    ''' <summary>
    ''' Set to a BglFileProgress delegate bound to BglFileProgress just before the BGL phase of
    ''' either importer.
    ''' </summary>
    Private mydelegate As BglFiles.BglFileProgress
    Private myerror As BglFiles.BglFileException

    ''' <summary>
    ''' Runs an importer only after the user confirms the warning with OK. is_MFS decides which
    ''' importer runs, and each branch exits right after its importer returns.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' The warning matters because the last step of both importers closes every player base
        ' whose ICAO no longer resolves to an airport.
        Dim result As DialogResult = XtraMessageBox.Show("If importing scenery after removing scenery from FS, ensure aircraft are no longer at removed airports!", "Before you import!", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        If result = DialogResult.OK Then
            If is_MFS Then
                do_import_scenery_MFS()
                Exit Sub
            Else
                do_import_scenery()
                Exit Sub
            End If


        End If


    End Sub

    ''' <summary>
    ''' Callback wrapped in a BglFileException delegate and passed to loadAirports. It only logs the
    ''' file and message to the console. With no declared return type it returns Object, here the
    ''' value 0.
    ''' </summary>
    Public Function handle_bgl_exception(file As String, err As String)
        Console.WriteLine(file + ">>>> " + err)
        Return 0
    End Function

    ''' <summary>
    ''' Callback wrapped in a BglFileWrongType delegate for loadAirports. It logs the offending file
    ''' name and returns 0 as Object.
    ''' </summary>
    Public Function handle_bgl_wrong(file As String)
        Console.WriteLine("Wrong > " + file)
        Return 0
    End Function
    ''' <summary>
    ''' Classic importer. It resolves the scenery.cfg path for myFSVer (asking the user under
    ''' WideFS) and lets BglFiles.loadAirports fill a DirAirportData dictionary. It then upserts
    ''' each airport with its gates and runways over one open static connection and closes bases in
    ''' the player database whose airport is missing.
    ''' </summary>
    Public Sub do_import_scenery()

        Console.WriteLine(">>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>  IMPORT START >>>>>>>>>>>>>>>>>>>>>>>>>>>>>>> " + Now.ToLongTimeString)

        ' Starts from the machine-wide application data folder. Each simulator branch below
        ' appends its own relative scenery.cfg path.
        Dim myscen As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)


        ' For X:SE the SE path is kept only if the file exists there. Otherwise the path is
        ' rebuilt from the base folder with the plain FSX path.
        If myFSVer = "X:SE" Then
            myscen += "\Microsoft\FSX-SE\scenery.cfg"
            If File.Exists(myscen) Then


            Else
                myscen = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
                myscen += "\Microsoft\FSX\scenery.cfg"
            End If

        ElseIf myFSVer = "X" Then
            myscen += "\Microsoft\FSX\scenery.cfg"
        ElseIf myFSVer = "P3D3" Then
            myscen += "\Lockheed Martin\Prepar3D v3\scenery.cfg"
        ElseIf myFSVer = "P3D2" Then
            myscen += "\Lockheed Martin\Prepar3D v2\scenery.cfg"
        ElseIf myFSVer = "P3D" Then
            myscen += "\Lockheed Martin\Prepar3D\scenery.cfg"
        ElseIf myFSVer = "P3D4" Then
            myscen += "\Lockheed Martin\Prepar3D v4\scenery.cfg"
        ElseIf myFSVer = "XP" Then
            ' The XP branch replaces the whole value with a folder under the simulator install
            ' path, not a cfg file.
            myscen = myFSPath + "\Resources\default scenery"
        ElseIf is_MFS Then
            ' Reached only when myFSVer matches none of the earlier versions and is_MFS is set.
            myscen = myAppPath + "BGL\scenery.cfg"
        Else
            myscen += "\Microsoft\FSX\scenery.cfg"
        End If

        ' Makes sure the BGL working folder under the app path exists before getfolders.exe is
        ' pointed at a file inside it.
        If is_MFS Then
            If Directory.Exists(myAppPath + "BGL") Then
            Else
                Directory.CreateDirectory(myAppPath + "BGL")
            End If
        End If

        ' Runs getfolders.exe with the BGL\scenery.cfg path as its argument. Standard output is
        ' read to the end before WaitForExit so the child cannot stall on a full pipe. The text is
        ' not used afterwards, and any failure to start is swallowed.
        If is_MFS Then
            Try
                Dim getFolders As New Process
                getFolders.StartInfo.UseShellExecute = False
                getFolders.StartInfo.RedirectStandardOutput = True
                getFolders.StartInfo.FileName = Application.StartupPath + "\getfolders.exe "
                getFolders.StartInfo.Arguments = myAppPath + "BGL\scenery.cfg"
                getFolders.Start()
                Dim folderOutput As String = getFolders.StandardOutput.ReadToEnd()
                getFolders.WaitForExit()
            Catch ex As Exception
            End Try
        End If

        Dim newFileName As String = ""

        ' And binds tighter than Or, so this reads myscen = "" Or (isWideFS And Not is_MFS). Every
        ' branch above leaves myscen non-empty, so in practice the file dialog appears only for
        ' WideFS on a non-MFS simulator.
        If myscen = "" Or isWideFS And Not is_MFS Then
            If Not isWideFS Then
                ' Without WideFS the user is only informed. With WideFS, Cancel leaves the method
                ' before anything has been written.
                MessageBox("AirHauler was unable to find your Scenery.Cfg file - please select it manually!", "Scenery.cfg not found!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                If MessageBox("AirHauler will now ask you for your Scenery.Cfg file on the Flight Simulator machine", "Scenery.cfg file path required", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.Cancel Then
                    Exit Sub
                End If
            End If

            ' The user picks scenery.cfg by hand. Cancelling the dialog exits before any database
            ' change.
            OpenFileDialog1.Title = "Select Scenery.cfg File"
            OpenFileDialog1.FileName = "scenery.cfg"
            OpenFileDialog1.InitialDirectory = "C:\"
            OpenFileDialog1.Filter = "Scenery CFG (*.cfg)|*.cfg"
            Dim result As DialogResult = OpenFileDialog1.ShowDialog()
            If result = DialogResult.OK Then
                newFileName = OpenFileDialog1.FileName
            Else
                Exit Sub
            End If
        Else
            ' The automatically resolved path is used unchanged when no dialog was needed.
            newFileName = myscen
        End If

        Label1.Text = "Status: Step 1 of 4 - Importing Scenery... Please wait"
        ' The button is disabled because DoEvents is pumped throughout the import, and a second
        ' click could otherwise start another run on the same form.
        Me.SimpleButton1.Enabled = False

        Dim step1 As DateTime = Now()

        'Main importer start....

        'BGL Importing Start >>>>>>>>>>

        mydelegate = New BglFiles.BglFileProgress(AddressOf BglFileProgress)

        ' Holds the chosen cfg path (or the XP folder), passed as the first argument to
        ' loadAirports.
        Dim airportDirectory As String = newFileName
        Dim fsDirectory As String = myFSPath

        ' Under WideFS the install path is taken from the simulator executable the user picks on
        ' the network. Cancelling either prompt or choosing a missing file aborts before the
        ' import.
        If isWideFS And Not is_MFS Then
            If MsgBox("AirHauler will now ask you for your Flight Simulator installation path on the network", MsgBoxStyle.OkCancel, AppName + " - Flight Simulator Path required") = MsgBoxResult.Cancel Then Exit Sub
            OpenFileDialog1.Title = "Select FS path File"
            ' Only preselects the expected executable name in the dialog. Any .exe can still be
            ' chosen.
            If myFSVer = "X" Or myFSVer = "X:SE" Then
                OpenFileDialog1.FileName = "fsx.exe"
            ElseIf myFSVer = "XP" Then
                OpenFileDialog1.FileName = "X-Plane.exe"
            Else
                OpenFileDialog1.FileName = "Prepar3d.exe"
            End If
            OpenFileDialog1.InitialDirectory = "C:\"
            OpenFileDialog1.Filter = "Executable Files (*.exe)|*.exe"
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                fsDirectory = OpenFileDialog1.FileName
            Else
                Exit Sub
            End If
            If Not File.Exists(fsDirectory) Then
                MsgBox("Flight Simulator path invalid - aborting import!", MsgBoxStyle.Exclamation, AppName + " - incorrect path!")
                Exit Sub
            End If
            ' Cuts the path after the last backslash, keeping that backslash: "D:\Sim\fsx.exe"
            ' becomes "D:\Sim\". If the path had no backslash, InStrRev gives 0, the result is "",
            ' and the check below appends "\".
            fsDirectory = Strings.Left(fsDirectory, InStrRev(fsDirectory, "\"))
            If Strings.Right(fsDirectory, 1) <> "\" Then
                fsDirectory += "\"
            End If
        End If

        Dim fsver As String = myFSVer
        ' "X:SE" contains a colon, which is not allowed in a Windows folder name, so it is stored
        ' as "XSE". The output folder becomes myAppPath + "BGL\XSE\".
        If fsver = "X:SE" Then
            fsver = "XSE"
        End If
        Dim toDirectory As String = myAppPath + "BGL\" + fsver + "\"

        If Directory.Exists(myAppPath + "BGL\" + fsver + "\") Then
        Else
            Directory.CreateDirectory(myAppPath + "BGL\" + fsver + "\")
        End If

        ' Dictionary from key to BglAirportData that loadAirports fills and the update loop below
        ' walks.
        Dim airports As DirAirportData = New DirAirportData
        Dim parkingLoadMode As BglFiles.LoadMode = BglFiles.LoadMode.AirportNoNamesOrILS

        Dim status As BglFiles.BglFileStatus
        Dim setstatus As BglFiles.BglFileOK
        Dim setwrongtype As BglFiles.BglFileWrongType
        Dim errfunction As BglFiles.BglFileException

        ' Both callbacks only log to the console, so a failing or wrong-type BGL does not stop
        ' loadAirports from the caller's side.
        errfunction = New BglFiles.BglFileException(AddressOf handle_bgl_exception)
        setwrongtype = New BglFiles.BglFileWrongType(AddressOf handle_bgl_wrong)

        ' Fills airports from the cfg and install paths. Progress goes through mydelegate to
        ' BglFileProgress, which redraws the progress bar itself.
        BglFiles.loadAirports(airportDirectory, fsDirectory, toDirectory, airports, _
        parkingLoadMode, mydelegate, status, setstatus, setwrongtype, errfunction)

        'BGL Import End <<<<<<<<<<<<<<<<<<<<<<

        Dim updateArpt As Boolean = False
        Dim RunwayLen As Single = 0
        Dim hasILS As Boolean = False
        Dim hasLights As Boolean = False
        Dim gate As Integer = 0
        Dim lastid As Integer = 0
        Dim runwayRecip As Integer = 0
        Dim airport_surface_excluded As Boolean = False
        Dim surface_excluded As Integer

        ProgressBarControl1.Properties.Minimum = 0
        ' The Maximum set here is replaced with airports.Count before the update loop starts. With
        ' an empty dictionary it would be -1 at this point.
        ProgressBarControl1.Properties.Maximum = airports.Count - 1
        ProgressBarControl1.EditValue = 0

        Label1.Text = "Status: Step 2 of 4 - Updating Airports... Please wait"

        ' One static-database connection stays open for the whole update loop and is shared by
        ' both commands created here.
        Dim connection As SQLiteConnection = New SQLiteConnection(myStaticConnectionString)
        Dim command As SQLiteCommand = New SQLiteCommand("", connection)
        connection.Open()
        Try
            ' Every airport row is marked not found before the loop. Each airport written below
            ' has Found set to True before Save. A failure of this statement is swallowed and the
            ' import continues.
            command.CommandText = "UPDATE Airport SET AirportFound = 0"
            command.ExecuteNonQuery()
        Catch

        End Try

        ' Second command on the same connection, used for the deletes and count queries. The
        ' inserts in this importer go through command.
        Dim rwy_command As SQLiteCommand = New SQLiteCommand("", connection)

        Dim cmdText As String = ""
        Dim myLatS As String
        Dim myLonS As String

        ProgressBarControl1.Properties.Maximum = airports.Count
        Dim ctr As Integer = 0

        ' The dictionary order decides the write order. The progress counter ctr advances once per
        ' entry whatever happens inside the Try.
        For Each kvp As KeyValuePair(Of String, BglAirportData) In airports

            ' These flags are declared outside the loop, so they are reset for each airport to
            ' keep one airport's runway, ILS or lights state from leaking into the next.
            updateArpt = False
            hasILS = False
            hasLights = False
            RunwayLen = 0
            airport_surface_excluded = False

            Try
                ' IsDBNull is true only for DBNull.Value, so this test passes any ICAO that is an
                ' ordinary value or Nothing.
                If Not (IsDBNull(kvp.Value.ICAO)) Then

                    ' An Airport loaded by ICAO with ID > 0 is treated as an existing row.
                    ' Otherwise the airport is handled as new.
                    Dim arpt As Airport = New Airport(kvp.Value.ICAO)
                    Dim alt_arpt As BglAirportData = kvp.Value

                    If arpt.ID > 0 Then
                        ' Existing airports are updated only when CheckEdit1 is ticked. The
                        ' comparison halves RwyIx.Count and converts it with CInt, which rounds
                        ' halves to even: 4 entries match a stored 2, and 5 entries (2.5) also
                        ' match 2.
                        If Me.CheckEdit1.Checked Then
                            'default to see if any changes are needed

                            If arpt.Lat = alt_arpt.lat And arpt.Lon = alt_arpt.lon And arpt.Alt = alt_arpt.elevInFt And arpt.Runways = CInt(alt_arpt.RwyIx.Count / 2) And arpt.Gates = alt_arpt.ParkIx.Count Then
                                updateArpt = False
                                ' Force Update rewrites an unchanged airport but leaves
                                ' updateCount alone, so the summary counts only real changes.
                                If chkForceUpdate.Checked Then
                                    updateArpt = True

                                End If

                            Else
                                updateArpt = True

                                updateCount += 1
                            End If
                        Else
                            updateArpt = False
                        End If
                    Else
                        'new airport
                        If IsDBNull(alt_arpt.ICAO) Then
                            updateArpt = False
                        Else
                            ' A new airport is always written, subject to the same IsDBNull test
                            ' as above.
                            updateArpt = True


                            newCount += 1

                        End If


                    End If

                    If updateArpt And Not IsDBNull(alt_arpt.ICAO) Then


                        ' The scenery coordinate text is stripped of apostrophes so it can sit
                        ' between SQL single quotes. Asterisks become spaces and commas become
                        ' dots. Gates and runways below get the same treatment.
                        myLatS = Replace(alt_arpt.LatitudeString, "'", "")
                        myLonS = Replace(alt_arpt.LongitudeString, "'", "")

                        myLatS = Replace(myLatS, "*", " ")
                        myLonS = Replace(myLonS, "*", " ")

                        myLatS = Replace(myLatS, ",", ".")
                        myLonS = Replace(myLonS, ",", ".")

                        'New block starts here

                        arpt.ICAO = alt_arpt.ICAO
                        arpt.Name = alt_arpt.name
                        arpt.City = alt_arpt.city
                        arpt.Country = alt_arpt.country
                        arpt.State = alt_arpt.state_Prov

                        arpt.Lat = alt_arpt.lat
                        arpt.Lon = alt_arpt.lon
                        arpt.Alt = alt_arpt.elevInFt
                        arpt.RawLat = myLatS
                        arpt.RawLon = myLonS
                        ' Same halving as in the comparison, so a later import of unchanged
                        ' scenery compares equal on runway count.
                        arpt.Runways = alt_arpt.RwyIx.Count / 2
                        arpt.Gates = alt_arpt.ParkIx.Count


                        ' One pass over the runway entries gathers the longest length in metres
                        ' and whether any runway has ILS or lights. With no entries, LongestRunway
                        ' stays 0 and both flags stay False.
                        If alt_arpt.RwyIx.Count > 0 Then
                            For Each kvp1 As KeyValuePair(Of String, BglRunwayData) In alt_arpt.RwyIx
                                'for each runway....
                                If kvp1.Value.lengthInMeters > RunwayLen Then
                                    RunwayLen = kvp1.Value.lengthInMeters

                                End If
                                If kvp1.Value.hasILS Then
                                    hasILS = True

                                End If
                                If kvp1.Value.HasLights Then
                                    hasLights = True

                                End If
                            Next
                        End If


                        arpt.LongestRunway = RunwayLen
                        arpt.HasILS = hasILS
                        arpt.HasLights = hasLights
                        ' Fuel Block

                        If arpt.ID = 0 Or chkForceUpdate.Checked = True Then
                            ' Prices are generated only for new airports or under Force Update, so
                            ' existing airports keep their stored economics. Example: 2 runway
                            ' entries and 10 parking spots give 5000 + 12 × 5 × 1000 = 65000, and
                            ' ILS raises it to 115000.
                            arpt.OpeningCost = 5000 + ((alt_arpt.RwyIx.Count + alt_arpt.ParkIx.Count) * 5 * 1000)
                            If hasILS Then
                                arpt.OpeningCost = arpt.OpeningCost + 50000
                            End If

                            ' With a draw r, rental is OpeningCost / 11 × (1 + r / 100): 65000
                            ' with r = 20 gives about 7090.9. The landing fee uses OpeningCost /
                            ' 350 with a fresh draw: r = 50 gives about 278.6.
                            Dim fn_random As Integer = fn_getRandom(0, 100)
                            arpt.MonthlyRental = (arpt.OpeningCost / 11) * (1 + (fn_random / 100))
                            fn_random = fn_getRandom(0, 100)
                            arpt.LandingFee = (arpt.OpeningCost / 350) * (1 + (fn_random / 100))

                            Dim noGates As Integer
                            Dim gasPrice As Single = 1

                            ' New Gas Block
                            noGates = alt_arpt.ParkIx.Count ' Count(GateId)

                            ' Gates are capped at 30, so the gate factor (110 − gates) / 100 runs
                            ' from 1.1 with no gates down to 0.8 at 30 or more. Example: 10 gates
                            ' give 1.0.
                            If noGates > 30 Then
                                noGates = 30

                            End If

                            Dim myGates As Single = 110 - noGates


                            gasPrice *= (myGates / 100)


                            ' A further factor of (90 + r) / 100 is applied. A draw of 10 gives
                            ' 1.0, so 10 gates with that draw yield a base price of 1.0.
                            gasPrice *= ((90 + fn_getRandom(1, 20)) / 100)
                            'USG_JetA , USG_100LL , USG_JetA_Index , USG_100LL_Index

                            arpt.USG_100LL = gasPrice
                            ' JetA starts at 0.8 of the 100LL price times its own (90 + r) / 100
                            ' factor. Each index is 4.78 divided by its price, so a higher index
                            ' means a lower price.
                            arpt.USG_JetA = gasPrice * 0.8 * ((90 + fn_getRandom(1, 20)) / 100)
                            arpt.USG_100LL_Index = 4.78 / arpt.USG_100LL
                            arpt.USG_JetA_Index = 4.78 / arpt.USG_JetA

                            ' When JetA's index is higher, prices and indexes are exchanged
                            ' between the two fuels. Example: 100LL 1.0 and JetA 0.8 give indexes
                            ' 4.78 and 5.975, so after the swap JetA is 1.0 and 100LL is 0.8 with
                            ' the indexes following their prices.
                            If arpt.USG_JetA_Index > arpt.USG_100LL_Index Then
                                ' ok. Swap over....
                                Dim t_jet1 As Double = arpt.USG_JetA_Index
                                Dim t_jet2 As Double = arpt.USG_JetA
                                arpt.USG_JetA = arpt.USG_100LL
                                arpt.USG_100LL = t_jet2
                                arpt.USG_JetA_Index = arpt.USG_100LL_Index
                                arpt.USG_100LL_Index = t_jet1
                            End If
                        Else

                        End If
                        ' Runs for every written airport, including existing ones that skipped the
                        ' block above, and then operates on the values the Airport loaded. CInt
                        ' rounds half to even, so 7090.5 becomes 7090.
                        arpt.OpeningCost = CInt(arpt.OpeningCost)
                        arpt.MonthlyRental = CInt(arpt.MonthlyRental)
                        ' The index fields are overwritten here with the prices rounded to two
                        ' places. The 4.78-based ratios above therefore only steer the swap
                        ' decision.
                        arpt.USG_100LL_Index = Math.Round(arpt.USG_100LL, 2)
                        arpt.USG_JetA_Index = Math.Round(arpt.USG_JetA, 2)
                        ' End Fuel block

                        arpt.Found = True
                        Try
                            ' A failed save is logged, and the gate and runway steps still run for
                            ' this airport.
                            arpt.Save()
                        Catch ex As Exception
                            Console.WriteLine("Scenery save airport error! " + ex.ToString)
                        End Try


                        ' Read after Save and stored as GateAirport and RunwayAirportId in the
                        ' inserts below.
                        lastid = arpt.ID


                        'parking....
                        If alt_arpt.ParkIx.Count > 0 Then

                            'delete all gates in DB for this airport.... then re-add....

                            rwy_command.CommandText = "DELETE FROM Gate WHERE GateICAO = '" + SqlEscape(alt_arpt.ICAO) + "'"
                            ' Gates are replaced wholesale by ICAO, and only when the scenery has
                            ' parking. With zero parking entries the existing Gate rows are kept.
                            rwy_command.ExecuteNonQuery()

                            ' One INSERT per parking entry. Numeric ToString follows the current
                            ' culture, so commas are turned into dots to keep SQL decimal literals
                            ' valid. Every row is written with GateIsManual = 0.
                            For gate = 0 To alt_arpt.ParkIx.Count - 1

                                myLatS = Replace(alt_arpt.ParkIx.Item(gate).LatitudeString(), "'", "")
                                myLonS = Replace(alt_arpt.ParkIx.Item(gate).LongitudeString(), "'", "")

                                myLatS = Replace(myLatS, "*", " ")
                                myLonS = Replace(myLonS, "*", " ")

                                myLatS = Replace(myLatS, ",", ".")
                                myLonS = Replace(myLonS, ",", ".")

                                'Save Gate Here

                                cmdText = "INSERT INTO Gate (GateICAO, GateAirport, GateType, GateNumber, GateLat, GateLon, GateHeading, GateRawLat, GateRawLon, GateIsManual) VALUES "
                                cmdText += " ('" + SqlEscape(alt_arpt.ICAO) + "', " + lastid.ToString + ",'" + SqlEscape(alt_arpt.ParkIx.Item(gate).type) + "'," + alt_arpt.ParkIx.Item(gate).parkNumber.ToString + "," + alt_arpt.ParkIx.Item(gate).lat.ToString.Replace(",", ".") + "," + alt_arpt.ParkIx.Item(gate).lon.ToString.Replace(",", ".") + "," + CStr(alt_arpt.ParkIx.Item(gate).hdg) + ",'" + myLatS + "','" + myLonS + "',0)"

                                command.CommandText = cmdText
                                command.ExecuteNonQuery()

                            Next


                        End If


                        'runways...

                        If alt_arpt.RwyIx.Count > 0 Then

                            ' Old runways are removed when they match either the ICAO or the
                            ' airport ID, so rows keyed either way are cleared before the
                            ' reinsert.
                            rwy_command.CommandText = "DELETE FROM Runway WHERE RunwayAirportICAO = '" + SqlEscape(alt_arpt.ICAO) + "' OR RunwayAirportId = " + arpt.ID.ToString
                            rwy_command.ExecuteNonQuery()

                            ' delete all runways in DB for this airport.... then re-add....
                            For Each kvp1 As KeyValuePair(Of String, BglRunwayData) In alt_arpt.RwyIx
                                'for each runway....


                                myLatS = Replace(kvp1.Value.LatitudeString, "'", "")
                                myLonS = Replace(kvp1.Value.LongitudeString, "'", "")

                                myLatS = Replace(myLatS, "*", " ")
                                myLonS = Replace(myLonS, "*", " ")

                                myLatS = Replace(myLatS, ",", ".")
                                myLonS = Replace(myLonS, ",", ".")

                                cmdText = "INSERT INTO Runway (RunwayAirportICAO, RunwayAirportId,RunwayNumber,RunwayRecip,RunwayLength,RunwayWidth,RunwayHeading,RunwayRawLat,RunwayRawLon, RunwayLat, RunwayLon,RunwaySurface,RunwayILS,RunwayILSFreq, RunwayAlt,RunwayLights) VALUES "
                                cmdText += "('" + SqlEscape(arpt.ICAO) + "'," + lastid.ToString

                                cmdText += "," + kvp1.Value.number.ToString
                                ' The reciprocal adds or subtracts 18: 9 gives 27, 27 gives 9, 18
                                ' gives 36 and 36 gives 18. A number of 0 falls in the second
                                ' branch and gives 18.
                                If kvp1.Value.number > 18 Then
                                    runwayRecip = kvp1.Value.number - 18
                                ElseIf kvp1.Value.number <= 18 Then
                                    runwayRecip = kvp1.Value.number + 18
                                End If
                                cmdText += "," + runwayRecip.ToString

                                cmdText += "," + kvp1.Value.lengthInMeters.ToString
                                cmdText += "," + kvp1.Value.widthInMeters.ToString
                                cmdText += "," + kvp1.Value.hdg.ToString

                                cmdText += ",'" + myLatS + "'"
                                cmdText += ",'" + myLonS + "'"

                                cmdText += "," + kvp1.Value.lat.ToString.Replace(",", ".")
                                cmdText += "," + kvp1.Value.lon.ToString.Replace(",", ".")

                                cmdText += ",'" + SqlEscape(kvp1.Value.surfaceStr) + "'"
                                If kvp1.Value.hasILS Then
                                    cmdText += ",1"
                                Else
                                    cmdText += ",0"
                                End If
                                Dim myILS As String = ""
                                ' A zero ILS frequency is stored as an empty string rather than
                                ' "0".
                                If kvp1.Value.ilsFrequency.ToString = "0" Then
                                Else
                                    myILS = kvp1.Value.ilsFrequency.ToString
                                End If
                                cmdText += ",'" + myILS + "'"
                                cmdText += "," + CStr(kvp1.Value.AltitudeInFt)
                                If kvp1.Value.HasLights Then
                                    cmdText += ",1"
                                Else
                                    cmdText += ",0"
                                End If

                                cmdText += ")"

                                command.CommandText = cmdText
                                command.ExecuteNonQuery()

                                ' A runway of zero width registers the airport in SurfaceIgnore.
                                ' The airport counts as excluded only if that call added a new
                                ' row, so airports already listed in earlier runs are not counted
                                ' again.
                                If kvp1.Value.width = 0 Then

                                    If add_Surface_Exclusion(alt_arpt.ICAO) Then
                                        airport_surface_excluded = True
                                    End If

                                End If

                            Next
                        Else
                            'filling in number of runways corrupted by AddOns

                            rwy_command.Parameters.Clear()
                            ' When the scenery has no runway entries, Runways was just set to 0
                            ' above. The stored runway count and longest length are then restored
                            ' from the existing Runway rows and the airport is saved again.
                            ' Example: 0 entries in the scenery and 2 stored rows give Runways =
                            ' 2.
                            rwy_command.CommandText = "SELECT COUNT(RunwayId) FROM Runway WHERE RunwayAirportId = " + CStr(arpt.ID) + " OR RunwayAirportICAO = '" + SqlEscape(arpt.ICAO) + "'"
                            Dim res As Object = rwy_command.ExecuteScalar()
                            ' COUNT always yields a value, so this check passes. MAX yields DBNull
                            ' when no rows match, which is why that result is tested with
                            ' IsDBNull.
                            If Not IsNothing(res) Then
                                If arpt.Runways = 0 Then
                                    arpt.Runways = CType(res, Integer)


                                    rwy_command.CommandText = "SELECT MAX(RunwayLength) FROM Runway WHERE RunwayAirportId = " + CStr(arpt.ID) + " OR RunwayAirportICAO = '" + SqlEscape(arpt.ICAO) + "'"
                                    res = rwy_command.ExecuteScalar()
                                    If Not IsDBNull(res) Then
                                        arpt.LongestRunway = CType(res, Double)
                                    End If
                                    arpt.Save()
                                End If
                            End If


                        End If
                    End If
                    alt_arpt = Nothing

                End If
            Catch ex As Exception
                ' Errors are caught per airport, so one failing airport is logged and the loop
                ' moves on to the next.
                Console.WriteLine("Scenery import error:  " + ex.ToString)
            End Try


            If airport_surface_excluded Then

                surface_excluded += 1

            End If
            ' The bar is set before ctr is incremented, so it shows the index of the airport just
            ' handled. DoEvents runs after every airport, and the modulo check adds an extra call
            ' every 2000 airports.
            ProgressBarControl1.EditValue = ctr
            Application.DoEvents()
            ctr += 1

            If ctr Mod 2000 = 0 Then
                Application.DoEvents()
            End If
        Next

        Dim step2 As DateTime = Now()

        Label1.Text = "Status: Step 3 of 4 - Removing Obsolete... Please wait"

        Dim bases As String = ""

        ' Remove obsolete bases....
        Dim command3 As SQLiteCommand
        Dim dr3 As SQLiteDataReader
        ' Bases live in the player database, so they need a separate connection while the static
        ' connection is still open.
        Dim connection3 As SQLiteConnection = New SQLiteConnection(myPlayerConnectionString)

        connection3.Open()

        command3 = New SQLiteCommand("SELECT * FROM Base", connection3)
        dr3 = command3.ExecuteReader()

        If dr3.HasRows Then
            Do While dr3.Read()

                ' Each base ICAO is looked up in the freshly updated airport table. A base whose
                ' airport no longer has an ID above zero is closed through clsBase.Close(True),
                ' and its ICAO is added to a comma-separated list, for example "AAAA, BBBB".
                Dim arpt As Airport = New Airport(dr3("BaseICAO").ToString)


                If arpt.ID > 0 Then

                Else
                    Dim [mybase] As clsBase = New clsBase(dr3("BaseICAO").ToString)
                    [mybase].Close(True)

                    If bases = "" Then
                        bases = CStr(dr3("BaseICAO"))
                    Else
                        bases = bases + ", " & dr3("BaseICAO")
                    End If

                End If


            Loop
        End If
        dr3.Close()

        connection3.Close()

        ' The static connection stays open until here because the base lookups follow the update
        ' loop.
        connection.Close()

        connection = Nothing

        Console.WriteLine(">>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>  IMPORT END >>>>>>>>>>>>>>>>>>>>>>>>>>>>>>> " + Now.ToLongTimeString)

        ' surface_excluded is declared without an initializer, so it starts at 0 and counts only
        ' airports newly added to SurfaceIgnore in this run.
        MessageBox("Scenery Importing & Updating Complete!" + vbNewLine + vbNewLine + "Airports: " + airports.Count.ToString + ", Updated: " + updateCount.ToString + ", New: " + newCount.ToString + ", Surface Damage Excluded: " + surface_excluded.ToString, "Scenery Importing Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)

        If bases <> "" Then
            MessageBox("The following bases were closed as they no longer exist in FS:" + vbNewLine + vbNewLine + "Bases: " + bases.ToString, "Bases Closed!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' The form closes first. The button is re-enabled afterwards on the closed form.
        Me.Close()


        Me.SimpleButton1.Enabled = True

    End Sub


    ''' <summary>
    ''' MFS importer. It regenerates and reads BGL\scenery.cfg, collects every .bgl under its Local=
    ''' folders, and extracts airports file by file with shared name and ILS tables. It then runs
    ''' striptt.exe and merges ttdata.txt into one TTData per ICAO. After that it upserts airports,
    ''' gates and runways selectively by what changed, fills country and state in bulk, and closes
    ''' bases whose airports vanished.
    ''' </summary>
    Public Sub do_import_scenery_MFS()

        Console.WriteLine(">>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>  IMPORT START >>>>>>>>>>>>>>>>>>>>>>>>>>>>>>> " + Now.ToLongTimeString)

        Dim myscen As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)


        If is_MFS Then
            ' The cfg path is always the BGL folder under the app path here, so myscen is never
            ' empty when is_MFS is set.
            myscen = myAppPath + "BGL\scenery.cfg"

        End If

        If is_MFS Then
            If Directory.Exists(myAppPath + "BGL") Then
            Else
                Directory.CreateDirectory(myAppPath + "BGL")
            End If
        End If

        Try
            ' striptt.exe is copied next to the BGL data because it is started from that folder
            ' later and its ttdata.txt is read from there. Copy failures, such as a locked
            ' existing file, are ignored.
            FileCopy(Application.StartupPath + "\striptt.exe", myAppPath + "BGL\striptt.exe")
        Catch ex As Exception
        End Try

        ' Unless noKillScenery is set, both scenery.cfg copies are deleted before getfolders.exe
        ' runs with the BGL path. Missing files are ignored.
        If Not noKillScenery Then
            Try
                Kill(Application.StartupPath + "\scenery.cfg")
            Catch ex As Exception
            End Try
            Try
                Kill(myscen)
            Catch ex As Exception
            End Try
        End If

        If is_MFS Then
            Try
                Dim getFolders As New Process
                getFolders.StartInfo.UseShellExecute = False
                getFolders.StartInfo.RedirectStandardOutput = True
                getFolders.StartInfo.FileName = Application.StartupPath + "\getfolders.exe "
                getFolders.StartInfo.Arguments = myAppPath + "BGL\scenery.cfg"
                getFolders.Start()
                Dim folderOutput As String = getFolders.StandardOutput.ReadToEnd()
                getFolders.WaitForExit()
            Catch ex As Exception
            End Try
        End If

        Dim newFileName As String = ""

        ' Same precedence as in the classic importer. Because is_MFS holds here and myscen is set,
        ' this normally takes the Else branch.
        If myscen = "" Or isWideFS And Not is_MFS Then
            If Not isWideFS Then
                MessageBox("AirHauler was unable to find your Scenery.Cfg file - please select it manually!", "Scenery.cfg not found!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                If MessageBox("AirHauler will now ask you for your Scenery.Cfg file on the Flight Simulator machine", "Scenery.cfg file path required", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.Cancel Then
                    Exit Sub
                End If
            End If

            OpenFileDialog1.Title = "Select Scenery.cfg File"
            OpenFileDialog1.FileName = "scenery.cfg"
            OpenFileDialog1.InitialDirectory = "C:\"
            OpenFileDialog1.Filter = "Scenery CFG (*.cfg)|*.cfg"
            Dim result As DialogResult = OpenFileDialog1.ShowDialog()
            If result = DialogResult.OK Then
                newFileName = OpenFileDialog1.FileName
            Else
                Exit Sub
            End If
        Else
            newFileName = myscen
        End If

        Label1.Text = "Status: Step 1 of 5 - Importing Scenery... Please wait"
        ' Disabled for the same reason as in the classic importer: DoEvents keeps the form live
        ' during a long run.
        Me.SimpleButton1.Enabled = False

        'Main importer start....

        'BGL Importing Start >>>>>>>>>>

        Dim step1 As DateTime = Now()

        mydelegate = New BglFiles.BglFileProgress(AddressOf BglFileProgress)

        Dim airportDirectory As String = newFileName
        Dim fsDirectory As String = myFSPath

        If isWideFS And Not is_MFS Then
            If MsgBox("AirHauler will now ask you for your Flight Simulator installation path on the network", MsgBoxStyle.OkCancel, AppName + " - Flight Simulator Path required") = MsgBoxResult.Cancel Then Exit Sub
            OpenFileDialog1.Title = "Select FS path File"
            If myFSVer = "X" Or myFSVer = "X:SE" Then
                OpenFileDialog1.FileName = "fsx.exe"
            ElseIf myFSVer = "XP" Then
                OpenFileDialog1.FileName = "X-Plane.exe"
            Else
                OpenFileDialog1.FileName = "Prepar3d.exe"
            End If
            OpenFileDialog1.InitialDirectory = "C:\"
            OpenFileDialog1.Filter = "Executable Files (*.exe)|*.exe"
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                fsDirectory = OpenFileDialog1.FileName
            Else
                Exit Sub
            End If
            If Not File.Exists(fsDirectory) Then
                MsgBox("Flight Simulator path invalid - aborting import!", MsgBoxStyle.Exclamation, AppName + " - incorrect path!")
                Exit Sub
            End If
            ' Keeps the folder with its trailing backslash, for example "D:\Sim\fsx.exe" becomes
            ' "D:\Sim\". The value is replaced by myFSPath a few lines below in any case.
            fsDirectory = Strings.Left(fsDirectory, InStrRev(fsDirectory, "\"))
            If Strings.Right(fsDirectory, 1) <> "\" Then
                fsDirectory += "\"
            End If
        End If

        Dim fsver As String = myFSVer
        If fsver = "X:SE" Then
            fsver = "XSE"
        End If
        Dim toDirectory As String = myAppPath + "BGL\" + fsver + "\"

        If Directory.Exists(myAppPath + "BGL\" + fsver + "\") Then
        Else
            Directory.CreateDirectory(myAppPath + "BGL\" + fsver + "\")
        End If

        Dim airports As DirAirportData = New DirAirportData
        Dim parkingLoadMode As BglFiles.LoadMode = BglFiles.LoadMode.AirportNoNamesOrILS
        ' Resets to the configured simulator path, so a folder picked through the WideFS prompt is
        ' not used past this point.
        fsDirectory = myFSPath

        Dim strm As StreamReader
        ' Each line beginning exactly "Local=" names a folder that is searched recursively for
        ' *.bgl. The list stores file paths, not folders. Example: "Local=C:\Scenery\Pack" adds
        ' every .bgl below C:\Scenery\Pack.
        strm = My.Computer.FileSystem.OpenTextFileReader(airportDirectory)
        Dim line As String
        Dim sceneryFolders As List(Of String) = New List(Of String)

        Label1.Text = "Status: Parsing scenery.cfg..."
        Application.DoEvents()

        Try
        Do
            line = strm.ReadLine
            ' At end of file ReadLine returns Nothing. In Visual Basic, Nothing compares equal to
            ' "", so that last pass is skipped and the Loop Until test then ends the loop.
            If line <> "" Then

                If Strings.Left(line, 6) = "Local=" Then
                    Console.WriteLine(line)
                    Dim folder As String = Replace(line, "Local=", "")

                    ' A Local= folder that does not exist makes GetFiles throw. Only Finally
                    ' follows, so the reader is closed and the exception leaves the method.
                    Dim scens As String() = Directory.GetFiles(folder, "*.bgl", SearchOption.AllDirectories)

                    For Each s As String In scens
                        sceneryFolders.Add(s)
                    Next

                End If

            End If


        Loop Until line Is Nothing
        Finally
            strm.Close()
        End Try

        Label1.Text = "Status: Parsing BGLs..."

        Application.DoEvents()

        ' The name and ILS tables are shared across all files, so data from earlier BGLs stays
        ' available when later files are combined.
        Dim nameList As DirNamelist = New DirNamelist
        Dim ILSData As DirIls = New DirIls
        Dim nrDirs As Integer = sceneryFolders.Count

        ProgressBarControl1.Properties.Maximum = nrDirs

        'bgl progress bar -->

        nrDirs = 0

        For Each line In sceneryFolders


            nrDirs += 1


            Dim bgl As BglFile = New BglFile

            Try

                ' Each file is parsed into the shared airports dictionary, and combineAirportData
                ' runs only when extraction reports success. An exception from a single file is
                ' swallowed so the remaining files are still processed.
                Dim ok As Boolean = BglFile.extractAirports(line, airports, nameList, ILSData)
                If ok Then
                    BglFile.combineAirportData(airports, nameList, ILSData)
                End If
            Catch ex As Exception

            End Try

            ' Progress here counts files. The bar's Maximum was set to the file total before the
            ' loop.
            ProgressBarControl1.EditValue = nrDirs
            Application.DoEvents()


        Next
        Console.WriteLine(">>> --- >>> " + airports.Count.ToString)


        'bgl end <<<<<
        ' Import airports from BGL ----------------------

        Dim updateArpt As Boolean = False
        Dim RunwayLen As Single = 0
        Dim hasILS As Boolean = False
        Dim hasLights As Boolean = False
        Dim gate As Integer = 0
        Dim lastid As Integer = 0
        Dim runwayRecip As Integer = 0
        Dim airport_surface_excluded As Boolean = False

        ProgressBarControl1.Properties.Minimum = 0
        ProgressBarControl1.Properties.Maximum = airports.Count - 1
        ProgressBarControl1.EditValue = 0

        Label1.Text = "Status: Step 2 of 5 - Updating Airports... Please wait"

        Dim connection As SQLiteConnection = New SQLiteConnection(myStaticConnectionString)
        connection.Open()
        Dim rwy_command As SQLiteCommand = New SQLiteCommand("", connection)
        Try
            ' Every airport row is marked not found before the update pass. This importer uses
            ' rwy_command for every statement.
            rwy_command.CommandText = "UPDATE Airport SET AirportFound = 0"
            rwy_command.ExecuteNonQuery()
        Catch

        End Try

        Dim cmdText As String = ""
        Dim myLatS As String
        Dim myLonS As String

        ' striptt.exe is started and waited on before ttdata.txt is read. A start failure is
        ' logged, and a missing ttdata.txt then throws from ReadAllLines outside any handler.
        Try
            Dim p As New Process
            p.StartInfo.FileName = myAppPath + "BGL\striptt.exe"
            p.Start()
            p.WaitForExit()
        Catch ex As Exception
            Console.WriteLine(ex.ToString)
        End Try

        Dim myttdata As List(Of TTData) = New List(Of TTData)

        Label1.Text = "Status: Step 3 of 5 - Loading Localisation Info"
        Application.DoEvents()

        ' The file is read once here only to size the progress bar, then streamed again below.
        Dim myCount As Integer = System.IO.File.ReadAllLines(myAppPath + "BGL\ttdata.txt").Length

        ProgressBarControl1.Properties.Maximum = myCount
        ProgressBarControl1.EditValue = 0

        Dim myfile As System.IO.StreamReader
        Dim myLine As String
        Dim ctr As Integer

        myfile = New System.IO.StreamReader(myAppPath + "BGL\ttdata.txt")
        Try

        myLine = myfile.ReadLine()
        ctr = 0

        Do While myLine IsNot Nothing

            ' Each line is split on ":" and the left part on ".". The second dot field is the ICAO
            ' and the third selects name, state or city once double quotes are removed. Only the
            ' text between the first and second ":" becomes the value, so a value holding another
            ' ":" is cut there.
            Dim parts() As String = Split(myLine, ":")

            Dim first() As String = Split(parts(0), ".")

            Dim tempData As TTData

            ' A line with fewer than three dot fields or no ":" throws an index error. The Catch
            ' below then closes the static connection and rethrows.
            tempData.ICAO = Trim(first(1))

            Dim idx As Integer = -1

            If Trim(Replace(first(2), Chr(34), "")) = "name" Then
                idx = 0
                tempData.name = Trim(Replace(parts(1), Chr(34), ""))
            ElseIf Trim(Replace(first(2), Chr(34), "")) = "state" Then
                idx = 1
                tempData.state = Trim(Replace(parts(1), Chr(34), ""))
            ElseIf Trim(Replace(first(2), Chr(34), "")) = "city" Then
                idx = 2
                tempData.city = Trim(Replace(parts(1), Chr(34), ""))
            End If

            ' Commas are removed from all three fields so the stored names carry none.
            tempData.name = Replace(tempData.name, ",", "")
            tempData.state = Replace(tempData.state, ",", "")
            tempData.city = Replace(tempData.city, ",", "")

            'Now update or create a new record...

            Dim exists As Boolean = False
            Dim idx2 As Integer = 0

            ' Each line scans the whole list for its ICAO, so the work grows with the number of
            ' entries already collected.
            For w As Integer = 0 To myttdata.Count - 1

                If myttdata.Item(w).ICAO = tempData.ICAO Then

                    exists = True
                    idx2 = w
                    Exit For


                End If

            Next

            If exists = True Then

                ' TTData is a structure, so Item returns a copy. The entry is taken out, changed
                ' and appended again, which moves it to the end of the list.
                Dim hold As TTData = myttdata.Item(idx2)

                myttdata.RemoveAt(idx2)

                ' Only the field named by this line is overwritten. The other two keep what
                ' earlier lines for the same ICAO stored.
                If idx = 0 Then
                    hold.name = Trim(Replace(parts(1), Chr(34), ""))
                ElseIf idx = 1 Then
                    hold.state = Trim(Replace(parts(1), Chr(34), ""))
                ElseIf idx = 2 Then
                    hold.city = Trim(Replace(parts(1), Chr(34), ""))
                End If

                hold.name = Replace(hold.name, ",", "")
                hold.state = Replace(hold.state, ",", "")
                hold.city = Replace(hold.city, ",", "")


                myttdata.Add(hold)
                'create copy of structure with added info



            Else
                myttdata.Add(tempData)
            End If

            myLine = myfile.ReadLine()
            ctr = ctr + 1

            ProgressBarControl1.EditValue = ctr
            Application.DoEvents()

        Loop
        Catch ex As Exception
            ' The static connection is closed before the exception is rethrown, so the import
            ' stops before any airport is written. Finally still closes the reader.
            connection.Close()
            Throw
        Finally
            myfile.Close()
        End Try

        ProgressBarControl1.Properties.Maximum = airports.Count
        Label1.Text = "Status: Step 4 of 5 - Updating Airports... Please wait"
        Application.DoEvents()

        ctr = 0

        Console.WriteLine(airports.Count)

        Dim surface_excluded As Integer

        ' Runs once per extracted airport. The bar Maximum was reset to the airport count just
        ' before this loop.
        For Each kvp As KeyValuePair(Of String, BglAirportData) In airports

            updateArpt = False
            hasILS = False
            hasLights = False
            RunwayLen = 0
            airport_surface_excluded = False

            Try
                If Not (IsDBNull(kvp.Value.ICAO)) Then

                    Dim arpt As Airport = New Airport(kvp.Value.ICAO)
                    Dim alt_arpt As BglAirportData = kvp.Value

                    Dim reason As String = ""
                    Dim updateAirport As Boolean = False
                    Dim updateGates As Boolean = False
                    ' updateRunways starts as True, unlike the other two flags. Any airport that
                    ' reaches the write path rebuilds its runways: a change in latitude alone sets
                    ' updateAirport and still rewrites runways, but leaves gates alone.
                    Dim updateRunways As Boolean = True

                    If arpt.ID > 0 Then
                        If Me.CheckEdit1.Checked Then
                            'default to see if any changes are needed

                            If arpt.Lat = alt_arpt.lat And arpt.Lon = alt_arpt.lon And arpt.Alt = alt_arpt.elevInFt And arpt.Runways = CInt(alt_arpt.RwyIx.Count / 2) And arpt.Gates = alt_arpt.ParkIx.Count Then
                                ' An unchanged airport is written only under Force Update, which
                                ' sets all three parts. When something changed, each differing
                                ' field adds itself to reason and selects which part is rewritten:
                                ' position and elevation the airport row, runway count the
                                ' runways and the airport row, gate count the gates and the
                                ' airport row.
                                updateArpt = False
                                If chkForceUpdate.Checked Then

                                    updateArpt = True
                                    reason = " FORCE"
                                    updateAirport = True
                                    updateGates = True
                                    updateRunways = True

                                End If

                            Else
                                ' Each differing field appends a tag to reason for the console
                                ' log, for example " Lat Gate" when latitude and gate count both
                                ' changed.
                                If arpt.Lat <> alt_arpt.lat Then
                                    reason = reason + " Lat"
                                    updateAirport = True
                                End If
                                If arpt.Lon <> alt_arpt.lon Then
                                    reason = reason + " Lon"
                                    updateAirport = True
                                End If
                                If arpt.Alt <> alt_arpt.elevInFt Then
                                    reason = reason + " Elv"
                                    updateAirport = True
                                End If
                                If arpt.Runways <> CInt(alt_arpt.RwyIx.Count / 2) Then
                                    reason = reason + " Run"
                                    updateRunways = True
                                    updateAirport = True
                                End If
                                If arpt.Gates <> alt_arpt.ParkIx.Count Then
                                    reason = reason + " Gate"
                                    updateGates = True
                                    updateAirport = True
                                End If

                                ' Any difference makes the airport eligible for writing and counts
                                ' once in updateCount, however many fields differ.
                                updateArpt = True

                                updateCount += 1
                            End If
                        Else
                            updateArpt = False
                        End If
                    Else
                        'new airport
                        If IsDBNull(alt_arpt.ICAO) Then
                            updateArpt = False
                        Else
                            updateArpt = True


                            newCount += 1

                            reason = " New"
                            ' A new airport gets all three parts written and the reason " New".
                            updateAirport = True
                            updateRunways = True
                            updateGates = True
                        End If


                    End If

                    ' One console line per airport, giving the ICAO, whether it will be written
                    ' and why.
                    Console.WriteLine(kvp.Value.ICAO + " - " + updateArpt.ToString + " - " + reason)

                    If updateArpt And Not IsDBNull(alt_arpt.ICAO) Then

                        ' When only runways or gates are set, the Airport row is not saved. lastid
                        ' still comes from the ID loaded at lookup.
                        If updateAirport Then

                            myLatS = Replace(alt_arpt.LatitudeString, "'", "")
                            myLonS = Replace(alt_arpt.LongitudeString, "'", "")

                            myLatS = Replace(myLatS, "*", " ")
                            myLonS = Replace(myLonS, "*", " ")

                            myLatS = Replace(myLatS, ",", ".")
                            myLonS = Replace(myLonS, ",", ".")

                            'New block starts here

                            arpt.ICAO = alt_arpt.ICAO

                            'find name, city and country in ttdata.....

                            If Strings.Left(alt_arpt.name, 2) = "TT" Then
                                ' Names starting with "TT" are looked up in ttdata by ICAO.
                                ' FirstOrDefault on a structure list returns a default TTData when
                                ' nothing matches, so the name then becomes Nothing.
                                Dim tt As TTData = myttdata.FirstOrDefault(Function(i) i.ICAO = alt_arpt.ICAO)
                                arpt.Name = tt.name

                            Else
                                arpt.Name = alt_arpt.name
                            End If

                            If Strings.Left(alt_arpt.city, 2) = "TT" Then
                                ' City follows the same rule: a "TT" value is replaced from
                                ' ttdata, and without a match the city is Nothing.
                                Dim tt As TTData = myttdata.FirstOrDefault(Function(i) i.ICAO = alt_arpt.ICAO)

                                arpt.City = tt.city

                            Else
                                arpt.City = alt_arpt.city
                            End If


                            ' A "TT" country leaves the stored Country unchanged. The bulk
                            ' AirportCountry2 update after the loop can still fill it.
                            If Strings.Left(alt_arpt.country, 2) = "TT" Then

                            Else
                                arpt.Country = alt_arpt.country
                            End If

                            If Strings.Left(alt_arpt.state_Prov, 2) = "TT" Then
                                ' State uses the ttdata state for "TT" values. The bulk update
                                ' after the loop overwrites it for ICAOs present in
                                ' AirportCountry2.
                                Dim tt As TTData = myttdata.FirstOrDefault(Function(i) i.ICAO = alt_arpt.ICAO)

                                arpt.State = tt.state

                            Else
                                arpt.State = alt_arpt.state_Prov
                            End If

                            arpt.Lat = alt_arpt.lat
                            arpt.Lon = alt_arpt.lon
                            arpt.Alt = alt_arpt.elevInFt
                            arpt.RawLat = myLatS
                            arpt.RawLon = myLonS
                            arpt.Runways = alt_arpt.RwyIx.Count / 2
                            arpt.Gates = alt_arpt.ParkIx.Count


                            ' Same longest-runway, ILS and lights pass as in the classic importer.
                            ' It runs only inside the airport-row branch.
                            If alt_arpt.RwyIx.Count > 0 Then
                                For Each kvp1 As KeyValuePair(Of String, BglRunwayData) In alt_arpt.RwyIx
                                    'for each runway....
                                    If kvp1.Value.lengthInMeters > RunwayLen Then
                                        RunwayLen = kvp1.Value.lengthInMeters

                                    End If
                                    If kvp1.Value.hasILS Then
                                        hasILS = True

                                    End If
                                    If kvp1.Value.HasLights Then
                                        hasLights = True

                                    End If
                                Next
                            End If


                            arpt.LongestRunway = RunwayLen
                            arpt.HasILS = hasILS
                            arpt.HasLights = hasLights
                            ' Fuel Block

                            If arpt.ID = 0 Or chkForceUpdate.Checked = True Then
                                ' Same pricing as in the classic importer, used only for new
                                ' airports or under Force Update. Example: 4 runway entries and 6
                                ' parking spots give 5000 + 10 × 5000 = 55000, and ILS adds 50000.
                                arpt.OpeningCost = 5000 + ((alt_arpt.RwyIx.Count + alt_arpt.ParkIx.Count) * 5 * 1000)
                                If hasILS Then
                                    arpt.OpeningCost = arpt.OpeningCost + 50000
                                End If

                                Dim fn_random As Integer = fn_getRandom(0, 100)
                                arpt.MonthlyRental = (arpt.OpeningCost / 11) * (1 + (fn_random / 100))
                                fn_random = fn_getRandom(0, 100)
                                arpt.LandingFee = (arpt.OpeningCost / 350) * (1 + (fn_random / 100))

                                Dim noGates As Integer
                                Dim gasPrice As Single = 1

                                ' New Gas Block
                                noGates = alt_arpt.ParkIx.Count ' Count(GateId)

                                ' Gate cap of 30, so the gate factor stays between 0.8 and 1.1.
                                If noGates > 30 Then
                                    noGates = 30

                                End If

                                Dim myGates As Single = 110 - noGates


                                gasPrice *= (myGates / 100)


                                gasPrice *= ((90 + fn_getRandom(1, 20)) / 100)
                                'USG_JetA , USG_100LL , USG_JetA_Index , USG_100LL_Index

                                arpt.USG_100LL = gasPrice
                                arpt.USG_JetA = gasPrice * 0.8 * ((90 + fn_getRandom(1, 20)) / 100)
                                arpt.USG_100LL_Index = 4.78 / arpt.USG_100LL
                                arpt.USG_JetA_Index = 4.78 / arpt.USG_JetA

                                ' Same price and index exchange when JetA's index is higher, that
                                ' is when its price is lower.
                                If arpt.USG_JetA_Index > arpt.USG_100LL_Index Then
                                    ' ok. Swap over....
                                    Dim t_jet1 As Double = arpt.USG_JetA_Index
                                    Dim t_jet2 As Double = arpt.USG_JetA
                                    arpt.USG_JetA = arpt.USG_100LL
                                    arpt.USG_100LL = t_jet2
                                    arpt.USG_JetA_Index = arpt.USG_100LL_Index
                                    arpt.USG_100LL_Index = t_jet1
                                End If
                            Else

                            End If
                            arpt.OpeningCost = CInt(arpt.OpeningCost)
                            arpt.MonthlyRental = CInt(arpt.MonthlyRental)
                            ' The indexes are overwritten with the prices rounded to two places,
                            ' the same as in the classic importer.
                            arpt.USG_100LL_Index = Math.Round(arpt.USG_100LL, 2)
                            arpt.USG_JetA_Index = Math.Round(arpt.USG_JetA, 2)
                            ' End Fuel block

                            arpt.Found = True
                            Try
                                arpt.Save()
                                ' Recalc_fuel runs only if Save did not throw, since an exception
                                ' skips straight to the log line.
                                arpt.Recalc_fuel()

                            Catch ex As Exception
                                Console.WriteLine("Scenery save airport error! " + ex.ToString)
                            End Try

                        End If

                        lastid = arpt.ID


                        'parking....

                        If updateGates Then
                            ' Gates are rebuilt only when flagged and only when the scenery lists
                            ' parking. Zero parking keeps the existing Gate rows.
                            If alt_arpt.ParkIx.Count > 0 Then

                                'delete all gates in DB for this airport.... then re-add....

                                rwy_command.CommandText = "DELETE FROM Gate WHERE GateICAO = '" + SqlEscape(alt_arpt.ICAO) + "'"
                                rwy_command.ExecuteNonQuery()

                                For gate = 0 To alt_arpt.ParkIx.Count - 1

                                    myLatS = Replace(alt_arpt.ParkIx.Item(gate).LatitudeString(), "'", "")
                                    myLonS = Replace(alt_arpt.ParkIx.Item(gate).LongitudeString(), "'", "")

                                    myLatS = Replace(myLatS, "*", " ")
                                    myLonS = Replace(myLonS, "*", " ")

                                    myLatS = Replace(myLatS, ",", ".")
                                    myLonS = Replace(myLonS, ",", ".")

                                    'Save Gate Here

                                    cmdText = "INSERT INTO Gate (GateICAO, GateAirport, GateType, GateNumber, GateLat, GateLon, GateHeading, GateRawLat, GateRawLon, GateIsManual) VALUES "
                                    cmdText += " ('" + SqlEscape(alt_arpt.ICAO) + "', " + lastid.ToString + ",'" + SqlEscape(alt_arpt.ParkIx.Item(gate).type) + "'," + alt_arpt.ParkIx.Item(gate).parkNumber.ToString + "," + alt_arpt.ParkIx.Item(gate).lat.ToString.Replace(",", ".") + "," + alt_arpt.ParkIx.Item(gate).lon.ToString.Replace(",", ".") + "," + CStr(alt_arpt.ParkIx.Item(gate).hdg) + ",'" + myLatS + "','" + myLonS + "',0)"

                                    ' The gate inserts share rwy_command with the deletes. The
                                    ' command text is simply replaced each time.
                                    rwy_command.CommandText = cmdText
                                    rwy_command.ExecuteNonQuery()

                                Next


                            End If
                        End If

                        'runways...

                        If updateRunways Then

                            If alt_arpt.RwyIx.Count > 0 Then

                                ' Old runways are deleted by ICAO or airport ID before the scenery
                                ' runways are reinserted.
                                rwy_command.CommandText = "DELETE FROM Runway WHERE RunwayAirportICAO = '" + SqlEscape(alt_arpt.ICAO) + "' OR RunwayAirportId = " + arpt.ID.ToString
                                rwy_command.ExecuteNonQuery()

                                ' delete all runways in DB for this airport.... then re-add....
                                For Each kvp1 As KeyValuePair(Of String, BglRunwayData) In alt_arpt.RwyIx
                                    'for each runway....


                                    myLatS = Replace(kvp1.Value.LatitudeString, "'", "")
                                    myLonS = Replace(kvp1.Value.LongitudeString, "'", "")

                                    myLatS = Replace(myLatS, "*", " ")
                                    myLonS = Replace(myLonS, "*", " ")

                                    myLatS = Replace(myLatS, ",", ".")
                                    myLonS = Replace(myLonS, ",", ".")

                                    cmdText = "INSERT INTO Runway (RunwayAirportICAO, RunwayAirportId,RunwayNumber,RunwayRecip,RunwayLength,RunwayWidth,RunwayHeading,RunwayRawLat,RunwayRawLon, RunwayLat, RunwayLon,RunwaySurface,RunwayILS,RunwayILSFreq, RunwayAlt,RunwayLights) VALUES "
                                    cmdText += "('" + SqlEscape(arpt.ICAO) + "'," + lastid.ToString

                                    cmdText += "," + kvp1.Value.number.ToString
                                    ' Same reciprocal rule as in the classic importer: 4 gives 22,
                                    ' 22 gives 4, 18 gives 36.
                                    If kvp1.Value.number > 18 Then
                                        runwayRecip = kvp1.Value.number - 18
                                    ElseIf kvp1.Value.number <= 18 Then
                                        runwayRecip = kvp1.Value.number + 18
                                    End If
                                    cmdText += "," + runwayRecip.ToString

                                    cmdText += "," + kvp1.Value.lengthInMeters.ToString
                                    cmdText += "," + kvp1.Value.widthInMeters.ToString
                                    cmdText += "," + kvp1.Value.hdg.ToString

                                    cmdText += ",'" + myLatS + "'"
                                    cmdText += ",'" + myLonS + "'"

                                    cmdText += "," + kvp1.Value.lat.ToString.Replace(",", ".")
                                    cmdText += "," + kvp1.Value.lon.ToString.Replace(",", ".")

                                    cmdText += ",'" + SqlEscape(kvp1.Value.surfaceStr) + "'"
                                    If kvp1.Value.hasILS Then
                                        cmdText += ",1"
                                    Else
                                        cmdText += ",0"
                                    End If
                                    Dim myILS As String = ""
                                    ' A zero frequency is written as an empty string.
                                    If kvp1.Value.ilsFrequency.ToString = "0" Then
                                    Else
                                        myILS = kvp1.Value.ilsFrequency.ToString
                                    End If
                                    cmdText += ",'" + myILS + "'"
                                    cmdText += "," + CStr(kvp1.Value.AltitudeInFt)
                                    If kvp1.Value.HasLights Then
                                        cmdText += ",1"
                                    Else
                                        cmdText += ",0"
                                    End If

                                    cmdText += ")"

                                    rwy_command.CommandText = cmdText
                                    rwy_command.ExecuteNonQuery()

                                    If kvp1.Value.width = 0 Then

                                        ' The airport counts as surface-excluded only when this
                                        ' call inserted a new SurfaceIgnore row.
                                        If add_Surface_Exclusion(alt_arpt.ICAO) Then
                                            airport_surface_excluded = True
                                        End If

                                    End If

                                Next
                            Else
                                'filling in number of runways corrupted by AddOns

                                rwy_command.Parameters.Clear()
                                ' With no runway entries in the scenery, the runway count is
                                ' restored from the stored Runway rows when the airport's count is
                                ' 0, along with MAX(RunwayLength) when that is not DBNull, and the
                                ' airport is saved again.
                                rwy_command.CommandText = "SELECT COUNT(RunwayId) FROM Runway WHERE RunwayAirportId = " + CStr(arpt.ID) + " OR RunwayAirportICAO = '" + SqlEscape(arpt.ICAO) + "'"
                                Dim res As Object = rwy_command.ExecuteScalar()
                                If Not IsNothing(res) Then
                                    If arpt.Runways = 0 Then
                                        arpt.Runways = CType(res, Integer)


                                        rwy_command.CommandText = "SELECT MAX(RunwayLength) FROM Runway WHERE RunwayAirportId = " + CStr(arpt.ID) + " OR RunwayAirportICAO = '" + SqlEscape(arpt.ICAO) + "'"
                                        res = rwy_command.ExecuteScalar()
                                        If Not IsDBNull(res) Then
                                            arpt.LongestRunway = CType(res, Double)
                                        End If
                                        arpt.Save()
                                    End If
                                End If


                            End If
                        End If
                    End If
                    alt_arpt = Nothing

                End If
            Catch ex As Exception
                ' Per-airport errors are logged and the loop continues with the next airport.
                Console.WriteLine("Scenery import error:  " + ex.ToString)
            End Try


            If airport_surface_excluded Then

                surface_excluded += 1

            End If
            ProgressBarControl1.EditValue = ctr
            ctr += 1

            ' DoEvents runs only every 100 airports here, not after each one as in the classic
            ' importer.
            If ctr Mod 100 = 0 Then
                Application.DoEvents()
            End If
        Next

        'set all COUNTRY details in one go.

        rwy_command.CommandText = "UPDATE Airport SET AirportCountry = (SELECT Country FROM AirportCountry2 WHERE ICAO = Airport.AirportICAO), AirportState = (SELECT State FROM AirportCountry2 WHERE ICAO = Airport.AirportICAO) WHERE EXISTS (SELECT 1 FROM AirportCountry2 WHERE ICAO = Airport.AirportICAO)"
        ' Runs over every Airport row with a match in AirportCountry2, not just the imported ones,
        ' and overwrites the State taken from ttdata above. A row with no match in AirportCountry2
        ' keeps its Country and State.
        rwy_command.ExecuteNonQuery()

        ' Stamped after the bulk country update, just before base cleanup starts.
        Dim step2 As DateTime = Now()

        Label1.Text = "Status: Step 5 of 5 - Removing Obsolete... Please wait"

        Dim bases As String = ""

        ' Remove obsolete bases....
        Dim command3 As SQLiteCommand
        Dim dr3 As SQLiteDataReader
        ' The player database holds the bases, so it gets its own connection while the static one
        ' is still open.
        Dim connection3 As SQLiteConnection = New SQLiteConnection(myPlayerConnectionString)

        connection3.Open()

        command3 = New SQLiteCommand("SELECT * FROM Base", connection3)
        dr3 = command3.ExecuteReader()

        If dr3.HasRows Then
            Do While dr3.Read()

                ' A base whose ICAO does not resolve to an airport with ID above zero is closed
                ' with Close(True), and its ICAO is added to the list shown after the summary.
                Dim arpt As Airport = New Airport(dr3("BaseICAO").ToString)


                If arpt.ID > 0 Then

                Else
                    Dim [mybase] As clsBase = New clsBase(dr3("BaseICAO").ToString)
                    [mybase].Close(True)

                    If bases = "" Then
                        bases = CStr(dr3("BaseICAO"))
                    Else
                        bases = bases + ", " & dr3("BaseICAO")
                    End If

                End If


            Loop
        End If
        dr3.Close()

        connection3.Close()

        ' The static connection is closed only after the base lookups, which run while it is still
        ' open.
        connection.Close()

        connection = Nothing

        Console.WriteLine(">>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>  IMPORT END >>>>>>>>>>>>>>>>>>>>>>>>>>>>>>> " + Now.ToLongTimeString)

        ' The counts are form fields, so a repeated run in the same form instance adds to the
        ' earlier totals.
        MessageBox("Scenery Importing & Updating Complete!" + vbNewLine + vbNewLine + "Airports: " + airports.Count.ToString + ", Updated: " + updateCount.ToString + ", New: " + newCount.ToString + ", Surface Damage Excluded: " + surface_excluded.ToString, "Scenery Importing Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)

        If bases <> "" Then
            MessageBox("The following bases were closed as they no longer exist in FS:" + vbNewLine + vbNewLine + "Bases: " + bases.ToString, "Bases Closed!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Me.Close()



    End Sub


    ''' <summary>
    ''' Opens its own connection for each call and checks SurfaceIgnore for the ICAO with a
    ''' parameter. It inserts the ICAO only when it is absent and returns True only in that case, so
    ''' repeat calls for one ICAO return False. myICAO has no declared type and is passed as Object.
    ''' </summary>
    Function add_Surface_Exclusion(ByVal myICAO) As Boolean
        Dim connection As SQLiteConnection = New SQLiteConnection(myStaticConnectionString)
        connection.Open()

        Dim command As SQLiteCommand = New SQLiteCommand("SELECT * FROM SurfaceIgnore WHERE ICAO = @icao", connection)
        command.Parameters.AddWithValue("@icao", myICAO)
        Dim data As SQLiteDataReader = command.ExecuteReader()

        Dim exists As Boolean = False

        ' No rows means the ICAO is absent. With rows, only the first is read, and a non-null ICAO
        ' marks it as present.
        If Not data.HasRows Then


        Else
            data.Read()
            If Not IsDBNull(data("ICAO")) Then
                exists = True
            End If


        End If

        ' The reader must be closed before the same command runs the INSERT.
        data.Close()

        If exists = False Then
            command.CommandText = "INSERT INTO SurfaceIgnore (ICAO) VALUES (@icao)"
            command.ExecuteNonQuery()
        End If

        connection.Close()

        If exists = False Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Doubles single quotes for SQL string literals built by concatenation. "O'Hare" becomes
    ''' "O''Hare".
    ''' </summary>
    Private Function SqlEscape(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function


    ''' <summary>
    ''' Target of mydelegate. It resizes the bar to the total loadAirports reports, sets the
    ''' processed count and pumps messages so the form repaints during the BGL phase.
    ''' </summary>
    Public Sub BglFileProgress(ByVal nrDirsTotal As Integer, ByVal nrDirsProcessed As Integer)
        ProgressBarControl1.Properties.Minimum = 0
        ProgressBarControl1.Properties.Maximum = nrDirsTotal
        ProgressBarControl1.EditValue = nrDirsProcessed
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Holds the localisation text gathered from ttdata.txt for one ICAO. Name, city and state fill
    ''' in over several lines and stay Nothing until their line is seen.
    ''' </summary>
    Structure TTData
        Dim ICAO As String
        Dim name As String
        Dim city As String
        Dim state As String
    End Structure

    Private Sub frmImportScenery_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
End Class
