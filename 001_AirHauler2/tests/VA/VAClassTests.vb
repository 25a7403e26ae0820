''' <summary>
''' The jobs VA_OwnCompany, VAJobs and VAAircraft carry with Module_VA_Functions.Membership.vb, as their
''' callers use them, against the online-service stand-in: cash into and out of the player's own
''' VA (the dashboard's deposit and withdrawal dialogs), cancelling a VA job, the booking check.
''' </summary>
Public Class VAClassTests
    Inherits WindowTest

    <Fact>
    Public Sub ADepositMovesPersonalCashIntoTheVAOrIsRefunded()
        NewCompany()
        Using va As New OnlineServiceStandIn(AnnAirWithBobSeed())
            SignIn(1, "ann", 1)
            Dim cash As Double = player_getCash()
            ' From here BoxTexts collects the boxes of both deposits, which are checked together
            ' further down.
            BoxTexts.Clear()
            Dim dash As frmVA_Main = OpenDashboard()
            Answer(Of frmDepositIntoVA)(Sub(f)
                                            f.CalcEdit1.Value = 5000
                                            f.SimpleButton1.PerformClick()
                                        End Sub)
            AnswerMessageBoxes(DialogResult.OK)
            ' This button is expected to open the deposit dialog answered above.
            dash.SimpleButton1.PerformClick()
            Assert.Equal(cash - 5000, player_getCash())
            ' The VA's cash starts at 100000 and rises to 105000. The withdrawal test starts from
            ' the same figure: 96000 + 4000.
            Assert.Equal("105000", AnnAirDetail(2))
            Assert.Equal(FormatCurrency(105000, 2), dash.txtCompanyCash.Text)
            Assert.Contains("Deposit from ann", VAPost("VA/GetEventRelative.aspx", "1;ann;pw;ann@example.com;0"))
            ' The dashboard is closed before signing in as bob, so the next dialog is opened
            ' directly instead.
            dash.Close()

            ' bob may not donate funds to the VA: the service refuses and he gets his cash back.
            SignIn(2, "bob", 1)
            Answer(Of frmDepositIntoVA)(Sub(f)
                                            f.CalcEdit1.Value = 5000
                                            f.SimpleButton1.PerformClick()
                                        End Sub)
            ' ShowDialog blocks, and the Answer registered above fills and submits the dialog
            ' while it is open.
            Using f As New frmDepositIntoVA(1)
                f.ShowDialog()
            End Using
            ' Boxes are no longer answered from here on.
            AnswerMessageBoxes()
            ' Only two texts are expected since BoxTexts was cleared: the transfer notice, then
            ' the refund notice.
            Assert.Equal({FormatCurrency(5000) & " transferred to Virtual Airline", "Unable to complete transfer.  You have been refunded!"}, BoxTexts)
            ' Bob's cash is back where ann's deposit left it and the VA total is unchanged, so the
            ' refund undid the deduction and nothing reached the VA.
            Assert.Equal(cash - 5000, player_getCash())
            Assert.Equal("105000", AnnAirDetail(2))
        End Using
    End Sub

    <Fact>
    Public Sub AWithdrawalNeedsTheVAPinThenMovesVACashToThePlayer()
        NewCompany()
        Using va As New OnlineServiceStandIn(AnnAirSeed())
            SignIn(1, "ann", 1)
            Dim cash As Double = player_getCash()
            BoxTexts.Clear()
            Dim dash As frmVA_Main = OpenDashboard()
            ' Each Answer acts only once, so the PIN dialog needs two of them. Each is registered
            ' before the click that opens it. The first gives a wrong PIN and the second the right
            ' one.
            Answer(Of frmWithdrawFromVA)(Sub(f)
                                             f.CalcEdit1.Value = 4000
                                             Answer(Of frmPINCode)(Sub(p)
                                                                       p.txtPin.Text = "9999"
                                                                       p.SimpleButton1.PerformClick()
                                                                   End Sub)
                                             f.SimpleButton1.PerformClick()
                                             Answer(Of frmPINCode)(Sub(p)
                                                                       p.txtPin.Text = "1234"
                                                                       p.SimpleButton1.PerformClick()
                                                                   End Sub)
                                             f.SimpleButton1.PerformClick()
                                         End Sub)
            AnswerMessageBoxes(DialogResult.OK)
            dash.SimpleButton2.PerformClick()
            AnswerMessageBoxes()
            ' The wrong PIN yields one box and no transfer; only the second try moves the 4000.
            Assert.Equal({"Incorrect PIN - please try again!", FormatCurrency(4000, 2) & " transferred to Personal Account"}, BoxTexts)
            Assert.Equal(cash + 4000, player_getCash())
            ' 100000 - 4000 = 96000 on the service, and the dashboard shows the same value
            ' formatted.
            Assert.Equal("96000", AnnAirDetail(2))
            Assert.Equal(FormatCurrency(96000, 2), dash.txtCompanyCash.Text)
            dash.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CancellingAVAJobAsksFirstAndNeedsThePermission()
        NewCompany()
        Dim job As String = "1;1;General Freight;2;112;KAWO;KSEA;4200;2099-12-31 12:00:00;3000;3000;0;False;FSX;ann;2024-01-01 00:00:00;Open;United States;Anacortes;Seattle"
        Using va As New OnlineServiceStandIn(AnnAirWithBobSeed(SeedTable("jobs", job)))
            BoxTexts.Clear()
            SignIn(2, "bob", 1)
            ' Bob confirms with Yes, then the refusal box is answered with OK, and the call
            ' returns False.
            AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
            Assert.False(VA_Cancel_Job(1))

            SignIn(1, "ann", 1)
            ' Answering No at the confirmation returns False before anything is cancelled.
            AnswerMessageBoxes(DialogResult.No)
            Assert.False(VA_Cancel_Job(1))
            ' The job still reads back with ID 1. After a real cancellation it reads 0.
            Assert.Equal(1, New VAJobs(1, 1).ID)

            AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
            Assert.True(VA_Cancel_Job(1))
            AnswerMessageBoxes()
            Assert.Equal(0, New VAJobs(1, 1).ID)
            ' Each of the three attempts asks first, and only bob's and the final one add a second
            ' box.
            Assert.Equal({"Are you sure you want to cancel this VA job?", "You do not have permission to cancel VA jobs!",
                          "Are you sure you want to cancel this VA job?",
                          "Are you sure you want to cancel this VA job?", "VA Job Cancelled!"}, BoxTexts)
        End Using
    End Sub

    <Fact>
    Public Sub TheBookingCheckDropsLocalCopiesOfAircraftNoLongerBookedOut()
        NewCompany()
        Using va As New OnlineServiceStandIn(AnnAirSeed(SeedTable("fleet", SeedAircraft(5, "N5"), SeedAircraft(6, "N6"))))
            SignIn(1, "ann", 1)
            Assert.True(New VAAircraft(5, 1).BookOut())
            Assert.True(New VAAircraft(6, 1).BookOut())
            ' With both aircraft still booked out, the check returns False and keeps both local
            ' copies.
            Assert.False(VA_Check_Bookout())
            ' An administrator elsewhere books N6 back in.
            Assert.Equal("OK", VAPost("VA/POST/VABookInOverride.aspx", "1;ann@example.com;pw;6;"))
            ' The check returns True once it has dropped a copy. Only N5 is left among the save's
            ' VA fleet rows.
            Assert.True(VA_Check_Bookout())
            Assert.Equal("N5", PlayerScalar("SELECT group_concat(FleetRegistry) FROM Fleet WHERE FleetIsVA <> 0"))
        End Using
        ' With no answer from the service nothing is removed.
        Assert.False(VA_Check_Bookout())
        Assert.Equal("N5", PlayerScalar("SELECT group_concat(FleetRegistry) FROM Fleet WHERE FleetIsVA <> 0"))
    End Sub
End Class
