Partial Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnCareerJob = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCareerAssignment = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInfoStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInfoFinance = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOptions = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnTypeRating = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFleet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRoutes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFinance = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPilots = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCompanyInfo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDev = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonGalleryBarItem1 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.btnCompanyBases = New DevExpress.XtraBars.BarButtonItem()
        Me.Commo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCargoJobs = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMissions = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMyMission = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMnuMyJobs = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCycleAI = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOps = New DevExpress.XtraBars.BarButtonItem()
        Me.btnItems = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVAMain = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAircraft = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBuyAircraft = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAvailAssignments = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStartCompany = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFlightPlan = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExit = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFactory = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMissionAccepted = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAcceptedCargoJobs = New DevExpress.XtraBars.BarButtonItem()
        Me.DevCrewTest = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDevEcon = New DevExpress.XtraBars.BarButtonItem()
        Me.devMission = New DevExpress.XtraBars.BarButtonItem()
        Me.btnYourAircraft = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFreelanceCargo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPaxJobs = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEmployment = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPersonalJobCenter = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPersonalAircraft = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPaxRoutes = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCrewMarketplace = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPaxAdHoc = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCustomAirports = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportScenery = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVAHiring = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.devCommodImage = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPersonalCargoJobs = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOverview = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnContacts = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.devBtnresulttest = New DevExpress.XtraBars.BarButtonItem()
        Me.BarLblVersionNumber = New DevExpress.XtraBars.BarStaticItem()
        Me.btnAcceptedJobsList = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRadar = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEAForum = New DevExpress.XtraBars.BarButtonItem()
        Me.BarLblUTC = New DevExpress.XtraBars.BarStaticItem()
        Me.barVersion = New DevExpress.XtraBars.BarStaticItem()
        Me.btnAcceptedMissions = New DevExpress.XtraBars.BarButtonItem()
        Me.barVAItem = New DevExpress.XtraBars.BarStaticItem()
        Me.btnMission = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAirportMgt = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnOfficeDesigner = New DevExpress.XtraBars.BarButtonItem()
        Me.Dev_XMLLoader = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVAPilots = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVABases = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVAFleet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVAEvents = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVAPax = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVACargoJobs = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAllJobs = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVAChat = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLedger = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem38 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPandemic = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem41 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem42 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem43 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem44 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.grpMissions = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup26 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup28 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup30 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup32 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup33 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.companyPage = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup24 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage7 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup25 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup27 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup29 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.marketPage = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup22 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup23 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup20 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup21 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.grpImport = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup31 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.AI_Thinker = New System.Windows.Forms.Timer(Me.components)
        Me.Factory_Process = New System.Windows.Forms.Timer(Me.components)
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.AlertControl2 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.Pax_Process = New System.Windows.Forms.Timer(Me.components)
        Me.Base_Process = New System.Windows.Forms.Timer(Me.components)
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TimerUTC = New System.Windows.Forms.Timer(Me.components)
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.Timer_VA_Numbers = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_AI_InFlight_Update = New System.Windows.Forms.Timer(Me.components)
        Me.StockUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TileBar1 = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroup2 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem1 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.tbDDCargo = New DevExpress.XtraBars.Navigation.TileBarDropDownContainer()
        Me.TileBar2 = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroup4 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem8 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem6 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem7 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem52 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroup7 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem5 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.tbDD_Pax = New DevExpress.XtraBars.Navigation.TileBarDropDownContainer()
        Me.TileBar3 = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroup5 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem2 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem3 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroup8 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem9 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.tbDD_Mission = New DevExpress.XtraBars.Navigation.TileBarDropDownContainer()
        Me.tb_Mission_Bar = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroup14 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem15 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem16 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem17 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroup9 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem10 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.tbDD_Company = New DevExpress.XtraBars.Navigation.TileBarDropDownContainer()
        Me.TileBar4 = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroup15 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem19 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem18 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem20 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem23 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem21 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem22 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem24 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroup10 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem11 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.tbDD_VA = New DevExpress.XtraBars.Navigation.TileBarDropDownContainer()
        Me.TileBar5 = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroup16 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem25 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem26 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem27 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem28 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem29 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem30 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem31 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem32 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroup17 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem33 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem34 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroup11 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem12 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.tbDD_Construction = New DevExpress.XtraBars.Navigation.TileBarDropDownContainer()
        Me.TileBar6 = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroup18 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem35 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem36 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem37 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem38 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem39 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroup12 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem13 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.tbDD_Market = New DevExpress.XtraBars.Navigation.TileBarDropDownContainer()
        Me.TileBar7 = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroup20 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem41 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem42 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroup21 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem43 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroup22 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem44 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroup19 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem40 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.tbDD_Management = New DevExpress.XtraBars.Navigation.TileBarDropDownContainer()
        Me.TileBar8 = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroup23 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem45 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroup24 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem46 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem47 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem48 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroup13 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem14 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.tbDD_Options = New DevExpress.XtraBars.Navigation.TileBarDropDownContainer()
        Me.TileBar9 = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroup25 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem49 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem50 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem51 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem4 = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroup3 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarGroup6 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.BarButtonItem39 = New DevExpress.XtraBars.BarButtonItem()
        Me.Job_Gen_Timer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbDDCargo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbDDCargo.SuspendLayout()
        CType(Me.tbDD_Pax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbDD_Pax.SuspendLayout()
        CType(Me.tbDD_Mission, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbDD_Mission.SuspendLayout()
        CType(Me.tbDD_Company, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbDD_Company.SuspendLayout()
        CType(Me.tbDD_VA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbDD_VA.SuspendLayout()
        CType(Me.tbDD_Construction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbDD_Construction.SuspendLayout()
        CType(Me.tbDD_Market, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbDD_Market.SuspendLayout()
        CType(Me.tbDD_Management, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbDD_Management.SuspendLayout()
        CType(Me.tbDD_Options, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbDD_Options.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationButtonText = Nothing
        Me.RibbonControl1.ApplicationCaption = "AirHauler 2"
        Me.RibbonControl1.ApplicationIcon = CType(resources.GetObject("RibbonControl1.ApplicationIcon"), System.Drawing.Bitmap)
        Me.RibbonControl1.AutoSizeItems = True
        Me.RibbonControl1.Enabled = False
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnCareerJob, Me.btnCareerAssignment, Me.btnInfoStatus, Me.btnInfoFinance, Me.btnOptions, Me.BarStaticItem1, Me.btnTypeRating, Me.btnFleet, Me.btnRoutes, Me.btnFinance, Me.btnPilots, Me.btnCompanyInfo, Me.btnDev, Me.RibbonGalleryBarItem1, Me.btnCompanyBases, Me.Commo, Me.btnCargoJobs, Me.btnMissions, Me.btnMyMission, Me.btnMnuMyJobs, Me.btnCycleAI, Me.btnOps, Me.btnItems, Me.BarButtonItem2, Me.btnVAMain, Me.btnAircraft, Me.btnBuyAircraft, Me.btnAvailAssignments, Me.btnStartCompany, Me.btnFlightPlan, Me.btnExit, Me.btnFactory, Me.btnMissionAccepted, Me.btnAcceptedCargoJobs, Me.DevCrewTest, Me.btnDevEcon, Me.devMission, Me.btnYourAircraft, Me.btnFreelanceCargo, Me.btnPaxJobs, Me.btnEmployment, Me.BarButtonItem3, Me.btnPersonalJobCenter, Me.btnPersonalAircraft, Me.BarButtonItem4, Me.BarButtonItem5, Me.btnPaxRoutes, Me.btnCrewMarketplace, Me.btnPaxAdHoc, Me.btnCustomAirports, Me.btnImportScenery, Me.btnVAHiring, Me.BarButtonItem6, Me.devCommodImage, Me.BarButtonItem7, Me.btnPersonalCargoJobs, Me.btnOverview, Me.BarButtonItem8, Me.btnContacts, Me.BarButtonItem1, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.devBtnresulttest, Me.BarLblVersionNumber, Me.btnAcceptedJobsList, Me.BarButtonItem27, Me.btnRadar, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarButtonItem30, Me.BarButtonItem31, Me.BarButtonItem32, Me.btnEAForum, Me.BarLblUTC, Me.barVersion, Me.btnAcceptedMissions, Me.barVAItem, Me.btnMission, Me.btnAirportMgt, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarStaticItem2, Me.btnOfficeDesigner, Me.Dev_XMLLoader, Me.btnVAPilots, Me.btnVABases, Me.btnVAFleet, Me.btnVAEvents, Me.btnVAPax, Me.btnVACargoJobs, Me.btnAllJobs, Me.btnVAChat, Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem36, Me.btnLedger, Me.BarButtonItem37, Me.BarButtonItem38, Me.BarButtonItem40, Me.btnPandemic, Me.BarButtonItem41, Me.BarButtonItem42, Me.BarButtonItem43, Me.BarButtonItem44, Me.BarButtonItem45})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.Margin = New System.Windows.Forms.Padding(6)
        Me.RibbonControl1.MaxItemId = 133
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage4, Me.companyPage, Me.RibbonPage7, Me.RibbonPage1, Me.marketPage, Me.RibbonPage6, Me.RibbonPage3, Me.RibbonPage2})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.True
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.True
        Me.RibbonControl1.Size = New System.Drawing.Size(1366, 147)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar
        '
        'btnCareerJob
        '
        Me.btnCareerJob.Caption = "Job"
        Me.btnCareerJob.Id = 2
        Me.btnCareerJob.Name = "btnCareerJob"
        '
        'btnCareerAssignment
        '
        Me.btnCareerAssignment.Caption = "Current Assignment"
        Me.btnCareerAssignment.Id = 4
        Me.btnCareerAssignment.Name = "btnCareerAssignment"
        '
        'btnInfoStatus
        '
        Me.btnInfoStatus.Caption = "Your Status"
        Me.btnInfoStatus.Id = 5
        Me.btnInfoStatus.Name = "btnInfoStatus"
        '
        'btnInfoFinance
        '
        Me.btnInfoFinance.Caption = "Your Finances"
        Me.btnInfoFinance.Id = 6
        Me.btnInfoFinance.Name = "btnInfoFinance"
        '
        'btnOptions
        '
        Me.btnOptions.Caption = "Options"
        Me.btnOptions.Id = 7
        Me.btnOptions.ImageOptions.Image = CType(resources.GetObject("btnOptions.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOptions.ImageOptions.LargeImage = CType(resources.GetObject("btnOptions.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnOptions.Name = "btnOptions"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "Welcome to AirHauler2"
        Me.BarStaticItem1.Id = 8
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnTypeRating
        '
        Me.btnTypeRating.Caption = "Type Rating"
        Me.btnTypeRating.Id = 9
        Me.btnTypeRating.Name = "btnTypeRating"
        '
        'btnFleet
        '
        Me.btnFleet.Caption = "Fleet"
        Me.btnFleet.Id = 10
        Me.btnFleet.ImageOptions.Image = CType(resources.GetObject("btnFleet.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFleet.ImageOptions.LargeImage = CType(resources.GetObject("btnFleet.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnFleet.Name = "btnFleet"
        '
        'btnRoutes
        '
        Me.btnRoutes.Caption = "Routes"
        Me.btnRoutes.Id = 11
        Me.btnRoutes.Name = "btnRoutes"
        '
        'btnFinance
        '
        Me.btnFinance.Caption = "Finance"
        Me.btnFinance.Id = 12
        Me.btnFinance.ImageOptions.Image = CType(resources.GetObject("btnFinance.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFinance.ImageOptions.LargeImage = CType(resources.GetObject("btnFinance.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnFinance.Name = "btnFinance"
        '
        'btnPilots
        '
        Me.btnPilots.Caption = "Pilots"
        Me.btnPilots.Id = 13
        Me.btnPilots.ImageOptions.Image = CType(resources.GetObject("btnPilots.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPilots.ImageOptions.LargeImage = CType(resources.GetObject("btnPilots.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPilots.Name = "btnPilots"
        '
        'btnCompanyInfo
        '
        Me.btnCompanyInfo.Caption = "Info"
        Me.btnCompanyInfo.Id = 14
        Me.btnCompanyInfo.ImageOptions.Image = CType(resources.GetObject("btnCompanyInfo.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCompanyInfo.ImageOptions.LargeImage = CType(resources.GetObject("btnCompanyInfo.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCompanyInfo.Name = "btnCompanyInfo"
        '
        'btnDev
        '
        Me.btnDev.Caption = "Dev"
        Me.btnDev.Id = 15
        Me.btnDev.Name = "btnDev"
        '
        'RibbonGalleryBarItem1
        '
        Me.RibbonGalleryBarItem1.Caption = "RibbonGalleryBarItem1"
        Me.RibbonGalleryBarItem1.Id = 17
        Me.RibbonGalleryBarItem1.Name = "RibbonGalleryBarItem1"
        '
        'btnCompanyBases
        '
        Me.btnCompanyBases.Caption = "Bases"
        Me.btnCompanyBases.Id = 18
        Me.btnCompanyBases.ImageOptions.Image = CType(resources.GetObject("btnCompanyBases.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCompanyBases.ImageOptions.LargeImage = CType(resources.GetObject("btnCompanyBases.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCompanyBases.Name = "btnCompanyBases"
        '
        'Commo
        '
        Me.Commo.Caption = "VA Bases"
        Me.Commo.Id = 19
        Me.Commo.Name = "Commo"
        '
        'btnCargoJobs
        '
        Me.btnCargoJobs.Caption = "Avail Cargo Jobs"
        Me.btnCargoJobs.Id = 20
        Me.btnCargoJobs.Name = "btnCargoJobs"
        '
        'btnMissions
        '
        Me.btnMissions.Caption = "Avail Missions"
        Me.btnMissions.Id = 23
        Me.btnMissions.Name = "btnMissions"
        '
        'btnMyMission
        '
        Me.btnMyMission.Caption = "My Missions"
        Me.btnMyMission.Id = 24
        Me.btnMyMission.Name = "btnMyMission"
        '
        'btnMnuMyJobs
        '
        Me.btnMnuMyJobs.Caption = "My Cargo Jobs"
        Me.btnMnuMyJobs.Id = 25
        Me.btnMnuMyJobs.Name = "btnMnuMyJobs"
        '
        'btnCycleAI
        '
        Me.btnCycleAI.Caption = "Cycle AI"
        Me.btnCycleAI.Id = 26
        Me.btnCycleAI.Name = "btnCycleAI"
        '
        'btnOps
        '
        Me.btnOps.Caption = "Pilots && Ops"
        Me.btnOps.Id = 27
        Me.btnOps.ImageOptions.Image = CType(resources.GetObject("btnOps.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOps.ImageOptions.LargeImage = CType(resources.GetObject("btnOps.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnOps.Name = "btnOps"
        '
        'btnItems
        '
        Me.btnItems.Caption = "Items"
        Me.btnItems.Id = 28
        Me.btnItems.ImageOptions.Image = CType(resources.GetObject("btnItems.ImageOptions.Image"), System.Drawing.Image)
        Me.btnItems.ImageOptions.LargeImage = CType(resources.GetObject("btnItems.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnItems.Name = "btnItems"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 29
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'btnVAMain
        '
        Me.btnVAMain.Caption = "My VA"
        Me.btnVAMain.Id = 31
        Me.btnVAMain.Name = "btnVAMain"
        '
        'btnAircraft
        '
        Me.btnAircraft.Caption = "Aircraft Mgmt"
        Me.btnAircraft.Id = 32
        Me.btnAircraft.ImageOptions.Image = CType(resources.GetObject("btnAircraft.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAircraft.ImageOptions.LargeImage = CType(resources.GetObject("btnAircraft.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAircraft.Name = "btnAircraft"
        '
        'btnBuyAircraft
        '
        Me.btnBuyAircraft.Caption = "Aircraft"
        Me.btnBuyAircraft.Id = 34
        Me.btnBuyAircraft.ImageOptions.Image = CType(resources.GetObject("btnBuyAircraft.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBuyAircraft.ImageOptions.LargeImage = CType(resources.GetObject("btnBuyAircraft.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnBuyAircraft.Name = "btnBuyAircraft"
        '
        'btnAvailAssignments
        '
        Me.btnAvailAssignments.Caption = "Freelance Jobs"
        Me.btnAvailAssignments.Id = 35
        Me.btnAvailAssignments.Name = "btnAvailAssignments"
        '
        'btnStartCompany
        '
        Me.btnStartCompany.Caption = "Start Company"
        Me.btnStartCompany.Id = 36
        Me.btnStartCompany.Name = "btnStartCompany"
        '
        'btnFlightPlan
        '
        Me.btnFlightPlan.Caption = "Flight Plan"
        Me.btnFlightPlan.Id = 37
        Me.btnFlightPlan.Name = "btnFlightPlan"
        '
        'btnExit
        '
        Me.btnExit.Caption = "Exit AirHauler"
        Me.btnExit.Id = 38
        Me.btnExit.Name = "btnExit"
        '
        'btnFactory
        '
        Me.btnFactory.Caption = "Factories"
        Me.btnFactory.Id = 39
        Me.btnFactory.ImageOptions.Image = CType(resources.GetObject("btnFactory.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFactory.ImageOptions.LargeImage = CType(resources.GetObject("btnFactory.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnFactory.Name = "btnFactory"
        '
        'btnMissionAccepted
        '
        Me.btnMissionAccepted.Caption = "Accepted Missions"
        Me.btnMissionAccepted.Id = 40
        Me.btnMissionAccepted.Name = "btnMissionAccepted"
        '
        'btnAcceptedCargoJobs
        '
        Me.btnAcceptedCargoJobs.Caption = "Accepted Jobs"
        Me.btnAcceptedCargoJobs.Id = 41
        Me.btnAcceptedCargoJobs.Name = "btnAcceptedCargoJobs"
        '
        'DevCrewTest
        '
        Me.DevCrewTest.Caption = "Crew Test"
        Me.DevCrewTest.Id = 43
        Me.DevCrewTest.Name = "DevCrewTest"
        '
        'btnDevEcon
        '
        Me.btnDevEcon.Caption = "Econ Test"
        Me.btnDevEcon.Id = 44
        Me.btnDevEcon.Name = "btnDevEcon"
        '
        'devMission
        '
        Me.devMission.Caption = "Mission"
        Me.devMission.Id = 45
        Me.devMission.Name = "devMission"
        '
        'btnYourAircraft
        '
        Me.btnYourAircraft.Caption = "Your Aircraft"
        Me.btnYourAircraft.Id = 46
        Me.btnYourAircraft.Name = "btnYourAircraft"
        '
        'btnFreelanceCargo
        '
        Me.btnFreelanceCargo.Caption = "Cargo Jobs"
        Me.btnFreelanceCargo.Id = 47
        Me.btnFreelanceCargo.Name = "btnFreelanceCargo"
        '
        'btnPaxJobs
        '
        Me.btnPaxJobs.Caption = "Pax Jobs"
        Me.btnPaxJobs.Id = 48
        Me.btnPaxJobs.Name = "btnPaxJobs"
        '
        'btnEmployment
        '
        Me.btnEmployment.Caption = "Your Job"
        Me.btnEmployment.Id = 49
        Me.btnEmployment.Name = "btnEmployment"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Employer_Populate"
        Me.BarButtonItem3.Id = 50
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'btnPersonalJobCenter
        '
        Me.btnPersonalJobCenter.Caption = "Job Center"
        Me.btnPersonalJobCenter.Id = 51
        Me.btnPersonalJobCenter.Name = "btnPersonalJobCenter"
        '
        'btnPersonalAircraft
        '
        Me.btnPersonalAircraft.Caption = "Aircraft"
        Me.btnPersonalAircraft.Id = 52
        Me.btnPersonalAircraft.Name = "btnPersonalAircraft"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 53
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem5.Id = 54
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'btnPaxRoutes
        '
        Me.btnPaxRoutes.Caption = "Routes"
        Me.btnPaxRoutes.Id = 55
        Me.btnPaxRoutes.ImageOptions.LargeImage = CType(resources.GetObject("btnPaxRoutes.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPaxRoutes.Name = "btnPaxRoutes"
        '
        'btnCrewMarketplace
        '
        Me.btnCrewMarketplace.Caption = "Crew"
        Me.btnCrewMarketplace.Id = 56
        Me.btnCrewMarketplace.ImageOptions.Image = CType(resources.GetObject("btnCrewMarketplace.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCrewMarketplace.ImageOptions.LargeImage = CType(resources.GetObject("btnCrewMarketplace.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCrewMarketplace.Name = "btnCrewMarketplace"
        '
        'btnPaxAdHoc
        '
        Me.btnPaxAdHoc.Caption = "Ad-hoc Flight"
        Me.btnPaxAdHoc.Id = 57
        Me.btnPaxAdHoc.ImageOptions.LargeImage = CType(resources.GetObject("btnPaxAdHoc.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPaxAdHoc.Name = "btnPaxAdHoc"
        '
        'btnCustomAirports
        '
        Me.btnCustomAirports.Caption = "Custom Airports"
        Me.btnCustomAirports.Id = 58
        Me.btnCustomAirports.ImageOptions.Image = CType(resources.GetObject("btnCustomAirports.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCustomAirports.ImageOptions.LargeImage = CType(resources.GetObject("btnCustomAirports.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCustomAirports.Name = "btnCustomAirports"
        '
        'btnImportScenery
        '
        Me.btnImportScenery.Caption = "Import Scenery"
        Me.btnImportScenery.Id = 59
        Me.btnImportScenery.ImageOptions.Image = CType(resources.GetObject("btnImportScenery.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportScenery.ImageOptions.LargeImage = CType(resources.GetObject("btnImportScenery.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnImportScenery.Name = "btnImportScenery"
        '
        'btnVAHiring
        '
        Me.btnVAHiring.Caption = "Airline Hiring"
        Me.btnVAHiring.Id = 60
        Me.btnVAHiring.Name = "btnVAHiring"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "AirportOverview"
        Me.BarButtonItem6.Id = 61
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'devCommodImage
        '
        Me.devCommodImage.Caption = "Commod Image"
        Me.devCommodImage.Id = 62
        Me.devCommodImage.Name = "devCommodImage"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Personal Job Gen"
        Me.BarButtonItem7.Id = 65
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'btnPersonalCargoJobs
        '
        Me.btnPersonalCargoJobs.Caption = "Freelance Cargo Jobs"
        Me.btnPersonalCargoJobs.Id = 66
        Me.btnPersonalCargoJobs.Name = "btnPersonalCargoJobs"
        '
        'btnOverview
        '
        Me.btnOverview.Caption = "Overview Map"
        Me.btnOverview.Id = 67
        Me.btnOverview.ImageOptions.Image = CType(resources.GetObject("btnOverview.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOverview.ImageOptions.LargeImage = CType(resources.GetObject("btnOverview.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnOverview.Name = "btnOverview"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem8.Id = 68
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'btnContacts
        '
        Me.btnContacts.Caption = "Contacts"
        Me.btnContacts.Id = 69
        Me.btnContacts.ImageOptions.Image = CType(resources.GetObject("btnContacts.ImageOptions.Image"), System.Drawing.Image)
        Me.btnContacts.ImageOptions.LargeImage = CType(resources.GetObject("btnContacts.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnContacts.Name = "btnContacts"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Company Info"
        Me.BarButtonItem1.Id = 70
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Hiring BBS"
        Me.BarButtonItem9.Id = 71
        Me.BarButtonItem9.ImageOptions.Image = CType(resources.GetObject("BarButtonItem9.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem9.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Gridtest"
        Me.BarButtonItem10.Id = 72
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Office"
        Me.BarButtonItem11.Id = 73
        Me.BarButtonItem11.ImageOptions.Image = CType(resources.GetObject("BarButtonItem11.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem11.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem11.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Humanitarian Missions"
        Me.BarButtonItem12.Id = 74
        Me.BarButtonItem12.ImageOptions.Image = CType(resources.GetObject("BarButtonItem12.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem12.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem12.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "My Portfolio"
        Me.BarButtonItem13.Id = 75
        Me.BarButtonItem13.ImageOptions.Image = CType(resources.GetObject("BarButtonItem13.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem13.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem13.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "Market && Stock Data"
        Me.BarButtonItem14.Id = 76
        Me.BarButtonItem14.ImageOptions.Image = CType(resources.GetObject("BarButtonItem14.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem14.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem14.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "MetarTest"
        Me.BarButtonItem15.Id = 77
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "Loans && Banking"
        Me.BarButtonItem16.Id = 78
        Me.BarButtonItem16.ImageOptions.Image = CType(resources.GetObject("BarButtonItem16.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem16.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem16.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "Eco dump"
        Me.BarButtonItem17.Id = 79
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "Private Sales"
        Me.BarButtonItem18.Id = 80
        Me.BarButtonItem18.ImageOptions.Image = CType(resources.GetObject("BarButtonItem18.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem18.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem18.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem18.Name = "BarButtonItem18"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "Personal Info"
        Me.BarButtonItem19.Id = 81
        Me.BarButtonItem19.ImageOptions.Image = CType(resources.GetObject("BarButtonItem19.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem19.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem19.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "NotifyTest"
        Me.BarButtonItem20.Id = 82
        Me.BarButtonItem20.Name = "BarButtonItem20"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "World Wide Job BBS"
        Me.BarButtonItem21.Id = 83
        Me.BarButtonItem21.ImageOptions.Image = CType(resources.GetObject("BarButtonItem21.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem21.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem21.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem21.Name = "BarButtonItem21"
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "Community Jobs"
        Me.BarButtonItem22.Id = 84
        Me.BarButtonItem22.ImageOptions.Image = CType(resources.GetObject("BarButtonItem22.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem22.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem22.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem22.Name = "BarButtonItem22"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "Contract Jobs"
        Me.BarButtonItem23.Id = 85
        Me.BarButtonItem23.Name = "BarButtonItem23"
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "Beta rename"
        Me.BarButtonItem24.Id = 86
        Me.BarButtonItem24.Name = "BarButtonItem24"
        '
        'devBtnresulttest
        '
        Me.devBtnresulttest.Caption = "Result test"
        Me.devBtnresulttest.Id = 87
        Me.devBtnresulttest.Name = "devBtnresulttest"
        '
        'BarLblVersionNumber
        '
        Me.BarLblVersionNumber.Caption = "BarStaticItem2"
        Me.BarLblVersionNumber.Id = 88
        Me.BarLblVersionNumber.Name = "BarLblVersionNumber"
        Me.BarLblVersionNumber.TextAlignment = System.Drawing.StringAlignment.Near
        Me.BarLblVersionNumber.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnAcceptedJobsList
        '
        Me.btnAcceptedJobsList.Caption = "Accepted Jobs"
        Me.btnAcceptedJobsList.Id = 89
        Me.btnAcceptedJobsList.ImageOptions.Image = CType(resources.GetObject("btnAcceptedJobsList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAcceptedJobsList.ImageOptions.LargeImage = CType(resources.GetObject("btnAcceptedJobsList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAcceptedJobsList.Name = "btnAcceptedJobsList"
        '
        'BarButtonItem27
        '
        Me.BarButtonItem27.Caption = "WebServer Init"
        Me.BarButtonItem27.Id = 92
        Me.BarButtonItem27.Name = "BarButtonItem27"
        '
        'btnRadar
        '
        Me.btnRadar.Caption = "Radar"
        Me.btnRadar.Id = 93
        Me.btnRadar.ImageOptions.Image = CType(resources.GetObject("btnRadar.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRadar.ImageOptions.LargeImage = CType(resources.GetObject("btnRadar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRadar.Name = "btnRadar"
        '
        'BarButtonItem28
        '
        Me.BarButtonItem28.Caption = "BarButtonItem28"
        Me.BarButtonItem28.Id = 94
        Me.BarButtonItem28.Name = "BarButtonItem28"
        '
        'BarButtonItem29
        '
        Me.BarButtonItem29.Caption = "Static DB Fix"
        Me.BarButtonItem29.Id = 95
        Me.BarButtonItem29.Name = "BarButtonItem29"
        '
        'BarButtonItem30
        '
        Me.BarButtonItem30.Caption = "AI_Catchup"
        Me.BarButtonItem30.Id = 96
        Me.BarButtonItem30.Name = "BarButtonItem30"
        '
        'BarButtonItem31
        '
        Me.BarButtonItem31.Caption = "BarButtonItem31"
        Me.BarButtonItem31.Id = 97
        Me.BarButtonItem31.Name = "BarButtonItem31"
        '
        'BarButtonItem32
        '
        Me.BarButtonItem32.Caption = "Construction"
        Me.BarButtonItem32.Id = 98
        Me.BarButtonItem32.ImageOptions.Image = CType(resources.GetObject("BarButtonItem32.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem32.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem32.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem32.Name = "BarButtonItem32"
        '
        'btnEAForum
        '
        Me.btnEAForum.Caption = "AH2 Forums"
        Me.btnEAForum.Id = 99
        Me.btnEAForum.ImageOptions.Image = CType(resources.GetObject("btnEAForum.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEAForum.ImageOptions.LargeImage = CType(resources.GetObject("btnEAForum.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnEAForum.Name = "btnEAForum"
        '
        'BarLblUTC
        '
        Me.BarLblUTC.Caption = "UTC:"
        Me.BarLblUTC.Id = 100
        Me.BarLblUTC.Name = "BarLblUTC"
        Me.BarLblUTC.Tag = ""
        Me.BarLblUTC.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barVersion
        '
        Me.barVersion.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.barVersion.Caption = "Version"
        Me.barVersion.Id = 101
        Me.barVersion.Name = "barVersion"
        Me.barVersion.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnAcceptedMissions
        '
        Me.btnAcceptedMissions.Caption = "Accepted Missions"
        Me.btnAcceptedMissions.Id = 102
        Me.btnAcceptedMissions.ImageOptions.Image = CType(resources.GetObject("btnAcceptedMissions.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAcceptedMissions.ImageOptions.LargeImage = CType(resources.GetObject("btnAcceptedMissions.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAcceptedMissions.Name = "btnAcceptedMissions"
        '
        'barVAItem
        '
        Me.barVAItem.Id = 103
        Me.barVAItem.Name = "barVAItem"
        Me.barVAItem.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnMission
        '
        Me.btnMission.Caption = "Available Missions"
        Me.btnMission.Id = 104
        Me.btnMission.ImageOptions.Image = CType(resources.GetObject("btnMission.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMission.ImageOptions.LargeImage = CType(resources.GetObject("btnMission.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnMission.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.btnMission.ItemAppearance.Normal.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.btnMission.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnMission.Name = "btnMission"
        '
        'btnAirportMgt
        '
        Me.btnAirportMgt.Caption = "Airport Mangement"
        Me.btnAirportMgt.Id = 105
        Me.btnAirportMgt.ImageOptions.Image = CType(resources.GetObject("btnAirportMgt.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAirportMgt.ImageOptions.LargeImage = CType(resources.GetObject("btnAirportMgt.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAirportMgt.Name = "btnAirportMgt"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "currtest"
        Me.BarButtonItem25.Id = 106
        Me.BarButtonItem25.Name = "BarButtonItem25"
        '
        'BarButtonItem26
        '
        Me.BarButtonItem26.Caption = "Currtest"
        Me.BarButtonItem26.Id = 107
        Me.BarButtonItem26.Name = "BarButtonItem26"
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Id = 108
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnOfficeDesigner
        '
        Me.btnOfficeDesigner.Caption = "Office Designer"
        Me.btnOfficeDesigner.Id = 109
        Me.btnOfficeDesigner.ImageOptions.Image = CType(resources.GetObject("btnOfficeDesigner.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOfficeDesigner.ImageOptions.LargeImage = CType(resources.GetObject("btnOfficeDesigner.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnOfficeDesigner.Name = "btnOfficeDesigner"
        '
        'Dev_XMLLoader
        '
        Me.Dev_XMLLoader.Caption = "XML Loader"
        Me.Dev_XMLLoader.Id = 110
        Me.Dev_XMLLoader.Name = "Dev_XMLLoader"
        '
        'btnVAPilots
        '
        Me.btnVAPilots.Caption = "VA Pilots"
        Me.btnVAPilots.Id = 111
        Me.btnVAPilots.ImageOptions.Image = CType(resources.GetObject("btnVAPilots.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVAPilots.ImageOptions.LargeImage = CType(resources.GetObject("btnVAPilots.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVAPilots.Name = "btnVAPilots"
        '
        'btnVABases
        '
        Me.btnVABases.Caption = "VA Bases"
        Me.btnVABases.Id = 112
        Me.btnVABases.ImageOptions.Image = CType(resources.GetObject("btnVABases.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVABases.ImageOptions.LargeImage = CType(resources.GetObject("btnVABases.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVABases.Name = "btnVABases"
        '
        'btnVAFleet
        '
        Me.btnVAFleet.Caption = "VA Fleet"
        Me.btnVAFleet.Id = 113
        Me.btnVAFleet.ImageOptions.Image = CType(resources.GetObject("btnVAFleet.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVAFleet.ImageOptions.LargeImage = CType(resources.GetObject("btnVAFleet.ImageOptions.LargeImage"), System.Drawing.Image)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
