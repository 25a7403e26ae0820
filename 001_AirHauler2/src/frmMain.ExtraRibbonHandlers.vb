' Ribbon and timer handlers for the main MDI window. Most buttons either reuse a child window or
' open a modal dialog: an isMy…Open flag chooses between bringing the stored form to the front and
' building a new maximized child with this window as MdiParent. Modal dialogs are created, shown
' with ShowDialog and disposed afterwards. The VA path runs in order: do_VA makes sure the user
' has an account, then Do_VA_Company opens the VA main window or lets the user create, apply or
' join. Timers drive base and construction processing, passenger sectors and the UTC clock, and
' startup helpers check for updates and for a saved flight in progress.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraEditors
Imports Devart.Data.SQLite
Imports System.IO
Imports System.Xml.Serialization
Imports Microsoft.FlightSimulator
Imports Microsoft.FlightSimulator.SimConnect
Imports Ionic.Zip
Imports DevExpress.XtraGauges.Base
Imports System.Net

Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' The isMyCustomAirportOpen flag alone decides whether the stored window is reused or
    ''' replaced. Drawing stays suspended while the maximized child is built, so it appears in one
    ''' repaint.
    ''' </summary>
    Public Sub mnu_do_management_custom()
        ' Both branches fall through to ResumeDrawing, so any early exit added inside the If needs
        ' its own ResumeDrawing call.
        SuspendDrawing(Me)
        If isMyCustomAirportOpen Then
            myCustomAirport.BringToFront()
        Else
            myCustomAirport = New frmCustomAirports
            myCustomAirport.MdiParent = Me
            myCustomAirport.WindowState = FormWindowState.Maximized
            myCustomAirport.Show()
        End If
        ResumeDrawing(Me)
    End Sub


    ''' <summary>
    ''' Picks the scenery import dialog from the platform flags. is_XP is tested first, so it wins
    ''' if both flags are set. The is_MFS path and the final fallback both open frmImportScenery.
    ''' The Exit Sub lines stop the fallback from showing a second dialog after the first one
    ''' closes.
    ''' </summary>
    Public Sub mnu_do_management_scenery()

        If is_XP Then
            Dim frm As New frmImportScenery_XP
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ShowDialog()
            frm.Dispose()
            Exit Sub
        End If

        If is_MFS Then
            Dim frm As New frmImportScenery
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ShowDialog()
            frm.Dispose()
            Exit Sub
        End If

        'FSX Load
        Dim frmz As New frmImportScenery
        frmz.StartPosition = FormStartPosition.CenterScreen
        frmz.ShowDialog()
        frmz.Dispose()
    End Sub

    ''' <summary>
    ''' Drawing of the main window is suspended for the whole time the modal options dialog is open
    ''' and resumes only after it is disposed.
    ''' </summary>
    Public Sub mnu_do_options_options()
        SuspendDrawing(Me)
        Dim frm As New frmOptionsForm
        frm.StartPosition = FormStartPosition.CenterParent
        frm.ShowDialog()
        frm.Dispose()
        ResumeDrawing(Me)
    End Sub

    Public Sub mnu_do_office_designer()
        Dim frm As New frmOfficeDesigner
        frm.StartPosition = FormStartPosition.CenterParent
        frm.WindowState = FormWindowState.Maximized
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Builds the help path as StartupPath plus a backslash plus the file name, and is_XP switches
    ''' to the alternate CHM. Process.Start opens it with the shell association, and nothing here
    ''' catches the exception thrown if the file is absent.
    ''' </summary>
    Public Sub mnu_do_options_manual()
        Dim manual As String = "AH2_Manual.chm"
        If is_XP Then
            manual = "AH2_Manual_XP.chm"
        End If
        Process.Start(Application.StartupPath & "\" & manual)
    End Sub

    Private Sub btnItems_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnItems.ItemClick
        mnu_do_con_items()
    End Sub

    ''' <summary>
    ''' Same open-or-focus pattern as the other child windows, with the flag test inverted.
    ''' </summary>
    Private Sub btnContacts_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnContacts.ItemClick

        If Not isMyContactsOpen Then
            myContacts = New frm_NPCContacts
            myContacts.MdiParent = Me
            myContacts.WindowState = FormWindowState.Maximized
            myContacts.Show()
        Else
            myContacts.BringToFront()
        End If
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        mnu_do_VA_hiring()
    End Sub


    ''' <summary>
    ''' The company flow runs only after do_VA confirms an account, and nothing happens if the user
    ''' cancels the sign-in.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Dim check_user = do_VA()
        If check_user = True Then
            Do_VA_Company()
        End If
    End Sub

    ''' <summary>
    ''' Returns True at once when VA_Check_User_Account already succeeds. Otherwise it asks for an
    ''' email address, asks the server whether it is registered, and shows either the login dialog
    ''' or the new-user dialog with the address filled in. The result is True only if that dialog
    ''' closes with OK, and False if any dialog is cancelled.
    ''' </summary>
    Public Function do_VA() As Boolean
        Dim mya As New Player
        If VA_Check_User_Account() = False Then
            Dim email As String
            Dim frm As New frmEmail
            frm.StartPosition = FormStartPosition.CenterParent
            If frm.ShowDialog() = DialogResult.OK Then
                ' email is set only on the OK path. The other path returns, so email always holds
                ' a value before the post below.
                email = frm.txtEmail.Text
            Else
                frm.Dispose()
                Return False
            End If
            frm.Dispose()

            Dim result As String
            ' The request body is the address followed by a semicolon.
            result = post_text_to_web(VAURL & "VA/POST/CheckEmail.aspx", email + ";")

            ' The check is an exact, case-sensitive match. Any other reply, such as "true", an
            ' empty string or error text, is treated as a new user and leads to registration.
            If result = "TRUE" Then
                'user is registered with VA....login!
                Dim frmx As New frmLogin
                frmx.StartPosition = FormStartPosition.CenterParent
                frmx.txtEmail.Text = email
                If frmx.ShowDialog() = DialogResult.OK Then
                    frmx.Dispose()
                    Return True
                Else
                    frmx.Dispose()
                    Return False
                End If
            Else
                'new user...
                Dim frmx As New frmNewVAUser
                frmx.txtEmail.Text = email
                frmx.StartPosition = FormStartPosition.CenterParent
                If frmx.ShowDialog = DialogResult.OK Then
                    frmx.Dispose()
                    Return True
                Else

                    frmx.Dispose()
                    Return False
                End If
            End If

        End If

        ' Reached only when the existing account check passed without any prompts.
        Return True

    End Function

    ''' <summary>
    ''' Has three outcomes. A company known to VA_Check_Company or found by
    ''' VA_Check_Existing_Company opens the VA main window. Otherwise the join/create dialog's
    ''' result picks the next step: OK creates a company, No applies for a job, Yes joins with a
    ''' code, and any other result exits.
    ''' </summary>
    Public Sub Do_VA_Company()
        Dim mya As New Player

        If VA_Check_Company() = True Then
            'registered with a company here....
            If isMyVAMainOpen Then myVAMain.BringToFront() : Exit Sub
            myVAMain = New frmVA_Main
            myVAMain.MdiParent = Me
            myVAMain.StartPosition = FormStartPosition.CenterParent
            myVAMain.WindowState = FormWindowState.Maximized
            myVAMain.Show()

        Else

            'check in company first
            Dim check = VA_Check_Existing_Company()
            If check = True Then
                'has company on disc
                If isMyVAMainOpen Then myVAMain.BringToFront() : Exit Sub
                myVAMain = New frmVA_Main
                myVAMain.MdiParent = Me
                myVAMain.StartPosition = FormStartPosition.CenterParent
                myVAMain.WindowState = FormWindowState.Maximized
                myVAMain.Show()
            Else

                Dim frm As New frmJoinCreateDialog
                frm.StartPosition = FormStartPosition.CenterParent
                ' The result is kept before Dispose, so the dialog can be freed while its choice
                ' is still used below.
                Dim r = frm.ShowDialog()
                frm.Dispose()
                If r = DialogResult.OK Then
                    'NEW COMPANY!
                    Dim frmx As New frmNewVACompany
                    frmx.StartPosition = FormStartPosition.CenterParent
                    ' The same capture-then-dispose order applies to the new-company dialog.
                    Dim re = frmx.ShowDialog()
                    frmx.Dispose()
                    If re = DialogResult.OK Then
                        'we have a new company
                        Dim frmm As New frmVA_Main
                        frmm.MdiParent = Me
                        frmm.WindowState = FormWindowState.Maximized
                        frmm.Show()
                    Else
                        frmx.Dispose()
                    End If

                ElseIf r = DialogResult.No Then
                    'apply to job
                    do_hiring()

                ElseIf r = DialogResult.Yes Then
                    'sign with code...
                    Dim frmx As New frmJoinCode
                    frmx.StartPosition = FormStartPosition.CenterParent
                    r = frmx.ShowDialog()
                    ' The code text is read before the result is tested, while the dialog still
                    ' exists. The dialog is disposed after both paths below.
                    Dim code As String = frmx.TextEdit1.Text
                    If r = DialogResult.OK Then
                        ' A failed join leaves the user where they were, with no window and no
                        ' message from this method.
                        If do_VA_join(code) = True Then
                            Dim frmm As New frmVA_Main
                            frmm.MdiParent = Me
                            frmm.WindowState = FormWindowState.Maximized
                            frmm.Show()
                        Else
                        End If
                    End If
                    frmx.Dispose()

                Else
                    Exit Sub
                End If

            End If
        End If


    End Sub

    ''' <summary>
    ''' Gated by do_VA. A splash screen covers the time taken to construct and show the BBS window,
    ''' and it is stopped once Show returns.
    ''' </summary>
    Public Sub do_hiring()
        If do_VA() Then

            If isMyVAHiringOpen Then myVAHiring.BringToFront() : Exit Sub
            ShowSplash()
            SetSplash("Loading VA Hiring BBS!")
            myVAHiring = New frmVA_BBS
            myVAHiring.MdiParent = Me
            myVAHiring.WindowState = FormWindowState.Maximized
            myVAHiring.Show()
            StopSplash()
        End If
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        Dim mytest As New frmGridTest
        mytest.MdiParent = Me
        mytest.WindowState = FormWindowState.Maximized
        mytest.Show()
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        ' The office window uses the same flag/field pair that frmMain_SizeChanged relies on to
        ' forward resizes.
        If isMyOfficeOpen Then myOffice.BringToFront() : Exit Sub
        myOffice = New frmOfficeTest
        myOffice.MdiParent = Me
        myOffice.WindowState = FormWindowState.Maximized
        myOffice.Show()
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        Do_Aid()
    End Sub

    ''' <summary>
    ''' Counts missions whose MissionAid is not zero in the player database and opens the browser
    ''' only if at least one exists. The browser is centered rather than maximized. On each early
    ''' exit the connection is closed before the message box is shown.
    ''' </summary>
    Public Sub Do_Aid()
        If ismyAidMissionOpen Then myAidMission.BringToFront() : Exit Sub
        'check date
        Dim myBaseConnectionString As New SQLiteConnection(myPlayerConnectionString)
        myBaseConnectionString.Open()
        ' Rows whose MissionAid is NULL are excluded as well, because NULL <> 0 evaluates to NULL
        ' in SQL rather than true.
        Dim myBaseCommand As New SQLiteCommand("SELECT COUNT(MissionId) AS MisCount FROM Mission WHERE MissionAid <> 0", myBaseConnectionString)

        Dim myAidCount = myBaseCommand.ExecuteScalar
        ' A DBNull result and a count of zero both lead to the same "no missions" message.
        If IsDBNull(myAidCount) Then
            myBaseConnectionString.Close()
            XtraMessageBox.Show("There are no Humanitarian Missions available currently.", "No current missions", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' ExecuteScalar returns the count as a boxed integer, and CInt turns it into the value
        ' that is tested here.
        If CInt(myAidCount) = 0 Then
            myBaseConnectionString.Close()
            XtraMessageBox.Show("There are no Humanitarian Missions available currently.", "No current missions", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        myBaseConnectionString.Close()


        myAidMission = New frmAidMissionBrowser
        myAidMission.StartPosition = FormStartPosition.CenterParent
        myAidMission.MdiParent = Me
        myAidMission.Show()
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        ' Stock markets and the portfolio follow the same pattern, but the stock market window is
        ' left at its default size.
        If isMyStockMarketOpen Then myStockMarket.BringToFront() : Exit Sub

        myStockMarket = New frmStockMarkets
        myStockMarket.StartPosition = FormStartPosition.CenterParent
        myStockMarket.MdiParent = Me
        myStockMarket.Show()
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem15.ItemClick
        Dim myMetar As New METAR("EDLV")
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem16.ItemClick
        mnu_do_market_Loan()
    End Sub

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem17.ItemClick
        Dim sim As New Economy_Master
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem13.ItemClick
        If isMyPortfolioOpen Then myPortfolio.BringToFront() : Exit Sub

        myPortfolio = New frmPortfolio
        myPortfolio.StartPosition = FormStartPosition.CenterParent
        myPortfolio.WindowState = FormWindowState.Maximized
        myPortfolio.MdiParent = Me
        myPortfolio.Show()
    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem18.ItemClick
        mnu_do_market_2nd_hand()
    End Sub


    Private Sub BarButtonItem19_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem19.ItemClick
        mnu_do_personal()
    End Sub

    ''' <summary>
    ''' The four alert functions share AlertControl2 and differ only in their resource image, with
    ''' this one also playing the cheer sound. They have no declared return type, so they return
    ''' Object, and the value is always True.
    ''' </summary>
    Public Function Show_Achievement_Alert(ByVal Caption As String, ByVal Message As String)
        Dim alerti As New AlertInfo(Caption, Message, My.Resources.trophy)
        AlertControl2.Show(Me, alerti)
        Fn_play_Sound("crowdcheer")
        Return True
    End Function

    Public Function Show_Problem_alert(ByVal Caption As String, ByVal Message As String)
        Dim alerti As New AlertInfo(Caption, Message, My.Resources.signal_flag)
        AlertControl2.Show(Me, alerti)

        Return True
    End Function

    Public Function Show_Aircraft_alert(ByVal Caption As String, ByVal Message As String)
        Dim alerti As New AlertInfo(Caption, Message, My.Resources.Air_NE)
        AlertControl2.Show(Me, alerti)
        Return True
    End Function

    Public Function Show_Rank_Alert(caption As String, message As String)
        Dim alerti As New AlertInfo(caption, message, My.Resources.pilot2)
        AlertControl2.Show(Me, alerti)

        Return True
    End Function


    Private Sub BarButtonItem20_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem20.ItemClick

    End Sub

    Private Sub BarButtonItem21_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem21.ItemClick
        mnu_do_VA_job_BBS()
    End Sub

    Private Sub BarButtonItem22_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem22.ItemClick
        If isMyCommunityJobOpen Then myCommunityJob.BringToFront() : Exit Sub

        myCommunityJob = New frmCommunityJobs
        myCommunityJob.MdiParent = Me
        myCommunityJob.WindowState = FormWindowState.Maximized
        myCommunityJob.Show()
    End Sub

    Private Sub BarButtonItem23_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem23.ItemClick
        If isMyVAContractJobOpen Then myVAContractJob.BringToFront() : Exit Sub

        myVAContractJob = New frmVAContractJobs
        myVAContractJob.MdiParent = Me
        myVAContractJob.WindowState = FormWindowState.Maximized
        myVAContractJob.Show()
    End Sub

    Private Sub BarButtonItem24_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem24.ItemClick
        Dim beta = New frmBetaRename
        beta.StartPosition = FormStartPosition.CenterParent
        beta.ShowDialog()
    End Sub

    Private Sub btnAcceptedJobsList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAcceptedJobsList.ItemClick
        mnu_Accepted_jobs()
    End Sub

    Private Sub BarButtonItem27_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem27.ItemClick
        Dim serv As New WebServer

        serv.VirtualRoot = "C:\AirHauler2\Other\WebServer\"
        serv.StartWebServer()

    End Sub


    ''' <summary>
    ''' On each interval of the Pax_Process timer, today's passenger sectors are processed with the
    ''' flag set to True.
    ''' </summary>
    Private Sub Pax_Process_Tick(sender As Object, e As EventArgs) Handles Pax_Process.Tick

        process_Pax_Sectors_TODAY(True)

    End Sub

    Private Sub btnRadar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRadar.ItemClick
        ' Unlike the other child windows, the radar is parented to myMainForm rather than Me.
        If isMyRadarOpen Then myRadar.BringToFront() : Exit Sub
        myRadar = New frmRadar
        myRadar.StartPosition = FormStartPosition.CenterParent
        myRadar.WindowState = FormWindowState.Maximized
        myRadar.MdiParent = myMainForm
        myRadar.Show()
    End Sub

    Private Sub btnImportScenery_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImportScenery.ItemClick

        mnu_do_management_scenery()
    End Sub

    Private Sub BarButtonItem28_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem28.ItemClick
        Dim newsp As New frmNewspaper
        newsp.StartPosition = FormStartPosition.CenterParent
        newsp.ShowDialog()
        newsp.Dispose()
    End Sub

    ''' <summary>
    ''' Each tick runs base processing first and then fleet availability, using the current local
    ''' time.
    ''' </summary>
    Private Sub Base_Process_Tick(sender As Object, e As EventArgs) Handles Base_Process.Tick
        do_Base_process()
        Housekeeping_FleetAvailability(Now)
    End Sub

    ''' <summary>
    ''' Each check function returns True when something changed, and only the matching window is
    ''' refreshed, and only if it is open. The order is bases, construction facilities, factories,
    ''' construction queue, parts transport, then removal of expired missions and accepted jobs.
    ''' </summary>
    Public Sub do_Base_process()
        Dim result As Boolean

        result = base_check_Construction()
        If result = True Then
            'do base forms refresh
            If isMyBasesOpen Then
                'refresh
                myBases.do_refresh_button()
            End If
        End If

        ' The construction window can be refreshed up to three times in one tick: do_refresh here,
        ' then details for the queue and owned parts for transport.
        result = ConFac_check_Construction
        If result = True Then
            If isMyConstructionOpen Then
                myConstruction.do_refresh()
            End If
        End If


        result = Factory_check_Construction()
        If result = True Then
            If isFactoriesOpen Then
                myFactories.populate_factories()
            End If

        End If


        If ConFac_check_Queue() Then
            If isMyConstructionOpen Then
                myConstruction.populate_conFac_details()
            End If
        End If

        If Parts_check_transport() Then
            If isMyConstructionOpen Then
                myConstruction.populate_owned_parts()
            End If
        End If

        'housekeeping
        Dim numDelMissions = Housekeeping_Clear_expired_missions()
        ' The count only acts as a trigger. If, say, three expired missions are deleted,
        ' Housekeeping_Generate_Missions(False) still runs just once.
        If numDelMissions > 0 Then
            Housekeeping_Generate_Missions(False)
            'generate more missions
        End If

        Dim numDelJobs = Housekeeping_Clear_expired_accepted_jobs()
        If numDelJobs > 0 Then
        End If
    End Sub


    Private Sub BarButtonItem29_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem29.ItemClick
    End Sub


    Private Sub BarButtonItem30_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem30.ItemClick
        AI_Initial_Think()
    End Sub

    Private Sub frmMain_DragEnter(sender As Object, e As DragEventArgs) Handles MyBase.DragEnter

    End Sub

    Private Sub BarButtonItem32_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem32.ItemClick
        mnu_do_con_construction()

    End Sub

    ''' <summary>
    ''' On success the new connection is stored in fsx_simconnect and True is returned. If
    ''' construction throws, for example because no simulator is running, the message is shown and
    ''' False is returned. SimConnect posts its notifications to this form's window handle as user
    ''' message &amp;H402.
    ''' </summary>
    Public Function SimConnect_Test() As Boolean

        Try
            fsx_simconnect = New SimConnect("AH2", MyBase.Handle, &H402, Nothing, 0)
        Catch ex As Exception
            MessageBox(ex.Message, "AirHauler 2", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
        Return True

    End Function


    Private Sub btnEAForum_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEAForum.ItemClick
        Dim link As String
        link = "http://forum.example/"
        Process.Start(link)
    End Sub

    Private Sub TimerUTC_Tick(sender As Object, e As EventArgs) Handles TimerUTC.Tick
        ' Converts the local clock to UTC each tick. The format is the ddMM prefix followed by
        ' "/yyyy  HH:mm". For example, if ddMM is "dd/MM", the caption reads "UTC: dd/MM/yyyy
        ' HH:mm" filled in with the current UTC values.
        BarLblUTC.Caption = "UTC: " & Now.ToUniversalTime.ToString(ddMM & "/yyyy" & "  HH:mm")
    End Sub

    Private Sub frmMain_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
    End Sub

    ''' <summary>
    ''' Chooses a version file from the flags in this order: XP with Steam, XP, MFS, Steam, then the
    ''' default. It downloads the file, decodes it as UTF-8, and shows the notice only when the
    ''' content is numeric and its integer value is above CurrentVersion. For example, "105" against
    ''' 104 shows the notice, while "104" or text that is not a number shows nothing. Every
    ''' exception, including having no network, is swallowed, so startup continues silently.
    ''' </summary>
    Public Sub check_for_update()
        Try
            Dim myWebClient As New WebClient
            Dim myURL As String = "https://updates.example/update/currVer.txt"
            If is_XP Then
                If is_Steam Then
                    myURL = "https://updates.example/update/currVerXPSE.txt"
                Else
                    myURL = "https://updates.example/update/currVerXP.txt"
                End If
            ElseIf is_MFS Then
                myURL = "https://updates.example/update/currVerMFS.txt"
            Else
                If is_Steam Then
                    myURL = "https://updates.example/update/currVerSE.txt"
                End If
            End If
            Dim myData As Byte() = myWebClient.DownloadData(myURL)
            Dim utf8 As New System.Text.UTF8Encoding()
            Dim myString As String = utf8.GetString(myData)

            If myString <> "" Then
                If Not IsNumeric(myString) Then
                Else
                    If CInt(myString) > CurrentVersion Then
                        MessageBox("A new version of AirHauler 2 is available!  Please download it from your Downloads page at Skyward Publishing or from your retailer!", "New Version Available!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If

            End If
        Catch

        End Try
    End Sub

    Private Sub RibbonControl1_Click(sender As System.Object, e As System.EventArgs) Handles RibbonControl1.Click

    End Sub

    Private Sub btnAcceptedMissions_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAcceptedMissions.ItemClick
        mnu_do_accepted_mission()
    End Sub

    Private Sub btnMission_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMission.ItemClick
        mnu_do_avail_mission()
    End Sub

    Private Sub btnAirportMgt_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAirportMgt.ItemClick
        mnu_do_management_airport()
    End Sub


    ''' <summary>
    ''' Clones CurrentUICulture because the culture it returns may be read-only, while the clone can
    ''' be edited. The forced separators and symbol are applied as CurrentCulture to the calling
    ''' thread only, and other threads keep their own culture.
    ''' </summary>
    Private Sub BarButtonItem26_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem26.ItemClick

        ' Make sure that we will always use "." as decimal symbol
        Dim newCultureInfo = CType(Globalization.CultureInfo.CurrentUICulture.Clone(), Globalization.CultureInfo)
        newCultureInfo.NumberFormat.CurrencyDecimalSeparator = "."
        newCultureInfo.NumberFormat.CurrencyGroupSeparator = ","
        newCultureInfo.NumberFormat.CurrencySymbol = "$"
        newCultureInfo.NumberFormat.NumberDecimalSeparator = "."
        newCultureInfo.NumberFormat.NumberGroupSeparator = ","
        System.Threading.Thread.CurrentThread.CurrentCulture = newCultureInfo
    End Sub

    ''' <summary>
    ''' Looks for any row in AutoSave. It returns False when the table is empty and True after the
    ''' user has decided what to do with a saved flight. Answering No deletes every saved row, and
    ''' Yes resumes the flight through do_RESUME_fly_now.
    ''' </summary>
    Public Function do_check_resumed_flight()
        Dim isResumed As Boolean = False
        Dim myMfpConnectionString As New SQLiteConnection(myPlayerConnectionString)
        myMfpConnectionString.Open()
        Dim myMfpCommand As New SQLiteCommand("SELECT * FROM AutoSave", myMfpConnectionString)
        Dim myMfpReader As SQLiteDataReader
        myMfpReader = myMfpCommand.ExecuteReader
        If Not myMfpReader.HasRows Then
            myMfpConnectionString.Close()
            Return False
        End If

        ' No columns are read. The existence of a row alone marks a flight as resumable.
        myMfpReader.Read()
        isResumed = True

        myMfpConnectionString.Close()

        If isResumed = True Then
            Dim result = MessageBox("You have an AH2 flight in progress - Fly this flight now?" & vbNewLine & vbNewLine & "Selecting 'No' will discard the flight!", "Resume Flight?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.No Then
                ' Reuses the same connection and command by swapping CommandText. SQLite matches
                ' table names without regard to case, so Autosave is the same table as AutoSave.
                myMfpConnectionString.Open()
                myMfpCommand.CommandText = "DELETE FROM Autosave"
                myMfpCommand.ExecuteNonQuery()
                myMfpConnectionString.Close()
                Return True

            Else
                do_RESUME_fly_now()
                Return True
            End If
        Else
            Return True
        End If
    End Function

    Private Sub frmMain_LocationChanged(sender As Object, e As EventArgs) Handles MyBase.LocationChanged
    End Sub

    Private Sub btnOfficeDesigner_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOfficeDesigner.ItemClick
        mnu_do_office_designer()
    End Sub

    Private Sub Dev_XMLLoader_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Dev_XMLLoader.ItemClick
        ' Extracts Office2.zip into the Office folder, then deserializes Layout.xml from that
        ' folder. The resulting boxes are held only in a local variable.
        Dim filePath As String = myAppPath & "\Office\Office2.zip"

        Using zip1 As ZipFile = ZipFile.Read(filePath)

            ' extract the files into the Office folder
            zip1.ExtractAll(myAppPath & "\Office\")

        End Using

        'Now load the layout file and process....
        ' Create an instance of the XmlSerializer specifying type and namespace.
        Dim myLayoutFile As String = myAppPath & "\Office\" & "Layout.xml"

        Dim myFileStream As FileStream = New FileStream(myLayoutFile, FileMode.Open)
        ' For an array type, XmlSerializer expects the root element to be named ArrayOfBoxStruct
        ' unless the XML attributes on BoxStruct say otherwise.
        Dim serializer As New XmlSerializer(GetType(BoxStruct()))

        ' Use the Deserialize method to restore the object's state.
        Dim myBoxes As BoxStruct() = CType(serializer.Deserialize(myFileStream), BoxStruct())
        myFileStream.Close()
    End Sub

    Private Sub frmMain_ResizeEnd(sender As Object, e As EventArgs) Handles MyBase.ResizeEnd
    End Sub

    Private Sub frmMain_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged
        ' Resizing the main window is passed on to the office window only while it is open, using
        ' the same flag the office button checks.
        If isMyOfficeOpen Then
            myOffice.do_resize()
        End If
    End Sub
End Class
