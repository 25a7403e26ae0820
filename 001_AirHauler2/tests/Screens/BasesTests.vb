Public Class BasesTests
    Inherits WindowTest

    <Fact>
    Public Sub TheCompanysBasesAreListedAndTheStorageDialogAddsCapacityToTheSelectedBase()
        NewCompany()
        Dim f = OpenFromRibbon(Of frmBases)(myMainForm.btnCompanyBases)
        Assert.Equal(1, f.GridView1.RowCount)
        Assert.Equal("KAWO", f.GridView1.GetFocusedRowCellValue("ICAO"))

        ' 10,000 lbs more at KAWO, at a quarter of its size modifier (0.5) a lb.
        Dim storage As Integer = base_get_commod_storage("KAWO")
        Dim cash As Double = Company_get_cash()
        Answer(Of frmBaseAddStorageCapacity)(Sub(d)
                                                 d.CalcEdit1.EditValue = storage + 10000
                                                 d.SimpleButton1.PerformClick()
                                             End Sub)
        f.XtraTabControl1.SelectedTabPage = f.tabStock
        f.btnAddStorage.PerformClick()

        Assert.Equal(storage + 10000, base_get_commod_storage("KAWO"))
        Assert.Equal(cash - 1250, Company_get_cash())
        Assert.EndsWith("/" & FormatNumber(storage + 10000, 0) & " lbs 0.0%", f.lblStock.Text)
    End Sub

    ' Open Base opens one where an aircraft of the company stands, at that airport's opening
    ' cost: a company that cannot pay it (KPAE's 200,000, beyond no cash and its overdraft)
    ' gets no base.
    <Fact>
    Public Sub ABaseTheCompanyCannotPayForIsNotOpened()
        NewCompany()
        AddAircraft("KPAE")
        Dim cash As Double = Company_get_cash()
        Dim f = OpenFromRibbon(Of frmBases)(myMainForm.btnCompanyBases)
        Answer(Of frmSD_CurrentLocations)(Sub(d)
                                              d.myICAO = "KPAE"
                                              d.DialogResult = DialogResult.OK
                                          End Sub)
        AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
        f.btnOpenBase.PerformClick()
        AnswerMessageBoxes()

        Assert.False(Base_check_base_owned("KPAE", True))
        Assert.Equal(cash, Company_get_cash())
    End Sub

    ' Buying depot fuel saves the base again: its rent and opening cost keep their cents.
    <Fact>
    Public Sub BuyingDepotFuelKeepsTheBasesRentAndOpeningCost()
        NewCompany()
        PlayerExecute("UPDATE Base SET BaseFuelStorage = 1000, BaseMonthlyRental = 1234.56, BaseOpeningCost = 50000.5 WHERE BaseICAO = 'KAWO'")
        Dim f = OpenFromRibbon(Of frmBases)(myMainForm.btnCompanyBases)
        Answer(Of frmBuyFuelForDepot)(Sub(d)
                                          d.TrackBarControl1.EditValue = 100
                                          d.SimpleButton1.PerformClick()
                                      End Sub)
        AnswerMessageBoxes(DialogResult.OK)
        f.XtraTabControl1.SelectedTabPage = f.tabFuel
        f.btnBuyFuelForDepot.PerformClick()

        Assert.Equal(100.0, CDbl(PlayerScalar("SELECT BaseFuelCurrent_100LL FROM Base WHERE BaseICAO = 'KAWO'")))
        Assert.Equal(1234.56, CDbl(PlayerScalar("SELECT BaseMonthlyRental FROM Base WHERE BaseICAO = 'KAWO'")))
        Assert.Equal(50000.5, CDbl(PlayerScalar("SELECT BaseOpeningCost FROM Base WHERE BaseICAO = 'KAWO'")))
    End Sub

    ' A VA base the VA server will not add (here one the VA has already) costs the VA nothing:
    ' the opening cost taken before the request is paid back.
    <Fact>
    Public Sub AVABaseTheServerDoesNotAddCostsTheVANothing()
        NewCompany()
        Using New OnlineServiceStandIn(AnnAirSeed())
            SignIn(1, "ann", 1)
            Dim cash As String = AnnAirDetail(2)
            Dim f = OpenFromRibbon(Of frmVABases)(myMainForm.btnVABases)
            ChooseAirport("KAWO")
            AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
            ClickItem(f.BarButtonItem2)
            AnswerMessageBoxes()

            Assert.Contains("You already have a base at this location!", BoxTexts)
            Assert.Equal(cash, AnnAirDetail(2))
        End Using
    End Sub
End Class
