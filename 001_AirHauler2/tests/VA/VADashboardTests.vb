''' <summary>
''' The VA dashboard's (frmVA_Main) actions against the online-service stand-in: applications,
''' the hiring-board advert, the join code, held pay, the pay settings, leaving and deleting.
''' </summary>
Public Class VADashboardTests
    Inherits WindowTest

    ''' <summary>
    ''' Semicolon-separated application from bob to Ann Air, still Pending, whose text is the one
    ''' the hiring tab shows.
    ''' </summary>
    Private Const BobsApplication As String = "1;1;2;2024-01-01 00:00:00;Pending;;2024-01-01 00:00:00;I fly Caravans;bob;False;;;;Ann Air"

    <Fact>
    Public Sub ApprovingAnApplicationLetsTheApplicantJoin()
        NewCompany()
        ' The default seed is extended with bob as a user and with his pending application.
        Using va As New OnlineServiceStandIn(AnnAirSeed(SeedTable("users", SeedBob), SeedTable("applications", BobsApplication)))
            SignIn(1, "ann", 1)
            BoxTexts.Clear()
            AnswerMessageBoxes(DialogResult.OK)
            Dim dash As frmVA_Main = OpenDashboard()
            ' The hiring tab and its applications page are selected first, since the labels
            ' checked next show the focused application.
            dash.XtraTabControl1.SelectedTabPage = dash.tabHiring
            dash.XtraTabControl5.SelectedTabPage = dash.XtraTabPage7
            Assert.Equal("bob", dash.lblApplyPilot.Text)
            Assert.Equal("I fly Caravans", dash.txtApplication.Text)
            dash.txtReject.Text = "Welcome aboard"
            ' SimpleButton6 approves it, and the text typed in txtReject is stored with the
            ' decision, as its reappearance below shows.
            dash.SimpleButton6.PerformClick()
            ' A decided application leaves the list unless hidden and complete ones are shown.
            Assert.Equal("", dash.lblApplyPilot.Text)
            ' Showing hidden and complete rows brings the approved record back into focus together
            ' with its stored reply.
            dash.chkHidden.Checked = True
            Assert.Equal("Approved", dash.gridViewApply.GetFocusedRowCellValue("Status"))
            Assert.Equal("Welcome aboard", dash.txtReject.Text)
            dash.Close()

            ' The approval shows no message box, so nothing reached BoxTexts.
            Assert.Empty(BoxTexts)

            ' bob hears of it at his next start, and the hiring board lets him join.
            SignIn(2, "bob", 0)
            ' Called directly for bob, the check finds his approved application and shows one
            ' notice.
            Housekeeping_Check_For_Approved_Applications()
            AnswerMessageBoxes()
            Assert.Equal({"Your application to Ann Air has been approved!  You can join it from the Virtual Airline Bulletin Board."}, BoxTexts)
            ' The join route replies "1" for bob's credentials and VA 1 once the application is
            ' approved.
            Assert.Equal("1", VAPost("VA/POST/VAAppJoin.aspx", "bob;pw;bob@example.com;1;"))
        End Using
    End Sub

    <Fact>
    Public Sub TheAdvertSettingsReachTheHiringBoard()
        NewCompany()
        Using va As New OnlineServiceStandIn(AnnAirSeed())
            SignIn(1, "ann", 1)
            Dim dash As frmVA_Main = OpenDashboard()
            dash.XtraTabControl1.SelectedTabPage = dash.tabHiring
            AnswerMessageBoxes(DialogResult.OK)
            dash.chkAdvertising.Checked = True
            dash.txtAdvert.Text = "Caravan pilots wanted"
            dash.spinMinRank.Value = 3
            ' SimpleButton4 saves the advertising flag, the advert text and the minimum rank
            ' together.
            dash.SimpleButton4.PerformClick()
            ' VA_OtherCompany(1) reads VA 1 as the hiring board shows it to other pilots.
            Dim board As New VA_OtherCompany(1)
            Assert.Equal("Caravan pilots wanted", board.HiringDescription)
            Assert.Equal(3, board.MinRank)
            ' The company name between semicolons marks Ann Air as listed in the hiring reply.
            Assert.Contains(";Ann Air;", get_text_from_web(VAURL & "VA/getVAHiring.aspx"))
            Assert.Equal(Pilot_Get_Rank_Text(3), dash.lblRankText.Text)

            ' Turning advertising off and saving again takes Ann Air off the list and disables the
            ' advert text box.
            dash.chkAdvertising.Checked = False
            dash.SimpleButton4.PerformClick()
            AnswerMessageBoxes()
            Assert.DoesNotContain(";Ann Air;", get_text_from_web(VAURL & "VA/getVAHiring.aspx"))
            Assert.False(dash.txtAdvert.Enabled)
            dash.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TheJoinCodeShownLetsAPilotJoinUntilItIsReset()
        NewCompany()
        Using va As New OnlineServiceStandIn(AnnAirSeed(SeedTable("users", SeedBob)))
            SignIn(1, "ann", 1)
            BoxTexts.Clear()
            Dim dash As frmVA_Main = OpenDashboard()
            ' The Yes answer is for the reset question and the OK is for the notice that follows.
            AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
            ' BarButtonItem11 shows the current join code and E resets it; each shows a message
            ' starting "The Join Code".
            ClickItem(dash.BarButtonItem11)
            ClickItem(dash.E)
            AnswerMessageBoxes()
            dash.Close()
            ' Each code is the text after the first ": " up to the first line break.
            Dim codes = BoxTexts.Where(Function(m) m.StartsWith("The Join Code")).Select(Function(m) Split(Split(m, ": ")(1), vbCrLf)(0)).ToList()
            Assert.Equal(2, codes.Count)
            ' A reset must issue a code different from the one shown before.
            Assert.NotEqual(codes(0), codes(1))

            ' bob joins through Company Info: the old code is refused, the new one lets him in.
            SignIn(2, "bob", 0)
            BoxTexts.Clear()
            ' The old code is tried first, then the new one. Each pass opens Company Info again
            ' and takes the join-code path.
            For Each code As String In codes
                Answer(Of frmJoinCreateDialog)(Sub(f) f.btnJoinCode.PerformClick())
                Answer(Of frmJoinCode)(Sub(f)
                                           f.TextEdit1.Text = code
                                           f.SimpleButton1.PerformClick()
                                       End Sub)
                AnswerMessageBoxes(DialogResult.OK)
                ClickRibbon(myMainForm.BarButtonItem1)
                AnswerMessageBoxes()
            Next
            ' Exactly one refusal and then one success, in that order, so the old code no longer
            ' works after the reset.
            Assert.Equal({"That join code is not valid!", "You are now a member of this VA!"}, BoxTexts)
            Assert.Equal(1, New Player().VACompanyID)
            Dim bobs As frmVA_Main = OpenWindow(Of frmVA_Main)()
            ' Two pilots now: ann and bob.
            Assert.Equal("2", bobs.txtPilots.Text)
            bobs.Close()
        End Using
    End Sub

    <Fact>
    Public Sub HeldPayIsWithdrawnToThePersonalAccount()
        NewCompany()
        Dim seed = AnnAirSeed()
        ' The default pilots list is replaced with ann alone, holding 2,500 of pay.
        seed("pilots") = {SeedPilot(1, "ann", 1, True, 2500)}
        Using va As New OnlineServiceStandIn(seed)
            SignIn(1, "ann", 1)
            Dim cash As Double = player_getCash()
            BoxTexts.Clear()
            Dim dash As frmVA_Main = OpenDashboard()
            Assert.Equal(FormatCurrency(2500, 2), dash.txtHolding.Text)
            AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
            ' The first click moves the 2,500 after Yes. The second finds nothing left and reports
            ' that there were no funds.
            dash.SimpleButton7.PerformClick()
            dash.SimpleButton7.PerformClick()
            AnswerMessageBoxes()
            Assert.Equal(FormatCurrency(0, 2), dash.txtHolding.Text)
            dash.Close()
            Assert.Equal({"You have " & FormatCurrency(2500, 2) & " of Pay in your VA Holding Account.  Retrieve that money now?",
                          FormatCurrency(2500, 2) & " was added to your Personal Bank Account",
                          "There were no funds to retrieve at this time"}, BoxTexts)
            Assert.Equal(cash + 2500, player_getCash())
            ' The ledger total under Virtual Airline Pay is 2,500, so the second click booked
            ' nothing.
            Assert.Equal(2500.0, CDbl(PlayerScalar("SELECT SUM(PLedgerAmount) FROM PersonalLedger WHERE PLedgerDescription = 'Virtual Airline Pay'")))
        End Using
    End Sub

    <Fact>
    Public Sub AnAdminSetsThePilotsPayoutAndSalary()
        NewCompany()
        Using va As New OnlineServiceStandIn(AnnAirSeed())
            SignIn(1, "ann", 1)
            BoxTexts.Clear()
            Dim dash As frmVA_Main = OpenDashboard()
            dash.XtraTabControl1.SelectedTabPage = dash.tabAdmin
            AnswerMessageBoxes(DialogResult.OK)
            ' 150 is outside 0 to 100 and is refused; 25 is accepted. Each pass answers the
            ' percentage dialog and then clicks SimpleButton8.
            For Each pct As String In {"150", "25"}
                Answer(Of frmSDText)(Sub(f)
                                         f.TextEdit1.Text = pct
                                         f.SimpleButton1.PerformClick()
                                     End Sub)
                dash.SimpleButton8.PerformClick()
            Next
            ' The "None" scheme pays nothing, whatever percentage was left in the dialog.
            Answer(Of frmPaySchedule)(Sub(f)
                                          f.ComboBoxEdit1.Text = "None"
                                          f.CalcEdit1.Value = 10
                                          f.SimpleButton2.PerformClick()
                                      End Sub)
            ' SimpleButton9 opens the pay-schedule dialog answered above.
            dash.SimpleButton9.PerformClick()
            AnswerMessageBoxes()
            Assert.Equal("25%", dash.lblPercentagePay.Text)
            Assert.Equal("None", dash.lblSalScheme.Text)
            dash.Close()
            Assert.Equal({"Please enter a percentage between 0 and 100!", "Pilot Payout Percentage Updated!", "Pilot Salary Scheme Updated!"}, BoxTexts)
            Assert.Equal("25", AnnAirDetail(11))
            Assert.Equal("None", AnnAirDetail(9))
            ' Field 10 reads 0 although 10 was entered, because the None scheme pays nothing.
            Assert.Equal("0", AnnAirDetail(10))
        End Using
    End Sub

    <Fact>
    Public Sub LeavingTheVAClearsTheSaveAndBooksItsAircraftBackIn()
        NewCompany()
        ' bob is a pilot of VA 1 without permissions, and the fleet holds aircraft 5 (N5), free.
        Using va As New OnlineServiceStandIn(AnnAirWithBobSeed(SeedTable("fleet", SeedAircraft(5, "N5"))))
            SignIn(2, "bob", 1)
            ' The aircraft is booked out to bob first, so that leaving has something to return.
            Assert.True(New VAAircraft(5, 1).BookOut())
            BoxTexts.Clear()
            Dim dash As frmVA_Main = OpenDashboard()
            AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
            ' BarButtonItem13, delete, is refused because bob is not an admin; BarButtonItem14
            ' then leaves after the Yes.
            ClickItem(dash.BarButtonItem13)
            ClickItem(dash.BarButtonItem14)
            AnswerMessageBoxes()
            ' Leaving closes and disposes the dashboard.
            Assert.True(dash.IsDisposed)
            dash.Close()
            Assert.Equal({"You do not have Admin Permissions!",
                          "Do you really want to leave Ann Air?  Any VA aircraft you have booked out are returned to the VA.",
                          "You have left the Virtual Airline!"}, BoxTexts)
            Assert.Equal(0, New Player().VACompanyID)
            ' No aircraft flagged as VA remain in the save's Fleet table.
            Assert.Equal(0L, CLng(PlayerScalar("SELECT COUNT(*) FROM Fleet WHERE FleetIsVA <> 0")))
            ' Aircraft 5 is no longer assigned to anyone.
            Assert.Equal(0, New VAAircraft(5, 1).AssignedToId)
            Assert.Equal("1,1,1,0,0", VAPost("VA/getItemNums.aspx", "1;ann@example.com;pw;"))
        End Using
    End Sub

    <Fact>
    Public Sub DeletingTheVAAsksTwiceAndClearsTheSave()
        NewCompany()
        Using va As New OnlineServiceStandIn(AnnAirSeed())
            SignIn(1, "ann", 1)
            BoxTexts.Clear()
            Dim dash As frmVA_Main = OpenDashboard()
            AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
            ' For admin ann, BarButtonItem13 asks twice before deleting.
            ClickItem(dash.BarButtonItem13)
            AnswerMessageBoxes()
            dash.Close()
            Assert.Equal({"Do you really want to delete Ann Air?  Its bases, fleet, jobs and pilots all go with it.",
                          "Really sure????", "The Virtual Airline has been deleted!"}, BoxTexts)
            ' Once VA 1 is gone, getVADetails replies ERROR, which AnnAirDetail returns unsplit
            ' whatever the index.
            Assert.Equal("ERROR", AnnAirDetail(1))
            Assert.Equal(0, New Player().VACompanyID)
        End Using
    End Sub
End Class
