' Handles the main window's ribbon commands, where most buttons call a menu helper or open a child
' form inside this MDI parent. Child forms follow one pattern: a shared isMy...Open flag decides
' between bringing the existing instance to the front and creating a new maximized one. That
' switch is wrapped in SuspendDrawing and ResumeDrawing. Two timers drive background work: the AI
' timer runs housekeeping and an AI pass, then refreshes whichever pilot, fleet and accepted-job
' views are open, and the factory timer processes factories up to the current time. The ad hoc
' passenger command walks through aircraft, destination and setup dialogs, writes a temporary
' FleetPax row, starts the flight, and then deletes that row unless the save-and-quit flag is set.
Imports DevExpress.XtraEditors
Imports Devart.Data.SQLite
Imports System.Threading
Imports Devart.Common
Imports DevExpress.Sparkline

Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim jobGenTimerCount As Integer = 0
    Dim myBoxes As New List(Of BoxStruct)


#Region "Menu"
    Private Sub btnCompanyInfo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCompanyInfo.ItemClick

        mnu_do_info()

    End Sub

    Private Sub btnFleet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFleet.ItemClick
        mnu_do_fleet()

    End Sub

    ''' <summary>
    ''' Opens a new modeless DevForm on every click. It is not an MDI child and has no open flag, so
    ''' repeated clicks create separate windows.
    ''' </summary>
    Private Sub btnDev_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDev.ItemClick

        Dim myDev As New DevForm
        myDev.StartPosition = FormStartPosition.CenterParent
        myDev.Show()
    End Sub

    Private Sub btnCompanyBases_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCompanyBases.ItemClick

        mnu_do_bases()

    End Sub

    ''' <summary>
    ''' The guards run in order: the company check comes before the cargo-fleet check (fleet type
    ''' 1), so a player with neither sees only the company message.
    ''' </summary>
    Private Sub btnCargoJobs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCargoJobs.ItemClick

        If player_has_company() = False Then
            XtraMessageBox.Show("You need to start a company to use these functions!", "No current Company!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If Company_Has_Fleet(1) = False Then
            XtraMessageBox.Show("You need to have a cargo aircraft before you can fly Cargo Jobs!", "No Owned Aircraft!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Both guards exit before drawing is suspended. Any new early exit placed after this line
        ' would also have to call ResumeDrawing.
        SuspendDrawing(Me)

        ' When the flag is false, myAvailCargoJobs is replaced with a fresh form, so the flag and
        ' the reference must agree for the reuse path to work.
        If isMyAvailCargoJobsOpen = True Then
            myAvailCargoJobs.BringToFront()
        Else
            myAvailCargoJobs = New frmAvailCargoJobs
            myAvailCargoJobs.MdiParent = Me
            myAvailCargoJobs.StartPosition = FormStartPosition.CenterParent
            myAvailCargoJobs.WindowState = FormWindowState.Maximized
            myAvailCargoJobs.Show()
        End If

        ResumeDrawing(Me)

    End Sub

    ''' <summary>
    ''' Unlike the cargo job handlers, the missions view opens with no company or aircraft check.
    ''' </summary>
    Private Sub btnMissions_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMissions.ItemClick
        SuspendDrawing(Me)
        If isMyMissionsOpen = True Then
            myMissions.BringToFront()
        Else
            myMissions = New frmMission
            myMissions.MdiParent = Me
            myMissions.StartPosition = FormStartPosition.CenterParent
            myMissions.WindowState = FormWindowState.Maximized
            myMissions.Show()
        End If
        ResumeDrawing(Me)

    End Sub


    ''' <summary>
    ''' The tick only forwards to the public routine, so the same AI cycle can also be run from
    ''' other code.
    ''' </summary>
    Private Sub AI_Thinker_Tick(sender As Object, e As EventArgs) Handles AI_Thinker.Tick

        do_AI_Thinker_Tick()
    End Sub
    ''' <summary>
    ''' Chooses between a full and an incremental AI pass. If more than 20 minutes have passed since
    ''' AILastThink, AI_Initial_Think runs and the views are refreshed every time. Otherwise
    ''' AI_Think runs, and the views refresh only when it returns True. For example, with
    ''' AILastThink at 10:00, a tick at 10:21 gives 21 and takes the full pass, while a tick at
    ''' 10:20 gives exactly 20 and takes the incremental pass. Math.Abs lets a clock that moved
    ''' backwards by more than 20 minutes also trigger the full pass.
    ''' </summary>
    Public Sub do_AI_Thinker_Tick()
        Dim syncLockHelper As New Object

        SyncLock syncLockHelper
            Console.WriteLine("AI TIMER FIRE!!!!!!!!!!!!!!!!!!!")

            ' Overland housekeeping runs on every tick, before either AI branch.
            Call Housekeeping_Overland()
            If Math.Abs(DateAndTime.DateDiff(DateInterval.Minute, AILastThink, Now)) > 20 Then
                Call AI_Initial_Think()
                ' Each open view is refreshed only when its open flag is set, because the form
                ' references may be stale or unset otherwise.
                If isMyOpsOpen = True Then myOps.populate_pilots()
                If isMyFleetOpen = True Then myFleetFrm.populate_all()
                If isMyCargoJobsOpen = True Then myCargoJobs.populate_jobs(True)
                ' The main form's accepted-job list is refreshed without any flag check, since it
                ' belongs to the main window itself.
                myMainForm.pop_accepted_jobs()
                AILastThink = Now
            Else
                If AI_Think() = True Then
                    If isMyOpsOpen = True Then myOps.populate_pilots()
                    If isMyFleetOpen = True Then myFleetFrm.populate_all()
                    If isMyCargoJobsOpen = True Then myCargoJobs.populate_jobs(True)
                    myMainForm.pop_accepted_jobs()
                    ' AILastThink is only advanced when a pass reported a change, so the 20-minute
                    ' window counts from the last productive pass, not from the last tick.
                    AILastThink = Now
                End If
            End If

        End SyncLock
    End Sub

    ''' <summary>
    ''' Runs one incremental AI pass on demand. Unlike the timer, it skips housekeeping, refreshes
    ''' no views and leaves AILastThink unchanged.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCycleAI.ItemClick

        Call AI_Think()


    End Sub

    Private Sub btnOps_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOps.ItemClick
        mnu_do_pilots()

    End Sub

    ''' <summary>
    ''' A new frmVA_Main is created on every click, with no open-flag check, so repeated clicks
    ''' stack several maximized instances.
    ''' </summary>
    Private Sub btnVAMain_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVAMain.ItemClick

        Dim myVAFrom As New frmVA_Main
        myVAFrom.MdiParent = Me
        myVAFrom.WindowState = FormWindowState.Maximized
        myVAFrom.Show()

    End Sub

    Private Shared Sub Main_UIThreadException(ByVal sender As Object, ByVal t As ThreadExceptionEventArgs)


    End Sub 'Main_UIThreadException

    Private Shared Sub CurrentDomain_UnhandledException(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        ' CType throws if the reported exception object is not an Exception.
        Dim ex As Exception = CType(e.ExceptionObject, Exception)

    End Sub

    ''' <summary>
    ''' InitializeComponent must run first: the Handles clauses in this file bind to controls the
    ''' designer creates there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnAircraft_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAircraft.ItemClick
        mnu_do_management_aircraft()

    End Sub

    Private Sub btnBuyAircraft_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuyAircraft.ItemClick
        mnu_do_market_aircraft()

    End Sub

    Private Sub btnOptions_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOptions.ItemClick

        mnu_do_options_options()

    End Sub

    Private Sub btnStartCompany_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStartCompany.ItemClick

    End Sub

    Private Sub btnExit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExit.ItemClick



        ' Closing the main form raises its normal closing events rather than exiting the process
        ' directly.
        Me.Close()

    End Sub

    Private Sub btnFactory_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFactory.ItemClick

        mnu_do_con_factory()

    End Sub

    Private Sub Factory_Process_Tick(sender As Object, e As EventArgs) Handles Factory_Process.Tick

        ' Processes every factory up to the current local time. The returned flag does not change
        ' anything here.
        If Factory_Process_All_now(Now) = True Then

        End If

    End Sub

    ''' <summary>
    ''' Same reuse-or-create pattern as the other views, with no company check.
    ''' </summary>
    Private Sub btnMissionAccepted_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMissionAccepted.ItemClick

        SuspendDrawing(Me)

        If isMyAcceptedMissionsOpen = True Then
            myAcceptedMissions.BringToFront()
        Else
            myAcceptedMissions = New frmAcceptedMissions
            myAcceptedMissions.MdiParent = Me
            myAcceptedMissions.WindowState = FormWindowState.Maximized
            myAcceptedMissions.StartPosition = FormStartPosition.CenterParent
            myAcceptedMissions.Show()
        End If

        ResumeDrawing(Me)

    End Sub


    ''' <summary>
    ''' Accepted cargo jobs need a company but, unlike available jobs, no cargo aircraft.
    ''' </summary>
    Private Sub btnAcceptedCargoJobs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAcceptedCargoJobs.ItemClick

        If player_has_company() = False Then
            XtraMessageBox.Show("You need to start a company to use these functions!", "No current Company!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        SuspendDrawing(Me)

        If isMyCargoJobsOpen = True Then
            myCargoJobs.BringToFront()
        Else
            ' This is the same myCargoJobs reference that the AI tick refreshes with
            ' populate_jobs(True) while isMyCargoJobsOpen is set.
            myCargoJobs = New frmAcceptedCargoJobs
            myCargoJobs.MdiParent = Me
            myCargoJobs.StartPosition = FormStartPosition.CenterParent
            myCargoJobs.WindowState = FormWindowState.Maximized
            myCargoJobs.Show()
        End If

        ResumeDrawing(Me)
    End Sub

    Private Sub btnDevEcon_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDevEcon.ItemClick


        ' Runs an economy database update stamped with the current local time and an empty second
        ' argument.
        Dim myEcon As New Economy_Master
        myEcon.update_db(Now, "")



    End Sub

    Private Sub devMission_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles devMission.ItemClick
        Call Housekeeping_Generate_Missions(False)


    End Sub

    Private Sub btnInfoStatus_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInfoStatus.ItemClick

    End Sub

    Private Sub btnInfoFinance_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInfoFinance.ItemClick

    End Sub


    Private Sub btnFreelanceCargo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFreelanceCargo.ItemClick

        ' Aircraft type 1 is the cargo type, matching the cargo message and the
        ' Company_Has_Fleet(1) check above.
        If player_has_aircraft(1) = False Then
            XtraMessageBox.Show("You need to have a cargo aircraft before you can fly Cargo Jobs!", "No Owned Aircraft!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

    End Sub

    Private Sub btnPaxJobs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPaxJobs.ItemClick

        ' Aircraft type 2 is the passenger type, as in the count check in mnu_do_pax_adhoc.
        If player_has_aircraft(2) = False Then
            XtraMessageBox.Show("You need to have a passenger aircraft before you can fly Pax Jobs!", "No Owned Aircraft!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

    End Sub

#End Region

    Private Sub RibbonControl1_SelectedPageChanged(sender As Object, e As EventArgs) Handles RibbonControl1.SelectedPageChanged

        ' The two office forms are kept mutually exclusive: selecting one page closes the other
        ' before showing its own. Any other page leaves both as they are.
        SuspendDrawing(Me)
        ' Pages are matched by their caption text ("Company Information", "Personal").
        If RibbonControl1.SelectedPage.Text = "Company Information" Then

            If isMyHomeOfficeOpen = True Then myHomeOffice.Close()
            If isMyOfficeOpen = True Then
                myOffice.BringToFront()
            Else
                myOffice = New frmOfficeTest
                myOffice.MdiParent = Me
                myOffice.WindowState = FormWindowState.Maximized
                myOffice.Show()
            End If


        ElseIf RibbonControl1.SelectedPage.Text = "Personal" Then

            If isMyOfficeOpen = True Then myOffice.Close()
            If isMyHomeOfficeOpen = True Then
                myHomeOffice.BringToFront()
            Else
                myHomeOffice = New frmHomeOffice
                myHomeOffice.MdiParent = Me
                myHomeOffice.WindowState = FormWindowState.Maximized
                myHomeOffice.Show()
            End If

        End If
        ResumeDrawing(Me)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

        Call Generate_Employment_Oppertunites()

    End Sub

    Private Sub btnPaxRoutes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPaxRoutes.ItemClick

        Call mnu_pax_routes()

    End Sub

    Private Sub btnCrewMarketplace_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCrewMarketplace.ItemClick
        mnu_do_market_crew()

    End Sub

    Private Sub btnPaxAdHoc_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPaxAdHoc.ItemClick

        Call mnu_do_pax_adhoc()


    End Sub

    ''' <summary>
    ''' Returns False on every cancel or failed check, and True once the flight step has been
    ''' reached. The return type is an implicit Object holding a Boolean.
    ''' </summary>
    Public Function mnu_do_pax_adhoc()

        ' This stops here when the fleet has no passenger-configured aircraft, before any dialog
        ' opens.
        If Fleet_Get_Num_Aircraft(2) = 0 Then
            XtraMessageBox.Show("You have no Aircraft which are configured for passenger flights!" & vbNewLine & vbNewLine & _
                                "Please configure an aircraft as a Passenger aircraft first!", "No Passenger Aircraft!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If


        '1. Choose AIRCRAFT
        Dim myFleet As Integer = 0

        Dim myFleetForm As New frmSDFleetChooser2(2, 1, True, "", True, False, False, 0)
        myFleetForm.StartPosition = FormStartPosition.CenterScreen
        Dim dlgres As System.Windows.Forms.DialogResult
        ' On a cancelled chooser, the form is disposed before returning so its resources are
        ' released on both paths.
        dlgres = myFleetForm.ShowDialog
        If dlgres <> Windows.Forms.DialogResult.OK Then
            myFleetForm.Dispose()
            Return False
        End If

        ' The selected id is read before Dispose, while the chooser's state is still available.
        myFleet = myFleetForm.GetSelectedId()
        myFleetForm.Dispose()


        ' An id of 0 is treated as no aircraft chosen.
        If myFleet = 0 Then Return False

        Dim myFleetAircraft As New FleetAircraft(myFleet)


        ' A True result from the ratio check aborts the job. The Check_Pax call below runs for its
        ' own effect, and its result is not used.
        If myFleetAircraft.Check_Pax_Ratio(False) = True Then
            Return False
        End If

        myFleetAircraft.Check_Pax(False)

        ' Condition values below 30 block the flight; exactly 30 is allowed.
        If myFleetAircraft.Condition < 30 Then
            MessageBox("This aircraft is not airworthy!  Please repair it!", "Aircraft Needs Repairs!!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        ' The departure airport is always the aircraft's current location, and the user picks only
        ' the destination.
        Dim depICAO As String = myFleetAircraft.Location

        MessageBox("This Aircraft will be departing from " & myFleetAircraft.Location & ".  Choose your destination Airport", "Departure Information", MessageBoxButtons.OK, MessageBoxIcon.Information)


        '3. Figure out destination AIRPORT



        Dim ToICAO As String = ""

        ' The chooser receives the fleet id and departure ICAO so it can relate destinations to
        ' this aircraft.
        Dim airportForm As New frmSDAirportChooser(False, False, False, myFleet, 0, depICAO, True)
        airportForm.StartPosition = FormStartPosition.CenterParent
        airportForm.Text = "Choose DESTINATION Airport (Aircraft Departs from " & depICAO & ")"
        If airportForm.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' myICAO is read before Dispose, for the same reason as the fleet chooser.
            ToICAO = airportForm.myICAO
            airportForm.Dispose()
        Else
            airportForm.Dispose()
            Return False
        End If

        '3. AD-HOC Job Setup

        myAdHocJob = New AdHocJob
        ' The setup form is built with the aircraft's location as origin and the chosen
        ' destination. cboTo is then set again explicitly so the combo shows that destination.
        Dim adHocjobSetupForm As New frmPaxAdHocSetup(myFleet, myFleetAircraft.Location, 0, ToICAO, 0)

        adHocjobSetupForm.cboTo.EditValue = ToICAO

        dlgres = adHocjobSetupForm.ShowDialog
        If dlgres <> Windows.Forms.DialogResult.OK Then
            adHocjobSetupForm.Dispose()
            adHocjobSetupForm = Nothing
            Return False
        End If

        '4. CONFIRM AD-HOC JOB

        Dim myToICAO, myFromICAO As Object

        Dim myDepTime As New Date
        ' TimeEdit1 holds the departure time; it is read again below when the job is filled in.
        myDepTime = adHocjobSetupForm.TimeEdit1.EditValue

        myFromICAO = adHocjobSetupForm.cboFrom.EditValue
        myToICAO = adHocjobSetupForm.cboTo.EditValue

        If myFleet = 0 Then
            'NO AIRCRAFT SELECTED 
            XtraMessageBox.Show("No Aircraft Selected to Fly this Route!", "No Valid Aircraft", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            adHocjobSetupForm.Dispose()
            Return False
        Else
            'ADD JOB

            If Base_check_base_owned(myFromICAO, False) = True Then
                ' LET's UPDATE the Base LastAcitvity
                Dim myAirport As New clsBase(myFromICAO.ToString)
                ' Base activity is stamped in UTC, while the job times below come straight from
                ' the editors.
                myAirport.LastActivity = Now.ToUniversalTime
                myAirport.Save()
            End If

            myDepTime = adHocjobSetupForm.TimeEdit1.EditValue

            Dim jobDay As Integer = myDepTime.DayOfWeek

            '4. Setup the AD-Hoc Job
            myAdHocJob.FromICAO = myFromICAO
            myAdHocJob.ToICAO = myToICAO
            myAdHocJob.FleetId = myFleet
            myAdHocJob.takeOffTime = myDepTime

            Dim BuildString() As String
            BuildString = Split(adHocjobSetupForm.cboFSstart.Text, " ")

            ' The first word of the simulator-start text is parsed with CInt, so non-numeric text
            ' throws here. A value of 1 is read as 60 minutes. For example, a 14:00 takeoff with
            ' 45 gives FSStartTime 13:15, and with 1 it gives 13:00.
            Dim BuildTime As Integer = CInt(BuildString(0))
            If BuildTime = 1 Then BuildTime = 60
            myAdHocJob.FSStartTime = myAdHocJob.takeOffTime.AddMinutes(BuildTime * -1)


            ' Flight duration is the minute difference between the two time editors. For example,
            ' 09:30 to 11:15 gives 105, so landing is takeoff plus 105 minutes.
            Dim myDuration As Double = DateDiff(DateInterval.Minute, CDate(adHocjobSetupForm.TimeEdit1.EditValue), CDate(adHocjobSetupForm.TimeEdit2.EditValue))
            myAdHocJob.landingTime = myAdHocJob.takeOffTime.AddMinutes(myDuration)
            myAdHocJob.FlightDuration = myDuration

            Dim myTempDate As Date = myAdHocJob.takeOffTime
            ' Boarding starts TotalPax / Boarding_PaxPerMinute + 10 minutes before takeoff. For
            ' example, 120 passengers at 10 per minute gives 12 + 10 = 22 minutes, so boarding
            ' starts at 13:38 for a 14:00 departure.
            myTempDate = myTempDate.AddMinutes(-1 * ((myAdHocJob.TotalPax / Boarding_PaxPerMinute) + 10))

            ' All passengers are boarded 10 minutes before takeoff, so the boarding window itself
            ' lasts TotalPax / rate minutes.
            myAdHocJob.paxAllBoardedTime = myAdHocJob.takeOffTime.AddMinutes(-1 * 10)
            myAdHocJob.paxStartBoardingTime = myTempDate

            ' Passenger and luggage weights are only calculated when there are passengers;
            ' otherwise both are zero.
            If myAdHocJob.TotalPax > 0 Then
                myAdHocJob.PaxWeight = pax_calc_weight(myAdHocJob.TotalPax)
                myAdHocJob.PaxLuggageWeight = Pax_calc_luggage(myAdHocJob.TotalPax, myFromICAO, myToICAO)
            Else
                myAdHocJob.PaxWeight = 0
                myAdHocJob.PaxLuggageWeight = 0
            End If
            myAdHocJob.OverridePositionCheck = False

            'GET MAX PAX for Fleet Record
            myAdHocJob.MaxPax = myFleetAircraft.TotalPax

            ' oldPaxId stays 0 when no row is inserted, and the later delete then uses id 0.
            Dim oldPaxId As Integer = 0

            If myAdHocJob.TotalPax > 0 Then
                ' The Using block disposes the connection even if the insert throws.
                Using sqlconnection2 As New SQLiteConnection(myPlayerConnectionString) 'sets up database connection for SQLite
                sqlconnection2.Open()

                ' The VA route id is written as a literal 0, and satisfaction is fixed at 75 for
                ' ad hoc jobs.
                Dim cmText As String = "INSERT INTO FleetPax (FleetPaxFleetId, FleetPaxFromICAO, FleetPaxToICAO, " & _
                    "FleetPaxDepartTime, FleetPaxArriveTime, FleetPaxDuration, FleetPaxSatisfaction, " & _
                    "FleetPaxEcon, FleetPaxPrem, FleetPaxBus, FleetPaxFirst, FleetPaxTotal, " & _
                    "FleetPaxWeight, FleetPaxTotalLuggage, FleetPaxSalesEcon, FleetPaxSalesPrem, FleetPaxSalesBus, " & _
                    "FleetPaxSalesFirst, FleetPaxSalesTotal, FleetPaxSectorId, FleetPaxVARouteId)"
                cmText = cmText & " VALUES (@fleetId, @fromICAO, @toICAO, @departTime, @arriveTime, @duration, @paxSatisfaction, " & _
                    "@paxEcon, @paxPrem, @paxBus, @paxFirst, @paxTotal, " & _
                    "@paxWeight, @paxLuggage, @paxSalesEcon, @paxSalesPrem, @paxSalesBus, @paxSalesFirst, " & _
                    "@paxSalesTotal, @sectorId, 0)"

                Dim sqlcommand2 As New SQLiteCommand(cmText, sqlconnection2)
                sqlcommand2.Parameters.AddWithValue("@fleetId", myFleet)
                sqlcommand2.Parameters.AddWithValue("@fromICAO", myAdHocJob.FromICAO)
                sqlcommand2.Parameters.AddWithValue("@toICAO", myAdHocJob.ToICAO)
                sqlcommand2.Parameters.AddWithValue("@departTime", myAdHocJob.takeOffTime)
                sqlcommand2.Parameters.AddWithValue("@arriveTime", myAdHocJob.landingTime)
                ' Duration is recomputed from the stored takeoff and landing times, which gives
                ' the same minutes as myDuration.
                sqlcommand2.Parameters.AddWithValue("@duration", DateDiff(DateInterval.Minute, myAdHocJob.takeOffTime, myAdHocJob.landingTime))
                sqlcommand2.Parameters.AddWithValue("@paxSatisfaction", 75)
                sqlcommand2.Parameters.AddWithValue("@paxEcon", myAdHocJob.UsedEco)
                sqlcommand2.Parameters.AddWithValue("@paxPrem", myAdHocJob.UsedPrem)
                sqlcommand2.Parameters.AddWithValue("@paxBus", myAdHocJob.UsedBus)
                sqlcommand2.Parameters.AddWithValue("@paxFirst", myAdHocJob.UsedFirst)
                sqlcommand2.Parameters.AddWithValue("@paxTotal", myAdHocJob.TotalPax)
                sqlcommand2.Parameters.AddWithValue("@paxWeight", myAdHocJob.PaxWeight)
                sqlcommand2.Parameters.AddWithValue("@paxLuggage", myAdHocJob.PaxLuggageWeight)
                sqlcommand2.Parameters.AddWithValue("@paxSalesEcon", myAdHocJob.IncomeEco)
                sqlcommand2.Parameters.AddWithValue("@paxSalesPrem", myAdHocJob.IncomePrem)
                sqlcommand2.Parameters.AddWithValue("@paxSalesBus", myAdHocJob.IncomeBus)
                sqlcommand2.Parameters.AddWithValue("@paxSalesFirst", myAdHocJob.IncomeFirst)
                sqlcommand2.Parameters.AddWithValue("@paxSalesTotal", myAdHocJob.TotalIncome)
                sqlcommand2.Parameters.AddWithValue("@sectorId", myAdHocJob.SectorID)
                sqlcommand2.ExecuteNonQuery()

                ' last_insert_rowid is per connection in SQLite, so it must run on this same open
                ' connection right after the insert. Reusing the command with cleared parameters
                ' guarantees that.
                sqlcommand2.Parameters.Clear()
                sqlcommand2.CommandText = "SELECT last_insert_rowid()"
                Dim myScalar2 As Object = sqlcommand2.ExecuteScalar()
                ' The scalar is only converted when it is not DBNull, leaving oldPaxId at 0
                ' otherwise.
                If Not IsDBNull(myScalar2) Then
                    oldPaxId = CInt(myScalar2)
                End If

                sqlconnection2.Close()
                End Using
            End If

            ' The setup form is disposed only after every value it holds has been copied into
            ' myAdHocJob.
            adHocjobSetupForm.Dispose()
            adHocjobSetupForm = Nothing


            ' Starts the flight for the chosen aircraft. Neither branch acts on the result, so
            ' control continues to the cleanup either way.
            If do_PAX_fly_now(myFleet, 0) = True Then
            Else
                'No Valid Travelers
                'Delete Pax Record
            End If

            ' The FleetPax row is temporary: it is deleted when SAVE_QUIT_FLAG is False and kept
            ' when it is True.
            If SAVE_QUIT_FLAG = False Then

                'Cleanup/Delete Passenger Record
                Dim sqlconnection1 As New SQLiteConnection(myPlayerConnectionString)
                sqlconnection1.Open()
                ' Try/Finally closes the connection even if the delete throws.
                Try

                Dim sqlcommand1 As New SQLiteCommand("DELETE FROM FleetPax WHERE FleetPaxId = @id", sqlconnection1)
                sqlcommand1.Parameters.AddWithValue("@id", oldPaxId)
                sqlcommand1.ExecuteNonQuery()

                Finally
                sqlconnection1.Close()
                End Try
                sqlconnection1 = Nothing
            End If

        End If
        ' True is returned whenever the job was set up, whatever do_PAX_fly_now reported.
        Return True


    End Function

    Private Sub btnCustomAirports_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCustomAirports.ItemClick
        mnu_do_management_custom()

    End Sub

    Private Sub btnVAHiring_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVAHiring.ItemClick

    End Sub

    ''' <summary>
    ''' Opens a new modeless developer form on every click, centered on the main window and not
    ''' attached as an MDI child.
    ''' </summary>
    Private Sub devCommodImage_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles devCommodImage.ItemClick
        Dim myDev2 As New frmDevCommodImage
        myDev2.StartPosition = FormStartPosition.CenterParent
        myDev2.Show()

    End Sub

    Private Sub btnOverview_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOverview.ItemClick
        mnu_do_overview_map()

    End Sub


    ''' <summary>
    ''' Public so that other code can open the overview. It uses the same reuse-or-create pattern,
    ''' but tests the flag for False first and does not suspend drawing.
    ''' </summary>
    Public Sub mnu_do_overview_map()

        If isMyOverviewOpen = False Then
            myOverview = New frmAirportOverview
            myOverview.MdiParent = Me
            myOverview.WindowState = FormWindowState.Maximized
            myOverview.Show()
        Else
            myOverview.BringToFront()
        End If

    End Sub

End Class
