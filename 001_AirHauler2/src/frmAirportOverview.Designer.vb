Partial Class frmAirportOverview
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAirportOverview))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Gridjobs = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.btnTransferToVA = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAssignAI = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFee = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJobDetailDesc = New DevExpress.XtraEditors.MemoEdit()
        Me.lblExpiry = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnFlyNow = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAcceptJob = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridPax = New DevExpress.XtraGrid.GridControl()
        Me.GridPaxView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabCommod = New DevExpress.XtraTab.XtraTabPage()
        Me.closedPanel = New DevExpress.XtraEditors.PanelControl()
        Me.lblMarketClosed = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCommodDesc = New DevExpress.XtraEditors.MemoEdit()
        Me.btnCommodSell = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCommodBuy = New DevExpress.XtraEditors.SimpleButton()
        Me.GridCommod = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridMission = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnCancelMission = New DevExpress.XtraEditors.SimpleButton()
        Me.lblMissionNPC = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.lblMissionFee = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblMissionExpiry = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSupplyGoods = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFlyMission = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAcceptMission = New DevExpress.XtraEditors.SimpleButton()
        Me.txtMissionDesc = New DevExpress.XtraEditors.MemoEdit()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.chkStockIncJobItems = New DevExpress.XtraEditors.CheckEdit()
        Me.gridStock = New DevExpress.XtraGrid.GridControl()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBaseCargoId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBaseCargoICAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBaseCargoTypeDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBaseCargoQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBaseCargoToICAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBaseCargoCondition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBaseCargoType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBaseCargoJobId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.gridPilot = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPilotId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotFlightMin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotRWMin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotRank = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotLocationId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotJobsCompleted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotJobsFailed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotMaxJobSize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotMaxJobDistance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotMaxPayDay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotMonthlySalary = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotPay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotNextPayDay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotPayMissed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotPTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotPDamage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotPPay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotPRepair = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotUD1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotUD2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotUD3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotUD4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPilotUD5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.gridFleet = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFleetId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetRegistry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetFlightSimAircraft = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetFlightSimVariation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetAircraftId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetEndurance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetCruiseSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetRange = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetFuelBurnPerHourLBS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetMTOW = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetEmptyWeight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetFuelType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetCargoCapacity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetFuelCapacityLBS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetFuelCurrentLBS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetCondition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetTotalPax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetPilotsRequired = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetCurrentRoute = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetInactive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetConfig = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetISFLYING = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetImage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabJAChart = New DevExpress.XtraTab.XtraTabPage()
        Me.ImageSlider1 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.PartsPage = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.lblPartWeight = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.lblPartCost = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartDetails = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.partsGrid = New DevExpress.XtraGrid.GridControl()
        Me.partGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.picZoomOut = New DevExpress.XtraEditors.PictureEdit()
        Me.picZoomIn = New DevExpress.XtraEditors.PictureEdit()
        Me.lblZoomLevel = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.chkDrawPilots = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPaxRoute = New DevExpress.XtraEditors.CheckEdit()
        Me.chkRangeCircles = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDrawJobs = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDrawMissions = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDrawAirports = New DevExpress.XtraEditors.CheckEdit()
        Me.lblAirportText = New DevExpress.XtraEditors.LabelControl()
        Me.lblICAO = New DevExpress.XtraEditors.LabelControl()
        Me.myMap = New GMap.NET.WindowsForms.GMapControl()
        Me.timerExpiryDisplay = New System.Windows.Forms.Timer(Me.components)
        Me.timer_HideExpiredJobs = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AI_InFlight_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.InitalMapDraw = New System.Windows.Forms.Timer(Me.components)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.Gridjobs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtJobDetailDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridPax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridPaxView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCommod.SuspendLayout()
        CType(Me.closedPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.closedPanel.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtCommodDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridCommod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.SuspendLayout()
        CType(Me.GridMission, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMissionDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.chkStockIncJobItems.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.gridPilot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.gridFleet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabJAChart.SuspendLayout()
        CType(Me.ImageSlider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PartsPage.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.txtPartDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.partsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.partGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picZoomOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picZoomIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.chkDrawPilots.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPaxRoute.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRangeCircles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDrawJobs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDrawMissions.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDrawAirports.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5})
        Me.BarManager1.MaxItemId = 5
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5)})
        Me.Bar1.Text = "Tools"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Refresh"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Export Jobs"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Export Missons"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Export Stocks"
        Me.BarButtonItem5.Id = 4
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1299, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 711)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1299, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 685)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1299, 26)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 685)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Dev"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 26)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.picZoomOut)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.picZoomIn)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.lblZoomLevel)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.myMap)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1299, 685)
        Me.SplitContainerControl1.SplitterPosition = 758
        Me.SplitContainerControl1.TabIndex = 4
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.XtraTabControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(758, 685)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Airport Information"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Top
        Me.XtraTabControl1.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Vertical
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 22)
        Me.XtraTabControl1.MultiLine = DevExpress.Utils.DefaultBoolean.[False]
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(754, 661)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.tabCommod, Me.XtraTabPage5, Me.XtraTabPage4, Me.tabJAChart, Me.PartsPage})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.SplitContainerControl2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(728, 659)
        Me.XtraTabPage1.Tag = "Cargo"
        Me.XtraTabPage1.Text = "Cargo Jobs"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.Gridjobs)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.GroupControl4)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(728, 659)
        Me.SplitContainerControl2.SplitterPosition = 199
        Me.SplitContainerControl2.TabIndex = 8
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(5, 7)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Outbound Jobs"
        '
        'Gridjobs
        '
        Me.Gridjobs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gridjobs.DataMember = "CargoJobs"
        Me.Gridjobs.Location = New System.Drawing.Point(3, 26)
        Me.Gridjobs.MainView = Me.GridView1
        Me.Gridjobs.MenuManager = Me.BarManager1
        Me.Gridjobs.Name = "Gridjobs"
        Me.Gridjobs.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemPictureEdit2, Me.RepositoryItemProgressBar1})
        Me.Gridjobs.Size = New System.Drawing.Size(721, 407)
        Me.Gridjobs.TabIndex = 5
        Me.Gridjobs.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.Gridjobs
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        Me.RepositoryItemPictureEdit2.ShowMenu = False
        Me.RepositoryItemPictureEdit2.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.RepositoryItemPictureEdit2.ZoomAccelerationFactor = 1.0R
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.btnTransferToVA)
        Me.GroupControl4.Controls.Add(Me.btnAssignAI)
        Me.GroupControl4.Controls.Add(Me.lblFee)
        Me.GroupControl4.Controls.Add(Me.LabelControl3)
        Me.GroupControl4.Controls.Add(Me.txtJobDetailDesc)
        Me.GroupControl4.Controls.Add(Me.lblExpiry)
        Me.GroupControl4.Controls.Add(Me.LabelControl1)
        Me.GroupControl4.Controls.Add(Me.btnFlyNow)
        Me.GroupControl4.Controls.Add(Me.btnAcceptJob)
        Me.GroupControl4.Location = New System.Drawing.Point(5, 7)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(720, 185)
        Me.GroupControl4.TabIndex = 6
        Me.GroupControl4.Text = "Job Details"
        '
        'btnTransferToVA
        '
        Me.btnTransferToVA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTransferToVA.Location = New System.Drawing.Point(482, 146)
        Me.btnTransferToVA.Name = "btnTransferToVA"
        Me.btnTransferToVA.Size = New System.Drawing.Size(112, 33)
        Me.btnTransferToVA.TabIndex = 8
        Me.btnTransferToVA.Text = "Transfer to VA"
        '
        'btnAssignAI
        '
        Me.btnAssignAI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAssignAI.Image = CType(resources.GetObject("btnAssignAI.Image"), System.Drawing.Image)
        Me.btnAssignAI.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnAssignAI.Location = New System.Drawing.Point(134, 146)
        Me.btnAssignAI.Name = "btnAssignAI"
        Me.btnAssignAI.Size = New System.Drawing.Size(100, 33)
        Me.btnAssignAI.TabIndex = 7
        Me.btnAssignAI.Text = "Assign to AI"
        '
        'lblFee
        '
        Me.lblFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFee.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFee.Appearance.Options.UseFont = True
        Me.lblFee.Appearance.Options.UseTextOptions = True
        Me.lblFee.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFee.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblFee.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFee.Location = New System.Drawing.Point(524, 120)
        Me.lblFee.Name = "lblFee"
        Me.lblFee.Size = New System.Drawing.Size(177, 23)
        Me.lblFee.TabIndex = 6
        Me.lblFee.Text = "000,000.00"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Location = New System.Drawing.Point(594, 106)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Job Fee:"
        '
        'txtJobDetailDesc
        '
        Me.txtJobDetailDesc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtJobDetailDesc.Location = New System.Drawing.Point(5, 37)
        Me.txtJobDetailDesc.MenuManager = Me.BarManager1
        Me.txtJobDetailDesc.Name = "txtJobDetailDesc"
        Me.txtJobDetailDesc.Size = New System.Drawing.Size(496, 101)
        Me.txtJobDetailDesc.TabIndex = 4
        '
        'lblExpiry
        '
        Me.lblExpiry.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblExpiry.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpiry.Appearance.Options.UseFont = True
        Me.lblExpiry.Appearance.Options.UseTextOptions = True
        Me.lblExpiry.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblExpiry.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblExpiry.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblExpiry.Location = New System.Drawing.Point(512, 77)
        Me.lblExpiry.Name = "lblExpiry"
        Me.lblExpiry.Size = New System.Drawing.Size(202, 23)
        Me.lblExpiry.TabIndex = 3
        Me.lblExpiry.Text = "00d:00h:00m"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Location = New System.Drawing.Point(594, 58)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Expires In:"
        '
        'btnFlyNow
        '
        Me.btnFlyNow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFlyNow.Image = CType(resources.GetObject("btnFlyNow.Image"), System.Drawing.Image)
        Me.btnFlyNow.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnFlyNow.Location = New System.Drawing.Point(608, 146)
        Me.btnFlyNow.Name = "btnFlyNow"
        Me.btnFlyNow.Size = New System.Drawing.Size(103, 33)
        Me.btnFlyNow.TabIndex = 1
        Me.btnFlyNow.Text = "Fly Now"
        '
        'btnAcceptJob
        '
        Me.btnAcceptJob.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAcceptJob.Image = My.Resources.Resources.check
        Me.btnAcceptJob.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnAcceptJob.Location = New System.Drawing.Point(9, 146)
        Me.btnAcceptJob.Name = "btnAcceptJob"
        Me.btnAcceptJob.Size = New System.Drawing.Size(119, 33)
        Me.btnAcceptJob.TabIndex = 0
        Me.btnAcceptJob.Text = "Accept Job"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridPax)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(725, 657)
        Me.XtraTabPage2.Tag = "Pax"
        Me.XtraTabPage2.Text = "Pax Routes"
        '
        'GridPax
        '
        Me.GridPax.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridPax.Location = New System.Drawing.Point(3, 6)
        Me.GridPax.MainView = Me.GridPaxView
        Me.GridPax.MenuManager = Me.BarManager1
        Me.GridPax.Name = "GridPax"
        Me.GridPax.Size = New System.Drawing.Size(714, 628)
        Me.GridPax.TabIndex = 0
        Me.GridPax.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridPaxView})
        '
        'GridPaxView
        '
        Me.GridPaxView.GridControl = Me.GridPax
        Me.GridPaxView.Name = "GridPaxView"
        Me.GridPaxView.OptionsBehavior.Editable = False
        '
        'tabCommod
        '
        Me.tabCommod.Controls.Add(Me.closedPanel)
        Me.tabCommod.Controls.Add(Me.GroupControl3)
        Me.tabCommod.Controls.Add(Me.GridCommod)
        Me.tabCommod.Name = "tabCommod"
        Me.tabCommod.Size = New System.Drawing.Size(725, 657)
        Me.tabCommod.Tag = "Commod"
        Me.tabCommod.Text = "Commodity Stocks"
        '
        'closedPanel
        '
        Me.closedPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.closedPanel.Controls.Add(Me.lblMarketClosed)
        Me.closedPanel.Location = New System.Drawing.Point(189, 37)
        Me.closedPanel.Name = "closedPanel"
        Me.closedPanel.Size = New System.Drawing.Size(384, 148)
        Me.closedPanel.TabIndex = 5
        Me.closedPanel.Visible = False
        '
        'lblMarketClosed
        '
        Me.lblMarketClosed.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblMarketClosed.Appearance.Options.UseFont = True
        Me.lblMarketClosed.Appearance.Options.UseTextOptions = True
        Me.lblMarketClosed.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMarketClosed.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMarketClosed.Location = New System.Drawing.Point(5, 55)
        Me.lblMarketClosed.Name = "lblMarketClosed"
        Me.lblMarketClosed.Size = New System.Drawing.Size(375, 37)
        Me.lblMarketClosed.TabIndex = 0
        Me.lblMarketClosed.Text = "Market Closed due to Humanitarian Crisis at EGPD"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.txtCommodDesc)
        Me.GroupControl3.Controls.Add(Me.btnCommodSell)
        Me.GroupControl3.Controls.Add(Me.btnCommodBuy)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 465)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(718, 184)
        Me.GroupControl3.TabIndex = 4
        Me.GroupControl3.Text = "Item Details"
        '
        'txtCommodDesc
        '
        Me.txtCommodDesc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCommodDesc.EditValue = "Item Description"
        Me.txtCommodDesc.Location = New System.Drawing.Point(5, 28)
        Me.txtCommodDesc.MenuManager = Me.BarManager1
        Me.txtCommodDesc.Name = "txtCommodDesc"
        Me.txtCommodDesc.Size = New System.Drawing.Size(708, 100)
        Me.txtCommodDesc.TabIndex = 3
        '
        'btnCommodSell
        '
        Me.btnCommodSell.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCommodSell.Location = New System.Drawing.Point(569, 139)
        Me.btnCommodSell.Name = "btnCommodSell"
        Me.btnCommodSell.Size = New System.Drawing.Size(144, 33)
        Me.btnCommodSell.TabIndex = 1
        Me.btnCommodSell.Text = "Sell Item"
        '
        'btnCommodBuy
        '
        Me.btnCommodBuy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCommodBuy.Location = New System.Drawing.Point(5, 139)
        Me.btnCommodBuy.Name = "btnCommodBuy"
        Me.btnCommodBuy.Size = New System.Drawing.Size(144, 33)
        Me.btnCommodBuy.TabIndex = 0
        Me.btnCommodBuy.Text = "Buy Item"
        '
        'GridCommod
        '
        Me.GridCommod.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridCommod.Location = New System.Drawing.Point(3, 4)
        Me.GridCommod.MainView = Me.GridView2
        Me.GridCommod.MenuManager = Me.BarManager1
        Me.GridCommod.Name = "GridCommod"
        Me.GridCommod.Size = New System.Drawing.Size(718, 455)
        Me.GridCommod.TabIndex = 3
        Me.GridCommod.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2, Me.GridView3})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridCommod
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.GridCommod
        Me.GridView3.Name = "GridView3"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.SplitContainerControl3)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(725, 657)
        Me.XtraTabPage5.Tag = "Mission"
        Me.XtraTabPage5.Text = "Missions"
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl3.Horizontal = False
        Me.SplitContainerControl3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        '
        'SplitContainerControl3.Panel1
        '
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.GridMission)
        Me.SplitContainerControl3.Panel1.Text = "Panel1"
        '
        'SplitContainerControl3.Panel2
        '
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.GroupControl5)
        Me.SplitContainerControl3.Panel2.Text = "Panel2"
        Me.SplitContainerControl3.Size = New System.Drawing.Size(725, 657)
        Me.SplitContainerControl3.SplitterPosition = 241
        Me.SplitContainerControl3.TabIndex = 6
        Me.SplitContainerControl3.Text = "SplitContainerControl3"
        '
        'GridMission
        '
        Me.GridMission.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMission.Location = New System.Drawing.Point(0, 0)
        Me.GridMission.MainView = Me.GridView4
        Me.GridMission.MenuManager = Me.BarManager1
        Me.GridMission.Name = "GridMission"
        Me.GridMission.Size = New System.Drawing.Size(725, 409)
        Me.GridMission.TabIndex = 1
        Me.GridMission.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.GridMission
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView4.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.PictureEdit1)
        Me.GroupControl5.Controls.Add(Me.btnCancelMission)
        Me.GroupControl5.Controls.Add(Me.lblMissionNPC)
        Me.GroupControl5.Controls.Add(Me.LabelControl5)
        Me.GroupControl5.Controls.Add(Me.lblMissionFee)
        Me.GroupControl5.Controls.Add(Me.LabelControl4)
        Me.GroupControl5.Controls.Add(Me.lblMissionExpiry)
        Me.GroupControl5.Controls.Add(Me.LabelControl6)
        Me.GroupControl5.Controls.Add(Me.btnSupplyGoods)
        Me.GroupControl5.Controls.Add(Me.btnFlyMission)
        Me.GroupControl5.Controls.Add(Me.btnAcceptMission)
        Me.GroupControl5.Controls.Add(Me.txtMissionDesc)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(725, 241)
        Me.GroupControl5.TabIndex = 5
        Me.GroupControl5.Text = "Mission Details"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit1.Location = New System.Drawing.Point(7, 57)
        Me.PictureEdit1.MenuManager = Me.BarManager1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(130, 130)
        Me.PictureEdit1.TabIndex = 20
        '
        'btnCancelMission
        '
        Me.btnCancelMission.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancelMission.Location = New System.Drawing.Point(328, 203)
        Me.btnCancelMission.Name = "btnCancelMission"
        Me.btnCancelMission.Size = New System.Drawing.Size(118, 33)
        Me.btnCancelMission.TabIndex = 17
        Me.btnCancelMission.Text = "Cancel Mission"
        Me.btnCancelMission.Visible = False
        '
        'lblMissionNPC
        '
        Me.lblMissionNPC.Location = New System.Drawing.Point(56, 35)
        Me.lblMissionNPC.Name = "lblMissionNPC"
        Me.lblMissionNPC.Size = New System.Drawing.Size(31, 13)
        Me.lblMissionNPC.TabIndex = 16
        Me.lblMissionNPC.Text = "Client:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(7, 35)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl5.TabIndex = 15
        Me.LabelControl5.Text = "Client:"
        '
        'lblMissionFee
        '
        Me.lblMissionFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMissionFee.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMissionFee.Appearance.Options.UseFont = True
        Me.lblMissionFee.Appearance.Options.UseTextOptions = True
        Me.lblMissionFee.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMissionFee.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMissionFee.Location = New System.Drawing.Point(533, 119)
        Me.lblMissionFee.Name = "lblMissionFee"
        Me.lblMissionFee.Size = New System.Drawing.Size(186, 25)
        Me.lblMissionFee.TabIndex = 14
        Me.lblMissionFee.Text = "000,000.00"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Location = New System.Drawing.Point(606, 100)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl4.TabIndex = 13
        Me.LabelControl4.Text = "Job Fee:"
        '
        'lblMissionExpiry
        '
        Me.lblMissionExpiry.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMissionExpiry.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMissionExpiry.Appearance.Options.UseFont = True
        Me.lblMissionExpiry.Appearance.Options.UseTextOptions = True
        Me.lblMissionExpiry.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMissionExpiry.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMissionExpiry.Location = New System.Drawing.Point(533, 58)
        Me.lblMissionExpiry.Name = "lblMissionExpiry"
        Me.lblMissionExpiry.Size = New System.Drawing.Size(186, 25)
        Me.lblMissionExpiry.TabIndex = 12
        Me.lblMissionExpiry.Text = "00d:00h:00m"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Location = New System.Drawing.Point(602, 39)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "Expires In:"
        '
        'btnSupplyGoods
        '
        Me.btnSupplyGoods.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSupplyGoods.Location = New System.Drawing.Point(601, 203)
        Me.btnSupplyGoods.Name = "btnSupplyGoods"
        Me.btnSupplyGoods.Size = New System.Drawing.Size(118, 33)
        Me.btnSupplyGoods.TabIndex = 10
        Me.btnSupplyGoods.Text = "Supply Goods"
        '
        'btnFlyMission
        '
        Me.btnFlyMission.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFlyMission.Location = New System.Drawing.Point(166, 203)
        Me.btnFlyMission.Name = "btnFlyMission"
        Me.btnFlyMission.Size = New System.Drawing.Size(118, 33)
        Me.btnFlyMission.TabIndex = 9
        Me.btnFlyMission.Text = "Fly Mission"
        '
        'btnAcceptMission
        '
        Me.btnAcceptMission.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAcceptMission.Location = New System.Drawing.Point(5, 203)
        Me.btnAcceptMission.Name = "btnAcceptMission"
        Me.btnAcceptMission.Size = New System.Drawing.Size(119, 33)
        Me.btnAcceptMission.TabIndex = 8
        Me.btnAcceptMission.Text = "Accept Mission"
        '
        'txtMissionDesc
        '
        Me.txtMissionDesc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMissionDesc.EditValue = "Item Description"
        Me.txtMissionDesc.Location = New System.Drawing.Point(142, 58)
        Me.txtMissionDesc.MenuManager = Me.BarManager1
        Me.txtMissionDesc.Name = "txtMissionDesc"
        Me.txtMissionDesc.Size = New System.Drawing.Size(385, 129)
        Me.txtMissionDesc.TabIndex = 3
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.GroupControl8)
        Me.XtraTabPage4.Controls.Add(Me.GroupControl7)
        Me.XtraTabPage4.Controls.Add(Me.GroupControl6)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(725, 657)
        Me.XtraTabPage4.Tag = "Assets"
        Me.XtraTabPage4.Text = "Aircraft/Pilots/Stocks"
        '
        'GroupControl8
        '
        Me.GroupControl8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl8.Controls.Add(Me.chkStockIncJobItems)
        Me.GroupControl8.Controls.Add(Me.gridStock)
        Me.GroupControl8.Location = New System.Drawing.Point(5, 442)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(707, 207)
        Me.GroupControl8.TabIndex = 1
        Me.GroupControl8.Text = "Stock/Cargo At Airport"
        '
        'chkStockIncJobItems
        '
        Me.chkStockIncJobItems.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkStockIncJobItems.Location = New System.Drawing.Point(589, 24)
        Me.chkStockIncJobItems.MenuManager = Me.BarManager1
        Me.chkStockIncJobItems.Name = "chkStockIncJobItems"
        Me.chkStockIncJobItems.Properties.Caption = "Include Job Items"
        Me.chkStockIncJobItems.Size = New System.Drawing.Size(113, 19)
        Me.chkStockIncJobItems.TabIndex = 2
        '
        'gridStock
        '
        Me.gridStock.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridStock.DataMember = "BaseCargo"
        Me.gridStock.Location = New System.Drawing.Point(5, 49)
        Me.gridStock.MainView = Me.GridView7
        Me.gridStock.MenuManager = Me.BarManager1
        Me.gridStock.Name = "gridStock"
        Me.gridStock.Size = New System.Drawing.Size(697, 153)
        Me.gridStock.TabIndex = 1
        Me.gridStock.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        '
        'GridView7
        '
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBaseCargoId, Me.colBaseCargoICAO, Me.colBaseCargoTypeDesc, Me.colBaseCargoQuantity, Me.colBaseCargoToICAO, Me.colBaseCargoCondition, Me.colBaseCargoType, Me.colBaseCargoJobId})
        Me.GridView7.GridControl = Me.gridStock
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsBehavior.Editable = False
        '
        'colBaseCargoId
        '
        Me.colBaseCargoId.FieldName = "BaseCargoId"
        Me.colBaseCargoId.Name = "colBaseCargoId"
        '
        'colBaseCargoICAO
        '
        Me.colBaseCargoICAO.FieldName = "BaseCargoICAO"
        Me.colBaseCargoICAO.Name = "colBaseCargoICAO"
        '
        'colBaseCargoTypeDesc
        '
        Me.colBaseCargoTypeDesc.Caption = "Commodity"
        Me.colBaseCargoTypeDesc.FieldName = "BaseCargoTypeDesc"
        Me.colBaseCargoTypeDesc.Name = "colBaseCargoTypeDesc"
        Me.colBaseCargoTypeDesc.Visible = True
        Me.colBaseCargoTypeDesc.VisibleIndex = 0
        Me.colBaseCargoTypeDesc.Width = 385
        '
        'colBaseCargoQuantity
        '
        Me.colBaseCargoQuantity.Caption = "Quantity"
        Me.colBaseCargoQuantity.FieldName = "BaseCargoQuantity"
        Me.colBaseCargoQuantity.Name = "colBaseCargoQuantity"
        Me.colBaseCargoQuantity.Visible = True
        Me.colBaseCargoQuantity.VisibleIndex = 1
        Me.colBaseCargoQuantity.Width = 187
        '
        'colBaseCargoToICAO
        '
        Me.colBaseCargoToICAO.Caption = "Destination"
        Me.colBaseCargoToICAO.FieldName = "BaseCargoToICAO"
        Me.colBaseCargoToICAO.Name = "colBaseCargoToICAO"
        Me.colBaseCargoToICAO.Visible = True
        Me.colBaseCargoToICAO.VisibleIndex = 2
        Me.colBaseCargoToICAO.Width = 187
        '
        'colBaseCargoCondition
        '
        Me.colBaseCargoCondition.Caption = "Condition"
        Me.colBaseCargoCondition.FieldName = "BaseCargoCondition"
        Me.colBaseCargoCondition.Name = "colBaseCargoCondition"
        Me.colBaseCargoCondition.Visible = True
        Me.colBaseCargoCondition.VisibleIndex = 3
        Me.colBaseCargoCondition.Width = 189
        '
        'colBaseCargoType
        '
        Me.colBaseCargoType.FieldName = "BaseCargoType"
        Me.colBaseCargoType.Name = "colBaseCargoType"
        '
        'colBaseCargoJobId
        '
        Me.colBaseCargoJobId.FieldName = "BaseCargoJobId"
        Me.colBaseCargoJobId.Name = "colBaseCargoJobId"
        '
        'GroupControl7
        '
        Me.GroupControl7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl7.Controls.Add(Me.gridPilot)
        Me.GroupControl7.Location = New System.Drawing.Point(5, 231)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(707, 205)
        Me.GroupControl7.TabIndex = 1
        Me.GroupControl7.Text = "Pilots At Airport"
        '
        'gridPilot
        '
        Me.gridPilot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridPilot.Location = New System.Drawing.Point(2, 20)
        Me.gridPilot.MainView = Me.GridView6
        Me.gridPilot.MenuManager = Me.BarManager1
        Me.gridPilot.Name = "gridPilot"
        Me.gridPilot.Size = New System.Drawing.Size(703, 183)
        Me.gridPilot.TabIndex = 5
        Me.gridPilot.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPilotId, Me.colPilotName, Me.colPilotFlightMin, Me.colPilotRWMin, Me.colPilotRank, Me.colPilotLocation, Me.colPilotStatus, Me.colPilotLocationId, Me.colPilotJobsCompleted, Me.colPilotJobsFailed, Me.colPilotMaxJobSize, Me.colPilotMaxJobDistance, Me.colPilotMaxPayDay, Me.colPilotMonthlySalary, Me.colPilotPay, Me.colPilotNextPayDay, Me.colPilotPayMissed, Me.colPilotPTime, Me.colPilotPDamage, Me.colPilotPPay, Me.colPilotPRepair, Me.colPilotUD1, Me.colPilotUD2, Me.colPilotUD3, Me.colPilotUD4, Me.colPilotUD5})
        Me.GridView6.GridControl = Me.gridPilot
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsBehavior.Editable = False
        '
        'colPilotId
        '
        Me.colPilotId.FieldName = "PilotId"
        Me.colPilotId.Name = "colPilotId"
        '
        'colPilotName
        '
        Me.colPilotName.Caption = "Name"
        Me.colPilotName.FieldName = "PilotName"
        Me.colPilotName.Name = "colPilotName"
        Me.colPilotName.Visible = True
        Me.colPilotName.VisibleIndex = 0
        Me.colPilotName.Width = 129
        '
        'colPilotFlightMin
        '
        Me.colPilotFlightMin.FieldName = "PilotFlightMin"
        Me.colPilotFlightMin.Name = "colPilotFlightMin"
        '
        'colPilotRWMin
        '
        Me.colPilotRWMin.FieldName = "PilotRWMin"
        Me.colPilotRWMin.Name = "colPilotRWMin"
        '
        'colPilotRank
        '
        Me.colPilotRank.FieldName = "PilotRank"
        Me.colPilotRank.Name = "colPilotRank"
        '
        'colPilotLocation
        '
        Me.colPilotLocation.Caption = "Location"
        Me.colPilotLocation.FieldName = "PilotLocation"
        Me.colPilotLocation.Name = "colPilotLocation"
        Me.colPilotLocation.Visible = True
        Me.colPilotLocation.VisibleIndex = 1
        Me.colPilotLocation.Width = 65
        '
        'colPilotStatus
        '
        Me.colPilotStatus.Caption = "Status"
        Me.colPilotStatus.FieldName = "PilotStatus"
        Me.colPilotStatus.Name = "colPilotStatus"
        Me.colPilotStatus.Visible = True
        Me.colPilotStatus.VisibleIndex = 4
        Me.colPilotStatus.Width = 65
        '
        'colPilotLocationId
        '
        Me.colPilotLocationId.FieldName = "PilotLocationId"
        Me.colPilotLocationId.Name = "colPilotLocationId"
        '
        'colPilotJobsCompleted
        '
        Me.colPilotJobsCompleted.Caption = "Jobs Completed"
        Me.colPilotJobsCompleted.FieldName = "PilotJobsCompleted"
        Me.colPilotJobsCompleted.Name = "colPilotJobsCompleted"
        Me.colPilotJobsCompleted.Visible = True
        Me.colPilotJobsCompleted.VisibleIndex = 2
        Me.colPilotJobsCompleted.Width = 65
        '
        'colPilotJobsFailed
        '
        Me.colPilotJobsFailed.Caption = "Jobs Failed"
        Me.colPilotJobsFailed.FieldName = "PilotJobsFailed"
        Me.colPilotJobsFailed.Name = "colPilotJobsFailed"
        Me.colPilotJobsFailed.Visible = True
        Me.colPilotJobsFailed.VisibleIndex = 3
        Me.colPilotJobsFailed.Width = 65
        '
        'colPilotMaxJobSize
        '
        Me.colPilotMaxJobSize.FieldName = "PilotMaxJobSize"
        Me.colPilotMaxJobSize.Name = "colPilotMaxJobSize"
        '
        'colPilotMaxJobDistance
        '
        Me.colPilotMaxJobDistance.FieldName = "PilotMaxJobDistance"
        Me.colPilotMaxJobDistance.Name = "colPilotMaxJobDistance"
        '
        'colPilotMaxPayDay
        '
        Me.colPilotMaxPayDay.FieldName = "PilotMaxPayDay"
        Me.colPilotMaxPayDay.Name = "colPilotMaxPayDay"
        '
        'colPilotMonthlySalary
        '
        Me.colPilotMonthlySalary.Caption = "Salary"
        Me.colPilotMonthlySalary.DisplayFormat.FormatString = "c2"
        Me.colPilotMonthlySalary.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPilotMonthlySalary.FieldName = "PilotMonthlySalary"
        Me.colPilotMonthlySalary.Name = "colPilotMonthlySalary"
        Me.colPilotMonthlySalary.Visible = True
        Me.colPilotMonthlySalary.VisibleIndex = 5
        Me.colPilotMonthlySalary.Width = 72
        '
        'colPilotPay
        '
        Me.colPilotPay.FieldName = "PilotPay"
        Me.colPilotPay.Name = "colPilotPay"
        '
        'colPilotNextPayDay
        '
        Me.colPilotNextPayDay.FieldName = "PilotNextPayDay"
        Me.colPilotNextPayDay.Name = "colPilotNextPayDay"
        '
        'colPilotPayMissed
        '
        Me.colPilotPayMissed.FieldName = "PilotPayMissed"
        Me.colPilotPayMissed.Name = "colPilotPayMissed"
        '
        'colPilotPTime
        '
        Me.colPilotPTime.FieldName = "PilotPTime"
        Me.colPilotPTime.Name = "colPilotPTime"
        '
        'colPilotPDamage
        '
        Me.colPilotPDamage.FieldName = "PilotPDamage"
        Me.colPilotPDamage.Name = "colPilotPDamage"
        '
        'colPilotPPay
        '
        Me.colPilotPPay.FieldName = "PilotPPay"
        Me.colPilotPPay.Name = "colPilotPPay"
        '
        'colPilotPRepair
        '
        Me.colPilotPRepair.FieldName = "PilotPRepair"
        Me.colPilotPRepair.Name = "colPilotPRepair"
        '
        'colPilotUD1
        '
        Me.colPilotUD1.FieldName = "PilotUD1"
        Me.colPilotUD1.Name = "colPilotUD1"
        '
        'colPilotUD2
        '
        Me.colPilotUD2.FieldName = "PilotUD2"
        Me.colPilotUD2.Name = "colPilotUD2"
        '
        'colPilotUD3
        '
        Me.colPilotUD3.FieldName = "PilotUD3"
        Me.colPilotUD3.Name = "colPilotUD3"
        '
        'colPilotUD4
        '
        Me.colPilotUD4.FieldName = "PilotUD4"
        Me.colPilotUD4.Name = "colPilotUD4"
        '
        'colPilotUD5
        '
        Me.colPilotUD5.FieldName = "PilotUD5"
        Me.colPilotUD5.Name = "colPilotUD5"
        '
        'GroupControl6
        '
        Me.GroupControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl6.Controls.Add(Me.gridFleet)
        Me.GroupControl6.Location = New System.Drawing.Point(5, 5)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(707, 220)
        Me.GroupControl6.TabIndex = 0
        Me.GroupControl6.Text = "Aircraft At Airport"
        '
        'gridFleet
        '
        Me.gridFleet.DataMember = Nothing
        Me.gridFleet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridFleet.Location = New System.Drawing.Point(2, 20)
        Me.gridFleet.MainView = Me.GridView5
        Me.gridFleet.MenuManager = Me.BarManager1
        Me.gridFleet.Name = "gridFleet"
        Me.gridFleet.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit3})
        Me.gridFleet.Size = New System.Drawing.Size(703, 198)
        Me.gridFleet.TabIndex = 5
        Me.gridFleet.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5, Me.GridView8})
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFleetId, Me.colFleetDesc, Me.colFleetRegistry, Me.colFleetFlightSimAircraft, Me.colFleetFlightSimVariation, Me.colFleetStatus, Me.colFleetAircraftId, Me.colFleetEndurance, Me.colFleetCruiseSpeed, Me.colFleetRange, Me.colFleetFuelBurnPerHourLBS, Me.colFleetMTOW, Me.colFleetEmptyWeight, Me.colFleetFuelType, Me.colFleetCargoCapacity, Me.colFleetFuelCapacityLBS, Me.colFleetFuelCurrentLBS, Me.colFleetCondition, Me.colFleetLocation, Me.colFleetTotalPax, Me.colFleetPilotsRequired, Me.colFleetCurrentRoute, Me.colFleetInactive, Me.colFleetConfig, Me.colFleetISFLYING, Me.colFleetImage})
        Me.GridView5.GridControl = Me.gridFleet
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsBehavior.Editable = False
        Me.GridView5.OptionsCustomization.AllowRowSizing = True
        Me.GridView5.OptionsView.RowAutoHeight = True
        '
        'colFleetId
        '
        Me.colFleetId.FieldName = "FleetId"
        Me.colFleetId.Name = "colFleetId"
        '
        'colFleetDesc
        '
        Me.colFleetDesc.Caption = "Description"
        Me.colFleetDesc.FieldName = "FleetDesc"
        Me.colFleetDesc.Name = "colFleetDesc"
        Me.colFleetDesc.Visible = True
        Me.colFleetDesc.VisibleIndex = 0
        '
        'colFleetRegistry
        '
        Me.colFleetRegistry.Caption = "Registry"
        Me.colFleetRegistry.FieldName = "FleetRegistry"
        Me.colFleetRegistry.Name = "colFleetRegistry"
        '
        'colFleetFlightSimAircraft
        '
        Me.colFleetFlightSimAircraft.Caption = "Type"
        Me.colFleetFlightSimAircraft.FieldName = "FleetFlightSimAircraft"
        Me.colFleetFlightSimAircraft.Name = "colFleetFlightSimAircraft"
        '
        'colFleetFlightSimVariation
        '
        Me.colFleetFlightSimVariation.Caption = "Livery"
        Me.colFleetFlightSimVariation.FieldName = "FleetFlightSimVariation"
        Me.colFleetFlightSimVariation.Name = "colFleetFlightSimVariation"
        '
        'colFleetStatus
        '
        Me.colFleetStatus.Caption = "Status"
        Me.colFleetStatus.FieldName = "FleetStatus"
        Me.colFleetStatus.Name = "colFleetStatus"
        '
        'colFleetAircraftId
        '
        Me.colFleetAircraftId.FieldName = "FleetAircraftId"
        Me.colFleetAircraftId.Name = "colFleetAircraftId"
        '
        'colFleetEndurance
        '
        Me.colFleetEndurance.FieldName = "FleetEndurance"
        Me.colFleetEndurance.Name = "colFleetEndurance"
        '
        'colFleetCruiseSpeed
        '
        Me.colFleetCruiseSpeed.FieldName = "FleetCruiseSpeed"
        Me.colFleetCruiseSpeed.Name = "colFleetCruiseSpeed"
        '
        'colFleetRange
        '
        Me.colFleetRange.Caption = "Range"
        Me.colFleetRange.FieldName = "FleetRange"
        Me.colFleetRange.Name = "colFleetRange"
        Me.colFleetRange.Visible = True
        Me.colFleetRange.VisibleIndex = 1
        '
        'colFleetFuelBurnPerHourLBS
        '
        Me.colFleetFuelBurnPerHourLBS.FieldName = "FleetFuelBurnPerHourLBS"
        Me.colFleetFuelBurnPerHourLBS.Name = "colFleetFuelBurnPerHourLBS"
        '
        'colFleetMTOW
        '
        Me.colFleetMTOW.Caption = "MTOW"
        Me.colFleetMTOW.FieldName = "FleetMTOW"
        Me.colFleetMTOW.Name = "colFleetMTOW"
        '
        'colFleetEmptyWeight
        '
        Me.colFleetEmptyWeight.FieldName = "FleetEmptyWeight"
        Me.colFleetEmptyWeight.Name = "colFleetEmptyWeight"
        '
        'colFleetFuelType
        '
        Me.colFleetFuelType.FieldName = "FleetFuelType"
        Me.colFleetFuelType.Name = "colFleetFuelType"
        '
        'colFleetCargoCapacity
        '
        Me.colFleetCargoCapacity.Caption = "Cargo Capacity Lbs"
        Me.colFleetCargoCapacity.FieldName = "FleetCargoCapacity"
        Me.colFleetCargoCapacity.Name = "colFleetCargoCapacity"
        Me.colFleetCargoCapacity.Visible = True
        Me.colFleetCargoCapacity.VisibleIndex = 3
        '
        'colFleetFuelCapacityLBS
        '
        Me.colFleetFuelCapacityLBS.Caption = "Fuel Cap Lbs"
        Me.colFleetFuelCapacityLBS.FieldName = "FleetFuelCapacityLBS"
        Me.colFleetFuelCapacityLBS.Name = "colFleetFuelCapacityLBS"
        '
        'colFleetFuelCurrentLBS
        '
        Me.colFleetFuelCurrentLBS.Caption = "Fuel Current Lbs"
        Me.colFleetFuelCurrentLBS.FieldName = "FleetFuelCurrentLBS"
        Me.colFleetFuelCurrentLBS.Name = "colFleetFuelCurrentLBS"
        '
        'colFleetCondition
        '
        Me.colFleetCondition.Caption = "Condition"
        Me.colFleetCondition.FieldName = "FleetCondition"
        Me.colFleetCondition.Name = "colFleetCondition"
        Me.colFleetCondition.Visible = True
        Me.colFleetCondition.VisibleIndex = 2
        '
        'colFleetLocation
        '
        Me.colFleetLocation.Caption = "Location"
        Me.colFleetLocation.FieldName = "FleetLocation"
        Me.colFleetLocation.Name = "colFleetLocation"
        '
        'colFleetTotalPax
        '
        Me.colFleetTotalPax.Caption = "Pax Seats"
        Me.colFleetTotalPax.FieldName = "FleetTotalPax"
        Me.colFleetTotalPax.Name = "colFleetTotalPax"
        '
        'colFleetPilotsRequired
        '
        Me.colFleetPilotsRequired.Caption = "Pilots Req"
        Me.colFleetPilotsRequired.FieldName = "FleetPilotsRequired"
        Me.colFleetPilotsRequired.Name = "colFleetPilotsRequired"
        '
        'colFleetCurrentRoute
        '
        Me.colFleetCurrentRoute.FieldName = "FleetCurrentRoute"
        Me.colFleetCurrentRoute.Name = "colFleetCurrentRoute"
        '
        'colFleetInactive
        '
        Me.colFleetInactive.Caption = "Inactive"
        Me.colFleetInactive.FieldName = "FleetInactive"
        Me.colFleetInactive.Name = "colFleetInactive"
        '
        'colFleetConfig
        '
        Me.colFleetConfig.Caption = "Config"
        Me.colFleetConfig.FieldName = "FleetConfig"
        Me.colFleetConfig.Name = "colFleetConfig"
        '
        'colFleetISFLYING
        '
        Me.colFleetISFLYING.Caption = "In Flight"
        Me.colFleetISFLYING.FieldName = "FleetISFLYING"
        Me.colFleetISFLYING.Name = "colFleetISFLYING"
        '
        'colFleetImage
        '
        Me.colFleetImage.Caption = "Image"
        Me.colFleetImage.ColumnEdit = Me.RepositoryItemPictureEdit3
        Me.colFleetImage.FieldName = "FleetImage"
        Me.colFleetImage.Name = "colFleetImage"
        '
        'RepositoryItemPictureEdit3
        '
        Me.RepositoryItemPictureEdit3.Name = "RepositoryItemPictureEdit3"
        Me.RepositoryItemPictureEdit3.ShowMenu = False
        Me.RepositoryItemPictureEdit3.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.RepositoryItemPictureEdit3.ZoomAccelerationFactor = 1.0R
        '
        'GridView8
        '
        Me.GridView8.GridControl = Me.gridFleet
        Me.GridView8.Name = "GridView8"
        '
        'tabJAChart
        '
        Me.tabJAChart.Controls.Add(Me.ImageSlider1)
        Me.tabJAChart.Name = "tabJAChart"
        Me.tabJAChart.Size = New System.Drawing.Size(725, 657)
        Me.tabJAChart.Text = "Airport Chart"
        '
        'ImageSlider1
        '
        Me.ImageSlider1.CurrentImageIndex = -1
        Me.ImageSlider1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageSlider1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ImageSlider1.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Stretch
        Me.ImageSlider1.Location = New System.Drawing.Point(0, 0)
        Me.ImageSlider1.Name = "ImageSlider1"
        Me.ImageSlider1.Size = New System.Drawing.Size(725, 657)
        Me.ImageSlider1.TabIndex = 0
        Me.ImageSlider1.Text = "ImageSlider1"
        Me.ImageSlider1.UseDisabledStatePainter = True
        '
        'PartsPage
        '
        Me.PartsPage.Controls.Add(Me.GroupControl9)
        Me.PartsPage.Controls.Add(Me.partsGrid)
        Me.PartsPage.Name = "PartsPage"
        Me.PartsPage.Size = New System.Drawing.Size(725, 657)
        Me.PartsPage.Text = "Parts Shop"
        '
        'GroupControl9
        '
        Me.GroupControl9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl9.Controls.Add(Me.lblPartWeight)
        Me.GroupControl9.Controls.Add(Me.LabelControl7)
        Me.GroupControl9.Controls.Add(Me.lblPartCost)
        Me.GroupControl9.Controls.Add(Me.LabelControl9)
        Me.GroupControl9.Controls.Add(Me.txtPartDetails)
        Me.GroupControl9.Controls.Add(Me.SimpleButton2)
        Me.GroupControl9.Location = New System.Drawing.Point(3, 474)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(714, 166)
        Me.GroupControl9.TabIndex = 5
        Me.GroupControl9.Text = "Item Details"
        '
        'lblPartWeight
        '
        Me.lblPartWeight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPartWeight.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartWeight.Appearance.Options.UseFont = True
        Me.lblPartWeight.Appearance.Options.UseTextOptions = True
        Me.lblPartWeight.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPartWeight.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblPartWeight.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPartWeight.Location = New System.Drawing.Point(527, 87)
        Me.lblPartWeight.Name = "lblPartWeight"
        Me.lblPartWeight.Size = New System.Drawing.Size(182, 23)
        Me.lblPartWeight.TabIndex = 10
        Me.lblPartWeight.Text = "0000"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Location = New System.Drawing.Point(593, 68)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl7.TabIndex = 9
        Me.LabelControl7.Text = "Weight (lbs)"
        '
        'lblPartCost
        '
        Me.lblPartCost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPartCost.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartCost.Appearance.Options.UseFont = True
        Me.lblPartCost.Appearance.Options.UseTextOptions = True
        Me.lblPartCost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPartCost.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblPartCost.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPartCost.Location = New System.Drawing.Point(525, 39)
        Me.lblPartCost.Name = "lblPartCost"
        Me.lblPartCost.Size = New System.Drawing.Size(184, 23)
        Me.lblPartCost.TabIndex = 8
        Me.lblPartCost.Text = "0000"
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Location = New System.Drawing.Point(599, 23)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl9.TabIndex = 7
        Me.LabelControl9.Text = "Part Cost"
        '
        'txtPartDetails
        '
        Me.txtPartDetails.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPartDetails.EditValue = "Item Description"
        Me.txtPartDetails.Location = New System.Drawing.Point(5, 26)
        Me.txtPartDetails.MenuManager = Me.BarManager1
        Me.txtPartDetails.Name = "txtPartDetails"
        Me.txtPartDetails.Size = New System.Drawing.Size(501, 84)
        Me.txtPartDetails.TabIndex = 3
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Location = New System.Drawing.Point(5, 125)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(144, 33)
        Me.SimpleButton2.TabIndex = 0
        Me.SimpleButton2.Text = "Buy Part"
        '
        'partsGrid
        '
        Me.partsGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.partsGrid.Location = New System.Drawing.Point(3, 4)
        Me.partsGrid.MainView = Me.partGridView
        Me.partsGrid.MenuManager = Me.BarManager1
        Me.partsGrid.Name = "partsGrid"
        Me.partsGrid.Size = New System.Drawing.Size(714, 466)
        Me.partsGrid.TabIndex = 0
        Me.partsGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.partGridView})
        '
        'partGridView
        '
        Me.partGridView.GridControl = Me.partsGrid
        Me.partGridView.Name = "partGridView"
        Me.partGridView.OptionsBehavior.Editable = False
        '
        'picZoomOut
        '
        Me.picZoomOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picZoomOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.picZoomOut.EditValue = resources.GetObject("picZoomOut.EditValue")
        Me.picZoomOut.Location = New System.Drawing.Point(9, 615)
        Me.picZoomOut.MenuManager = Me.BarManager1
        Me.picZoomOut.Name = "picZoomOut"
        Me.picZoomOut.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picZoomOut.Properties.Appearance.Options.UseBackColor = True
        Me.picZoomOut.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picZoomOut.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.picZoomOut.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.picZoomOut.Properties.ZoomAccelerationFactor = 1.0R
        Me.picZoomOut.Size = New System.Drawing.Size(40, 44)
        Me.picZoomOut.TabIndex = 5
        Me.picZoomOut.Visible = False
        '
        'picZoomIn
        '
        Me.picZoomIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picZoomIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.picZoomIn.EditValue = resources.GetObject("picZoomIn.EditValue")
        Me.picZoomIn.Location = New System.Drawing.Point(55, 615)
        Me.picZoomIn.MenuManager = Me.BarManager1
        Me.picZoomIn.Name = "picZoomIn"
        Me.picZoomIn.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picZoomIn.Properties.Appearance.Options.UseBackColor = True
        Me.picZoomIn.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picZoomIn.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.picZoomIn.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.picZoomIn.Properties.ZoomAccelerationFactor = 1.0R
        Me.picZoomIn.Size = New System.Drawing.Size(40, 44)
        Me.picZoomIn.TabIndex = 4
        Me.picZoomIn.Visible = False
        '
        'lblZoomLevel
        '
        Me.lblZoomLevel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblZoomLevel.Location = New System.Drawing.Point(408, 662)
        Me.lblZoomLevel.Name = "lblZoomLevel"
        Me.lblZoomLevel.Size = New System.Drawing.Size(73, 13)
        Me.lblZoomLevel.TabIndex = 3
        Me.lblZoomLevel.Text = "Zoom Level: 15"
        Me.lblZoomLevel.Visible = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.chkDrawPilots)
        Me.GroupControl2.Controls.Add(Me.chkPaxRoute)
        Me.GroupControl2.Controls.Add(Me.chkRangeCircles)
        Me.GroupControl2.Controls.Add(Me.chkDrawJobs)
        Me.GroupControl2.Controls.Add(Me.chkDrawMissions)
        Me.GroupControl2.Controls.Add(Me.chkDrawAirports)
        Me.GroupControl2.Controls.Add(Me.lblAirportText)
        Me.GroupControl2.Controls.Add(Me.lblICAO)
        Me.GroupControl2.Location = New System.Drawing.Point(6, 6)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(503, 103)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "Selected Airport"
        '
        'chkDrawPilots
        '
        Me.chkDrawPilots.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDrawPilots.EditValue = True
        Me.chkDrawPilots.Location = New System.Drawing.Point(284, 75)
        Me.chkDrawPilots.MenuManager = Me.BarManager1
        Me.chkDrawPilots.Name = "chkDrawPilots"
        Me.chkDrawPilots.Properties.Caption = "Draw Fleet/Pilots"
        Me.chkDrawPilots.Size = New System.Drawing.Size(104, 19)
        Me.chkDrawPilots.TabIndex = 9
        '
        'chkPaxRoute
        '
        Me.chkPaxRoute.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPaxRoute.Location = New System.Drawing.Point(284, 59)
        Me.chkPaxRoute.MenuManager = Me.BarManager1
        Me.chkPaxRoute.Name = "chkPaxRoute"
        Me.chkPaxRoute.Properties.Caption = "Draw Pax Routes"
        Me.chkPaxRoute.Size = New System.Drawing.Size(104, 19)
        Me.chkPaxRoute.TabIndex = 8
        '
        'chkRangeCircles
        '
        Me.chkRangeCircles.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkRangeCircles.EditValue = True
        Me.chkRangeCircles.Location = New System.Drawing.Point(284, 42)
        Me.chkRangeCircles.MenuManager = Me.BarManager1
        Me.chkRangeCircles.Name = "chkRangeCircles"
        Me.chkRangeCircles.Properties.Caption = "Range Circles"
        Me.chkRangeCircles.Size = New System.Drawing.Size(104, 19)
        Me.chkRangeCircles.TabIndex = 7
        '
        'chkDrawJobs
        '
        Me.chkDrawJobs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDrawJobs.EditValue = True
        Me.chkDrawJobs.Location = New System.Drawing.Point(394, 42)
        Me.chkDrawJobs.MenuManager = Me.BarManager1
        Me.chkDrawJobs.Name = "chkDrawJobs"
        Me.chkDrawJobs.Properties.Caption = "Draw Jobs"
        Me.chkDrawJobs.Size = New System.Drawing.Size(104, 19)
        Me.chkDrawJobs.TabIndex = 6
        '
        'chkDrawMissions
        '
        Me.chkDrawMissions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDrawMissions.EditValue = True
        Me.chkDrawMissions.Location = New System.Drawing.Point(394, 59)
        Me.chkDrawMissions.MenuManager = Me.BarManager1
        Me.chkDrawMissions.Name = "chkDrawMissions"
        Me.chkDrawMissions.Properties.Caption = "Draw Missions"
        Me.chkDrawMissions.Size = New System.Drawing.Size(104, 19)
        Me.chkDrawMissions.TabIndex = 5
        '
        'chkDrawAirports
        '
        Me.chkDrawAirports.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDrawAirports.Location = New System.Drawing.Point(394, 75)
        Me.chkDrawAirports.MenuManager = Me.BarManager1
        Me.chkDrawAirports.Name = "chkDrawAirports"
        Me.chkDrawAirports.Properties.Caption = "Draw Airports"
        Me.chkDrawAirports.Size = New System.Drawing.Size(104, 19)
        Me.chkDrawAirports.TabIndex = 4
        '
        'lblAirportText
        '
        Me.lblAirportText.Location = New System.Drawing.Point(10, 78)
        Me.lblAirportText.Name = "lblAirportText"
        Me.lblAirportText.Size = New System.Drawing.Size(155, 13)
        Me.lblAirportText.TabIndex = 2
        Me.lblAirportText.Text = "Click an airport/base on the map"
        '
        'lblICAO
        '
        Me.lblICAO.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblICAO.Appearance.Options.UseFont = True
        Me.lblICAO.Location = New System.Drawing.Point(10, 49)
        Me.lblICAO.Name = "lblICAO"
        Me.lblICAO.Size = New System.Drawing.Size(172, 23)
        Me.lblICAO.TabIndex = 1
        Me.lblICAO.Text = "Choose an Airport"
        '
        'myMap
        '
        Me.myMap.Bearing = 0!
        Me.myMap.CanDragMap = True
        Me.myMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myMap.EmptyTileColor = System.Drawing.Color.Navy
        Me.myMap.GrayScaleMode = False
        Me.myMap.HelperLineOption = GMap.NET.WindowsForms.HelperLineOptions.DontShow
        Me.myMap.LevelsKeepInMemmory = 5
        Me.myMap.Location = New System.Drawing.Point(0, 0)
        Me.myMap.MarkersEnabled = True
        Me.myMap.MaxZoom = 2
        Me.myMap.MinZoom = 2
        Me.myMap.MouseWheelZoomEnabled = True
        Me.myMap.MouseWheelZoomType = GMap.NET.MouseWheelZoomType.MousePositionWithoutCenter
        Me.myMap.Name = "myMap"
        Me.myMap.NegativeMode = False
        Me.myMap.PolygonsEnabled = True
        Me.myMap.RetryLoadTile = 0
        Me.myMap.RoutesEnabled = True
        Me.myMap.ScaleMode = GMap.NET.WindowsForms.ScaleModes.Integer
        Me.myMap.SelectedAreaFillColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.myMap.ShowTileGridLines = False
        Me.myMap.Size = New System.Drawing.Size(534, 685)
        Me.myMap.TabIndex = 1
        Me.myMap.Zoom = 0R
        '
        'timerExpiryDisplay
        '
        Me.timerExpiryDisplay.Interval = 30000
        '
        'timer_HideExpiredJobs
        '
        Me.timer_HideExpiredJobs.Enabled = True
        Me.timer_HideExpiredJobs.Interval = 60000
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(18, 18)
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'AI_InFlight_Timer
        '
        Me.AI_InFlight_Timer.Interval = 60000
        '
        'InitalMapDraw
        '
        Me.InitalMapDraw.Enabled = True
        Me.InitalMapDraw.Interval = 500
        '
        'frmAirportOverview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1299, 711)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAirportOverview"
        Me.Text = "Overview Map"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.Gridjobs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.txtJobDetailDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridPax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridPaxView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCommod.ResumeLayout(False)
        CType(Me.closedPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.closedPanel.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.txtCommodDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridCommod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.ResumeLayout(False)
        CType(Me.GridMission, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMissionDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.chkStockIncJobItems.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.gridPilot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.gridFleet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabJAChart.ResumeLayout(False)
        CType(Me.ImageSlider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PartsPage.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        Me.GroupControl9.PerformLayout()
        CType(Me.txtPartDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.partsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.partGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picZoomOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picZoomIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.chkDrawPilots.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPaxRoute.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRangeCircles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDrawJobs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDrawMissions.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDrawAirports.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
