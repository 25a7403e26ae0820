' Handles the main window's startup and shutdown. On load it applies the simulator-specific look
' and forces "." decimals with "," grouping. It then runs the IsEarlyAccess check, picks a company
' database from the command line or a chooser dialog, loads data, patches older company rows,
' starts three background threads and the periodic timers, and restores the saved ribbon toolbar
' layout. On close it dismisses alerts, stores window geometry, menu layout, company setup and
' skin, and deletes a plan file. It then asks for confirmation unless dontasktoclose is set, which
' load does whenever it ends the program itself; two helper functions seed and patch static
' airport-price data and install a simulator plugin.
Imports System.Net
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports Devart.Data.SQLite
Imports System.Threading
Imports System.Media
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.UserSkins
Imports DevExpress.XtraBars.Helpers

Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Everything before the prompt runs on every close attempt, so settings, layout, company setup
    ''' and skin are saved and the plan file is deleted even when the user then answers No and the
    ''' form stays open.
    ''' </summary>
    Private Sub frmMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Open popups from both alert controls are closed first so none remain on screen once the
        ' main form goes.
        For Each _alertForm In AlertControl1.AlertFormList
            _alertForm.Close()
        Next

        For Each _alertForm In AlertControl2.AlertFormList
            _alertForm.Close()
        Next

        ' When minimized or maximized, RestoreBounds holds the normal-window bounds, so a 1024x768
        ' window maximized to 1920x1080 still saves 1024x768; the maximized state itself is kept
        ' separately in WindowState.
        If Me.WindowState = FormWindowState.Normal Then
            My.Settings.WindowSize = Me.Size
            My.Settings.WindowLocation = Me.Location
        Else
            My.Settings.WindowSize = Me.RestoreBounds.Size
            My.Settings.WindowLocation = Me.RestoreBounds.Location
        End If
        My.Settings.WindowState = Me.WindowState

        ' A failure to write user settings is ignored so it cannot stop the close.
        Try
            My.Settings.Save()
        Catch
        End Try

        save_menu_Layout()
        save_company_setup()
        ' The skin name saved here is read back through Env_Load_String("Skin") during load.
        Env_Save_Value("Skin", DefaultLookAndFeel1.LookAndFeel.SkinName, False, 0)

        Try
            ' Kill raises an error when the file is absent; it is swallowed because the file need
            ' not exist.
            Kill(myFSPath & "AH2.pln")
        Catch ex As Exception
        End Try

        ' Load sets dontasktoclose when it ends the program itself, after a failed access check or
        ' a cancelled company chooser, so no prompt appears then; in that case the connection
        ' pools are not cleared here either.
        If dontasktoclose = False Then
            If XtraMessageBox.Show("Are you sure you want to quit AirHauler?", "Quit AirHauler?", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.No Then
                e.Cancel = True
            Else
                Try
                    ' Clearing every pooled SQLite connection releases the open database files
                    ' once the user has confirmed the quit.
                    SQLiteConnection.ClearAllPools(True)
                Catch
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes the ribbon toolbar layout to MenuLayout.xml in myAppPath; load_menu_Layout restores
    ''' from the same file on the next start.
    ''' </summary>
    Sub save_menu_Layout()
        RibbonControl1.Toolbar.SaveLayoutToXml(myAppPath & "\MenuLayout.xml")
        Console.WriteLine("Saving Layout")
    End Sub

    Sub load_menu_Layout()
        Console.WriteLine("Loading Layout")
        ' On a first run the file does not exist yet, so the error is only logged and the default
        ' layout stays.
        Try
            RibbonControl1.Toolbar.RestoreLayoutFromXml(myAppPath & "\MenuLayout.xml")
        Catch ex As Exception
            Console.WriteLine("load_menu_layout: " & ex.Message)
        End Try
    End Sub

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' These choices are provisional: a saved skin may replace this one later in load, and tile
        ' bar visibility is set again from myMFSMenu at the end.
        If is_MFS Then
            DefaultLookAndFeel1.LookAndFeel.SkinName = "London Liquid Sky"
            Me.Text = "AirHauler 2 for Microsoft Flight Simulator"
            TileBar1.Visible = True
        Else
            TileBar1.Visible = False
        End If

        loadWindowposition()

        ' The currency symbol is read before cloning so it is kept, while the separators are
        ' forced: under a culture that writes 1.234,5 numbers now format and parse as 1,234.5.
        Dim savecurrency As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol
        Dim ci As Globalization.CultureInfo = CType(Globalization.CultureInfo.CurrentUICulture.Clone(), Globalization.CultureInfo)
        ci.NumberFormat.CurrencyDecimalSeparator = "."
        ci.NumberFormat.CurrencyGroupSeparator = ","
        ci.NumberFormat.CurrencySymbol = savecurrency
        ci.NumberFormat.NumberDecimalSeparator = "."
        ci.NumberFormat.NumberGroupSeparator = ","
        Thread.CurrentThread.CurrentCulture = ci
        Thread.CurrentThread.CurrentUICulture = ci
        ' Setting the default thread culture makes threads started later in this method, such as
        ' the three background workers, use the same separators.
        Globalization.CultureInfo.DefaultThreadCurrentCulture = ci
        ' Assigning Tls12 replaces the whole protocol set, so HTTPS requests made by this process
        ' afterwards negotiate TLS 1.2 only.
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

        barVersion.Caption = Application.ProductVersion.ToString

        ' myFSVer is assigned only for these two flags; otherwise it keeps whatever value it
        ' already had.
        If is_XP Then
            myFSVer = "XP"
        ElseIf is_MFS Then
            myFSVer = "MFS"
        End If

        If is_MFS = True Then
            RibbonControl1.Minimized = True
        End If

        ' The IsEarlyAccess check runs only when neither is_XP nor is_MFS is set; a result of 0
        ' ends the program before anything else loads, with dontasktoclose set so the closing
        ' handler skips its quit prompt.
        If is_XP Then
        Else
            If is_MFS = False Then
                If IsEarlyAccess() = 0 Then
                    Helper_functions_fn.MessageBox("Authentication Error! - Please Contact ValteRen support via www.valteren.example/support", "Authentication Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    dontasktoclose = True
                    Me.Close()
                    Return
                End If
            End If
        End If

        Debug.AutoFlush = True

        SkinManager.EnableFormSkins()
        SkinManager.EnableMdiFormSkins()
        Application.EnableVisualStyles()
        BonusSkins.Register()
        LookAndFeelHelper.ForceDefaultLookAndFeelChanged()
        SkinHelper.InitSkinGallery(RibbonGalleryBarItem1, True, True)
        BarLblVersionNumber.Caption = Application.ProductVersion.ToString

        If AppPathDirectoryCheck() = True Then
        End If

        Check_For_Update()

        set_up_static_data()

        DevExpress.Data.CurrencyDataController.DisableThreadingProblemsDetection = True

        ' check for command line arguments
        '-----------------------------------------
        playerDBPath = ""
        ' Element 0 is the executable path, so only the first real argument is examined and at
        ' most one option takes effect. With "-comp MyCo.db" and that file present in
        ' myAppPath\Company, playerDBPath becomes the full path and the chooser is skipped; if the
        ' file is missing the chooser is shown as usual. "-comp" is compared untrimmed, the other
        ' options after Trim.
        Dim args_array() As String = Environment.GetCommandLineArgs
        If args_array.Length > 1 Then
            If args_array(1) = "-comp" Then
                If args_array.Length > 2 AndAlso System.IO.File.Exists(myAppPath & "\Company\" & args_array(2)) = True Then
                    playerDBPath = myAppPath & "\Company\" & args_array(2)
                Else
                End If
            ElseIf Trim(args_array(1)) = "-debug" Then
                isDebug = True
            ElseIf Trim(args_array(1)) = "-noMFS" Then
                noMFSFlag = True
            ElseIf Trim(args_array(1)) = "-noScenery" Then
                noKillScenery = True
            End If
        End If
        '-----------------------------------------

        If playerDBPath = "" Then

            ' Any result other than OK leaves no company to open, so the program exits with the
            ' quit prompt suppressed and load stops here.
            Dim frmChooseCompany As New frmChooseCompany

            frmChooseCompany.StartPosition = FormStartPosition.CenterParent

            If frmChooseCompany.ShowDialog <> Windows.Forms.DialogResult.OK Then
                ' close the program as there is no db to open
                dontasktoclose = True

                Application.Exit()
                Return
            End If

            frmChooseCompany.Dispose()

        End If

        Application.DoEvents()

        ' myMainForm is assigned before set_up_data and the background threads below start, so
        ' code run from there can reach this form.
        myMainForm = Me

        set_up_data()

        If player_has_company() Then
            Me.Ribbon.SelectedPage = Me.Ribbon.Pages("Company Information")
        End If

        ' A skin saved at the last close overrides the one chosen at the top of this method.
        If Env_Load_String("Skin") <> "" Then
            Me.DefaultLookAndFeel1.LookAndFeel.SkinName = Env_Load_String("Skin")
        End If

        If is_MFS Then
            myFSVer = "MFS"
        End If

        go_Load()

        Factory_Process.Enabled = True

        finance_update_acc_history()
        Personal_finance_update_acc_history()

        'data aid missions thread
        Dim daThread As New Thread(AddressOf Module_AidMission_Functions.process_aid_missions)
        ' Background threads do not keep the process alive, so these workers end when the
        ' application exits.
        daThread.IsBackground = True
        daThread.Start()

        'thread to update the ignore surface damage list
        Dim sdThread As New Thread(AddressOf Module_Downloadables.process_Ignore_Surface_Damage_list)
        sdThread.IsBackground = True
        sdThread.Start()

        'thread to check achievements
        Dim achievementThread As New Thread(AddressOf Module_Achievements.Check_Achievements)
        achievementThread.IsBackground = True
        achievementThread.Start()

        RibbonControl1.Enabled = True

        'run maint to update older dbs
        Dim sqlCompany As New SQLiteConnection(myPlayerConnectionString)
        sqlCompany.Open()
        ' Fills defaults in company rows from older databases: economy gets 1.0 only when NULL,
        ' while premium 2.0, business 4.0 and first 8.0 also replace 0, so a row with premium 0
        ' ends up at 2.0.
        Dim sqlCom As New SQLiteCommand("UPDATE Company SET CompanyPaxMultipleEcon = 1.0 WHERE CompanyPaxMultipleEcon IS NULL", sqlCompany)
        sqlCom.ExecuteNonQuery()
        sqlCom.CommandText = "UPDATE Company SET CompanyPaxMultiplePrem = 2.0 WHERE CompanyPaxMultiplePrem IS NULL OR CompanyPaxMultiplePrem = 0"
        sqlCom.ExecuteNonQuery()
        sqlCom.CommandText = "UPDATE Company SET CompanyPaxMultipleBus = 4.0 WHERE CompanyPaxMultipleBus IS NULL OR CompanyPaxMultipleBus = 0"
        sqlCom.ExecuteNonQuery()
        sqlCom.CommandText = "UPDATE Company SET CompanyPaxMultipleFirst = 8.0 WHERE CompanyPaxMultipleFirst IS NULL OR CompanyPaxMultipleFirst = 0"
        sqlCom.ExecuteNonQuery()
        sqlCompany.Close()
        sqlCompany = Nothing

        'check if first ac and no type rating
        If hasNewGame = True Then
            ' For a new game the lowest FleetId is taken as the first aircraft; with no fleet rows
            ' it stays 0 and the type-rating check is skipped.
            Dim firstFleetId As Integer = 0
            'first we need to check if a Fleetid exists
            Dim sqlCompanyTR As New SQLiteConnection(myPlayerConnectionString)
            sqlCompanyTR.Open()
            Dim sqlComTR As New SQLiteCommand("SELECT FleetId FROM Fleet ORDER BY FleetId ASC", sqlCompanyTR)
            Dim sTRReader As SQLiteDataReader
            sTRReader = sqlComTR.ExecuteReader
            If sTRReader.HasRows Then
                sTRReader.Read()
                firstFleetId = sTRReader("FleetId")
            End If
            sTRReader.Close()
            sqlCompanyTR.Close()
            sqlCompanyTR = Nothing
            If firstFleetId > 0 Then
                ' Pilot(1) is checked against that aircraft; on Yes the personal form is reused if
                ' already open or created as a maximized MDI child, then told to start the type
                ' rating for that fleet id.
                Dim newPilot As New Pilot(1)
                Dim result As Boolean = newPilot.CanFlyByFleetId(firstFleetId)
                If result = False Then
                    Dim returnvalue As DialogResult
                    returnvalue = XtraMessageBox.Show("You do not have a Type Rating for this aircraft!  Take the Type Rating test now?", "Not Type Rated!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If returnvalue = System.Windows.Forms.DialogResult.Yes Then
                        If isMyPersonalOpen = True Then
                            myPersonalFrm.BringToFront()
                        Else
                            myPersonalFrm = New frmPersonal
                            myPersonalFrm.MdiParent = Me
                            myPersonalFrm.WindowState = FormWindowState.Maximized
                            myPersonalFrm.Show()
                        End If
                        myPersonalFrm.do_type_rating(firstFleetId)
                    End If
                End If
            End If
        End If

        ' Restored only after the ribbon is enabled, from the file written by save_menu_Layout at
        ' the last close.
        load_menu_Layout()

        pop_accepted_jobs()

        Dim checkPlayer As New Player

        barVAItem.Caption = "VA User: " & checkPlayer.VAUserName
        If checkPlayer.VACompanyID > 0 Then
            barVAItem.Caption = barVAItem.Caption
        End If

        ' Reading the company name and fleet count is wrapped so a failure leaves the status bar
        ' item unchanged and does not stop the rest of load.
        Try

            Dim clsCompany As New clsCompany

            BarStaticItem2.Caption = clsCompany.Name
            If Company_Get_Fleet_Count(False) = 0 Then
                Helper_functions_fn.MessageBox("You have no aircraft in your Fleet!  Purchase/Lease one from the Marketplace!", "No Aircraft in Fleet!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
        End Try

        populate_VA_numbers()

        Timer_VA_Numbers.Enabled = True

        Try
            do_ping()
        Catch ex As Exception
        End Try

        ' Job_Gen_Timer is enabled only after the direct stock update and AI tick calls below have
        ' returned.
        StockUpdateTimer.Enabled = True

        ' moved from stock_update_timer 
        ' tick handler - doesn't need to run immediately, let user settle into program before starting update process
        FIRE_update_stock_levels()
        ' moved from Job_Gen_timer 
        ' tick handler - doesn't need to run immediately, let user settle into program before starting AI thread
        do_AI_Thinker_Tick()

        Job_Gen_Timer.Enabled = True

        ' is_MFS forces isWideFS on and useJACharts off regardless of earlier values.
        If is_MFS = True Then
            isWideFS = True
            useJACharts = False
        End If

        do_check_resumed_flight()

        ' This final choice sets ribbon or tile bar visibility from myMFSMenu, replacing the
        ' is_MFS-based setting made at the start of load.
        If myMFSMenu = False Then
            Me.TileBar1.Visible = False
            Me.RibbonControl1.Visible = True
            Me.RibbonControl1.Minimized = False
        Else
            Me.TileBar1.Visible = True
            Me.RibbonControl1.Minimized = True
        End If

        populate_SB_list()

    End Sub

    ''' <summary>
    ''' On the static database, seeds AirportPrices from StaticTemp.db in the startup folder when
    ''' the table is empty, then, unless is_XP or is_MFS is set, rewrites the ICAO columns of Runway
    ''' and Gate from Airport; it returns True on every path that does not throw.
    ''' </summary>
    Function stupid_slopey_airport_pricing_check()
        Dim cn As New SQLiteConnection(myStaticConnectionString)
        cn.Open()
        Dim cm As New SQLiteCommand("SELECT COUNT(AirportPricesId) FROM AirportPrices", cn)
        Dim reccount As Object = cm.ExecuteScalar
        Dim record_count As Double = 0
        ' A DBNull count is treated as 0, so the table is seeded.
        If IsDBNull(reccount) Then
        Else
            record_count = reccount
        End If
        If record_count = 0 Then
            'copy the temp static record to here on the first run for each company

            cm.CommandText = "INSERT INTO AirportPrices (AirportPricesCargoId, AirportPricesPrice, AirportPricesICAO, AirportPricesAirport, AirportPricesAirportSize, AirportPricesCargoMinAirport, AirportPricesStockCurrent, AirportPricesCargoNominalPrice, AirportPricesStockNominal, AirportPricesProduce, AirportPricesConsume, AirportPricesPCDelta, AirportPricesMinStock, AirportPricesMaxStock, AirportPricesLastStockUpdate) VALUES (@cargoId, @price, @icao, @airport, @airportSize, @minAirport, @stockCurrent, @nominalPrice, @stockNominal, @produce, @consume, @delta, @min, @max, @update)"
            ' These AddWithValue values only create the fifteen named parameters; each is
            ' overwritten from the source row before every insert, so one command is reused for
            ' all rows.
            cm.Parameters.AddWithValue("@cargoId", 1)
            cm.Parameters.AddWithValue("@price", 1000)
            cm.Parameters.AddWithValue("@icao", "EGPD")
            cm.Parameters.AddWithValue("@airport", 1)
            cm.Parameters.AddWithValue("@airportSize", 1)
            cm.Parameters.AddWithValue("@minAirport", 1)
            cm.Parameters.AddWithValue("@stockCurrent", 1)
            cm.Parameters.AddWithValue("@nominalPrice", 1.0)
            cm.Parameters.AddWithValue("@stockNominal", 1)
            cm.Parameters.AddWithValue("@produce", 1)
            cm.Parameters.AddWithValue("@consume", 1)
            cm.Parameters.AddWithValue("@delta", 1)
            cm.Parameters.AddWithValue("@min", 1)
            cm.Parameters.AddWithValue("@max", 1)
            cm.Parameters.AddWithValue("@update", Now)

            Dim sqlTrans As SQLiteTransaction
            ' All inserts run inside one transaction committed after the last row, so the copy is
            ' written as a single batch.
            sqlTrans = cn.BeginTransaction

            cm.Transaction = sqlTrans

            Dim tmpCn As String = "data source=" & Application.StartupPath & "\StaticTemp.db"
            Dim cn2 As New SQLiteConnection(tmpCn)

            cn2.Open()

            Dim cm2 As New SQLiteCommand("SELECT * FROM AirportPrices", cn2)

            Dim recs2 As SQLiteDataReader = cm2.ExecuteReader

            ' Each column of the source row is copied unchanged into its matching parameter and
            ' inserted as a new row.
            Do While recs2.Read

                cm.Parameters.Item("@cargoId").Value = recs2("AirportPricesCargoId")
                cm.Parameters.Item("@price").Value = recs2("AirportPricesPrice")
                cm.Parameters.Item("@icao").Value = recs2("AirportPricesICAO")
                cm.Parameters.Item("@airport").Value = recs2("AirportPricesAirport")
                cm.Parameters.Item("@airportSize").Value = recs2("AirportPricesAirportSize")
                cm.Parameters.Item("@minAirport").Value = recs2("AirportPricesCargoMinAirport")
                cm.Parameters.Item("@stockCurrent").Value = recs2("AirportPricesStockCurrent")
                cm.Parameters.Item("@nominalPrice").Value = recs2("AirportPricesCargoNominalPrice")
                cm.Parameters.Item("@stockNominal").Value = recs2("AirportPricesStockNominal")
                cm.Parameters.Item("@produce").Value = recs2("AirportPricesProduce")
                cm.Parameters.Item("@consume").Value = recs2("AirportPricesConsume")
                cm.Parameters.Item("@delta").Value = recs2("AirportPricesPCDelta")
                cm.Parameters.Item("@min").Value = recs2("AirportPricesMinStock")
                cm.Parameters.Item("@max").Value = recs2("AirportPricesMaxStock")
                cm.Parameters.Item("@update").Value = recs2("AirportPricesLastStockUpdate")
                cm.ExecuteNonQuery()
            Loop

            recs2.Close()
            cn2.Close()

            sqlTrans.Commit()
        Else
            'ok its not the first run
        End If
        cn.Close()
        ' For the remaining simulator case the connection is reopened and each runway and gate
        ' gets its airport's AirportICAO, or '' when no Airport row matches the id.
        If is_XP = True Then
        ElseIf is_MFS = True Then
        Else
            Try
                cn.Open()
                ' update the runway table airport field with the actual icao from the airport table.
                cm.CommandText = "UPDATE Runway SET RunwayAirportICAO = IFNULL( (SELECT AirportICAO From Airport Where AirportId = RunwayAirportId), '')"
                cm.ExecuteNonQuery()
                ' update the gate table airport field with the actual icao from the airport table.
                cm.CommandText = "UPDATE Gate SET GateICAO = IFNULL( (SELECT AirportICAO From Airport Where AirportId = GateAirport), '')"
                cm.ExecuteNonQuery()
                cn.Close()
            Catch
                ' Errors here are only logged, so startup carries on with those columns as they
                ' were.
                Console.WriteLine("Airport ICAO update failed!")
            End Try
        End If
        Return True
    End Function

    ''' <summary>
    ''' Copies AH2.XP11.Plugin.xpl from the startup folder into Resources\plugins under myFSPath
    ''' only when it is not there yet, so an existing copy is never replaced; then ensures the
    ''' Output\FMS plans folder exists. Either failure only shows a warning, and the function still
    ''' returns True.
    ''' </summary>
    Function check_plugin_exists()
        If IO.File.Exists(myFSPath & "Resources\plugins\AH2.XP11.Plugin.xpl") = True Then
            ' all good - plugin found and copied
        Else
            Try
                'copy the plugin from the application folder into the X-Plane plugins folder
                IO.File.Copy(Application.StartupPath & "\AH2.XP11.Plugin.xpl", myFSPath & "Resources\plugins\AH2.XP11.Plugin.xpl")
            Catch Ex As Exception
                ' Error occurred while trying to copy the file
                ' access denied (Ex.message)
                'Another possibility is that the XP dir is protected in win7, run AH2 as Admin
                Helper_functions_fn.MessageBox("AH2 was unable to copy the plugin into the X-Plane directory!" & vbCrLf & vbCrLf & "Check that the path to X-Plane 11 is correct in Options!" & vbCrLf & vbCrLf & "If it is, you will need to launch AH2 'As Administrator' every time for it to work correctly on your installation." & vbCrLf & vbCrLf & "You can set this permanently in the shortcut Properties under 'Compatibility'", "AH2 cannot write to X-Plane Directory!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End If
        Try
            ' CreateDirectory also creates any missing parent folders along the path.
            If IO.Directory.Exists(myFSPath & "Output\FMS plans\") = False Then
                System.IO.Directory.CreateDirectory(myFSPath & "Output\FMS plans\")
            End If
        Catch Ex As Exception
            Helper_functions_fn.MessageBox("AH2 was unable to create the X-Plane 11\Output\FMS plans directory!" & vbCrLf & vbCrLf & "Check that the path to X-Plane 11 is correct in Options!" & vbCrLf & vbCrLf & "If it is, you will need to launch AH2 'As Adminstrator' every time for it to work correctly on your installation." & vbCrLf & vbCrLf & "You can set this permanently in the shortcut Properties under 'Compatibility'", "AH2 cannot write to X-Plane Directory!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
        Return True
    End Function

End Class
