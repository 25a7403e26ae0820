' Opens the main form's tool windows as MDI children, one instance per kind, in response to menu
' commands. Each command reads an open flag: if it is set, the stored form is brought to the
' front; otherwise a new form is built, stored in its field, parented to this form, maximized and
' shown. Some commands first check a condition: company ownership, a VA check, the passenger
' aircraft count, or company reputation. Several wrap the work in SuspendDrawing/ResumeDrawing or
' show a wait form while a heavy form is built. The loan command is the exception: it shows a
' modal dialog instead of an MDI child.
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen

Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Every command below follows this pattern, and the flag is only read here, never set.
    ''' Whatever maintains it must keep it in step with the form's real state. If it stays True
    ''' after the window closes, the old reference is raised instead of a new window being made. If
    ''' it is False while the window is open, a second copy is created and the field loses the
    ''' first.
    ''' </summary>
    Public Sub mnu_avail_jobs()
        If isMyAllJobsOpen Then
            myAllJobs.BringToFront()
        Else
            myAllJobs = New frmAllJobs()
            ' MdiParent is assigned before Show so the window opens inside this form's MDI area
            ' rather than as a separate top-level window.
            myAllJobs.MdiParent = Me
            myAllJobs.StartPosition = FormStartPosition.CenterParent
            myAllJobs.WindowState = FormWindowState.Maximized
            myAllJobs.Show()
        End If
    End Sub
    Public Sub mnu_Accepted_jobs()
        If isMyCargoJobsOpen Then
            myCargoJobs.BringToFront()
        Else
            ' Same steps as the available-jobs command in a different order; all of the properties
            ' are set before Show, so the order among them does not change the result.
            myCargoJobs = New frmAcceptedCargoJobs()
            myCargoJobs.StartPosition = FormStartPosition.CenterParent
            myCargoJobs.WindowState = FormWindowState.Maximized
            myCargoJobs.MdiParent = Me
            myCargoJobs.Show()
        End If
    End Sub
    Public Sub mnu_pax_routes()
        ' When the count returned for argument 2 is zero, only the message appears and no form is
        ' created or raised, even if the sector list is already open.
        If fleet_get_num_aircraft(2) = 0 Then
            XtraMessageBox.Show("You have no Aircraft which are configured for passenger flights!" & vbCrLf & vbCrLf & "Please configure an aircraft as a Passenger aircraft first!", "No Passenger Aircraft!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            If isMyPaxSectorListOpen = True Then
                myPaxSectorList.BringToFront()
            Else
                myPaxSectorList = New frmPaxSectorList()
                ' Only this form turns off automatic scaling, so its controls keep their designed
                ' pixel sizes whatever the display scaling.
                myPaxSectorList.AutoScaleMode = AutoScaleMode.None
                myPaxSectorList.MdiParent = Me
                myPaxSectorList.StartPosition = FormStartPosition.CenterParent
                myPaxSectorList.WindowState = FormWindowState.Maximized
                myPaxSectorList.Show()
            End If
        End If

    End Sub
    Public Sub mnu_do_avail_mission()
        If isMyMissionsOpen = True Then
            myMissions.BringToFront()
        Else
            myMissions = New frmMission()
            myMissions.StartPosition = FormStartPosition.CenterParent
            myMissions.WindowState = FormWindowState.Maximized
            myMissions.MdiParent = Me
            myMissions.Show()
        End If
    End Sub
    Public Sub mnu_do_accepted_mission()
        If isMyAcceptedMissionsOpen = True Then
            myAcceptedMissions.BringToFront()
        Else
            myAcceptedMissions = New frmAcceptedMissions()
            myAcceptedMissions.StartPosition = FormStartPosition.CenterParent
            myAcceptedMissions.WindowState = FormWindowState.Maximized
            myAcceptedMissions.MdiParent = Me
            myAcceptedMissions.Show()
        End If
    End Sub
    Public Sub mnu_do_bases()
        ' The ownership check and Exit Sub come before SuspendDrawing, so the early return never
        ' leaves drawing suspended without a matching ResumeDrawing.
        If player_has_company() = False Then
            XtraMessageBox.Show("You need to start a company to use these functions!", "No current Company!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' SuspendDrawing and ResumeDrawing bracket both branches. Any new early exit placed
        ' between them must also call ResumeDrawing.
        SuspendDrawing(Me)
        If isMyBasesOpen Then
            myBases.BringToFront()
        Else
            myBases = New frmBases()
            myBases.StartPosition = FormStartPosition.CenterParent
            myBases.MdiParent = Me
            myBases.WindowState = FormWindowState.Maximized
            myBases.Show()
        End If
        ResumeDrawing(Me)

    End Sub
    Public Sub mnu_do_fleet()
        ' Same company gate and message as Bases; without a company, nothing opens and drawing is
        ' never suspended.
        If player_has_company() = False Then
            XtraMessageBox.Show("You need to start a company to use these functions!", "No current Company!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        SuspendDrawing(Me)
        If isMyFleetOpen Then
            myFleetFrm.BringToFront()
        Else
            ' The form is kept in myFleetFrm, a field name that does not follow the myX/isMyXOpen
            ' pairing of the others; its flag is isMyFleetOpen.
            myFleetFrm = New Fleet()
            myFleetFrm.StartPosition = FormStartPosition.CenterParent
            myFleetFrm.MdiParent = Me
            myFleetFrm.WindowState = FormWindowState.Maximized
            myFleetFrm.Show()
        End If
        ResumeDrawing(Me)
    End Sub
    Public Sub mnu_do_pilots()
        ' The Operations window is gated on company ownership like Bases and Fleet, and built
        ' inside the same drawing bracket.
        If player_has_company() = False Then
            XtraMessageBox.Show("You need to start a company to use these functions!", "No current Company!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        SuspendDrawing(Me)
        If isMyOpsOpen Then
            myOps.BringToFront()
        Else
            myOps = New frmOps()
            myOps.MdiParent = Me
            myOps.StartPosition = FormStartPosition.CenterParent
            myOps.WindowState = FormWindowState.Maximized
            myOps.Show()
        End If
        ResumeDrawing(Me)
    End Sub
    Public Sub mnu_do_info()
        If player_has_company() = False Then
            XtraMessageBox.Show("You need to start a company to use these functions!", "No current Company!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        SuspendDrawing(Me)
        If isMyCompanyInfoOpen Then
            myCompanyInfo.BringToFront()
        Else
            myCompanyInfo = New CompanyInfo()
            myCompanyInfo.StartPosition = FormStartPosition.CenterParent
            myCompanyInfo.MdiParent = Me
            myCompanyInfo.WindowState = FormWindowState.Maximized
            myCompanyInfo.Show()
        End If
        ResumeDrawing(Me)
    End Sub
    Public Sub mnu_do_finance()
        If player_has_company() = False Then
            XtraMessageBox.Show("You need to start a company to use these functions!", "No current Company!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Finance keeps the company gate but, unlike the neighbouring company commands, builds its
        ' form without suspending drawing.
        If isMyCompanyFinanceOpen Then
            myCompanyFinance.BringToFront()
        Else
            myCompanyFinance = New frmCompanyFinance()
            myCompanyFinance.StartPosition = FormStartPosition.CenterParent
            myCompanyFinance.MdiParent = Me
            myCompanyFinance.WindowState = FormWindowState.Maximized
            myCompanyFinance.Show()
        End If
    End Sub
    Public Sub mnu_do_ledger()
        ' The ledger needs no company, so it opens even when player_has_company would return
        ' False.
        If isMyLedgerOpen = True Then
            myLedger.BringToFront()
        Else
            myLedger = New frmLedger()
            myLedger.StartPosition = FormStartPosition.CenterParent
            myLedger.MdiParent = Me
            myLedger.WindowState = FormWindowState.Maximized
            myLedger.Show()
        End If
    End Sub
    Public Sub mnu_do_personal()
        ' Personal records open without any company or VA check.
        If isMyPersonalOpen Then
            myPersonalFrm.BringToFront()
        Else
            myPersonalFrm = New frmPersonal()
            myPersonalFrm.StartPosition = FormStartPosition.CenterParent
            myPersonalFrm.WindowState = FormWindowState.Maximized
            myPersonalFrm.MdiParent = Me
            myPersonalFrm.Show()
        End If
    End Sub
    Public Sub mnu_do_VA_bases()
        ' When check_VA returns False, the method returns without opening or raising anything. The
        ' same guard opens the VA fleet, cargo, pax, events and pilots commands.
        If check_VA() = False Then
            Exit Sub
        End If
        If isMyVABasesOpen Then
            myVABases.BringToFront()
        Else
            ' frmVABases is created without parentheses, which in Visual Basic calls the same
            ' parameterless constructor.
            myVABases = New frmVABases
            myVABases.StartPosition = FormStartPosition.CenterParent
            myVABases.WindowState = FormWindowState.Maximized
            myVABases.MdiParent = Me
            myVABases.Show()
        End If
    End Sub
    Public Sub mnu_do_VA_Fleet()
        If check_VA() = False Then
            Exit Sub
        End If
        If isMyVAFleetOpen Then
            myVAFleet.BringToFront()
        Else
            myVAFleet = New frmVAFleet()
            myVAFleet.StartPosition = FormStartPosition.CenterParent
            myVAFleet.WindowState = FormWindowState.Maximized
            myVAFleet.MdiParent = Me
            myVAFleet.Show()
        End If
    End Sub
    Public Sub mnu_do_VA_Cargo()
        If check_VA() = False Then
            Exit Sub
        End If
        ' VA cargo jobs are tracked by their own flag and field, separate from the company's
        ' accepted cargo jobs in myCargoJobs.
        If isMyVACargoJobsOpen Then
            myVACargoJobs.BringToFront()
        Else
            myVACargoJobs = New frmVACargoJobs()
            myVACargoJobs.StartPosition = FormStartPosition.CenterParent
            myVACargoJobs.WindowState = FormWindowState.Maximized
            myVACargoJobs.MdiParent = Me
            myVACargoJobs.Show()
        End If
    End Sub
    Public Sub mnu_do_VA_Pax()
        If check_VA() = False Then
            Exit Sub
        End If
        If isMyVAPaxOpen Then
            myVAPax.BringToFront()
        Else
            myVAPax = New frmVAPax
            myVAPax.StartPosition = FormStartPosition.CenterParent
            myVAPax.WindowState = FormWindowState.Maximized
            myVAPax.MdiParent = Me
            myVAPax.Show()
        End If
    End Sub
    Public Sub mnu_do_VA_Events()
        If check_VA() = False Then
            Exit Sub
        End If
        If isMyVAEventsOpen Then
            myVAEvents.BringToFront()
        Else
            myVAEvents = New frmVAEvents()
            myVAEvents.StartPosition = FormStartPosition.CenterParent
            myVAEvents.WindowState = FormWindowState.Maximized
            myVAEvents.MdiParent = Me
            myVAEvents.Show()
        End If
    End Sub
    Public Sub mnu_do_VA_chat()
        ' Chat has no check_VA guard, unlike the VA commands around it, so it opens whatever that
        ' check would return.
        If isMyVAChatOpen Then
            myVAChat.BringToFront()
        Else
            myVAChat = New VAChat()
            myVAChat.MdiParent = Me
            myVAChat.StartPosition = FormStartPosition.CenterParent
            myVAChat.WindowState = FormWindowState.Maximized
            myVAChat.Show()
        End If
    End Sub
    Public Sub mnu_do_VA_job_BBS()
        If isMyUniversalOpen Then
            myUniversal.BringToFront()
        Else
            ' The wait form is shown before the constructor runs, so it stays visible while the
            ' board is built and shown, and it is closed only after Show returns.
            SplashScreenManager.ShowForm(Me, GetType(WaitForm1), True, True, False)
            SplashScreenManager.Default.SetWaitFormDescription("Loading the World Wide Job Board!")
            ' The world-wide board is built with False. The company board below uses the same form
            ' type with True but its own field and flag, so both can be open at the same time.
            myUniversal = New frmVAUniversalJobs(False)
            myUniversal.MdiParent = Me
            myUniversal.WindowState = FormWindowState.Maximized
            myUniversal.Show()
            SplashScreenManager.CloseForm(False)

        End If

    End Sub
    Public Sub mnu_do_company_job_BBS()
        If isMyUniversalCoOpen Then
            myUniversalCo.BringToFront()
        Else
            SplashScreenManager.ShowForm(Me, GetType(WaitForm1), True, True, False)
            SplashScreenManager.Default.SetWaitFormDescription("Loading the World Wide Job Board!")
            ' This instance is tracked only by isMyUniversalCoOpen, so raising or closing it does
            ' not affect the world-wide board held in myUniversal.
            myUniversalCo = New frmVAUniversalJobs(True)
            myUniversalCo.MdiParent = Me
            myUniversalCo.WindowState = FormWindowState.Maximized
            myUniversalCo.Show()
            SplashScreenManager.CloseForm(False)

        End If
    End Sub
    Public Sub mnu_do_VA_hiring()
        ' The guard here is do_VA rather than check_VA. A False result goes to an empty branch, so
        ' the command simply does nothing.
        If do_VA() = False Then

        Else
            If isMyVAHiringOpen = True Then
                myVAHiring.BringToFront()
            Else
                ' The helpers ShowSplash, SetSplash and StopSplash are used here instead of
                ' calling SplashScreenManager directly as the job-board commands do; they bracket
                ' the construction in the same way.
                ShowSplash()
                SetSplash("Loading VA Hiring BBS!")
                myVAHiring = New frmVA_BBS()
                myVAHiring.MdiParent = Me
                myVAHiring.WindowState = FormWindowState.Maximized
                myVAHiring.Show()
                StopSplash()
            End If
        End If

    End Sub
    Public Sub mnu_do_VA_Pilots()
        ' The pilots list uses the same check_VA gate as the other VA management windows.
        If check_VA() = False Then
            Exit Sub
        End If
        If isMyVAPilotsOpen Then
            myVAPilots.BringToFront()
        Else
            myVAPilots = New frmVAPilots()
            myVAPilots.StartPosition = FormStartPosition.CenterParent
            myVAPilots.WindowState = FormWindowState.Maximized
            myVAPilots.MdiParent = Me
            myVAPilots.Show()
        End If
    End Sub
    Public Sub mnu_do_con_factory()
        If player_has_company() = False Then
            ' The factory gate shows its own wording and title, but it stops before drawing is
            ' suspended just as the other company gates do.
            XtraMessageBox.Show("You need to own a company to use Factories!", "No Company Owned", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        SuspendDrawing(Me)
        If isFactoriesOpen Then
            myFactories.BringToFront()
        Else
            myFactories = New frmFactories()
            myFactories.MdiParent = Me
            myFactories.WindowState = FormWindowState.Maximized
            myFactories.StartPosition = FormStartPosition.CenterParent
            myFactories.Show()
            ' pop_first runs only for a newly created form, after Show. Raising an existing
            ' factories window does not call it again.
            myFactories.pop_first()
        End If
        ResumeDrawing(Me)
    End Sub
    Public Sub mnu_do_con_items()
        ' The item database opens without a company check or drawing suspension and leaves
        ' StartPosition at its default; the window is maximized anyway.
        If isMyItemDataOpen Then
            myItemData.BringToFront()
        Else
            myItemData = New frmItemDatabase()
            myItemData.MdiParent = Me
            myItemData.WindowState = FormWindowState.Maximized
            myItemData.Show()
        End If
    End Sub
    Public Sub mnu_do_con_stockfinder()
        If isMyStockFinderOpen = True Then
            myStockFinder.BringToFront()
        Else
            myStockFinder = New frmStockFinder()
            myStockFinder.MdiParent = Me
            myStockFinder.WindowState = FormWindowState.Maximized
            myStockFinder.StartPosition = FormStartPosition.CenterParent
            myStockFinder.Show()
        End If
    End Sub
    Public Sub mnu_do_con_construction()
        If isMyConstructionOpen Then
            myConstruction.BringToFront()
        Else
            myConstruction = New frmConstruction()
            ' This form is parented to myMainForm instead of Me, so myMainForm must already hold
            ' the main window when this command runs.
            myConstruction.MdiParent = myMainForm
            myConstruction.WindowState = FormWindowState.Maximized
            myConstruction.StartPosition = FormStartPosition.CenterParent
            myConstruction.Show()
        End If
    End Sub
    Public Sub mnu_do_con_parts()
        ' The parts finder follows the plain pattern, with no gate.
        If isMyPartsFinderOpen Then
            myPartsFinder.BringToFront()
        Else
            myPartsFinder = New frmPartsFinder()
            myPartsFinder.MdiParent = Me
            myPartsFinder.WindowState = FormWindowState.Maximized
            myPartsFinder.StartPosition = FormStartPosition.CenterParent
            myPartsFinder.Show()
        End If
    End Sub
    Public Sub mnu_do_market_aircraft()
        ' Buying aircraft has no company gate. The drawing bracket covers both the raise and the
        ' create paths.
        SuspendDrawing(Me)
        If isMyBuyAircraftOpen Then
            myBuyAircraft.BringToFront()
        Else
            ' The three False arguments are passed to the constructor unchanged. Only this
            ' purchase window is kept in myBuyAircraft and tracked by isMyBuyAircraftOpen.
            myBuyAircraft = New frmBuyAircraft(False, False, False)
            myBuyAircraft.MdiParent = Me
            myBuyAircraft.WindowState = FormWindowState.Maximized
            myBuyAircraft.Show()
        End If
        ResumeDrawing(Me)
    End Sub
    Public Sub mnu_do_market_crew()
        SuspendDrawing(Me)
        ' The flag and field names use differing case (ismyAvailCrewOpen, MyAvailCrew). Visual
        ' Basic identifiers ignore case, so these are the names the rest of the class sees.
        If ismyAvailCrewOpen Then
            MyAvailCrew.BringToFront()
        Else
            MyAvailCrew = New frmAvailCrew()
            MyAvailCrew.MdiParent = Me
            MyAvailCrew.StartPosition = FormStartPosition.CenterParent
            MyAvailCrew.WindowState = FormWindowState.Maximized
            MyAvailCrew.Show()
        End If
        ResumeDrawing(Me)
    End Sub
    Public Sub mnu_do_market_Loan()
        ' The check uses strict less-than: a reputation of 39 shows the warning, while 40 or more
        ' opens the loan dialog.
        If Company_get_rep() < 40 Then
            MessageBox("You need a Company Reputation of at least 40% before you can apply for a loan!", "Not Reputable Enough!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            'do loan application
            Dim bank As New frmSvcsBanking()
            ' The banking form is a local and has no open flag, so each call builds a new dialog
            ' and nothing keeps a reference to it afterwards.
            bank.StartPosition = FormStartPosition.CenterParent
            ' ShowDialog blocks until the dialog closes, and the cash display is refreshed only
            ' when the dialog returns OK. Cancelling or closing it in any other way leaves the
            ' shown cash unchanged.
            If bank.ShowDialog() = Windows.Forms.DialogResult.OK Then
                populate_cash()
            End If
            ' A form shown with ShowDialog is not disposed automatically when it closes, so it is
            ' disposed here after its result has been read.
            bank.Dispose()
        End If
    End Sub
    Public Sub mnu_do_market_2nd_hand()
        ' Second-hand sales open without a company check; the flag isMyForSaleIsOpen guards
        ' myForSaleForm.
        If isMyForSaleIsOpen Then
            myForSaleForm.BringToFront()
        Else
            myForSaleForm = New frmForSale()
            myForSaleForm.StartPosition = FormStartPosition.CenterParent
            myForSaleForm.WindowState = FormWindowState.Maximized
            myForSaleForm.MdiParent = Me
            myForSaleForm.Show()
        End If
    End Sub
    Public Sub mnu_do_management_aircraft()
        ' Aircraft management uses the drawing bracket but no company gate, and it sets no
        ' StartPosition before maximizing.
        SuspendDrawing(Me)
        If isMyAircraftOpen Then
            myAircraftForm.BringToFront()
        Else
            myAircraftForm = New frmAircraftManagement()
            myAircraftForm.MdiParent = Me
            myAircraftForm.WindowState = FormWindowState.Maximized
            myAircraftForm.Show()
        End If
        ResumeDrawing(Me)
    End Sub
    Public Sub mnu_do_management_airport()
        ' Airport management follows the same bracketed pattern as aircraft management, with no
        ' precondition check before the form is raised or built.
        SuspendDrawing(Me)
        If isMyAirportManagementOpen Then
            myAirportManagement.BringToFront()
        Else
            myAirportManagement = New frmAirportManagement()
            myAirportManagement.MdiParent = Me
            myAirportManagement.WindowState = FormWindowState.Maximized
            myAirportManagement.Show()
        End If
        ResumeDrawing(Me)
    End Sub

End Class
