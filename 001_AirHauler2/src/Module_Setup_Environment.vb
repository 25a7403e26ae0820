Imports System.Globalization
Imports Devart.Data.SQLite
Imports System.Math
Imports DevExpress.XtraEditors
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports System.Management

Module Module_Setup_Environment

    'Environment Variables

    Public myAirImport() As Integer

    ''' <summary>
    ''' Holds the ad hoc passenger flight in progress as one shared module-level value, so every
    ''' part of the program that reads or writes these fields works on the same copy.
    ''' </summary>
    Public myAdHocJob As AdHocJob

    ''' <summary>
    ''' Bound to a native export through Declare: the library is only looked up on the first call,
    ''' so a missing or mismatched library surfaces as an exception at that call rather than at
    ''' startup.
    ''' </summary>
    Public Declare Function IsEarlyAccess Lib "AirHaulerSecurityDLL.dll" () As Integer

    Public isDebug As Boolean = False
    Public myFSPath As String = "C:\Program Files (x86)\Microsoft Games\Microsoft Flight Simulator X\"
    Public is_Steam As Boolean = True
    Public myFSVer As String = "X:SE"

    Public AppName As String = "AirHauler 2"
    Public appDir As String = "AirHauler2"
    Public is_XP As Boolean = False
    Public is_MFS As Boolean = False
    ''' <summary>
    ''' Ensures the path ends in exactly one backslash. When StartupPath already ends in a
    ''' backslash, appending another would make a double one, and the Replace collapses it; the
    ''' database paths below append file names straight onto this.
    ''' </summary>
    Public myAppPath As String = Replace(System.Windows.Forms.Application.StartupPath & "\", "\\", "\")
    Public CurrentVersion As Integer = 3301
    Public BETATIME As Date = "2035-07-30 00:00:00"

    Public AIFactor As Double = 1.0
    Public ddMM As String = "dd/MM"
    Public noMFSFlag As Boolean = False
    Public noKillScenery As Boolean = False

    Public dontasktoclose As Boolean = False
    Public inFlight As Boolean = False
    Public modalToggle As Boolean = False

    Public playerDBPath As String = System.Windows.Forms.Application.StartupPath & "\blankPlayer.db"
    Public staticDBPath As String = myAppPath & "static.db"
    Public NavDBPath As String = myAppPath & "NavDB.db"
    Public NPCDBPath = System.Windows.Forms.Application.StartupPath & "\NPC.db"

    Public XMLPath As String = myAppPath & "\Layouts\"

    ''' <summary>
    ''' The connection strings are built once, when the module initialises, from the paths above, so
    ''' reassigning a path later does not change them. Every Env_ helper in this module opens
    ''' myPlayerConnectionString, so all settings live in the Env table of that database.
    ''' </summary>
    Public myPlayerConnectionString As String = "data source=" & playerDBPath
    Public myStaticConnectionString As String = "data source=" & staticDBPath
    Public myNavConnectionString As String = "Data Source=" & NavDBPath
    Public myNPCConnectionString As String = "Data Source=" & NPCDBPath
    Public myPSK As String = "YOUR_PSK_HERE"

    Public VAURL As String = "https://203.0.113.10/AH2/"

    ''' <summary>
    ''' One shared generator seeded from the tick count, so all callers draw from the same sequence
    ''' instead of making new instances that could share a seed.
    ''' </summary>
    Public rnd As New Random(Environment.TickCount)

    Public nominalDate As Date = #2/14/2011#
    ''' <summary>
    ''' Number of feet in one metre, for converting between the two units.
    ''' </summary>
    Public fpmeter = 3.28084
    Public USDates As Boolean = False

    Public myWxProvider As String = "http://www.weather-feed.example/wx/"
    Public myWxMetarProvider As String = "http://www.weather-feed.example/wx/test2.php?icao="

    Public AH2WebURL As String = "https://www.cargo-app.example/process/"
    ' The quote service's address (Env row StockQuoteURL); empty: the quote addresses in Module_Stock_Functions as written.
    Public StockQuoteURL As String = ""

    Public Env_buildInterval As Integer = 6
    Public AH_Generate_Weather As Boolean = False
    Public AH_Upload_Radar As Boolean = True
    Public showFSTraffic As Boolean = True

    'Company Variables 
    Public CompanyReputation As Double = 75
    Public CompanyOverdraftLimit As Double = 100000

    Public myOverridePath As String = ""
    Public useAltExe As Boolean = False
    Public preventFlightLoadViaSimConnect As Boolean = False
    Public LoadFLTFromPath As Boolean = False
    Public FLTOverridePath As String = ""

    Public wideFSPath As String = ""
    Public isWideFS As Boolean = False
    Public isCustomIP As Boolean = False
    Public customIP As String = "127.0.0.1"
    Public isNomad As Boolean = False

    Public typeRatingTestType As String = ""

    Public sapiVolume As Integer = 100
    Public useSpeech As Boolean = False

    'Reputation variables
    Public Rep_CargoJobSuccess As Double = 1
    Public Rep_CargoJobSuccessAI As Double = 0.2
    Public Rep_CargoJobFail As Double = -1
    Public Rep_CargoJobFailAI As Double = -1.0
    Public Rep_CargoJobCancel As Double = -0.5
    Public Rep_PaxJobSuccess As Double = 1.0
    Public Rep_PaxJobFail As Double = -1.0
    Public Rep_PaxJobSuccessAI = 0.2
    Public Rep_PaxJobFailAI = -1
    Public Rep_PaxJobCancelled = -0.5

    'Charter pricing variables

    Public PricingFirstRatio As Double = 4
    Public PricingBusinessRatio As Double = 2
    Public PricingPremiumRatio As Double = 0.9
    Public PricingEconomyRatio As Double = 0.5
    Public Base_owned_modifier As Double = 0.5
    Public nominalPriceMultiplier = 0.5
    Public Boarding_PaxPerMinute As Double = 6
    Public Boarding_Modifier As Double = 1

    Public Boarding_CleaningSeatPerMinute As Double = 10
    Public CabinStaffPayPerHour As Double = 20
    Public CabinStaffExpensesUplift As Double = 20
    ''' <summary>
    ''' Derived once at module initialisation from the two fields above, which are declared earlier
    ''' and so already hold their values: 20 * (1 + 20 / 100) = 24. Changing the pay or the uplift
    ''' later does not recompute it.
    ''' </summary>
    Public CabinStaffCostPerHour As Double = CabinStaffPayPerHour * (1 + (CabinStaffExpensesUplift / 100))
    Public CabinService_Purchase_Cost_perHour As Double = 2.5
    Public CabinService_Complementary_Cost_perHour As Double = 4
    Public CabinService_Executive_Cost_perHour As Double = 6

    Public Company_StaffPriorityBoarding As Boolean = False
    Public Company_StaffLoungeAccess As Boolean = False

    Public companyAirlineIdent As String = ""
    Public companyName As String = ""

    'Job Generation Variables

    Public JobDistanceThreshold As Integer = 50
    Public JobSizeThreshold As Integer = 66
    Public jobNumToGen As Integer = 50
    Public jobAirportThreshold As Integer = 3
    Public jobAirportThresholdLow As Integer = 0
    Public jobBaseToBaseThreshold As Integer = 2

    'Hotkey Variables
    Public HotkeyShortcut1 As String = "Shift"
    Public HotkeyShortcut2 As String = "F5"

    'Colour Variables
    Public colAirportColour As Color = Color.Red
    Public colBaseColour As Color = Color.Red
    Public colHighlightColour As Color = Color.Red
    Public colHighlightWidth As Integer = 2
    Public colHighlightStyle As String = "Dash"

    ''' <summary>
    ''' Each kind of map line has a colour, width and style field. Initial_company_setup fills them
    ''' from the Env table, keeping these defaults when no usable row exists, and Save_company_setup
    ''' writes them back by colour name, numeric width and style string.
    ''' </summary>
    Public colJobLineColour As Color = Color.DarkCyan
    Public colJobLineWidth As Integer = 2
    Public colJobLineStyle As String = "Dash"
    Public colAcceptedColour As Color = Color.Purple
    Public colAcceptedWidth As Integer = 2
    Public colAcceptedStyle As String = "Dash"
    Public colJobLineInboundColour As Color = Color.Yellow
    Public colJobLineInboundWidth As Integer = 2
    Public colJobLineInboundStyle = "Dash"
    Public colBaseToBaseColour As Color = Color.Chocolate
    Public colBaseToBaseWidth As Integer = 2
    Public colBaseToBaseStyle As String = "Dash"
    Public colFlightPlanRoute As Color = Color.Purple
    Public colFlightPlanWidth As Integer = 2
    Public colFlightPlanStyle As String = "Dash"

    Public colPaxSectorLineColour As Color = Color.Violet
    Public colPaxSectorWidth As Integer = 2
    Public colPaxSectorStyle As String = "Dash"

    Public colMissionColor As Color = Color.Blue
    Public colMissionWidth As Integer = 2
    Public colMissionStyle As String = "Dash"

    Public colDefaultStyle As String = "Dash"

    Public lineStyle As String = "Dash"
    ''' <summary>
    ''' A comma-separated list kept as a single string. It is written and reloaded whole under the
    ''' ZoomLOD Env item and is never parsed here.
    ''' </summary>
    Public ZoomLOD As String = "25,25,20,15,10,5,3,0,0,0,0,0,0,0,0"

    Public ZoomButtons As Boolean = False
    Public useJACharts As Boolean = True
    Public JAChartCacheDirectory As String = ""
    Public ignoreWaterRunways As Boolean = False
    Public useAllFleet As Boolean = False

    'Setup variables
    Public hasNewGame As Boolean = False
    Public SAVE_QUIT_FLAG As Boolean = False

    'Midflight variables
    Public REPAIR_LIST As New List(Of String)
    Public XPResumeFlightFlag As Boolean = True
    Public EnvOfficeCheck As Boolean = False
    Public EnvOfficeHide As Boolean = False
    Public Pax48Warning As Boolean = False
    Public PreventPayload As Boolean = False
    Public myMFSMenu As Boolean = False
    Public preventBoard As Boolean = False
    Public preventMissionMsg As Boolean = False

    Public envFuelBurn As Boolean = False
    Public masterVolume As Integer = 100
    Public mySBUnit As String = "KGS"

    ''' <summary>
    ''' Replaced in Initial_company_setup by the provider whose Name matches the stored MapProvider
    ''' string; with no match this default stays.
    ''' </summary>
    Public AHMapProvider As GMapProvider = GMapProviders.OpenStreetMap

    Public Env_Nav_VOR As Boolean = False
    Public Env_Nav_NDB As Boolean = False
    Public Env_Nav_WAY As Boolean = False

    Public MissionGenerationFlag As Integer = 0

    Public JobGenerationFlat As Integer = 0

    Public isSplash As Boolean = False

    ''' <summary>
    ''' Upserts one row of the key/value Env table keyed on EnvItem, writing the string, number and
    ''' flag columns together on every call. Columns the caller does not pass are overwritten with
    ''' the defaults "", 0.0 and False. Returns True on success and False if any database step
    ''' throws. Each call opens and closes its own connection.
    ''' </summary>
    Public Function Env_Save_Value(ByVal myItem As String, Optional ByVal myString As String = "", Optional ByVal myBool As Boolean = False, Optional ByVal myVal As Double = 0.0)
        Dim EnvDB As SQLiteConnection = Nothing
        Dim EnvCom As SQLiteCommand = Nothing
        Try

            EnvDB = New SQLiteConnection(myPlayerConnectionString)
            EnvDB.Open()
            ' Finds the existing row id for this item. With no matching row ExecuteScalar gives
            ' Nothing; with duplicate rows it gives the first id, and only that row is updated.
            EnvCom = New SQLiteCommand("SELECT EnvId FROM Env WHERE EnvItem = @envitem", EnvDB)
            EnvCom.Parameters.AddWithValue("@envitem", myItem)
            Dim myResult = EnvCom.ExecuteScalar
            ' The same command object is reused for the insert or update, so the lookup parameter
            ' must be cleared first, or @envitem would be sent along with the new ones.
            EnvCom.Parameters.Clear()
            Dim DoInsert As Boolean = False
            Dim myBoolInt As Integer = 0

            ' The flag is stored as 1 or 0, which Env_Load_bool turns back into a Boolean.
            If myBool = True Then
                myBoolInt = 1
            Else
                myBoolInt = 0
            End If

            Dim myid As Integer = 0

            ' A missing row comes back as Nothing rather than DBNull. Nothing fails IsDBNull, then
            ' compares as 0 in the > 0 test below, so it also falls through to the insert.
            If IsDBNull(myResult) Then
                DoInsert = True
            Else

                If myResult > 0 Then
                    myid = myResult
                Else
                    DoInsert = True
                End If

            End If

            ' Insert path: the row gets its id from the database, and Env_Load_bool later reads
            ' EnvBool and Env_Load_Value reads EnvValue from it.
            If DoInsert = True Then
                EnvCom.CommandText = "INSERT INTO Env (EnvItem,EnvStr, EnvValue, EnvBool) VALUES (@item, @str, @value, @bool)"
                EnvCom.Parameters.Add("@item", SQLiteType.String).Value = myItem
                EnvCom.Parameters.Add("@str", SQLiteType.String).Value = myString
                EnvCom.Parameters.Add("@value", SQLiteType.Decimal).Value = myVal
                EnvCom.Parameters.Add("@bool", SQLiteType.[Bool]).Value = myBoolInt
                EnvCom.ExecuteNonQuery()
            Else
                ' Update path: the item name is left untouched and the other three columns are
                ' overwritten, so for example saving a width this way also blanks the row's
                ' EnvStr.
                EnvCom.CommandText = "UPDATE Env SET EnvStr = @str,EnvValue = @myVal, EnvBool = @myBit WHERE EnvId = @myid"
                EnvCom.Parameters.AddWithValue("@str", myString)
                EnvCom.Parameters.AddWithValue("@myVal", myVal)
                EnvCom.Parameters.AddWithValue("@myBit", myBoolInt)
                EnvCom.Parameters.AddWithValue("@myid", myid)
                EnvCom.ExecuteNonQuery()
            End If


            ' The Finally block disposes and closes again. It matters on the error path, where
            ' these lines are skipped.
            EnvCom.Dispose()
            EnvDB.Close()
            EnvDB = Nothing

        Catch
            ' Any failure (database missing, table absent, lock) returns False. Finally still runs
            ' before the function returns.
            Return False
        Finally
            If EnvCom IsNot Nothing Then EnvCom.Dispose()
            If EnvDB IsNot Nothing Then EnvDB.Close()
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Reads the EnvStr column for one item. It starts from "" and returns that if the query
    ''' throws. When no row exists ExecuteScalar yields Nothing, which is not DBNull, so Nothing is
    ''' assigned; VB's = and &lt;&gt; string comparisons treat that as equal to "", and the callers'
    ''' &lt;&gt; "" tests rely on this.
    ''' </summary>
    Public Function Env_Load_String(myItem As Object) As String
        Env_Load_String = ""
        Try
            Dim EnvDB As New SQLiteConnection(myPlayerConnectionString)
            EnvDB.Open()
            Dim EnvCom As New SQLiteCommand("SELECT EnvStr FROM Env WHERE EnvItem = @envitem", EnvDB)
            EnvCom.Parameters.AddWithValue("@envitem", myItem)
            Dim myResult = EnvCom.ExecuteScalar
            If IsDBNull(myResult) Then
                'do nowt
            Else
                ' Runs the query a second time and returns that result, not myResult.
                Env_Load_String = EnvCom.ExecuteScalar
            End If
            EnvDB.Close()

        Catch e As Exception

        End Try

        Return Env_Load_String

    End Function

    ''' <summary>
    ''' Reads the EnvValue column. A missing row gives Nothing, which converts to 0. A DBNull cannot
    ''' convert to Double and throws, and the catch leaves the starting 0.0. So callers cannot tell
    ''' a stored 0 from a missing row, which is why the loaders below treat values of 0 or less as
    ''' "use the default".
    ''' </summary>
    Public Function Env_Load_Value(ByVal myItem As Object) As Double
        Env_Load_Value = 0.0

        Try
            Dim EnvDB As New SQLiteConnection(myPlayerConnectionString)
            EnvDB.Open()
            Dim EnvCom As New SQLiteCommand("SELECT EnvValue FROM Env WHERE EnvItem = @envitem", EnvDB)
            EnvCom.Parameters.AddWithValue("@envitem", myItem)
            Env_Load_Value = EnvCom.ExecuteScalar
            EnvDB.Close()
        Catch

        End Try
    End Function

    ''' <summary>
    ''' Reads the EnvBool column and converts it to Boolean, so a stored 1 gives True and 0 gives
    ''' False. ForceTrue only applies when there is no row or the column is null. For example,
    ''' ("UseGPWS", True) yields True until a False has been saved.
    ''' </summary>
    Public Function Env_Load_bool(ByVal myItem As String, Optional ForceTrue As Boolean = False) As Boolean
        Env_Load_bool = False
        Try
            Dim EnvDB As New SQLiteConnection(myPlayerConnectionString)
            EnvDB.Open()
            Dim EnvCom As New SQLiteCommand("SELECT EnvBool FROM Env WHERE EnvItem = @envitem", EnvDB)
            EnvCom.Parameters.AddWithValue("@envitem", myItem)
            Dim myResult = EnvCom.ExecuteScalar
            ' Two separate absence cases are handled: DBNull for a row whose column is null, and
            ' Nothing for no row at all. Both end in the same ForceTrue rule.
            If IsDBNull(myResult) = False Then
                If IsNothing(myResult) = False Then
                    Env_Load_bool = myResult
                Else
                    If ForceTrue Then
                        Env_Load_bool = True
                    End If
                End If
            Else
                If ForceTrue Then Env_Load_bool = True
            End If

            EnvDB.Close()

        Catch
        End Try

        Return Env_Load_bool
    End Function

    ''' <summary>
    ''' Copies every stored setting from the player database's Env table into the module fields at
    ''' startup. Each value keeps its compiled default when its row is missing, empty or not
    ''' positive. Several steps depend on order: Env_Check_MFSMenu runs before MFSMenu is read, and
    ''' modalToggle is reset at the end. It always returns True.
    ''' </summary>
    Public Function Initial_company_setup() As Object
        Console.WriteLine("Initial load setup")

        ' When is_MFS is set, the stored simulator version is ignored and forced to "MFS",
        ' matching Save_company_setup, which only writes FSVer in that case.
        If is_MFS Then
            myFSVer = "MFS"
        Else
            myFSVer = Env_Load_String("FSVer")
        End If

        myFSPath = Env_Load_String("FSPath")
        ' Each server address only replaces the compiled default when a non-empty value is stored;
        ' a missing row leaves the default in place.
        Dim myEnvURL As String = Env_Load_String("VAURL")
        If myEnvURL <> "" Then VAURL = myEnvURL
        myEnvURL = Env_Load_String("AH2WebURL")
        If myEnvURL <> "" Then AH2WebURL = myEnvURL
        myEnvURL = Env_Load_String("StockQuoteURL")
        If myEnvURL <> "" Then StockQuoteURL = myEnvURL

        myOverridePath = Env_Load_String("OverridePath")
        useAltExe = Env_Load_bool("UseAltExe", False)
        preventFlightLoadViaSimConnect = Env_Load_bool("PreventFlightLoadViaSimConnect", False)
        LoadFLTFromPath = Env_Load_bool("LoadFLTFromPath", False)
        showFSTraffic = Env_Load_bool("ShowFSTraffic", False)

        ' isNomad is only ever switched on here, never off, so it stays False unless the stored
        ' game type matches exactly.
        If Env_Load_String("GameType") = "Nomad" Then isNomad = True

        ' The provider is stored by its Name string, and the first entry in GMapProviders.List
        ' with that name wins.
        Dim providerStr As String = Env_Load_String("MapProvider")
        For Each item In GMapProviders.List
            If providerStr = item.Name Then
                AHMapProvider = item
                Exit For
            End If
        Next

        ' Appends the 15 repairable system names each time this method runs, so calling it a
        ' second time would list every name twice.
        REPAIR_LIST.Add("ADF")
        REPAIR_LIST.Add("Airspeed")
        REPAIR_LIST.Add("Alt")
        REPAIR_LIST.Add("Attitude")
        REPAIR_LIST.Add("Electrical")
        REPAIR_LIST.Add("Heading")
        REPAIR_LIST.Add("Transponder")
        REPAIR_LIST.Add("Nav Radio")
        REPAIR_LIST.Add("Pitot")
        REPAIR_LIST.Add("Vacuum")
        REPAIR_LIST.Add("Gear Left")
        REPAIR_LIST.Add("Gear Right")
        REPAIR_LIST.Add("Gear Center")
        REPAIR_LIST.Add("Flaps Left")
        REPAIR_LIST.Add("Flaps Right")

        ' Colours are stored by name, the same string Save_company_setup writes from Color.Name,
        ' and rebuilt with Color.FromName. An empty value keeps the default colour.
        If Env_Load_String("LineColour") <> "" Then colJobLineColour = System.Drawing.Color.FromName(Env_Load_String("LineColour"))
        ' A missing row loads as 0, and the check below then restores a width of 2. A stored 3 is
        ' kept as 3; any value of 0 or less becomes 2.
        colJobLineWidth = Env_Load_Value("LineWidth")

        If colJobLineWidth > 0 Then
        Else
            colJobLineWidth = 2
        End If

        Try

            colJobLineStyle = Env_Load_String("LineStyle")

        Catch ex As Exception
            colJobLineStyle = "Dash"
        End Try

        ' A missing row loads as an empty string, or as Nothing, which compares equal to it, so
        ' the style falls back to Dash.
        If colJobLineStyle = "" Then colJobLineStyle = "Dash"

        ' DefaultStyle is only replaced when a value is stored; otherwise its compiled Dash
        ' remains.
        If Env_Load_String("DefaultStyle") = "" Then

        Else
            colDefaultStyle = Env_Load_String("DefaultStyle")
        End If

        Try
            If Env_Load_String("LineInboundColour") <> "" Then colJobLineInboundColour = System.Drawing.Color.FromName(Env_Load_String("LineInboundColour"))
            colJobLineInboundWidth = Env_Load_Value("LineInboundWidth")

            If colJobLineInboundWidth > 0 Then
            Else
                colJobLineInboundWidth = 2
            End If

            Try

                colJobLineInboundStyle = Env_Load_String("LineInboundStyle")

            Catch ex As Exception
                colJobLineInboundStyle = "Dash"
            End Try

            If colJobLineInboundStyle = "" Then colJobLineInboundStyle = "Dash"

        Catch ex As Exception

        End Try

        Try
            ZoomButtons = Env_Load_bool("ZoomButtons", False)
        Catch ex As Exception

        End Try

        If Env_Load_String("HighlightColour") <> "" Then colHighlightColour = System.Drawing.Color.FromName(Env_Load_String("HighlightColour"))
        colHighlightWidth = Env_Load_Value("HighlightWidth")

        If colHighlightWidth > 0 Then
        Else
            colHighlightWidth = 2
        End If

        Try

            colHighlightStyle = Env_Load_String("HighlightStyle")

        Catch ex As Exception
            colHighlightStyle = "Dash"
        End Try

        If colHighlightStyle = "" Then colHighlightStyle = "Dash"

        If Env_Load_String("AcceptedColour") <> "" Then colAcceptedColour = System.Drawing.Color.FromName(Env_Load_String("AcceptedColour"))
        colAcceptedWidth = Env_Load_Value("AcceptedWidth")

        If colAcceptedWidth > 0 Then
        Else
            colAcceptedWidth = 2
        End If

        Try

            colAcceptedStyle = Env_Load_String("AcceptedStyle")

        Catch ex As Exception
            colAcceptedStyle = "Dash"
        End Try

        If colAcceptedStyle = "" Then colAcceptedStyle = "Dash"

        If Env_Load_String("BaseToBaseColour") <> "" Then colBaseToBaseColour = System.Drawing.Color.FromName(Env_Load_String("BaseToBaseColour"))
        colBaseToBaseWidth = Env_Load_Value("BaseToBaseWidth")

        If colBaseToBaseWidth > 0 Then
        Else
            colBaseToBaseWidth = 2
        End If

        Try

            colBaseToBaseStyle = Env_Load_String("BaseToBaseStyle")

        Catch ex As Exception
            colBaseToBaseStyle = "Dash"
        End Try

        If colBaseToBaseStyle = "" Then colBaseToBaseStyle = "Dash"

        ' Unlike the colours above, the pax sector and mission colours are read inside their own
        ' Try. Note that the stored item names for these two use "Color" and the width item is
        ' "PaxWidth", and Save_company_setup writes the same names.
        If Env_Load_String("PaxSectorColor") <> "" Then
            Try
                colPaxSectorLineColour = System.Drawing.Color.FromName(Env_Load_String("PaxSectorColor"))
            Catch
            End Try
        End If

        colPaxSectorWidth = Env_Load_Value("PaxWidth")

        If colPaxSectorWidth > 0 Then
        Else
            colPaxSectorWidth = 2
        End If

        Try

            colPaxSectorStyle = Env_Load_String("PaxSectorStyle")

        Catch ex As Exception
            colPaxSectorStyle = "Dash"
        End Try

        If colPaxSectorStyle = "" Then colPaxSectorStyle = "Dash"

        If Env_Load_String("MissionColor") <> "" Then
            Try
                colMissionColor = System.Drawing.Color.FromName(Env_Load_String("MissionColor"))
            Catch
            End Try
        End If

        colMissionWidth = Env_Load_Value("MissionWidth")

        If colMissionWidth > 0 Then
        Else
            colMissionWidth = 2
        End If

        Try

            colMissionStyle = Env_Load_String("MissionStyle")

        Catch ex As Exception
            colMissionStyle = "Dash"
        End Try

        If colMissionStyle = "" Then colMissionStyle = "Dash"

        Try
            FLTOverridePath = Env_Load_String("FLTOverridePath")
        Catch ex As Exception

        End Try

        Try
            If Env_Load_String("HotkeyShortcut1") <> "" Then
                HotkeyShortcut1 = Env_Load_String("HotkeyShortcut1")
            End If
        Catch ex As Exception

        End Try

        Try
            If Env_Load_String("HotkeyShortcut2") <> "" Then
                HotkeyShortcut2 = Env_Load_String("HotkeyShortcut2")
            End If
        Catch ex As Exception

        End Try
        Try
            USDates = Env_Load_bool("USDates", False)
            If USDates Then
                ddMM = "MM/dd"
            Else
                ddMM = "dd/MM"
            End If
        Catch ex As Exception

        End Try

        ' Reads the same LineStyle item as colJobLineStyle above, so both fields start from one
        ' stored value.
        lineStyle = Env_Load_String("LineStyle")

        If lineStyle = "" Then lineStyle = "Dash"

        AH_Generate_Weather = Env_Load_bool("AH_Generate_Weather", False)

        Env_Nav_VOR = Env_Load_bool("Nav_VOR", False)
        Env_Nav_NDB = Env_Load_bool("Nav_NDB", False)
        Env_Nav_WAY = Env_Load_bool("Nav_WAY", False)

        isWideFS = Env_Load_bool("WideFS", False)
        isCustomIP = Env_Load_bool("isCustomIP", False)

        If Env_Load_String("CustomIP") <> "" Then
            customIP = Env_Load_String("CustomIP")
        End If

        useJACharts = Env_Load_bool("UseJACharts", False)
        UseGPWS = Env_Load_bool("UseGPWS", True)
        Pax48Warning = Env_Load_bool("Pax48", False)
        preventCabinAnnouncement = Env_Load_bool("PreventCabin", False)
        ignoreWaterRunways = Env_Load_bool("ignoreWaterRunways", False)
        useAllFleet = Env_Load_bool("useAllFleet", False)

        ' Removes duplicate MFSMenu rows before MFSMenu is read further down, so that read and
        ' later saves hit a single row.
        Env_Check_MFSMenu()

        Dim n As Integer = 0

        ' Each threshold is only replaced by a positive stored value. A missing row gives 0 and
        ' keeps the default, so a threshold cannot be set to 0 through the Env table. The Double
        ' is converted to Integer on assignment to n.
        n = Env_Load_Value("JobDistanceThreshold")

        If n > 0 Then
            JobDistanceThreshold = n
        End If

        n = Env_Load_Value("JobSizeThreshold")

        If n > 0 Then
            JobSizeThreshold = n
        End If

        n = Env_Load_Value("jobAirportThreshold")

        If n > 0 Then
            jobAirportThreshold = n
        End If

        n = Env_Load_Value("jobAirportThresholdLow")

        If n > 0 Then
            jobAirportThresholdLow = n
        End If

        n = Env_Load_Value("jobNumToGen")

        If n > 0 Then
            jobNumToGen = n
        End If

        n = Env_Load_Value("jobBaseToBaseThreshold")

        If n > 0 Then
            jobBaseToBaseThreshold = n
        End If

        Try
            modalToggle = Env_Load_bool("ModalTrack", False)
        Catch ex As Exception

        End Try

        Try
            preventMissionMsg = Env_Load_bool("PreventMsg", False)
        Catch ex As Exception

        End Try

        ' The chart cache always sits under the application folder; the JAChartCacheDirectory
        ' value that Save_company_setup writes is not read back here.
        JAChartCacheDirectory = myAppPath & "\ChartCache"

        ' Defaults to True when no row exists, unlike most flags here.
        AH_Upload_Radar = Env_Load_bool("UploadRadar", True)

        Dim myLOD As String = Env_Load_String("ZoomLOD")

        If myLOD = "" Then
        Else
            ZoomLOD = Env_Load_String("ZoomLOD")
        End If

        myMFSMenu = Env_Load_bool("MFSMenu", False)

        EnvOfficeCheck = Env_Load_bool("OfficeCheck", False)
        EnvOfficeHide = Env_Load_bool("OfficeHide", False)
        useSpeech = Env_Load_bool("useSpeech", False)
        XPResumeFlightFlag = Env_Load_bool("XPResume", True)

        preventBoard = Env_Load_bool("PreventBoard", False)

        envFuelBurn = Env_Load_bool("FuelBurn", False)

        ' Uses the flag column of the MasterVolume row as a "has been saved" marker. With no row,
        ' ForceTrue gives True and the volume stays 100. Save_company_setup writes this item with
        ' the flag False and the volume as its number, so once a save has happened the stored
        ' volume is loaded.
        If Env_Load_bool("MasterVolume", True) = False Then masterVolume = Env_Load_Value("MasterVolume")

        PreventPayload = Env_Load_bool("PreventPayload", False)
        mySBUnit = Env_Load_String("SBUnit")
        If mySBUnit = "" Then mySBUnit = "KGS"
        ' Whatever ModalTrack held, modalToggle always ends False after loading.
        modalToggle = False
        Return True
    End Function

    ''' <summary>
    ''' Writes the current module settings back to the Env table, one Env_Save_Value call (and one
    ''' connection) per item. The return value of each call is ignored, so a failed item does not
    ''' stop the rest. It always returns True.
    ''' </summary>
    Public Function Save_company_setup()

        Env_Save_Value("AH_Generate_Weather", "", AH_Generate_Weather)
        If is_MFS Then Env_Save_Value("FSVer", "MFS")
        Env_Save_Value("FSPath", myFSPath)
        Env_Save_Value("OverridePath", myOverridePath)
        Env_Save_Value("UseAltExe", "", useAltExe)
        Env_Save_Value("PreventFlightLoadViaSimConnect", "", preventFlightLoadViaSimConnect)
        Env_Save_Value("LoadFLTFromPath", "", LoadFLTFromPath)
        Env_Save_Value("ShowFSTraffic", "", showFSTraffic)

        ' Saved by Name so that Initial_company_setup can look the provider up again in
        ' GMapProviders.List.
        Env_Save_Value("MapProvider", AHMapProvider.Name)

        ' Colours go in the string column by name. Widths below go in the numeric column, and
        ' booleans in the flag column with an empty string.
        Env_Save_Value("LineColour", colJobLineColour.Name.ToString)
        Env_Save_Value("LineInboundColour", colJobLineInboundColour.Name.ToString)
        Env_Save_Value("HighlightColour", colHighlightColour.Name.ToString)
        Env_Save_Value("AcceptedColour", colAcceptedColour.Name.ToString)
        Env_Save_Value("BaseToBaseColour", colBaseToBaseColour.Name.ToString)
        Env_Save_Value("PaxSectorColor", colPaxSectorLineColour.Name.ToString)
        Env_Save_Value("FlightPlanColor", colFlightPlanRoute.Name.ToString)
        Env_Save_Value("MissionColor", colMissionColor.Name.ToString)

        Env_Save_Value("LineWidth", "", False, colJobLineWidth)
        Env_Save_Value("LineInboundWidth", "", False, colJobLineInboundWidth)
        Env_Save_Value("HighlightWidth", "", False, colHighlightWidth)
        Env_Save_Value("AcceptedWidth", "", False, colAcceptedWidth)
        Env_Save_Value("BaseToBaseWidth", "", False, colBaseToBaseWidth)
        Env_Save_Value("PaxWidth", "", False, colPaxSectorWidth)
        Env_Save_Value("FlightPlanWidth", "", False, colFlightPlanWidth)
        Env_Save_Value("MissionWidth", "", False, colMissionWidth)

        ' LineStyle is written twice: first here from colJobLineStyle, then again further down
        ' from lineStyle. The second write updates the same row, so the stored value is
        ' lineStyle's.
        Env_Save_Value("LineStyle", colJobLineStyle)
        Env_Save_Value("LineInboundStyle", colJobLineInboundStyle)
        Env_Save_Value("HighlightStyle", colHighlightStyle)
        Env_Save_Value("AcceptedStyle", colAcceptedStyle)
        Env_Save_Value("BaseToBaseStyle", colBaseToBaseStyle)
        Env_Save_Value("PaxSectorStyle", colPaxSectorStyle)
        Env_Save_Value("FlightPlanStyle", colFlightPlanStyle)
        Env_Save_Value("MissionStyle", colMissionStyle)
        Env_Save_Value("DefaultStyle", colDefaultStyle)
        Env_Save_Value("FLTOverridePath", FLTOverridePath)

        Env_Save_Value("LineStyle", lineStyle)
        Env_Save_Value("HotkeyShortcut1", HotkeyShortcut1)
        Env_Save_Value("HotkeyShortcut2", HotkeyShortcut2)

        Env_Save_Value("Nav_VOR", "", Env_Nav_VOR)
        Env_Save_Value("Nav_NDB", "", Env_Nav_NDB)
        Env_Save_Value("Nav_WAY", "", Env_Nav_WAY)

        Env_Save_Value("WideFS", "", isWideFS)

        Env_Save_Value("UseJACharts", "", useJACharts)
        Env_Save_Value("Pax48", "", Pax48Warning)
        Env_Save_Value("UseGPWS", "", UseGPWS)
        Env_Save_Value("PreventCabin", "", preventCabinAnnouncement)
        Env_Save_Value("ignoreWaterRunways", "", ignoreWaterRunways)
        Env_Save_Value("useAllFleet", "", useAllFleet)
        Env_Save_Value("JAChartCacheDirectory", JAChartCacheDirectory)

        Env_Save_Value("JobDistanceThreshold", "", False, JobDistanceThreshold)
        Env_Save_Value("JobSizeThreshold", "", False, JobSizeThreshold)
        Env_Save_Value("jobAirportThreshold", "", False, jobAirportThreshold)
        Env_Save_Value("jobAirportThresholdLow", "", False, jobAirportThresholdLow)
        Env_Save_Value("jobNumToGen", "", False, jobNumToGen)
        Env_Save_Value("jobBaseToBaseThreshold", "", False, jobBaseToBaseThreshold)

        Env_Save_Value("ZoomLOD", ZoomLOD)
        Env_Save_Value("ZoomButtons", "", ZoomButtons)

        ' Captures the symbol of the thread's current culture. After Env_set_currency_symbol has
        ' applied a stored symbol, this writes that same symbol back.
        Dim ci As CultureInfo = CultureInfo.CurrentCulture
        Dim clsymbol As String = ci.NumberFormat.CurrencySymbol

        Env_Save_Value("CurrencySymbol", clsymbol)
        Env_Save_Value("SAPIVolume", "", False, sapiVolume)
        Env_Save_Value("useSpeech", "", useSpeech)
        Env_Save_Value("VAURL", VAURL)
        ' The 0 passed for the flag converts to False; in the next call the 0 lands in the flag
        ' parameter, so the CustomIP row stores its address string with the flag False and a value
        ' of 0.
        Env_Save_Value("isCustomIP", "", isCustomIP, 0)
        Env_Save_Value("CustomIP", customIP, 0)

        Env_Save_Value("XPResume", "", XPResumeFlightFlag)
        Env_Save_Value("PreventBoard", "", preventBoard)
        Env_Save_Value("USDates", "", USDates)

        ' The MFS menu setting is only persisted under MFS, so outside it the stored row keeps its
        ' last MFS value.
        If is_MFS Then Env_Save_Value("MFSMenu", "", myMFSMenu)

        Env_Save_Value("FuelBurn", "", envFuelBurn)
        Env_Save_Value("MasterVolume", "", False, masterVolume)
        Env_Save_Value("PreventPayload", "", PreventPayload)

        Env_Save_Value("ModalToggle", "", modalToggle)
        Env_Save_Value("SBUnit", mySBUnit)
        Env_Save_Value("PreventMsg", "", preventMissionMsg)

        Return True

    End Function

    ''' <summary>
    ''' Asks WMI for the Win32_Processor instances and returns the ProcessorID of the first one
    ''' enumerated. It returns an empty string only when there are no instances, so on multi-socket
    ''' machines the other processors are never read.
    ''' </summary>
    Public Function GetProcID() As String

        Dim processorClass As New ManagementClass("Win32_Processor")
        Dim processorObjects As ManagementObjectCollection = processorClass.GetInstances()

        For Each processorObject As ManagementObject In processorObjects
            Return processorObject("ProcessorID").ToString
        Next

        Return ""

    End Function

    ''' <summary>
    ''' Applies a stored currency symbol to the current thread. Nothing changes when no symbol is
    ''' stored. The culture is copied from CurrentUICulture, not CurrentCulture, and its separators
    ''' are fixed to "." for decimals and "," for groups, whatever the user's locale uses.
    ''' </summary>
    Public Function Env_set_currency_symbol() As Boolean

        Dim myNewSymbol As String = ""

        myNewSymbol = Env_Load_String("CurrencySymbol")

        If myNewSymbol <> "" Then

            ' CultureInfo objects from the system can be read-only, so the code edits a clone and
            ' then assigns it.
            Dim c As CultureInfo = CType(CultureInfo.CurrentUICulture.Clone, CultureInfo)
            c.NumberFormat.CurrencyDecimalSeparator = "."
            c.NumberFormat.CurrencyGroupSeparator = ","
            c.NumberFormat.CurrencySymbol = myNewSymbol
            c.NumberFormat.NumberDecimalSeparator = "."
            c.NumberFormat.NumberGroupSeparator = ","
            ' Only the calling thread is affected; other threads keep their own culture.
            Threading.Thread.CurrentThread.CurrentCulture = c
        End If

    End Function

    ''' <summary>
    ''' Fetches Server.txt from AH2WebURL and, when its trimmed text parses as an IP address,
    ''' rebuilds VAURL as an https address on that host under /AH2/ and saves it to the Env table.
    ''' It returns True whenever any text came back, even text that is not an address, in which case
    ''' VAURL is left unchanged. On a failed or empty fetch it reloads VAURL from the Env table and
    ''' returns False.
    ''' </summary>
    Public Function get_VA_Server_Address()

        Dim myTargetURL As String = ""
        Dim myServer As String = ""

        Dim myReq As System.Net.HttpWebRequest
        Try
            myTargetURL = AH2WebURL & "Server.txt"
            myReq = System.Net.WebRequest.Create(myTargetURL)
            ' A five-second limit keeps an unreachable server from stalling the caller. A timeout
            ' throws, and the catch treats it like an empty reply.
            myReq.Timeout = 5000
            Using httpResp As System.Net.HttpWebResponse = myReq.GetResponse()
                Using streamReader As New IO.StreamReader(httpResp.GetResponseStream)
                    myServer = streamReader.ReadToEnd
                    streamReader.Close()
                End Using
            End Using
        Catch
            myServer = ""
        End Try

        ' Trim strips the surrounding whitespace and line breaks a text file usually carries,
        ' which would otherwise make the TryParse below fail.
        myServer = Trim(myServer)

        Dim hostEntry As Net.IPAddress

        If myServer <> "" Then
            ' Only a literal IP address is accepted; a host name does not parse and leaves VAURL
            ' as it was.
            If System.Net.IPAddress.TryParse(myServer, hostEntry) = True Then

                VAURL = "https://" + hostEntry.ToString & "/AH2/"
                Env_Save_Value("VAURL", VAURL)

            Else

            End If

            Return True

        Else

            ' With no row stored, this leaves VAURL as the empty string or Nothing rather than its
            ' compiled default.
            VAURL = Env_Load_String("VAURL")
            Return False

        End If

    End Function

    ''' <summary>
    ''' Finds the simulator's path by running the FindPkgs.exe helper from the application folder
    ''' and reading the first line of the msfspath.txt file it leaves behind. Returns "" when
    ''' noMFSFlag is set or any step fails.
    ''' </summary>
    Public Function getMFSPath() As String

        If noMFSFlag Then
            getMFSPath = ""
        Else

            getMFSPath = ""

            ' Deleting the previous output first means that if the helper fails to write a new
            ' file, the read below fails and returns "", rather than a stale path.
            Try
                Microsoft.VisualBasic.FileSystem.Kill(Application.StartupPath & "\msfspath.txt")
            Catch e As Exception
                'file does not exist
            End Try

            Try

                ' The helper runs hidden, and its standard output is redirected so that it can be
                ' drained.
                Dim myProcess As New Process
                myProcess.StartInfo.UseShellExecute = False
                myProcess.StartInfo.WindowStyle = System.Diagnostics.ProcessWindowStyle.Hidden
                myProcess.StartInfo.RedirectStandardOutput = True
                myProcess.StartInfo.FileName = Application.StartupPath & "\FindPkgs.exe "
                myProcess.Start()

                ' The output is read to the end before WaitForExit; waiting first could block
                ' forever if the helper filled the pipe buffer. The text itself is not used,
                ' because the path comes from the file.
                Dim myString As String = myProcess.StandardOutput.ReadToEnd()
                myProcess.WaitForExit()

            Catch e As Exception

            End Try

            Try

                ' Only the first line of the file is taken as the path.
                Dim HomeWorkReader As New IO.StreamReader(Application.StartupPath & "\msfspath.txt")
                getMFSPath = HomeWorkReader.ReadLine
                Dim i As Integer = 0
                HomeWorkReader.Close()

            Catch e As Exception

            End Try

        End If

    End Function

    ''' <summary>
    ''' Deletes all MFSMenu rows in the Env table except the first one read, so that Env_Save_Value
    ''' and Env_Load_bool, which act on the first matching row, agree on one value. With zero or one
    ''' row nothing is deleted. Errors are swallowed and the reader and connection are closed in
    ''' Finally.
    ''' </summary>
    Public Function Env_Check_MFSMenu() As Boolean
        Env_Check_MFSMenu = False
        Dim EnvDB As SQLiteConnection = Nothing
        Dim r As SQLiteDataReader = Nothing
        Try

            EnvDB = New SQLiteConnection(myPlayerConnectionString)
            EnvDB.Open()
            Dim EnvCom As New SQLiteCommand("SELECT EnvId FROM Env WHERE EnvItem = 'MFSMenu'", EnvDB)
            r = EnvCom.ExecuteReader

            Dim count As Integer = 0
            Dim myid As Integer = 0

            ' Reads every matching row to count them, keeping only the first id seen.
            If r.HasRows Then
                Do While r.Read()
                    If count = 0 Then myid = r.Item("EnvId")
                    count = count + 1
                Loop
            End If

            r.Close()

            ' The delete uses the id kept above, so the first row read survives and every other
            ' MFSMenu row goes.
            If count > 1 Then

                EnvCom.CommandText = "DELETE FROM Env WHERE EnvItem = 'MFSMenu' AND EnvId <> @myid"
                EnvCom.Parameters.AddWithValue("@myid", myid)
                EnvCom.ExecuteNonQuery()

            End If

            EnvDB.Close()

        Catch

        Finally
            If r IsNot Nothing Then r.Close()
            If EnvDB IsNot Nothing Then EnvDB.Close()
        End Try

    End Function

    ''' <summary>
    ''' One ad hoc passenger flight: route, fleet id, per-class seats available, seats used and
    ''' income, timing from boarding to landing, flight-quality flags and satisfaction, and any
    ''' crash outcome. As a Structure it is copied on assignment, so changes to a copy do not reach
    ''' myAdHocJob.
    ''' </summary>
    Structure AdHocJob

        Dim FromICAO As String
        Dim ToICAO As String
        Dim FleetId As String
        Dim AvailEco As Integer
        Dim AvailPrem As Integer
        Dim AvailBus As Integer
        Dim AvailFirst As Integer
        Dim MaxPax As Integer
        Dim UsedEco As Integer
        Dim UsedPrem As Integer
        Dim UsedBus As Integer
        Dim UsedFirst As Integer
        Dim TotalPax As Integer
        Dim IncomeEco As Double
        Dim IncomePrem As Double
        Dim IncomeBus As Double
        Dim IncomeFirst As Double
        Dim TotalIncome As Double
        Dim PaxWeight As Double
        Dim PaxLuggageWeight As Double
        Dim takeOffTime As Date
        Dim paxAllBoardedTime As Date
        Dim paxStartBoardingTime As Date
        Dim ActualtakeOffTime As Date
        Dim landingTime As Date
        Dim ActualLandingTime As Date
        Dim EnginesOnBeforeBoarding As Boolean
        Dim FSStartTime As Date
        Dim stalled As Boolean
        Dim overspeed As Boolean
        Dim gMin As Double
        Dim gMax As Double
        Dim PaxSatisfaction As Double
        Dim FlightDuration As Double
        Dim bankWarning As Boolean
        Dim pitchWarning As Boolean
        Dim Crash As Boolean
        Dim Deaths As Integer
        Dim OverridePositionCheck As Boolean
        Dim SectorID As Integer
        Dim VARouteId As Integer

    End Structure

    ''' <summary>
    ''' One fuel tank's name with its capacity and current contents.
    ''' </summary>
    Structure FuelArray
        Dim TankName As String
        Dim TankCapacity As Double
        Dim TankFuel As Double
    End Structure

    ''' <summary>
    ''' A flat block of aircraft and simulator readings passed through marshalling. The fields are
    ''' laid out in declaration order, so the order and type of every field must match whatever
    ''' fills the block; inserting, removing or reordering a field shifts everything after it.
    ''' </summary>
    Public Structure Struct1
        Dim flapsx As Single
        Dim altitudex As Single
        Dim IASx As Single
        Dim com1x As Single
        Dim com1sbx As Single
        Dim xponderx As Single
        Dim nav1obsx As Single
        Dim aponoffx As Single
        ''' <summary>
        ''' ByValTStr with SizeConst 256 stores the string inline as a fixed 256-character buffer
        ''' rather than as a pointer, which is what keeps the later fields at fixed offsets. The
        ''' ATC_TYPE and ATC_MODEL fields below use the same layout.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=256)> Public Titlex As String
        Dim simOnGroundx As Single

        Dim numberOfEnginesx As Integer

        Dim Engine1Onx As Single
        Dim Engine2Onx As Single
        Dim Engine3Onx As Single
        Dim Engine4Onx As Single

        Dim AltAboveGroundx As Single
        Dim latitudex As Single
        Dim longitudex As Single
        Dim headingRADx As Single
        Dim bankAngleRADx As Single
        Dim pitchAngleRADx As Single
        Dim gForcex As Single
        Dim MaxgForcex As Single
        Dim MingForcex As Single
        Dim VerticalSpeedx As Single
        Dim StallWarningx As Single
        Dim OverspeedWarningx As Single
        Dim LightLandingx As Single
        Dim GroundVelx As Single
        Dim SurfaceTypex As Single
        Dim ZuluSecondsx As Single
        Dim LocalSecondsx As Single
        Dim ParkingBreakPosition0_32_x As Single
        Dim FlapSpeedExceededx As Single
        Dim GearSpeedExceededx As Single
        Dim GearHandlePositionx As Single
        Dim GearRetractable As Single
        Dim WindVelocityx As Single
        Dim WindDirectionx As Single
        Dim ZuluDayOfMonth As Single
        Dim ZuluDayOfYear As Single
        Dim ZuluYear As Single
        Dim ZuluMonthOfYear As Single
        Dim ZuluDayOfWeek As Single
        Dim Fuel_Capacity_Center As Single
        Dim Fuel_Capacity_Center2 As Single
        Dim Fuel_Capacity_Center3 As Single
        Dim Fuel_Capacity_Left_Main As Single
        Dim Fuel_Capacity_Left_Aux As Single
        Dim Fuel_Capacity_Left_Tip As Single
        Dim Fuel_Capacity_Right_Main As Single
        Dim Fuel_Capacity_Right_Aux As Single
        Dim Fuel_Capacity_Right_Tip As Single
        Dim Fuel_Capacity_External1 As Single
        Dim Fuel_Capacity_External2 As Single

        Dim Fuel_Quantity_Center As Single
        Dim Fuel_Quantity_Center2 As Single
        Dim Fuel_Quantity_Center3 As Single
        Dim Fuel_Quantity_Left_Main As Single
        Dim Fuel_Quantity_Left_Aux As Single
        Dim Fuel_Quantity_Left_Tip As Single
        Dim Fuel_Quantity_Right_Main As Single
        Dim Fuel_Quantity_Right_Aux As Single
        Dim Fuel_Quantity_Right_Tip As Single
        Dim Fuel_Quantity_External1 As Single
        Dim Fuel_Quantity_External2 As Single
        Dim Fuel_Weight_Per_Gallon As Single
        Dim Fuel_Total_Quantity_Gallons As Single
        Dim IS_SLEW_ALLOWED As Boolean
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=256)> Public ATC_TYPE As String
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=256)> Public ATC_MODEL As String
        Dim Mixture1 As Integer
        Dim Mixture2 As Integer
        Dim Mixture3 As Integer
        Dim Mixture4 As Integer
        Dim TotalWeight As Single
        Dim EmptyWeight As Single
        Dim MaxGrossWeight As Single
        Dim FuelTotalCapacity As Single
        Dim DM_MAXCAP As Single
        Dim DM_EMPTY As Single

    End Structure 'simstruct


    ''' <summary>
    ''' One cargo consignment: where it is and where it is going, its quantity, type and condition,
    ''' the job, mission and VA ids it belongs to, elapsed time, and whether it can go overland.
    ''' </summary>
    Structure CargoItems
        Dim CargoId As Integer
        Dim CargoICAO As String
        Dim CargoFromICAO As String
        Dim CargoToICAO As String
        Dim CargoQuantity As Double
        Dim CargoType As Integer
        Dim CargoTypeDesc As String
        Dim CargoJobId As Integer
        Dim CargoMissionId As Integer
        Dim CargoVAJobId As Integer
        Dim CargoVACargoId As Integer
        Dim CargoCondition As Double
        Dim TimeElapsed As Integer
        Dim CargoOtherId As Integer
        Dim canOverland As Boolean

    End Structure

End Module
