Partial Class frmPersonal
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode3 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim XyDiagram4 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView3 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim LineSeriesView4 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPersonal))
        Me.PersonalAccHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayerDataSet = New AirHauler2.playerDataSet()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar4 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar5 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabFinance = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl4 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.lblMisComp = New DevExpress.XtraEditors.LabelControl()
        Me.lblPaxComp = New DevExpress.XtraEditors.LabelControl()
        Me.lblCargoComp = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.lblRank = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.btnChangeName = New DevExpress.XtraEditors.SimpleButton()
        Me.lblHandle = New DevExpress.XtraEditors.LabelControl()
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCash = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.PersonalLedgerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPLedgerId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLedgerAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLedgerDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLedgerDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLedgerQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ChartControl4 = New DevExpress.XtraCharts.ChartControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabFleet = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LoadUnloadCargoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetEditRegistryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TransferToCompanyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FleetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFleetId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetRegistry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetFlightSimAircraft = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetFlightSimVariation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetRange = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetMTOW = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetCargoCapacity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetFuelCapacityLBS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetFuelCurrentLBS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFleetCondition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.colFleetLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.txtInsuranceDue = New DevExpress.XtraEditors.LabelControl()
        Me.btnInsurance = New DevExpress.XtraEditors.SimpleButton()
        Me.lblInsurance = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSeatConfig = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNextDue = New DevExpress.XtraEditors.LabelControl()
        Me.txtRentalCost = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblFuelCap = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCargoCap = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.lblRange = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.lblPaxSeats = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblConfig = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.btnConfigChange = New DevExpress.XtraEditors.SimpleButton()
        Me.btnChangeSeats = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.btnPayFine = New DevExpress.XtraEditors.SimpleButton()
        Me.lblImpounded = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCondition = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblAnnual = New DevExpress.XtraEditors.LabelControl()
        Me.lbl100 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl50 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.btnLoadCargo = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl7 = New DevExpress.XtraGrid.GridControl()
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.myMap = New GMap.NET.WindowsForms.GMapControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.lblTT = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.PilotLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAircraftDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFromICAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colToICAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTOTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTDTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTOFuel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTDFuel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxAlt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxPitch = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxRoll = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinGExceeded = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxGExceeded = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStall = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOverspeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLandingDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGearDown = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSurface = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSurfaceDamage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLandingDamage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVSI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPitch = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoll = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHeading = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWindspeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWindDirection = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaxSat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumPax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuration = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsPax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCargoOnboard = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftFSType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftManufacturer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabVisit = New DevExpress.XtraTab.XtraTabPage()
        Me.lblVisited = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl6 = New DevExpress.XtraGrid.GridControl()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabAchieve = New DevExpress.XtraTab.XtraTabPage()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup1 = New DevExpress.XtraEditors.TileGroup()
        Me.PilotLogTableAdapter = New AirHauler2.playerDataSetTableAdapters.PilotLogTableAdapter()
        Me.FleetTableAdapter = New AirHauler2.playerDataSetTableAdapters.FleetTableAdapter()
        Me.PersonalAccHistoryTableAdapter = New AirHauler2.playerDataSetTableAdapters.PersonalAccHistoryTableAdapter()
        Me.PersonalLedgerTableAdapter = New AirHauler2.playerDataSetTableAdapters.PersonalLedgerTableAdapter()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        CType(Me.PersonalAccHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabFinance.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.SplitContainerControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl4.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonalLedgerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabFleet.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.FleetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GridControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PilotLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabVisit.SuspendLayout()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAchieve.SuspendLayout()
        Me.SuspendLayout()
        '
        'PersonalAccHistoryBindingSource
        '
        Me.PersonalAccHistoryBindingSource.DataMember = "PersonalAccHistory"
        Me.PersonalAccHistoryBindingSource.DataSource = Me.PlayerDataSet
        '
        'PlayerDataSet
        '
        Me.PlayerDataSet.DataSetName = "playerDataSet"
        Me.PlayerDataSet.EnforceConstraints = False
        Me.PlayerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3, Me.Bar4, Me.Bar5})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl3)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9})
        Me.BarManager1.MaxItemId = 9
        '
        'Bar3
        '
        Me.Bar3.BarName = "Custom 2"
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar3.FloatLocation = New System.Drawing.Point(29, -868)
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7)})
        Me.Bar3.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar3.Text = "Custom 2"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Refresh"
        Me.BarButtonItem6.Id = 5
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Transfer To Company"
        Me.BarButtonItem9.Id = 8
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Sell Aircraft"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Paint Shop"
        Me.BarButtonItem7.Id = 6
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(856, 29)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'Bar4
        '
        Me.Bar4.BarName = "Custom 3"
        Me.Bar4.DockCol = 0
        Me.Bar4.DockRow = 0
        Me.Bar4.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8)})
        Me.Bar4.Offset = 1
        Me.Bar4.StandaloneBarDockControl = Me.StandaloneBarDockControl2
        Me.Bar4.Text = "Custom 3"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Refresh"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Clear Log"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Export"
        Me.BarButtonItem8.Id = 7
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'StandaloneBarDockControl2
        '
        Me.StandaloneBarDockControl2.AutoSize = True
        Me.StandaloneBarDockControl2.CausesValidation = False
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Size = New System.Drawing.Size(1002, 29)
        Me.StandaloneBarDockControl2.Text = "StandaloneBarDockControl2"
        '
        'Bar5
        '
        Me.Bar5.BarName = "Custom 4"
        Me.Bar5.DockCol = 0
        Me.Bar5.DockRow = 0
        Me.Bar5.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5)})
        Me.Bar5.StandaloneBarDockControl = Me.StandaloneBarDockControl3
        Me.Bar5.Text = "Custom 4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Refresh"
        Me.BarButtonItem5.Id = 4
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'StandaloneBarDockControl3
        '
        Me.StandaloneBarDockControl3.AutoSize = True
        Me.StandaloneBarDockControl3.CausesValidation = False
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl3.Manager = Me.BarManager1
        Me.StandaloneBarDockControl3.Name = "StandaloneBarDockControl3"
        Me.StandaloneBarDockControl3.Size = New System.Drawing.Size(1002, 29)
        Me.StandaloneBarDockControl3.Text = "StandaloneBarDockControl3"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1019, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 592)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1019, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 592)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1019, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 592)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Refresh"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 5)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabFinance
        Me.XtraTabControl1.Size = New System.Drawing.Size(1008, 583)
        Me.XtraTabControl1.TabIndex = 4
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabFinance, Me.tabFleet, Me.XtraTabPage3, Me.tabVisit, Me.tabAchieve})
        '
        'tabFinance
        '
        Me.tabFinance.Controls.Add(Me.SplitContainerControl1)
        Me.tabFinance.Name = "tabFinance"
        Me.tabFinance.Size = New System.Drawing.Size(1002, 555)
        Me.tabFinance.Text = "Personal Finance"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.SplitContainerControl4)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1002, 555)
        Me.SplitContainerControl1.SplitterPosition = 374
        Me.SplitContainerControl1.TabIndex = 5
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'SplitContainerControl4
        '
        Me.SplitContainerControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl4.Horizontal = False
        Me.SplitContainerControl4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl4.Name = "SplitContainerControl4"
        Me.SplitContainerControl4.Panel1.Controls.Add(Me.GroupControl3)
        Me.SplitContainerControl4.Panel1.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl4.Panel1.Text = "Panel1"
        Me.SplitContainerControl4.Panel2.Controls.Add(Me.ChartControl4)
        Me.SplitContainerControl4.Panel2.Text = "Panel2"
        Me.SplitContainerControl4.Size = New System.Drawing.Size(623, 555)
        Me.SplitContainerControl4.SplitterPosition = 410
        Me.SplitContainerControl4.TabIndex = 0
        Me.SplitContainerControl4.Text = "SplitContainerControl4"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.LabelControl23)
        Me.GroupControl3.Controls.Add(Me.LabelControl13)
        Me.GroupControl3.Controls.Add(Me.lblMisComp)
        Me.GroupControl3.Controls.Add(Me.lblPaxComp)
        Me.GroupControl3.Controls.Add(Me.lblCargoComp)
        Me.GroupControl3.Controls.Add(Me.LabelControl22)
        Me.GroupControl3.Controls.Add(Me.LabelControl21)
        Me.GroupControl3.Controls.Add(Me.LabelControl20)
        Me.GroupControl3.Controls.Add(Me.lblRank)
        Me.GroupControl3.Controls.Add(Me.LabelControl16)
        Me.GroupControl3.Controls.Add(Me.btnChangeName)
        Me.GroupControl3.Controls.Add(Me.lblHandle)
        Me.GroupControl3.Controls.Add(Me.lblName)
        Me.GroupControl3.Controls.Add(Me.LabelControl14)
        Me.GroupControl3.Controls.Add(Me.lblCash)
        Me.GroupControl3.Controls.Add(Me.LabelControl10)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(617, 161)
        Me.GroupControl3.TabIndex = 4
        Me.GroupControl3.Text = "Personal Info"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(15, 44)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl23.TabIndex = 28
        Me.LabelControl23.Text = "Pilot Name:"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(15, 44)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl13.TabIndex = 27
        Me.LabelControl13.Text = "Pilot Name:"
        '
        'lblMisComp
        '
        Me.lblMisComp.Location = New System.Drawing.Point(118, 94)
        Me.lblMisComp.Name = "lblMisComp"
        Me.lblMisComp.Size = New System.Drawing.Size(6, 13)
        Me.lblMisComp.TabIndex = 26
        Me.lblMisComp.Text = "0"
        '
        'lblPaxComp
        '
        Me.lblPaxComp.Location = New System.Drawing.Point(367, 94)
        Me.lblPaxComp.Name = "lblPaxComp"
        Me.lblPaxComp.Size = New System.Drawing.Size(6, 13)
        Me.lblPaxComp.TabIndex = 25
        Me.lblPaxComp.Text = "0"
        '
        'lblCargoComp
        '
        Me.lblCargoComp.Location = New System.Drawing.Point(367, 68)
        Me.lblCargoComp.Name = "lblCargoComp"
        Me.lblCargoComp.Size = New System.Drawing.Size(6, 13)
        Me.lblCargoComp.TabIndex = 24
        Me.lblCargoComp.Text = "0"
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(15, 94)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(97, 13)
        Me.LabelControl22.TabIndex = 23
        Me.LabelControl22.Text = "Missions Completed:"
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(237, 94)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(101, 13)
        Me.LabelControl21.TabIndex = 22
        Me.LabelControl21.Text = "Pax Jobs Completed:"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(237, 68)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(112, 13)
        Me.LabelControl20.TabIndex = 21
        Me.LabelControl20.Text = "Cargo Jobs Completed:"
        '
        'lblRank
        '
        Me.lblRank.Location = New System.Drawing.Point(81, 68)
        Me.lblRank.Name = "lblRank"
        Me.lblRank.Size = New System.Drawing.Size(72, 13)
        Me.lblRank.TabIndex = 20
        Me.lblRank.Text = "LabelControl15"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(15, 68)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl16.TabIndex = 19
        Me.LabelControl16.Text = "Rank:"
        '
        'btnChangeName
        '
        Me.btnChangeName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChangeName.Location = New System.Drawing.Point(513, 35)
        Me.btnChangeName.Name = "btnChangeName"
        Me.btnChangeName.Size = New System.Drawing.Size(89, 31)
        Me.btnChangeName.TabIndex = 18
        Me.btnChangeName.Text = "Change Name"
        '
        'lblHandle
        '
        Me.lblHandle.Location = New System.Drawing.Point(367, 44)
        Me.lblHandle.Name = "lblHandle"
        Me.lblHandle.Size = New System.Drawing.Size(72, 13)
        Me.lblHandle.TabIndex = 17
        Me.lblHandle.Text = "LabelControl15"
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(81, 44)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(72, 13)
        Me.lblName.TabIndex = 16
        Me.lblName.Text = "LabelControl15"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(237, 44)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl14.TabIndex = 15
        Me.LabelControl14.Text = "Pilot Handle:"
        '
        'lblCash
        '
        Me.lblCash.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCash.Appearance.Options.UseFont = True
        Me.lblCash.Location = New System.Drawing.Point(179, 120)
        Me.lblCash.Name = "lblCash"
        Me.lblCash.Size = New System.Drawing.Size(39, 25)
        Me.lblCash.TabIndex = 13
        Me.lblCash.Text = "0.00"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(15, 120)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(138, 25)
        Me.LabelControl10.TabIndex = 12
        Me.LabelControl10.Text = "Personal Cash:"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataSource = Me.PersonalLedgerBindingSource
        GridLevelNode3.RelationName = "Level1"
        Me.GridControl2.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode3})
        Me.GridControl2.Location = New System.Drawing.Point(3, 170)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.MenuManager = Me.BarManager1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(617, 232)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'PersonalLedgerBindingSource
        '
        Me.PersonalLedgerBindingSource.DataMember = "PersonalLedger"
        Me.PersonalLedgerBindingSource.DataSource = Me.PlayerDataSet
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPLedgerId, Me.colPLedgerAmount, Me.colPLedgerDescription, Me.colPLedgerDate, Me.colPLedgerQuantity})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPLedgerDate, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colPLedgerId
        '
        Me.colPLedgerId.FieldName = "PLedgerId"
        Me.colPLedgerId.Name = "colPLedgerId"
        '
        'colPLedgerAmount
        '
        Me.colPLedgerAmount.Caption = "Amount"
        Me.colPLedgerAmount.DisplayFormat.FormatString = "c2"
        Me.colPLedgerAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLedgerAmount.FieldName = "PLedgerAmount"
        Me.colPLedgerAmount.Name = "colPLedgerAmount"
        Me.colPLedgerAmount.Visible = True
        Me.colPLedgerAmount.VisibleIndex = 1
        Me.colPLedgerAmount.Width = 158
        '
        'colPLedgerDescription
        '
        Me.colPLedgerDescription.Caption = "Description"
        Me.colPLedgerDescription.FieldName = "PLedgerDescription"
        Me.colPLedgerDescription.Name = "colPLedgerDescription"
        Me.colPLedgerDescription.Visible = True
        Me.colPLedgerDescription.VisibleIndex = 2
        Me.colPLedgerDescription.Width = 373
        '
        'colPLedgerDate
        '
        Me.colPLedgerDate.Caption = "Date"
        Me.colPLedgerDate.FieldName = "PLedgerDate"
        Me.colPLedgerDate.Name = "colPLedgerDate"
        Me.colPLedgerDate.Visible = True
        Me.colPLedgerDate.VisibleIndex = 0
        Me.colPLedgerDate.Width = 163
        '
        'colPLedgerQuantity
        '
        Me.colPLedgerQuantity.Caption = "Quantity"
        Me.colPLedgerQuantity.FieldName = "PLedgerQuantity"
        Me.colPLedgerQuantity.Name = "colPLedgerQuantity"
        Me.colPLedgerQuantity.Visible = True
        Me.colPLedgerQuantity.VisibleIndex = 3
        Me.colPLedgerQuantity.Width = 135
        '
        'ChartControl4
        '
        Me.ChartControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChartControl4.DataBindings = Nothing
        Me.ChartControl4.DataSource = Me.PlayerDataSet.AI_Detail
        XyDiagram4.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram4.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram4.AxisY.WholeRange.AlwaysShowZeroLevel = False
        Me.ChartControl4.Diagram = XyDiagram4
        Me.ChartControl4.Legend.Name = "Default Legend"
        Me.ChartControl4.Location = New System.Drawing.Point(3, 5)
        Me.ChartControl4.Name = "ChartControl4"
        Series2.ArgumentDataMember = "PersonalAccHistoryTimestamp"
        Series2.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series2.DataSource = Me.PersonalAccHistoryBindingSource
        Series2.Name = "Cash"
        Series2.ValueDataMembersSerializable = "PersonalAccHistoryCash"
        Series2.View = LineSeriesView3
        Me.ChartControl4.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series2}
        Me.ChartControl4.SeriesTemplate.View = LineSeriesView4
        Me.ChartControl4.Size = New System.Drawing.Size(617, 112)
        Me.ChartControl4.TabIndex = 1
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(5, 10)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(153, 48)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "Add New Type Rating"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(5, 75)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(362, 476)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'tabFleet
        '
        Me.tabFleet.Controls.Add(Me.SplitContainerControl2)
        Me.tabFleet.Name = "tabFleet"
        Me.tabFleet.Size = New System.Drawing.Size(1002, 555)
        Me.tabFleet.Text = "Personal Fleet"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.SplitContainerControl3)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.myMap)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1004, 555)
        Me.SplitContainerControl2.SplitterPosition = 856
        Me.SplitContainerControl2.TabIndex = 15
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl3.Horizontal = False
        Me.SplitContainerControl3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.StandaloneBarDockControl1)
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.GridControl3)
        Me.SplitContainerControl3.Panel1.Text = "Panel1"
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.XtraTabControl2)
        Me.SplitContainerControl3.Panel2.Text = "Panel2"
        Me.SplitContainerControl3.Size = New System.Drawing.Size(856, 555)
        Me.SplitContainerControl3.SplitterPosition = 350
        Me.SplitContainerControl3.TabIndex = 9
        Me.SplitContainerControl3.Text = "SplitContainerControl3"
        '
        'GridControl3
        '
        Me.GridControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl3.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl3.DataMember = Nothing
        Me.GridControl3.DataSource = Me.FleetBindingSource
        Me.GridControl3.Location = New System.Drawing.Point(0, 32)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.MenuManager = Me.BarManager1
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemProgressBar1})
        Me.GridControl3.Size = New System.Drawing.Size(856, 158)
        Me.GridControl3.TabIndex = 4
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3, Me.GridView4})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadUnloadCargoToolStripMenuItem, Me.SetEditRegistryToolStripMenuItem, Me.ToolStripSeparator1, Me.TransferToCompanyToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(185, 76)
        '
        'LoadUnloadCargoToolStripMenuItem
        '
        Me.LoadUnloadCargoToolStripMenuItem.Name = "LoadUnloadCargoToolStripMenuItem"
        Me.LoadUnloadCargoToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.LoadUnloadCargoToolStripMenuItem.Text = "Load/Unload Cargo"
        '
        'SetEditRegistryToolStripMenuItem
        '
        Me.SetEditRegistryToolStripMenuItem.Name = "SetEditRegistryToolStripMenuItem"
        Me.SetEditRegistryToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SetEditRegistryToolStripMenuItem.Text = "Set/Edit Registry"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(181, 6)
        '
        'TransferToCompanyToolStripMenuItem
        '
        Me.TransferToCompanyToolStripMenuItem.Name = "TransferToCompanyToolStripMenuItem"
        Me.TransferToCompanyToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.TransferToCompanyToolStripMenuItem.Text = "Transfer to Company"
        '
        'FleetBindingSource
        '
        Me.FleetBindingSource.DataMember = "Fleet"
        Me.FleetBindingSource.DataSource = Me.PlayerDataSet
        Me.FleetBindingSource.Filter = "FleetPersonal <> 0"
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFleetId, Me.colFleetDesc, Me.colFleetRegistry, Me.colFleetFlightSimAircraft, Me.colFleetFlightSimVariation, Me.colFleetStatus, Me.colFleetRange, Me.colFleetMTOW, Me.colFleetCargoCapacity, Me.colFleetFuelCapacityLBS, Me.colFleetFuelCurrentLBS, Me.colFleetCondition, Me.colFleetLocation})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsCustomization.AllowRowSizing = True
        Me.GridView3.OptionsView.RowAutoHeight = True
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
        Me.colFleetRegistry.Visible = True
        Me.colFleetRegistry.VisibleIndex = 1
        '
        'colFleetFlightSimAircraft
        '
        Me.colFleetFlightSimAircraft.Caption = "Type"
        Me.colFleetFlightSimAircraft.FieldName = "FleetFlightSimAircraft"
        Me.colFleetFlightSimAircraft.Name = "colFleetFlightSimAircraft"
        Me.colFleetFlightSimAircraft.Visible = True
        Me.colFleetFlightSimAircraft.VisibleIndex = 2
        '
        'colFleetFlightSimVariation
        '
        Me.colFleetFlightSimVariation.Caption = "Livery"
        Me.colFleetFlightSimVariation.FieldName = "FleetFlightSimVariation"
        Me.colFleetFlightSimVariation.Name = "colFleetFlightSimVariation"
        Me.colFleetFlightSimVariation.Visible = True
        Me.colFleetFlightSimVariation.VisibleIndex = 3
        '
        'colFleetStatus
        '
        Me.colFleetStatus.Caption = "Status"
        Me.colFleetStatus.FieldName = "FleetStatus"
        Me.colFleetStatus.Name = "colFleetStatus"
        Me.colFleetStatus.Visible = True
        Me.colFleetStatus.VisibleIndex = 4
        '
        'colFleetRange
        '
        Me.colFleetRange.Caption = "Range"
        Me.colFleetRange.FieldName = "FleetRange"
        Me.colFleetRange.Name = "colFleetRange"
        Me.colFleetRange.Visible = True
        Me.colFleetRange.VisibleIndex = 5
        '
        'colFleetMTOW
        '
        Me.colFleetMTOW.Caption = "MTOW"
        Me.colFleetMTOW.FieldName = "FleetMTOW"
        Me.colFleetMTOW.Name = "colFleetMTOW"
        Me.colFleetMTOW.Visible = True
        Me.colFleetMTOW.VisibleIndex = 6
        '
        'colFleetCargoCapacity
        '
        Me.colFleetCargoCapacity.Caption = "Cargo Capacity Lbs"
        Me.colFleetCargoCapacity.FieldName = "FleetCargoCapacity"
        Me.colFleetCargoCapacity.Name = "colFleetCargoCapacity"
        Me.colFleetCargoCapacity.Visible = True
        Me.colFleetCargoCapacity.VisibleIndex = 11
        '
        'colFleetFuelCapacityLBS
        '
        Me.colFleetFuelCapacityLBS.Caption = "Fuel Cap Lbs"
        Me.colFleetFuelCapacityLBS.FieldName = "FleetFuelCapacityLBS"
        Me.colFleetFuelCapacityLBS.Name = "colFleetFuelCapacityLBS"
        Me.colFleetFuelCapacityLBS.Visible = True
        Me.colFleetFuelCapacityLBS.VisibleIndex = 7
        '
        'colFleetFuelCurrentLBS
        '
        Me.colFleetFuelCurrentLBS.Caption = "Fuel Current Lbs"
        Me.colFleetFuelCurrentLBS.FieldName = "FleetFuelCurrentLBS"
        Me.colFleetFuelCurrentLBS.Name = "colFleetFuelCurrentLBS"
        Me.colFleetFuelCurrentLBS.Visible = True
        Me.colFleetFuelCurrentLBS.VisibleIndex = 8
        '
        'colFleetCondition
        '
        Me.colFleetCondition.Caption = "Condition"
        Me.colFleetCondition.ColumnEdit = Me.RepositoryItemProgressBar1
        Me.colFleetCondition.FieldName = "FleetCondition"
        Me.colFleetCondition.Name = "colFleetCondition"
        Me.colFleetCondition.Visible = True
        Me.colFleetCondition.VisibleIndex = 9
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        Me.RepositoryItemProgressBar1.ShowTitle = True
        '
        'colFleetLocation
        '
        Me.colFleetLocation.Caption = "Location"
        Me.colFleetLocation.FieldName = "FleetLocation"
        Me.colFleetLocation.Name = "colFleetLocation"
        Me.colFleetLocation.Visible = True
        Me.colFleetLocation.VisibleIndex = 10
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.ShowMenu = False
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.GridControl3
        Me.GridView4.Name = "GridView4"
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl2.Size = New System.Drawing.Size(856, 350)
        Me.XtraTabControl2.TabIndex = 0
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.Controls.Add(Me.btnLoadCargo)
        Me.XtraTabPage1.Controls.Add(Me.SimpleButton6)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(850, 322)
        Me.XtraTabPage1.Text = "Aircraft Details"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.txtInsuranceDue)
        Me.GroupControl1.Controls.Add(Me.btnInsurance)
        Me.GroupControl1.Controls.Add(Me.lblInsurance)
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.txtSeatConfig)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.txtNextDue)
        Me.GroupControl1.Controls.Add(Me.txtRentalCost)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.lblFuelCap)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.lblCargoCap)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.lblRange)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.lblPaxSeats)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.lblConfig)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.btnConfigChange)
        Me.GroupControl1.Controls.Add(Me.btnChangeSeats)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 59)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(529, 263)
        Me.GroupControl1.TabIndex = 13
        Me.GroupControl1.Text = "Aircraft Information"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(13, 214)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl17.TabIndex = 42
        Me.LabelControl17.Text = "Due"
        '
        'txtInsuranceDue
        '
        Me.txtInsuranceDue.Location = New System.Drawing.Point(155, 214)
        Me.txtInsuranceDue.Name = "txtInsuranceDue"
        Me.txtInsuranceDue.Size = New System.Drawing.Size(44, 13)
        Me.txtInsuranceDue.TabIndex = 41
        Me.txtInsuranceDue.Text = "1/1/1000"
        '
        'btnInsurance
        '
        Me.btnInsurance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInsurance.Location = New System.Drawing.Point(394, 203)
        Me.btnInsurance.Name = "btnInsurance"
        Me.btnInsurance.Size = New System.Drawing.Size(117, 24)
        Me.btnInsurance.TabIndex = 40
        Me.btnInsurance.Text = "Take/cancel Insurance"
        '
        'lblInsurance
        '
        Me.lblInsurance.Location = New System.Drawing.Point(155, 196)
        Me.lblInsurance.Name = "lblInsurance"
        Me.lblInsurance.Size = New System.Drawing.Size(22, 13)
        Me.lblInsurance.TabIndex = 39
        Me.lblInsurance.Text = "50.0"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(13, 196)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(91, 13)
        Me.LabelControl19.TabIndex = 38
        Me.LabelControl19.Text = "Insurance Premium"
        '
        'txtSeatConfig
        '
        Me.txtSeatConfig.Location = New System.Drawing.Point(203, 166)
        Me.txtSeatConfig.Name = "txtSeatConfig"
        Me.txtSeatConfig.Size = New System.Drawing.Size(54, 13)
        Me.txtSeatConfig.TabIndex = 37
        Me.txtSeatConfig.Text = "0 / 0 / 0 / 0"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(246, 237)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl6.TabIndex = 24
        Me.LabelControl6.Text = "Due"
        Me.LabelControl6.Visible = False
        '
        'txtNextDue
        '
        Me.txtNextDue.Location = New System.Drawing.Point(280, 237)
        Me.txtNextDue.Name = "txtNextDue"
        Me.txtNextDue.Size = New System.Drawing.Size(44, 13)
        Me.txtNextDue.TabIndex = 23
        Me.txtNextDue.Text = "1/1/1000"
        Me.txtNextDue.Visible = False
        '
        'txtRentalCost
        '
        Me.txtRentalCost.Location = New System.Drawing.Point(155, 239)
        Me.txtRentalCost.Name = "txtRentalCost"
        Me.txtRentalCost.Size = New System.Drawing.Size(22, 13)
        Me.txtRentalCost.TabIndex = 22
        Me.txtRentalCost.Text = "50.0"
        Me.txtRentalCost.Visible = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(13, 239)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl4.TabIndex = 21
        Me.LabelControl4.Text = "Monthy Rental"
        Me.LabelControl4.Visible = False
        '
        'lblFuelCap
        '
        Me.lblFuelCap.Location = New System.Drawing.Point(155, 103)
        Me.lblFuelCap.Name = "lblFuelCap"
        Me.lblFuelCap.Size = New System.Drawing.Size(22, 13)
        Me.lblFuelCap.TabIndex = 20
        Me.lblFuelCap.Text = "50.0"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(13, 103)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl9.TabIndex = 19
        Me.LabelControl9.Text = "Fuel Capacity"
        '
        'lblCargoCap
        '
        Me.lblCargoCap.Location = New System.Drawing.Point(155, 72)
        Me.lblCargoCap.Name = "lblCargoCap"
        Me.lblCargoCap.Size = New System.Drawing.Size(22, 13)
        Me.lblCargoCap.TabIndex = 18
        Me.lblCargoCap.Text = "50.0"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(13, 72)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl5.TabIndex = 17
        Me.LabelControl5.Text = "Cargo Capacity"
        '
        'lblRange
        '
        Me.lblRange.Location = New System.Drawing.Point(155, 44)
        Me.lblRange.Name = "lblRange"
        Me.lblRange.Size = New System.Drawing.Size(22, 13)
        Me.lblRange.TabIndex = 16
        Me.lblRange.Text = "50.0"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(13, 42)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(57, 13)
        Me.LabelControl7.TabIndex = 15
        Me.LabelControl7.Text = "Range (NM)"
        '
        'lblPaxSeats
        '
        Me.lblPaxSeats.Location = New System.Drawing.Point(155, 166)
        Me.lblPaxSeats.Name = "lblPaxSeats"
        Me.lblPaxSeats.Size = New System.Drawing.Size(22, 13)
        Me.lblPaxSeats.TabIndex = 14
        Me.lblPaxSeats.Text = "50.0"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(13, 166)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(103, 13)
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "Max Passenger Seats"
        '
        'lblConfig
        '
        Me.lblConfig.Location = New System.Drawing.Point(155, 138)
        Me.lblConfig.Name = "lblConfig"
        Me.lblConfig.Size = New System.Drawing.Size(22, 13)
        Me.lblConfig.TabIndex = 12
        Me.lblConfig.Text = "50.0"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(13, 136)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(105, 13)
        Me.LabelControl8.TabIndex = 11
        Me.LabelControl8.Text = "Current Configuration"
        '
        'btnConfigChange
        '
        Me.btnConfigChange.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConfigChange.Location = New System.Drawing.Point(394, 37)
        Me.btnConfigChange.Name = "btnConfigChange"
        Me.btnConfigChange.Size = New System.Drawing.Size(117, 24)
        Me.btnConfigChange.TabIndex = 4
        Me.btnConfigChange.Text = "Change Configuration"
        '
        'btnChangeSeats
        '
        Me.btnChangeSeats.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChangeSeats.Location = New System.Drawing.Point(394, 67)
        Me.btnChangeSeats.Name = "btnChangeSeats"
        Me.btnChangeSeats.Size = New System.Drawing.Size(117, 24)
        Me.btnChangeSeats.TabIndex = 5
        Me.btnChangeSeats.Text = "Change Seating"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.btnPayFine)
        Me.GroupControl2.Controls.Add(Me.lblImpounded)
        Me.GroupControl2.Controls.Add(Me.SimpleButton5)
        Me.GroupControl2.Controls.Add(Me.lblCondition)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.SimpleButton4)
        Me.GroupControl2.Controls.Add(Me.SimpleButton3)
        Me.GroupControl2.Controls.Add(Me.SimpleButton2)
        Me.GroupControl2.Controls.Add(Me.lblAnnual)
        Me.GroupControl2.Controls.Add(Me.lbl100)
        Me.GroupControl2.Controls.Add(Me.lbl50)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.LabelControl11)
        Me.GroupControl2.Location = New System.Drawing.Point(540, 59)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(309, 263)
        Me.GroupControl2.TabIndex = 12
        Me.GroupControl2.Text = "Maintenance"
        '
        'btnPayFine
        '
        Me.btnPayFine.Location = New System.Drawing.Point(216, 37)
        Me.btnPayFine.Name = "btnPayFine"
        Me.btnPayFine.Size = New System.Drawing.Size(74, 22)
        Me.btnPayFine.TabIndex = 22
        Me.btnPayFine.Text = "Pay Fine"
        Me.btnPayFine.Visible = False
        '
        'lblImpounded
        '
        Me.lblImpounded.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblImpounded.Appearance.Options.UseForeColor = True
        Me.lblImpounded.Location = New System.Drawing.Point(9, 47)
        Me.lblImpounded.Name = "lblImpounded"
        Me.lblImpounded.Size = New System.Drawing.Size(112, 13)
        Me.lblImpounded.TabIndex = 21
        Me.lblImpounded.Text = "Impounded until 1/1/01"
        Me.lblImpounded.Visible = False
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Location = New System.Drawing.Point(216, 74)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(74, 22)
        Me.SimpleButton5.TabIndex = 18
        Me.SimpleButton5.Text = "Repair"
        '
        'lblCondition
        '
        Me.lblCondition.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondition.Appearance.Options.UseFont = True
        Me.lblCondition.Location = New System.Drawing.Point(155, 81)
        Me.lblCondition.Name = "lblCondition"
        Me.lblCondition.Size = New System.Drawing.Size(32, 19)
        Me.lblCondition.TabIndex = 17
        Me.lblCondition.Text = "50.0"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(9, 84)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl12.TabIndex = 16
        Me.LabelControl12.Text = "Condition"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(216, 180)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(74, 22)
        Me.SimpleButton4.TabIndex = 15
        Me.SimpleButton4.Text = "C Check"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(216, 152)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(74, 22)
        Me.SimpleButton3.TabIndex = 14
        Me.SimpleButton3.Text = "B Check"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(216, 124)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(74, 22)
        Me.SimpleButton2.TabIndex = 13
        Me.SimpleButton2.Text = "A Check"
        '
        'lblAnnual
        '
        Me.lblAnnual.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnnual.Appearance.Options.UseFont = True
        Me.lblAnnual.Location = New System.Drawing.Point(155, 186)
        Me.lblAnnual.Name = "lblAnnual"
        Me.lblAnnual.Size = New System.Drawing.Size(41, 19)
        Me.lblAnnual.TabIndex = 12
        Me.lblAnnual.Text = "300.0"
        '
        'lbl100
        '
        Me.lbl100.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl100.Appearance.Options.UseFont = True
        Me.lbl100.Location = New System.Drawing.Point(155, 158)
        Me.lbl100.Name = "lbl100"
        Me.lbl100.Size = New System.Drawing.Size(41, 19)
        Me.lbl100.TabIndex = 11
        Me.lbl100.Text = "100.0"
        '
        'lbl50
        '
        Me.lbl50.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl50.Appearance.Options.UseFont = True
        Me.lbl50.Location = New System.Drawing.Point(155, 132)
        Me.lbl50.Name = "lbl50"
        Me.lbl50.Size = New System.Drawing.Size(32, 19)
        Me.lbl50.TabIndex = 10
        Me.lbl50.Text = "50.0"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(9, 191)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(112, 13)
        Me.LabelControl3.TabIndex = 9
        Me.LabelControl3.Text = "Hours to C Check (300)"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(9, 163)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(111, 13)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "Hours to B Check (100)"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(9, 135)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(106, 13)
        Me.LabelControl11.TabIndex = 7
        Me.LabelControl11.Text = "Hours to A Check (50)"
        '
        'btnLoadCargo
        '
        Me.btnLoadCargo.Location = New System.Drawing.Point(5, 9)
        Me.btnLoadCargo.Name = "btnLoadCargo"
        Me.btnLoadCargo.Size = New System.Drawing.Size(148, 43)
        Me.btnLoadCargo.TabIndex = 11
        Me.btnLoadCargo.Text = "Load/Unload Cargo"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Location = New System.Drawing.Point(161, 10)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(152, 43)
        Me.SimpleButton6.TabIndex = 10
        Me.SimpleButton6.Text = "Fly this Aircraft (self)"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(850, 322)
        Me.XtraTabPage2.Text = "Cargo on Board"
        '
        'GridControl4
        '
        Me.GridControl4.DataMember = "FleetCargo"
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(0, 0)
        Me.GridControl4.MainView = Me.GridView5
        Me.GridControl4.MenuManager = Me.BarManager1
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(850, 322)
        Me.GridControl4.TabIndex = 0
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.GridControl4
        Me.GridView5.Name = "GridView5"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.SimpleButton9)
        Me.XtraTabPage4.Controls.Add(Me.GridControl7)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(850, 322)
        Me.XtraTabPage4.Text = "Passengers On Board"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Location = New System.Drawing.Point(3, 9)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(148, 41)
        Me.SimpleButton9.TabIndex = 11
        Me.SimpleButton9.Text = "Disembark Passengers"
        '
        'GridControl7
        '
        Me.GridControl7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl7.Location = New System.Drawing.Point(3, 56)
        Me.GridControl7.MainView = Me.GridView8
        Me.GridControl7.MenuManager = Me.BarManager1
        Me.GridControl7.Name = "GridControl7"
        Me.GridControl7.Size = New System.Drawing.Size(844, 259)
        Me.GridControl7.TabIndex = 10
        Me.GridControl7.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView8})
        '
        'GridView8
        '
        Me.GridView8.GridControl = Me.GridControl7
        Me.GridView8.Name = "GridView8"
        '
        'myMap
        '
        Me.myMap.Bearing = 0.0!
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
        Me.myMap.MouseWheelZoomType = GMap.NET.MouseWheelZoomType.MousePositionAndCenter
        Me.myMap.Name = "myMap"
        Me.myMap.NegativeMode = False
        Me.myMap.PolygonsEnabled = True
        Me.myMap.RetryLoadTile = 0
        Me.myMap.RoutesEnabled = True
        Me.myMap.ScaleMode = GMap.NET.WindowsForms.ScaleModes.[Integer]
        Me.myMap.SelectedAreaFillColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.myMap.ShowTileGridLines = False
        Me.myMap.Size = New System.Drawing.Size(143, 555)
        Me.myMap.TabIndex = 1
        Me.myMap.Zoom = 0.0R
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.lblTT)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl18)
        Me.XtraTabPage3.Controls.Add(Me.GridControl5)
        Me.XtraTabPage3.Controls.Add(Me.StandaloneBarDockControl2)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1002, 555)
        Me.XtraTabPage3.Text = "Flight Log"
        '
        'lblTT
        '
        Me.lblTT.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTT.Appearance.Options.UseFont = True
        Me.lblTT.Location = New System.Drawing.Point(187, 44)
        Me.lblTT.Name = "lblTT"
        Me.lblTT.Size = New System.Drawing.Size(10, 23)
        Me.lblTT.TabIndex = 5
        Me.lblTT.Text = "0"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(14, 44)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(153, 23)
        Me.LabelControl18.TabIndex = 4
        Me.LabelControl18.Text = "Total Flight Time: "
        '
        'GridControl5
        '
        Me.GridControl5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl5.DataSource = Me.PilotLogBindingSource
        Me.GridControl5.Location = New System.Drawing.Point(6, 84)
        Me.GridControl5.MainView = Me.GridView6
        Me.GridControl5.MenuManager = Me.BarManager1
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New System.Drawing.Size(999, 470)
        Me.GridControl5.TabIndex = 1
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'PilotLogBindingSource
        '
        Me.PilotLogBindingSource.DataMember = "PilotLog"
        Me.PilotLogBindingSource.DataSource = Me.PlayerDataSet
        '
        'GridView6
        '
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAircraftDesc, Me.colAircraftType, Me.colFromICAO, Me.colToICAO, Me.colTOTime, Me.colTDTime, Me.colTOFuel, Me.colTDFuel, Me.colMaxAlt, Me.colMaxPitch, Me.colMaxRoll, Me.colMaxSpeed, Me.colMinG, Me.colMinGExceeded, Me.colMaxG, Me.colMaxGExceeded, Me.colStall, Me.colOverspeed, Me.colLandingDesc, Me.colGearDown, Me.colSurface, Me.colSurfaceDamage, Me.colLandingDamage, Me.colVSI, Me.colSpeed, Me.colPitch, Me.colRoll, Me.colHeading, Me.colWindspeed, Me.colWindDirection, Me.colPaxSat, Me.colNumPax, Me.colDuration, Me.colIsPax, Me.colCargoOnboard, Me.colAircraftFSType, Me.colAircraftManufacturer})
        Me.GridView6.GridControl = Me.GridControl5
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsBehavior.Editable = False
        Me.GridView6.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPaxSat, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colAircraftDesc
        '
        Me.colAircraftDesc.Caption = "Aircraft Desc"
        Me.colAircraftDesc.FieldName = "AircraftDesc"
        Me.colAircraftDesc.Name = "colAircraftDesc"
        Me.colAircraftDesc.Visible = True
        Me.colAircraftDesc.VisibleIndex = 0
        Me.colAircraftDesc.Width = 118
        '
        'colAircraftType
        '
        Me.colAircraftType.FieldName = "AircraftType"
        Me.colAircraftType.Name = "colAircraftType"
        Me.colAircraftType.Visible = True
        Me.colAircraftType.VisibleIndex = 1
        Me.colAircraftType.Width = 97
        '
        'colFromICAO
        '
        Me.colFromICAO.Caption = "From ICAO"
        Me.colFromICAO.FieldName = "FromICAO"
        Me.colFromICAO.Name = "colFromICAO"
        Me.colFromICAO.Visible = True
        Me.colFromICAO.VisibleIndex = 2
        Me.colFromICAO.Width = 74
        '
        'colToICAO
        '
        Me.colToICAO.Caption = "To ICAO"
        Me.colToICAO.FieldName = "ToICAO"
        Me.colToICAO.Name = "colToICAO"
        Me.colToICAO.Visible = True
        Me.colToICAO.VisibleIndex = 3
        Me.colToICAO.Width = 69
        '
        'colTOTime
        '
        Me.colTOTime.FieldName = "TOTime"
        Me.colTOTime.Name = "colTOTime"
        Me.colTOTime.Visible = True
        Me.colTOTime.VisibleIndex = 4
        Me.colTOTime.Width = 81
        '
        'colTDTime
        '
        Me.colTDTime.FieldName = "TDTime"
        Me.colTDTime.Name = "colTDTime"
        Me.colTDTime.Visible = True
        Me.colTDTime.VisibleIndex = 14
        '
        'colTOFuel
        '
        Me.colTOFuel.Caption = "TO Fuel"
        Me.colTOFuel.DisplayFormat.FormatString = "n0"
        Me.colTOFuel.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTOFuel.FieldName = "TOFuel"
        Me.colTOFuel.Name = "colTOFuel"
        Me.colTOFuel.Visible = True
        Me.colTOFuel.VisibleIndex = 15
        '
        'colTDFuel
        '
        Me.colTDFuel.Caption = "TD Fuel"
        Me.colTDFuel.DisplayFormat.FormatString = "n0"
        Me.colTDFuel.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTDFuel.FieldName = "TDFuel"
        Me.colTDFuel.Name = "colTDFuel"
        Me.colTDFuel.Visible = True
        Me.colTDFuel.VisibleIndex = 16
        '
        'colMaxAlt
        '
        Me.colMaxAlt.Caption = "Max AGL"
        Me.colMaxAlt.DisplayFormat.FormatString = "n0"
        Me.colMaxAlt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMaxAlt.FieldName = "MaxAlt"
        Me.colMaxAlt.Name = "colMaxAlt"
        Me.colMaxAlt.Visible = True
        Me.colMaxAlt.VisibleIndex = 17
        Me.colMaxAlt.Width = 25
        '
        'colMaxPitch
        '
        Me.colMaxPitch.Caption = "Max Pitch"
        Me.colMaxPitch.DisplayFormat.FormatString = "n2"
        Me.colMaxPitch.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMaxPitch.FieldName = "MaxPitch"
        Me.colMaxPitch.Name = "colMaxPitch"
        Me.colMaxPitch.Visible = True
        Me.colMaxPitch.VisibleIndex = 18
        Me.colMaxPitch.Width = 25
        '
        'colMaxRoll
        '
        Me.colMaxRoll.Caption = "Max Roll"
        Me.colMaxRoll.DisplayFormat.FormatString = "n2"
        Me.colMaxRoll.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMaxRoll.FieldName = "MaxRoll"
        Me.colMaxRoll.Name = "colMaxRoll"
        Me.colMaxRoll.Visible = True
        Me.colMaxRoll.VisibleIndex = 19
        Me.colMaxRoll.Width = 25
        '
        'colMaxSpeed
        '
        Me.colMaxSpeed.Caption = "Max Airspeed (kts)"
        Me.colMaxSpeed.FieldName = "MaxSpeed"
        Me.colMaxSpeed.Name = "colMaxSpeed"
        Me.colMaxSpeed.Width = 25
        '
        'colMinG
        '
        Me.colMinG.Caption = "Min G"
        Me.colMinG.DisplayFormat.FormatString = "n2"
        Me.colMinG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMinG.FieldName = "MinG"
        Me.colMinG.Name = "colMinG"
        Me.colMinG.Visible = True
        Me.colMinG.VisibleIndex = 20
        Me.colMinG.Width = 25
        '
        'colMinGExceeded
        '
        Me.colMinGExceeded.FieldName = "MinGExceeded"
        Me.colMinGExceeded.Name = "colMinGExceeded"
        '
        'colMaxG
        '
        Me.colMaxG.Caption = "Max G"
        Me.colMaxG.DisplayFormat.FormatString = "n2"
        Me.colMaxG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMaxG.FieldName = "MaxG"
        Me.colMaxG.Name = "colMaxG"
        Me.colMaxG.Visible = True
        Me.colMaxG.VisibleIndex = 21
        Me.colMaxG.Width = 25
        '
        'colMaxGExceeded
        '
        Me.colMaxGExceeded.FieldName = "MaxGExceeded"
        Me.colMaxGExceeded.Name = "colMaxGExceeded"
        '
        'colStall
        '
        Me.colStall.FieldName = "Stall"
        Me.colStall.Name = "colStall"
        Me.colStall.Width = 25
        '
        'colOverspeed
        '
        Me.colOverspeed.FieldName = "Overspeed"
        Me.colOverspeed.Name = "colOverspeed"
        Me.colOverspeed.Width = 25
        '
        'colLandingDesc
        '
        Me.colLandingDesc.FieldName = "LandingDesc"
        Me.colLandingDesc.Name = "colLandingDesc"
        Me.colLandingDesc.Visible = True
        Me.colLandingDesc.VisibleIndex = 5
        Me.colLandingDesc.Width = 80
        '
        'colGearDown
        '
        Me.colGearDown.FieldName = "GearDown"
        Me.colGearDown.Name = "colGearDown"
        Me.colGearDown.Width = 25
        '
        'colSurface
        '
        Me.colSurface.FieldName = "Surface"
        Me.colSurface.Name = "colSurface"
        Me.colSurface.Visible = True
        Me.colSurface.VisibleIndex = 6
        Me.colSurface.Width = 72
        '
        'colSurfaceDamage
        '
        Me.colSurfaceDamage.FieldName = "SurfaceDamage"
        Me.colSurfaceDamage.Name = "colSurfaceDamage"
        '
        'colLandingDamage
        '
        Me.colLandingDamage.FieldName = "LandingDamage"
        Me.colLandingDamage.Name = "colLandingDamage"
        Me.colLandingDamage.Visible = True
        Me.colLandingDamage.VisibleIndex = 7
        Me.colLandingDamage.Width = 70
        '
        'colVSI
        '
        Me.colVSI.FieldName = "VSI"
        Me.colVSI.Name = "colVSI"
        Me.colVSI.Visible = True
        Me.colVSI.VisibleIndex = 8
        Me.colVSI.Width = 61
        '
        'colSpeed
        '
        Me.colSpeed.DisplayFormat.FormatString = "n0"
        Me.colSpeed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSpeed.FieldName = "TD Speed"
        Me.colSpeed.Name = "colSpeed"
        Me.colSpeed.Width = 25
        '
        'colPitch
        '
        Me.colPitch.FieldName = "Pitch"
        Me.colPitch.Name = "colPitch"
        Me.colPitch.Visible = True
        Me.colPitch.VisibleIndex = 22
        Me.colPitch.Width = 25
        '
        'colRoll
        '
        Me.colRoll.FieldName = "Roll"
        Me.colRoll.Name = "colRoll"
        Me.colRoll.Width = 25
        '
        'colHeading
        '
        Me.colHeading.FieldName = "Heading"
        Me.colHeading.Name = "colHeading"
        Me.colHeading.Width = 25
        '
        'colWindspeed
        '
        Me.colWindspeed.FieldName = "Windspeed"
        Me.colWindspeed.Name = "colWindspeed"
        '
        'colWindDirection
        '
        Me.colWindDirection.FieldName = "WindDirection"
        Me.colWindDirection.Name = "colWindDirection"
        '
        'colPaxSat
        '
        Me.colPaxSat.Caption = "Pax Satisfaction"
        Me.colPaxSat.FieldName = "PaxSat"
        Me.colPaxSat.Name = "colPaxSat"
        Me.colPaxSat.Visible = True
        Me.colPaxSat.VisibleIndex = 9
        Me.colPaxSat.Width = 52
        '
        'colNumPax
        '
        Me.colNumPax.FieldName = "NumPax"
        Me.colNumPax.Name = "colNumPax"
        Me.colNumPax.Visible = True
        Me.colNumPax.VisibleIndex = 10
        Me.colNumPax.Width = 35
        '
        'colDuration
        '
        Me.colDuration.FieldName = "Duration"
        Me.colDuration.Name = "colDuration"
        Me.colDuration.Visible = True
        Me.colDuration.VisibleIndex = 11
        Me.colDuration.Width = 35
        '
        'colIsPax
        '
        Me.colIsPax.Caption = "Is Pax Flight?"
        Me.colIsPax.FieldName = "IsPax"
        Me.colIsPax.Name = "colIsPax"
        Me.colIsPax.Visible = True
        Me.colIsPax.VisibleIndex = 12
        Me.colIsPax.Width = 52
        '
        'colCargoOnboard
        '
        Me.colCargoOnboard.Caption = "Total Cargo"
        Me.colCargoOnboard.FieldName = "CargoOnboard"
        Me.colCargoOnboard.Name = "colCargoOnboard"
        Me.colCargoOnboard.Width = 83
        '
        'colAircraftFSType
        '
        Me.colAircraftFSType.Caption = "Flight Sim Aircraft"
        Me.colAircraftFSType.FieldName = "AircraftFSType"
        Me.colAircraftFSType.Name = "colAircraftFSType"
        Me.colAircraftFSType.Visible = True
        Me.colAircraftFSType.VisibleIndex = 13
        '
        'colAircraftManufacturer
        '
        Me.colAircraftManufacturer.Caption = "Manufacturer"
        Me.colAircraftManufacturer.FieldName = "AircraftManufacturer"
        Me.colAircraftManufacturer.Name = "colAircraftManufacturer"
        '
        'tabVisit
        '
        Me.tabVisit.Controls.Add(Me.lblVisited)
        Me.tabVisit.Controls.Add(Me.LabelControl15)
        Me.tabVisit.Controls.Add(Me.GridControl6)
        Me.tabVisit.Controls.Add(Me.StandaloneBarDockControl3)
        Me.tabVisit.Name = "tabVisit"
        Me.tabVisit.Size = New System.Drawing.Size(1002, 555)
        Me.tabVisit.Text = "Airports Visited"
        '
        'lblVisited
        '
        Me.lblVisited.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVisited.Appearance.Options.UseFont = True
        Me.lblVisited.Location = New System.Drawing.Point(156, 41)
        Me.lblVisited.Name = "lblVisited"
        Me.lblVisited.Size = New System.Drawing.Size(10, 23)
        Me.lblVisited.TabIndex = 3
        Me.lblVisited.Text = "0"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(7, 41)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(143, 23)
        Me.LabelControl15.TabIndex = 2
        Me.LabelControl15.Text = "Airports Visited:  "
        '
        'GridControl6
        '
        Me.GridControl6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl6.Location = New System.Drawing.Point(7, 74)
        Me.GridControl6.MainView = Me.GridView7
        Me.GridControl6.MenuManager = Me.BarManager1
        Me.GridControl6.Name = "GridControl6"
        Me.GridControl6.Size = New System.Drawing.Size(994, 477)
        Me.GridControl6.TabIndex = 1
        Me.GridControl6.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        '
        'GridView7
        '
        Me.GridView7.GridControl = Me.GridControl6
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsBehavior.Editable = False
        '
        'tabAchieve
        '
        Me.tabAchieve.Controls.Add(Me.TileControl1)
        Me.tabAchieve.Name = "tabAchieve"
        Me.tabAchieve.Size = New System.Drawing.Size(1002, 555)
        Me.tabAchieve.Text = "Achievements"
        '
        'TileControl1
        '
        Me.TileControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl1.DragSize = New System.Drawing.Size(0, 0)
        Me.TileControl1.Groups.Add(Me.TileGroup1)
        Me.TileControl1.Location = New System.Drawing.Point(0, 0)
        Me.TileControl1.MaxId = 4
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.Size = New System.Drawing.Size(1002, 555)
        Me.TileControl1.TabIndex = 0
        Me.TileControl1.Text = "TileControl1"
        '
        'TileGroup1
        '
        Me.TileGroup1.Name = "TileGroup1"
        Me.TileGroup1.Text = "Achievements"
        '
        'PilotLogTableAdapter
        '
        Me.PilotLogTableAdapter.ClearBeforeFill = True
        '
        'FleetTableAdapter
        '
        Me.FleetTableAdapter.ClearBeforeFill = True
        '
        'PersonalAccHistoryTableAdapter
        '
        Me.PersonalAccHistoryTableAdapter.ClearBeforeFill = True
        '
        'PersonalLedgerTableAdapter
        '
        Me.PersonalLedgerTableAdapter.ClearBeforeFill = True
        '
        'Bar2
        '
        Me.Bar2.BarName = "Custom 3"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.Text = "Custom 3"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.Text = "Tools"
        '
        'frmPersonal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1019, 592)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPersonal"
        Me.Text = "Personal Info"
        CType(Me.PersonalAccHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabFinance.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.SplitContainerControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl4.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonalLedgerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabFleet.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.FleetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.GridControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PilotLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabVisit.ResumeLayout(False)
        Me.tabVisit.PerformLayout()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAchieve.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
