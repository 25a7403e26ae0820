' Startup code for the main ribbon form: it prepares the per-user data folders and seed files,
' builds the SQLite connection strings, restores the saved window placement and runs the long
' startup pass in go_Load under a wait form. go_Load loads the company and updates the schema
' first. It then runs housekeeping, AI, passenger, fleet, job, crew, mission, factory and banking
' steps in a fixed order, and shows an alert for each payment step that returns a positive amount.
' Only after that does it enable the periodic timers and open the office window. pop_accepted_jobs
' and test_econ read the connection string fields that set_up_data and set_up_static_data fill in.
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports System.IO
Imports System.Media
Imports Devart.Data.SQLite

Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Creates each missing folder under myAppPath and seeds it from the install folder. A folder
    ''' that already exists is left as it is, so user files in it are kept. The function only ever
    ''' returns True, and any failed create or copy throws out of it, which stops the remaining
    ''' steps.
    ''' </summary>
    Function AppPathDirectoryCheck()
        If Directory.Exists(XMLPath) = False Then
            Directory.CreateDirectory(XMLPath)
        End If
        If Directory.Exists(myAppPath & "\Company") = False Then
            Directory.CreateDirectory(myAppPath & "\Company")
        End If
        If Directory.Exists(myAppPath & "\FlightPlan") = False Then
            Directory.CreateDirectory(myAppPath & "\FlightPlan")
        End If
        If Directory.Exists(myAppPath & "\FlightLogs") = False Then
            Directory.CreateDirectory(myAppPath & "\FlightLogs")
        End If
        If Directory.Exists(myAppPath & "\Office") = False Then
            Directory.CreateDirectory(myAppPath & "\Office")
            ' The zip templates are copied only on the pass that creates the Office folder, so the
            ' targets cannot already exist there. If a zip is later deleted while the folder
            ' remains, it is not copied again.
            File.Copy(Application.StartupPath & "\AH2.zip", myAppPath & "Office\AH2.zip")
            File.Copy(Application.StartupPath & "\Default.zip", myAppPath & "Office\Default.zip")
            File.Copy(Application.StartupPath & "\FunctionList.zip", myAppPath & "Office\FunctionList.zip")

        End If

        ' The nested tests mean the BGL folder and its X and XSE subfolders are created only when
        ' both is_XP and is_MFS are False.
        If is_XP = False Then
            If Directory.Exists(myAppPath & "\BGL") = False Then
                If is_MFS Then
                Else
                    If is_XP Then
                    Else
                        Directory.CreateDirectory(myAppPath & "\BGL")
                        Directory.CreateDirectory(myAppPath & "\BGL\X")
                        Directory.CreateDirectory(myAppPath & "\BGL\XSE")
                    End If
                End If
            End If
        End If


        If Directory.Exists(myAppPath & "\ChartCache") = False Then
            Directory.CreateDirectory(myAppPath & "\ChartCache")
        End If

        If Directory.Exists(myAppPath & "\Layouts") = False Then
            Directory.CreateDirectory(myAppPath & "\Layouts")
        End If

        If Directory.Exists(myAppPath & "\AIPlan") = False Then
            Directory.CreateDirectory(myAppPath & "\AIPlan")
        End If

        ' static.db is seeded from Static2020.db when is_MFS is set and from StaticTemp.db
        ' otherwise. An existing static.db is never replaced, so a later change of simulator flag
        ' does not change the seed.
        If File.Exists(myAppPath & "static.db") = False Then
            If is_MFS Then
                FileCopy(Application.StartupPath & "\Static2020.db", myAppPath & "\static.db")
            Else
                FileCopy(Application.StartupPath & "\StaticTemp.db", myAppPath & "\static.db")
            End If
        End If

        If File.Exists(myAppPath & "NavDB.db") = False Then
            FileCopy(Application.StartupPath & "\NavDB.db", myAppPath & "\NavDB.db")
        End If

        If File.Exists(myAppPath & "NPC.db") = False Then
            FileCopy(Application.StartupPath & "\NPC.db", myAppPath & "\NPC.db")
        End If

        ' As with Office, the sound files are copied only when the Sounds folder is created.
        If Directory.Exists(myAppPath & "\Sounds") = False Then
            Directory.CreateDirectory(myAppPath & "\Sounds")
            File.Copy(Application.StartupPath & "\Sounds\10.wav", myAppPath & "Sounds\10.wav")
            File.Copy(Application.StartupPath & "\Sounds\20.wav", myAppPath & "Sounds\20.wav")
            File.Copy(Application.StartupPath & "\Sounds\30.wav", myAppPath & "Sounds\30.wav")
            File.Copy(Application.StartupPath & "\Sounds\40.wav", myAppPath & "Sounds\40.wav")
            File.Copy(Application.StartupPath & "\Sounds\50.wav", myAppPath & "Sounds\50.wav")
            File.Copy(Application.StartupPath & "\Sounds\100.wav", myAppPath & "Sounds\100.wav")
            File.Copy(Application.StartupPath & "\Sounds\500.wav", myAppPath & "Sounds\500.wav")
            File.Copy(Application.StartupPath & "\Sounds\BankAngle.wav", myAppPath & "Sounds\BankAngle.wav")
            File.Copy(Application.StartupPath & "\Sounds\cabin.wav", myAppPath & "Sounds\cabin.wav")
            File.Copy(Application.StartupPath & "\Sounds\camera1.wav", myAppPath & "Sounds\camera1.wav")
            File.Copy(Application.StartupPath & "\Sounds\camera2.wav", myAppPath & "Sounds\camera2.wav")
            File.Copy(Application.StartupPath & "\Sounds\camera3.wav", myAppPath & "Sounds\camera3.wav")
            File.Copy(Application.StartupPath & "\Sounds\camera4.wav", myAppPath & "Sounds\camera4.wav")
            File.Copy(Application.StartupPath & "\Sounds\cashregister.wav", myAppPath & "Sounds\cashregister.wav")
            File.Copy(Application.StartupPath & "\Sounds\crowdboo.wav", myAppPath & "Sounds\crowdboo.wav")
            File.Copy(Application.StartupPath & "\Sounds\crowdcheer.wav", myAppPath & "Sounds\crowdcheer.wav")
            File.Copy(Application.StartupPath & "\Sounds\minimums.wav", myAppPath & "Sounds\minimums.wav")
            File.Copy(Application.StartupPath & "\Sounds\redalert.wav", myAppPath & "Sounds\redalert.wav")
            File.Copy(Application.StartupPath & "\Sounds\Seatbelt.wav", myAppPath & "Sounds\Seatbelt.wav")
            File.Copy(Application.StartupPath & "\Sounds\warning.wav", myAppPath & "Sounds\\warning.wav")
        End If


        ' beep.wav is checked on its own, so it is added even when the Sounds folder already
        ' existed before this check ran.
        If File.Exists(myAppPath & "Sounds\beep.wav") = False Then
            File.Copy(Application.StartupPath & "\Sounds\beep.wav", myAppPath & "Sounds\beep.wav")
        End If

        Return True
    End Function


    ''' <summary>
    ''' Restores the saved window placement from My.Settings. Only the saved top-left point is
    ''' tested against the monitors. For example, (120, 80) on a single 1920x1080 screen is
    ''' restored, (2500, 100) on that screen falls outside every screen and maximizes, and (0, 0) or
    ''' (-1, -1) maximizes through the first test because neither coordinate is above zero.
    ''' </summary>
    Sub loadWindowposition()
        If My.Settings.WindowLocation.X > 0 Or My.Settings.WindowLocation.Y > 0 Then
        Else
            Me.WindowState = FormWindowState.Maximized
            Exit Sub
        End If

        ' Get the window position location
        Dim location As Point = My.Settings.WindowLocation
        If location.X = -1 And location.Y = -1 Then
            Exit Sub
        End If

        ' Check the window position is valid
        ' - must be visible on at least one monitor
        ' - if not, maximize
        Dim screens As Screen() = Screen.AllScreens
        Dim withinScreen As Boolean = False

        For Each screen As Screen In screens
            ' Screen.Bounds.Contains checks one point only, so a window whose corner is on screen
            ' but whose body hangs off the edge still counts as visible.
            If screen.Bounds.Contains(location) Then
                withinScreen = True
                Exit For
            End If
        Next

        If Not withinScreen Then
            Me.WindowState = FormWindowState.Maximized
        Else
            ' Set window to saved position and size
            Me.StartPosition = FormStartPosition.WindowsDefaultLocation
            ' Location and Size are applied before WindowState so that a Normal state shows the
            ' restored bounds.
            Me.Location = location
            Me.Size = My.Settings.WindowSize

            ' Set window state in two lines due to visual studio bug
            If My.Settings.WindowState = FormWindowState.Normal Then
                Me.WindowState = FormWindowState.Normal
            ElseIf My.Settings.WindowState = FormWindowState.Minimized Then
                Me.WindowState = FormWindowState.Minimized
            ElseIf My.Settings.WindowState = FormWindowState.Maximized Then
                Me.WindowState = FormWindowState.Maximized

            End If

            ' After the explicit branches, the saved state is assigned once more directly, so a
            ' saved value outside the three named states is still applied.
            Me.WindowState = My.Settings.WindowState
        End If

    End Sub

    ''''''''''top bar''''''''''''''''''
    Sub pop_accepted_jobs()
        ' Refreshes four ribbon captions from counts in the player database, reusing one command
        ' object for all four queries on one connection. A count of zero gives the bare caption,
        ' and a positive count is shown in brackets. For example, 3 live jobs gives "Accepted Jobs
        ' (3)".
        Dim jcount As Integer = 0 'number of live trip legs
        Dim cmdCount As SQLiteCommand

        Dim myConnection As SQLiteConnection
        myConnection = New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        cmdCount = New SQLiteCommand("SELECT Count(JobId) FROM CargoJobs WHERE JobInProgress <> 0 AND JobCompleted = 0", myConnection)

        ' ExecuteScalar can yield DBNull or Nothing. In both cases the count keeps its previous
        ' value instead of failing the cast.
        Dim myRez As Object = cmdCount.ExecuteScalar
        If IsDBNull(myRez) = False Then
            If IsNothing(myRez) = False Then
                jcount = CType(myRez, Integer)
            End If
        End If

        If jcount > 0 Then
            btnAcceptedJobsList.Caption = "Accepted Jobs (" & jcount.ToString & ")"
        Else
            btnAcceptedJobsList.Caption = "Accepted Jobs"
        End If

        Dim mCount As Integer = 0
        ' Only changing CommandText keeps the same connection and the parameter collection for the
        ' later queries.
        cmdCount.CommandText = "SELECT Count(MissionId) FROM Mission WHERE MissionAccepted = 1 AND MissionResult = 0"
        myRez = cmdCount.ExecuteScalar
        If IsDBNull(myRez) = False Then
            If IsNothing(myRez) = False Then
                mCount = CType(myRez, Integer)
            End If
        End If

        If mCount > 0 Then
            btnAcceptedMissions.Caption = "Accepted Missions (" & mCount.ToString & ")"

        Else
            btnAcceptedMissions.Caption = "Accepted Missions"
        End If


        cmdCount.CommandText = "SELECT Count(MissionId) FROM Mission WHERE MissionAidRef > 0 AND MissionExpiry > @mydate"
        ' The expiry comparison uses UTC now, and the connection string stores dates as ISO8601.
        ' Expiry values therefore need to be stored in UTC for this comparison to hold.
        cmdCount.Parameters.AddWithValue("@mydate", Now.ToUniversalTime)
        myRez = cmdCount.ExecuteScalar
        If IsDBNull(myRez) = False Then
            If IsNothing(myRez) = False Then
                mCount = CType(myRez, Integer)
            End If
        End If

        If mCount > 0 Then
            BarButtonItem12.Caption = "Humanitarian Missions (" & mCount.ToString & ")"

        Else
            BarButtonItem12.Caption = "Humanitarian Missions"
        End If




        ' Sector rows are counted without a filter, so the Routes caption shows every stored
        ' sector.
        Dim nCount = 0
        cmdCount.CommandText = "SELECT Count(SectorId) FROM Sector"
        myRez = cmdCount.ExecuteScalar
        If IsDBNull(myRez) = False Then
            If IsNothing(myRez) = False Then
                nCount = CType(myRez, Integer)
            End If
        End If

        If nCount > 0 Then
            btnPaxRoutes.Caption = "Routes (" & nCount.ToString & ")"

        Else
            btnPaxRoutes.Caption = "Routes"

        End If

        myConnection.Close()


    End Sub


    ''' <summary>
    ''' Thin wrappers over the DevExpress splash manager that always return True. SetSplash goes
    ''' through SplashScreenManager.Default, so a wait form must already be showing, for example one
    ''' opened by ShowSplash.
    ''' </summary>
    Function ShowSplash()
        DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(Me, GetType(WaitForm1), True, True, False)
        Return True
    End Function

    Function StopSplash()
        DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)
        Return True
    End Function

    Function SetSplash(mytext As String)
        DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription(mytext)
        Return True
    End Function
    ''' <summary>
    ''' Runs the full startup pass. The company INI is loaded, the schema updated and the initial
    ''' company set up before any housekeeping touches the data. Each later step is preceded by a
    ''' wait form description so the user sees progress. Steps are mostly unguarded, so an exception
    ''' in one stops the rest of the load, except where a Try is shown.
    ''' </summary>
    Public Sub go_Load()

        If is_XP = True Then
            AppName = "AirHauler 2 for XP"
        End If

        DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(Me, GetType(WaitForm1), True, True, False)
        INI_load_company()

        update_schema()

        Initial_company_setup()

        ' myMainForm is assigned before the housekeeping and AI steps run.
        myMainForm = Me

        Dim myCompany As New clsCompany

        Me.Text = AppName
        BarStaticItem1.Caption = "Welcome to " & AppName

        'skins
        myLookAndFeel = DefaultLookAndFeel1
        ' isSplash stays True for the whole catch-up processing and is cleared before the status
        ' bar and cash are refreshed.
        isSplash = True

        get_VA_Server_Address()
        DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription("Updating Database - please wait")

        stupid_slopey_airport_pricing_check()
        ' crew fix
        Crew_update_pics()
        Pilot_update_pics()
        NPC_update_pics()

        DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription("Processing Jobs and Tasks")
        ' run overnight stuff

        Housekeeping_Overland()
        'Base hangar building stuff
        base_check_Construction()


        ' run AI
        Try
            ' Any exception from the initial AI pass is swallowed, so loading continues.
            ' AILastThink is stamped with the current time either way.
            AI_Initial_Think()


        Catch
        End Try
        AILastThink = Now

        ' clear old entries
        DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription("Tidying Jobs and Missions")

        Console.WriteLine("Pre Clear")

        Console.WriteLine("CHECK !!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!")
        ' zzz only receives the return values of the housekeeping calls, and nothing here reads
        ' them.
        Dim zzz

        zzz = Housekeeping_Clear_expired_cargo_Jobs()

        Console.WriteLine("CHECK ZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZ")
        Housekeeping_Clear_expired_missions()
        zzz = Housekeeping_Clear_expired_employment()
        Console.WriteLine("post clear")

        zzz = Housekeeping_ACCEPTED_expiry_check_cargo_jobs()

        Try
            ' A failure in the AI pilot check is written to the console and does not stop the
            ' load.
            zzz = Housekeeping_AI_Pilot_TR_check()
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try

        Console.WriteLine(Now.ToString & " - Cargo Done")
        ''''' PAX PROCESS
        DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription("Passenger Flights")
        ' Both passenger calls receive True, which the existing comment describes as generate
        ' mode. Their results are not acted on.
        If PaxDevStuff.process_Pax_Sectors(True) Then

        End If
        ' mode = true > generate
        If PaxDevStuff.process_Pax_Sectors_TODAY(True) Then

        End If

        DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription("Checking Fleet")
        ' Fleet availability is evaluated against the current local time.
        Housekeeping_FleetAvailability(Now)

        Console.WriteLine(Now.ToString & " - Fleet Done")

        DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription("Loading Economy")
        ' The Economy_Master instance is only constructed here, and no member of it is called in
        ' this method.
        Dim myeconomy As New Economy_Master

        DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription("Generating New Jobs")
        NEW_Generate_Jobs(True)
        NEW_Generate_Jobs_If_Nomad()

        Console.WriteLine(Now.ToString & " - Jobs Done")

        DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription("Generating Marketplace")
        Generate_Crew_List()
        Crew_tidy_skills()

        Console.WriteLine(Now.ToString & " - Crew Done")

        Housekeeping_GenerateTidy_forSale_Aircraft()
        Console.WriteLine(Now.ToString & " - For Sale Aircraft")

        DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription("Generating New Missions")
        Housekeeping_Generate_Missions(True)

        Console.WriteLine(Now.ToString & " - Missions Done")
        'factory things
        DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription("Processing Factories")
        Factory_Process_All_now(Now)

        Console.WriteLine(Now.ToString & " - Factory Done")


        'loan repayments
        DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription("Processing Finance")
        Dim myMonth As Integer = 0
        ' Each banking step returns an integer amount. An alert is raised only when that amount is
        ' above zero, and it shows the amount as currency with no decimals.
        myMonth = Banking_PayLoansMonthly()
        If myMonth > 0 Then
            Dim myalert As AlertInfo = New AlertInfo("Loan Repayments", _
                                                       "Loan Repayments of " & FormatCurrency(myMonth, 0) & " were made!", My.Resources.cash_flow)
            AlertControl1.Show(Me, myalert)
        End If
        Console.WriteLine(Now.ToString & " - Loans Done")

        ' Monthly base and fleet rental
        Dim mBaseRent As Integer = 0
        mBaseRent = Banking_ProcessBaseRentals()
        If mBaseRent > 0 Then
            Dim myalert As AlertInfo = New AlertInfo("Base Rental Payments", "Base Rental payments of " & FormatCurrency(mBaseRent, 0) & " were made!", My.Resources.cash_flow)
            AlertControl1.Show(Me, myalert)
        End If

        Dim mFleetRent As Integer = 0
        mFleetRent = Banking_ProcessFleetRental()
        If mFleetRent > 0 Then
            Dim myalert As AlertInfo = New AlertInfo("Fleet Rental Payments", "Fleet Rental payments of " & FormatCurrency(mFleetRent, 0) & " were made!", My.Resources.cash_flow)
            AlertControl1.Show(Me, myalert)
        End If

        ' VA Leases
        If VA_Check_Bookout() = True Then
            Dim myalert As AlertInfo = New AlertInfo("VA Aircraft Re-assigned", "Your VA aircraft Bookout was cancelled!", My.Resources.aircraft)
            AlertControl1.Show(Me, myalert)
        End If


        Dim mFleetInsurance As Integer = 0
        mFleetInsurance = Banking_ProcessFleetInsurance()
        If mFleetInsurance > 0 Then
            Dim myalert As AlertInfo = New AlertInfo("Fleet Insurance Payments", "Fleet Insurance payments of " & FormatCurrency(mFleetInsurance, 0) & " were made!", My.Resources.cash_flow)
            AlertControl1.Show(Me, myalert)
        End If

        Dim mpay As Integer = 0
        mpay = Banking_ProcessPayroll()
        If mpay > 0 Then
            Dim myalert As AlertInfo = New AlertInfo("Payroll Payments", "Pilot Salary payments of " & FormatCurrency(mpay, 0) & " were made!", My.Resources.cash_flow)
            AlertControl1.Show(Me, myalert)
        End If

        isSplash = False

        DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription("Loading...")

        update_main_status()
        populate_cash()

        'run timers

        AI_Thinker.Enabled = True
        Pax_Process.Enabled = True
        Factory_Process.Enabled = True
        Base_Process.Enabled = True


        ' The base process runs once straight away instead of waiting for the first Base_Process
        ' timer tick.
        do_Base_process()

        DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription("Econ...")
        ' Drawing is suspended while the office child window is created or brought forward, and it
        ' is resumed after the chart cache folder check.
        SuspendDrawing(Me)

        ' The office window is opened only when the player has a company. An open office is reused
        ' rather than created again.
        If player_has_company() Then
            If isMyOfficeOpen Then
                myOffice.BringToFront()
            Else
                myOffice = New frmOfficeTest
                myOffice.MdiParent = Me
                myOffice.WindowState = FormWindowState.Maximized
                myOffice.Show()
            End If
        Else
        End If


        ' A failure to create the chart cache folder is ignored.
        If Directory.Exists(JAChartCacheDirectory) = False Then
            Try
                Directory.CreateDirectory(JAChartCacheDirectory)
            Catch
            End Try
        End If
        ResumeDrawing(Me)

        ' The wait form closes before the application and reputation checks, so those run without
        ' progress text.
        DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)


        Housekeeping_Check_For_Approved_Applications()
        Housekeeping_Check_Negative_Reps()

        ' The XP and MFS builds both turn off useJACharts. The XP build also checks aircraft fuel
        ' types and looks for its plugin.
        If is_XP = True Then
            useJACharts = False
            XP_Check_Aircraft_FuelType()

        End If

        If is_MFS = True Then
            useJACharts = False

        End If

        If is_XP Then
            check_plugin_exists()
        End If

    End Sub

    ''' <summary>
    ''' Runs a timed economy update for the fixed date 1 January 2011 plus counter days, which is 0
    ''' here, logs the start and stop times to the console, and then enables the AI timer. The
    ''' function always returns True.
    ''' </summary>
    Function test_econ()
        Dim myStaticConnection As SQLiteConnection
        myStaticConnection = New SQLiteConnection(myStaticConnectionString)
        myStaticConnection.Open()

        Console.WriteLine("ECO START: " & Now.ToLongTimeString)

        Dim counter As Integer = 0

        Dim myECO As New Economy_Master
        myECO.update_db(CDate("1-JAN-2011 00:00:00").AddDays(counter), "")

        Console.WriteLine("ECO STOP:" & Now.ToLongTimeString)
        AI_Thinker.Enabled = True
        myStaticConnection.Close()

        Return True


    End Function

    Public Sub populate_cash()
        ' Company and personal cash are formatted as currency with two decimals on the same status
        ' bar item that go_Load uses for its welcome caption.
        BarStaticItem1.Caption = "Company Cash: " & FormatCurrency(Company_get_cash, 2) & "     Personal Cash: " & FormatCurrency(player_getCash, 2)
    End Sub

    ''' <summary>
    ''' Copies StaticTemp.db into place when the static database is missing, then builds
    ''' myStaticConnectionString with the same options used by set_up_data. The Catch block only
    ''' rethrows, so a failed copy reaches the caller.
    ''' </summary>
    Public Sub set_up_static_data()
        If File.Exists(staticDBPath) = False Then
            Try
                ' A failed copy is passed on to the caller before any connection string is built.
                File.Copy(Application.StartupPath & "\StaticTemp.db", staticDBPath)
            Catch ex As Exception
                Throw
            End Try
        End If

        ' Shared cache is enabled before any connection is opened, which lets pooled connections
        ' to the same file share one cache.
        SQLiteConnection.EnableSharedCache()
        Dim sb As SQLiteConnectionStringBuilder = New SQLiteConnectionStringBuilder()
        sb.ReadUncommitted = True
        sb.DateTimeFormat = SQLiteDateFormats.ISO8601
        sb.DefaultCommandTimeout = 20
        sb.MinPoolSize = 10
        ' The pool is kept between 10 and 3000 connections for each distinct connection string.
        sb.MaxPoolSize = 3000
        sb.Pooling = True
        ' FailIfMissing False lets a connection open and create the file if it is missing.
        sb.FailIfMissing = False
        sb.LegacyFileFormat = False
        ' The journal is off, synchronous writes are off and temp tables are kept in memory, which
        ' cuts disk work on each write.
        sb.JournalMode = JournalMode.Off
        sb.CountChanges = False
        sb.TempStore = TempStoreMode.Memory
        sb.Synchronous = SynchronizationMode.Off
        sb.DataSource = staticDBPath

        myStaticConnectionString = sb.ConnectionString

    End Sub

    ''' <summary>
    ''' Builds both connection strings from one builder. After the player string is taken, only
    ''' DataSource changes, so the static string gets identical options. Any
    ''' myStaticConnectionString set earlier by set_up_static_data is replaced.
    ''' </summary>
    Public Sub set_up_data()
        SQLiteConnection.EnableSharedCache()
        Dim sb As SQLiteConnectionStringBuilder = New SQLiteConnectionStringBuilder()
        sb.ReadUncommitted = True
        sb.DateTimeFormat = SQLiteDateFormats.ISO8601
        sb.DataSource = playerDBPath
        sb.DefaultCommandTimeout = 20
        sb.MinPoolSize = 10
        sb.MaxPoolSize = 3000
        sb.Pooling = True
        ' FailIfMissing is False, so opening a missing player database creates an empty file
        ' rather than failing. No seed copy is made here.
        sb.FailIfMissing = False
        sb.LegacyFileFormat = False
        sb.JournalMode = JournalMode.Off
        sb.CountChanges = False
        sb.TempStore = TempStoreMode.Memory
        sb.Synchronous = SynchronizationMode.Off

        myPlayerConnectionString = sb.ConnectionString

        sb.DataSource = staticDBPath

        myStaticConnectionString = sb.ConnectionString

    End Sub

    ''' <summary>
    ''' The ribbon Finance button only delegates to mnu_do_finance.
    ''' </summary>
    Private Sub btnFinance_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFinance.ItemClick
        mnu_do_finance()
    End Sub

End Class
