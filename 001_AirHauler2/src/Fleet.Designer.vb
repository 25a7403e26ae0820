Partial Class Fleet
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fleet))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuChangeLoc = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPaintShop = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCtxUpdateImage = New DevExpress.XtraBars.BarButtonItem()
        Me.btnChangeConfig = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LoadUnloadCargoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PassengerManifestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddUpdateImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetRegistryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AssignPilotsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnAssignPilotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnAssignCoPilotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SetFuelConsumptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetRangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnBookIn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblCruise = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSeatConfig = New DevExpress.XtraEditors.LabelControl()
        Me.txtLivery = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.lblFuelCurrent = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtInsuranceDue = New DevExpress.XtraEditors.LabelControl()
        Me.btnInsurance = New DevExpress.XtraEditors.SimpleButton()
        Me.lblInsurance = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuyLease = New DevExpress.XtraEditors.SimpleButton()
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
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.lblConfig = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.btnConfigChange = New DevExpress.XtraEditors.SimpleButton()
        Me.btnChangeSeats = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnLoadCargo = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAssignToVA = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFlyAircraft = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.ctxPassengers = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DisembarkPassengersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.chkAptNames = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.chkRangeCircles = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDrawAirports = New DevExpress.XtraEditors.CheckEdit()
        Me.Map1 = New GMap.NET.WindowsForms.GMapControl()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.picZoomOut = New DevExpress.XtraEditors.PictureEdit()
        Me.picZoomIn = New DevExpress.XtraEditors.PictureEdit()
        Me.Timer_gridRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.AI_InFlight_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.lblRwyReq = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxPassengers.SuspendLayout()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAptNames.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.chkRangeCircles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDrawAirports.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.picZoomOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picZoomIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.mnuChangeLoc, Me.BarButtonItem3, Me.BarButtonItem4, Me.btnCtxUpdateImage, Me.btnChangeConfig, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.btnPaintShop, Me.BarButtonItem10})
        Me.BarManager1.MaxItemId = 13
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuChangeLoc), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPaintShop), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem10)})
        Me.Bar1.Text = "Tools"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Refresh"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Sell Aircraft/End Lease"
        Me.BarButtonItem7.Id = 9
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'mnuChangeLoc
        '
        Me.mnuChangeLoc.Caption = "Change Loc"
        Me.mnuChangeLoc.Id = 2
        Me.mnuChangeLoc.Name = "mnuChangeLoc"
        Me.mnuChangeLoc.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Export"
        Me.BarButtonItem8.Id = 10
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'btnPaintShop
        '
        Me.btnPaintShop.Caption = "Paint Shop"
        Me.btnPaintShop.Id = 11
        Me.btnPaintShop.Name = "btnPaintShop"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Move to Personal Fleet"
        Me.BarButtonItem10.Id = 12
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1239, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 683)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1239, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 657)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1239, 26)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 657)
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "(Dev) Change Loc"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Load/Unload Cargo"
        Me.BarButtonItem3.Id = 3
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Paint Shop"
        Me.BarButtonItem4.Id = 4
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        Me.BarButtonItem4.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'btnCtxUpdateImage
        '
        Me.btnCtxUpdateImage.Caption = "Add/Update Image"
        Me.btnCtxUpdateImage.Id = 5
        Me.btnCtxUpdateImage.Name = "btnCtxUpdateImage"
        '
        'btnChangeConfig
        '
        Me.btnChangeConfig.Caption = "Change Config"
        Me.btnChangeConfig.Id = 6
        Me.btnChangeConfig.Name = "btnChangeConfig"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Change Seating"
        Me.BarButtonItem5.Id = 7
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Repair Aircraft"
        Me.BarButtonItem6.Id = 8
        Me.BarButtonItem6.ImageOptions.Image = CType(resources.GetObject("BarButtonItem6.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        Me.BarButtonItem6.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'GridControl1
        '
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.DataMember = Nothing
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemProgressBar1})
        Me.GridControl1.Size = New System.Drawing.Size(891, 304)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadUnloadCargoToolStripMenuItem, Me.PassengerManifestToolStripMenuItem, Me.ToolStripSeparator1, Me.AddUpdateImageToolStripMenuItem, Me.SetRegistryToolStripMenuItem, Me.AssignPilotsToolStripMenuItem, Me.UnAssignPilotToolStripMenuItem, Me.UnAssignCoPilotToolStripMenuItem, Me.ToolStripSeparator2, Me.SetFuelConsumptionToolStripMenuItem, Me.SetRangeToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(192, 214)
        '
        'LoadUnloadCargoToolStripMenuItem
        '
        Me.LoadUnloadCargoToolStripMenuItem.Name = "LoadUnloadCargoToolStripMenuItem"
        Me.LoadUnloadCargoToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.LoadUnloadCargoToolStripMenuItem.Text = "Load/Unload Cargo"
        '
        'PassengerManifestToolStripMenuItem
        '
        Me.PassengerManifestToolStripMenuItem.Name = "PassengerManifestToolStripMenuItem"
        Me.PassengerManifestToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.PassengerManifestToolStripMenuItem.Text = "Passenger Manifest"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(188, 6)
        '
        'AddUpdateImageToolStripMenuItem
        '
        Me.AddUpdateImageToolStripMenuItem.Name = "AddUpdateImageToolStripMenuItem"
        Me.AddUpdateImageToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.AddUpdateImageToolStripMenuItem.Text = "Add/Update Image"
        '
        'SetRegistryToolStripMenuItem
        '
        Me.SetRegistryToolStripMenuItem.Name = "SetRegistryToolStripMenuItem"
        Me.SetRegistryToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.SetRegistryToolStripMenuItem.Text = "Set/Edit Registry"
        '
        'AssignPilotsToolStripMenuItem
        '
        Me.AssignPilotsToolStripMenuItem.Name = "AssignPilotsToolStripMenuItem"
        Me.AssignPilotsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.AssignPilotsToolStripMenuItem.Text = "Assign Pilots"
        '
        'UnAssignPilotToolStripMenuItem
        '
        Me.UnAssignPilotToolStripMenuItem.Name = "UnAssignPilotToolStripMenuItem"
        Me.UnAssignPilotToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.UnAssignPilotToolStripMenuItem.Text = "Un-Assign Pilot"
        '
        'UnAssignCoPilotToolStripMenuItem
        '
        Me.UnAssignCoPilotToolStripMenuItem.Name = "UnAssignCoPilotToolStripMenuItem"
        Me.UnAssignCoPilotToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.UnAssignCoPilotToolStripMenuItem.Text = "Un-Assign Co-Pilot"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(188, 6)
        '
        'SetFuelConsumptionToolStripMenuItem
        '
        Me.SetFuelConsumptionToolStripMenuItem.Name = "SetFuelConsumptionToolStripMenuItem"
        Me.SetFuelConsumptionToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.SetFuelConsumptionToolStripMenuItem.Text = "Set Fuel Consumption"
        '
        'SetRangeToolStripMenuItem
        '
        Me.SetRangeToolStripMenuItem.Name = "SetRangeToolStripMenuItem"
        Me.SetRangeToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.SetRangeToolStripMenuItem.Text = "Set Cruise Speed"
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.ShowMenu = False
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        Me.RepositoryItemProgressBar1.ShowTitle = True
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(891, 346)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.BtnBookIn)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.btnLoadCargo)
        Me.XtraTabPage1.Controls.Add(Me.SimpleButton1)
        Me.XtraTabPage1.Controls.Add(Me.btnAssignToVA)
        Me.XtraTabPage1.Controls.Add(Me.btnFlyAircraft)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(889, 321)
        Me.XtraTabPage1.Text = "Aircraft Details"
        '
        'BtnBookIn
        '
        Me.BtnBookIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnBookIn.Location = New System.Drawing.Point(651, 11)
        Me.BtnBookIn.Name = "BtnBookIn"
        Me.BtnBookIn.Size = New System.Drawing.Size(113, 41)
        Me.BtnBookIn.TabIndex = 10
        Me.BtnBookIn.Text = "Book In (VA)"
        Me.BtnBookIn.Visible = False
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.lblRwyReq)
        Me.GroupControl3.Controls.Add(Me.LabelControl18)
        Me.GroupControl3.Controls.Add(Me.lblCruise)
        Me.GroupControl3.Controls.Add(Me.LabelControl17)
        Me.GroupControl3.Controls.Add(Me.txtSeatConfig)
        Me.GroupControl3.Controls.Add(Me.txtLivery)
        Me.GroupControl3.Controls.Add(Me.LabelControl14)
        Me.GroupControl3.Controls.Add(Me.lblFuelCurrent)
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Controls.Add(Me.PictureEdit1)
        Me.GroupControl3.Controls.Add(Me.LabelControl11)
        Me.GroupControl3.Controls.Add(Me.txtInsuranceDue)
        Me.GroupControl3.Controls.Add(Me.btnInsurance)
        Me.GroupControl3.Controls.Add(Me.lblInsurance)
        Me.GroupControl3.Controls.Add(Me.LabelControl13)
        Me.GroupControl3.Controls.Add(Me.btnBuyLease)
        Me.GroupControl3.Controls.Add(Me.LabelControl6)
        Me.GroupControl3.Controls.Add(Me.txtNextDue)
        Me.GroupControl3.Controls.Add(Me.txtRentalCost)
        Me.GroupControl3.Controls.Add(Me.LabelControl4)
        Me.GroupControl3.Controls.Add(Me.lblFuelCap)
        Me.GroupControl3.Controls.Add(Me.LabelControl9)
        Me.GroupControl3.Controls.Add(Me.lblCargoCap)
        Me.GroupControl3.Controls.Add(Me.LabelControl5)
        Me.GroupControl3.Controls.Add(Me.lblRange)
        Me.GroupControl3.Controls.Add(Me.LabelControl7)
        Me.GroupControl3.Controls.Add(Me.lblPaxSeats)
        Me.GroupControl3.Controls.Add(Me.LabelControl10)
        Me.GroupControl3.Controls.Add(Me.lblConfig)
        Me.GroupControl3.Controls.Add(Me.LabelControl8)
        Me.GroupControl3.Controls.Add(Me.btnConfigChange)
        Me.GroupControl3.Controls.Add(Me.btnChangeSeats)
        Me.GroupControl3.Location = New System.Drawing.Point(6, 60)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(610, 258)
        Me.GroupControl3.TabIndex = 9
        Me.GroupControl3.Text = "Aircraft Information"
        '
        'lblCruise
        '
        Me.lblCruise.Location = New System.Drawing.Point(471, 35)
        Me.lblCruise.Name = "lblCruise"
        Me.lblCruise.Size = New System.Drawing.Size(28, 13)
        Me.lblCruise.TabIndex = 38
        Me.lblCruise.Text = "500.0"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(360, 35)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl17.TabIndex = 37
        Me.LabelControl17.Text = "Cruise Speed (Kts)"
        '
        'txtSeatConfig
        '
        Me.txtSeatConfig.Location = New System.Drawing.Point(360, 154)
        Me.txtSeatConfig.Name = "txtSeatConfig"
        Me.txtSeatConfig.Size = New System.Drawing.Size(54, 13)
        Me.txtSeatConfig.TabIndex = 36
        Me.txtSeatConfig.Text = "0 / 0 / 0 / 0"
        '
        'txtLivery
        '
        Me.txtLivery.Location = New System.Drawing.Point(6, 222)
        Me.txtLivery.Name = "txtLivery"
        Me.txtLivery.Size = New System.Drawing.Size(67, 13)
        Me.txtLivery.TabIndex = 35
        Me.txtLivery.Text = "Default Livery"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(6, 203)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl14.TabIndex = 34
        Me.LabelControl14.Text = "Current Livery:"
        '
        'lblFuelCurrent
        '
        Me.lblFuelCurrent.Location = New System.Drawing.Point(314, 113)
        Me.lblFuelCurrent.Name = "lblFuelCurrent"
        Me.lblFuelCurrent.Size = New System.Drawing.Size(22, 13)
        Me.lblFuelCurrent.TabIndex = 33
        Me.lblFuelCurrent.Text = "50.0"
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(172, 114)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl15.TabIndex = 32
        Me.LabelControl15.Text = "Current Fuel"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit1.Location = New System.Drawing.Point(6, 41)
        Me.PictureEdit1.MenuManager = Me.BarManager1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(153, 109)
        Me.PictureEdit1.TabIndex = 31
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(172, 195)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl11.TabIndex = 30
        Me.LabelControl11.Text = "Due"
        '
        'txtInsuranceDue
        '
        Me.txtInsuranceDue.Location = New System.Drawing.Point(314, 195)
        Me.txtInsuranceDue.Name = "txtInsuranceDue"
        Me.txtInsuranceDue.Size = New System.Drawing.Size(44, 13)
        Me.txtInsuranceDue.TabIndex = 29
        Me.txtInsuranceDue.Text = "1/1/1000"
        '
        'btnInsurance
        '
        Me.btnInsurance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInsurance.Location = New System.Drawing.Point(475, 192)
        Me.btnInsurance.Name = "btnInsurance"
        Me.btnInsurance.Size = New System.Drawing.Size(117, 24)
        Me.btnInsurance.TabIndex = 28
        Me.btnInsurance.Text = "Take/cancel Insurance"
        '
        'lblInsurance
        '
        Me.lblInsurance.Location = New System.Drawing.Point(314, 177)
        Me.lblInsurance.Name = "lblInsurance"
        Me.lblInsurance.Size = New System.Drawing.Size(22, 13)
        Me.lblInsurance.TabIndex = 27
        Me.lblInsurance.Text = "50.0"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(172, 177)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(91, 13)
        Me.LabelControl13.TabIndex = 26
        Me.LabelControl13.Text = "Insurance Premium"
        '
        'btnBuyLease
        '
        Me.btnBuyLease.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuyLease.Location = New System.Drawing.Point(475, 223)
        Me.btnBuyLease.Name = "btnBuyLease"
        Me.btnBuyLease.Size = New System.Drawing.Size(117, 24)
        Me.btnBuyLease.TabIndex = 25
        Me.btnBuyLease.Text = "Buy Out Lease"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(172, 233)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl6.TabIndex = 24
        Me.LabelControl6.Text = "Due"
        Me.LabelControl6.Visible = False
        '
        'txtNextDue
        '
        Me.txtNextDue.Location = New System.Drawing.Point(314, 234)
        Me.txtNextDue.Name = "txtNextDue"
        Me.txtNextDue.Size = New System.Drawing.Size(44, 13)
        Me.txtNextDue.TabIndex = 23
        Me.txtNextDue.Text = "1/1/1000"
        Me.txtNextDue.Visible = False
        '
        'txtRentalCost
        '
        Me.txtRentalCost.Location = New System.Drawing.Point(314, 217)
        Me.txtRentalCost.Name = "txtRentalCost"
        Me.txtRentalCost.Size = New System.Drawing.Size(22, 13)
        Me.txtRentalCost.TabIndex = 22
        Me.txtRentalCost.Text = "50.0"
        Me.txtRentalCost.Visible = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(172, 217)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl4.TabIndex = 21
        Me.LabelControl4.Text = "Monthly Rental"
        Me.LabelControl4.Visible = False
        '
        'lblFuelCap
        '
        Me.lblFuelCap.Location = New System.Drawing.Point(314, 94)
        Me.lblFuelCap.Name = "lblFuelCap"
        Me.lblFuelCap.Size = New System.Drawing.Size(22, 13)
        Me.lblFuelCap.TabIndex = 20
        Me.lblFuelCap.Text = "50.0"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(172, 94)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl9.TabIndex = 19
        Me.LabelControl9.Text = "Fuel Capacity"
        '
        'lblCargoCap
        '
        Me.lblCargoCap.Location = New System.Drawing.Point(314, 74)
        Me.lblCargoCap.Name = "lblCargoCap"
        Me.lblCargoCap.Size = New System.Drawing.Size(22, 13)
        Me.lblCargoCap.TabIndex = 18
        Me.lblCargoCap.Text = "50.0"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(172, 74)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl5.TabIndex = 17
        Me.LabelControl5.Text = "Cargo Capacity"
        '
        'lblRange
        '
        Me.lblRange.Location = New System.Drawing.Point(314, 35)
        Me.lblRange.Name = "lblRange"
        Me.lblRange.Size = New System.Drawing.Size(22, 13)
        Me.lblRange.TabIndex = 16
        Me.lblRange.Text = "50.0"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(172, 35)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(57, 13)
        Me.LabelControl7.TabIndex = 15
        Me.LabelControl7.Text = "Range (NM)"
        '
        'lblPaxSeats
        '
        Me.lblPaxSeats.Location = New System.Drawing.Point(314, 154)
        Me.lblPaxSeats.Name = "lblPaxSeats"
        Me.lblPaxSeats.Size = New System.Drawing.Size(22, 13)
        Me.lblPaxSeats.TabIndex = 14
        Me.lblPaxSeats.Text = "50.0"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(172, 154)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl10.TabIndex = 13
        Me.LabelControl10.Text = "Passenger Seats"
        '
        'lblConfig
        '
        Me.lblConfig.Location = New System.Drawing.Point(314, 134)
        Me.lblConfig.Name = "lblConfig"
        Me.lblConfig.Size = New System.Drawing.Size(22, 13)
        Me.lblConfig.TabIndex = 12
        Me.lblConfig.Text = "50.0"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(172, 134)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(105, 13)
        Me.LabelControl8.TabIndex = 11
        Me.LabelControl8.Text = "Current Configuration"
        '
        'btnConfigChange
        '
        Me.btnConfigChange.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConfigChange.Location = New System.Drawing.Point(475, 64)
        Me.btnConfigChange.Name = "btnConfigChange"
        Me.btnConfigChange.Size = New System.Drawing.Size(117, 24)
        Me.btnConfigChange.TabIndex = 4
        Me.btnConfigChange.Text = "Change Configuration"
        '
        'btnChangeSeats
        '
        Me.btnChangeSeats.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChangeSeats.Location = New System.Drawing.Point(475, 94)
        Me.btnChangeSeats.Name = "btnChangeSeats"
        Me.btnChangeSeats.Size = New System.Drawing.Size(117, 24)
        Me.btnChangeSeats.TabIndex = 5
        Me.btnChangeSeats.Text = "Change Seating"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.btnPayFine)
        Me.GroupControl1.Controls.Add(Me.lblImpounded)
        Me.GroupControl1.Controls.Add(Me.SimpleButton5)
        Me.GroupControl1.Controls.Add(Me.lblCondition)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.SimpleButton4)
        Me.GroupControl1.Controls.Add(Me.SimpleButton3)
        Me.GroupControl1.Controls.Add(Me.SimpleButton2)
        Me.GroupControl1.Controls.Add(Me.lblAnnual)
        Me.GroupControl1.Controls.Add(Me.lbl100)
        Me.GroupControl1.Controls.Add(Me.lbl50)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(622, 60)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(263, 258)
        Me.GroupControl1.TabIndex = 8
        Me.GroupControl1.Text = "Maintenance"
        '
        'btnPayFine
        '
        Me.btnPayFine.Location = New System.Drawing.Point(185, 46)
        Me.btnPayFine.Name = "btnPayFine"
        Me.btnPayFine.Size = New System.Drawing.Size(74, 22)
        Me.btnPayFine.TabIndex = 20
        Me.btnPayFine.Text = "Pay Fine"
        Me.btnPayFine.Visible = False
        '
        'lblImpounded
        '
        Me.lblImpounded.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblImpounded.Appearance.Options.UseForeColor = True
        Me.lblImpounded.Location = New System.Drawing.Point(11, 56)
        Me.lblImpounded.Name = "lblImpounded"
        Me.lblImpounded.Size = New System.Drawing.Size(112, 13)
        Me.lblImpounded.TabIndex = 19
        Me.lblImpounded.Text = "Impounded until 1/1/01"
        Me.lblImpounded.Visible = False
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Location = New System.Drawing.Point(185, 87)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(74, 22)
        Me.SimpleButton5.TabIndex = 18
        Me.SimpleButton5.Text = "Repair"
        '
        'lblCondition
        '
        Me.lblCondition.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondition.Appearance.Options.UseFont = True
        Me.lblCondition.Location = New System.Drawing.Point(135, 88)
        Me.lblCondition.Name = "lblCondition"
        Me.lblCondition.Size = New System.Drawing.Size(32, 19)
        Me.lblCondition.TabIndex = 17
        Me.lblCondition.Text = "50.0"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(11, 91)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl12.TabIndex = 16
        Me.LabelControl12.Text = "Condition"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(185, 188)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(74, 22)
        Me.SimpleButton4.TabIndex = 15
        Me.SimpleButton4.Text = "C Check"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(185, 155)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(74, 22)
        Me.SimpleButton3.TabIndex = 14
        Me.SimpleButton3.Text = "B Check"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(185, 125)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(74, 22)
        Me.SimpleButton2.TabIndex = 13
        Me.SimpleButton2.Text = "A Check"
        '
        'lblAnnual
        '
        Me.lblAnnual.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnnual.Appearance.Options.UseFont = True
        Me.lblAnnual.Location = New System.Drawing.Point(135, 193)
        Me.lblAnnual.Name = "lblAnnual"
        Me.lblAnnual.Size = New System.Drawing.Size(41, 19)
        Me.lblAnnual.TabIndex = 12
        Me.lblAnnual.Text = "300.0"
        '
        'lbl100
        '
        Me.lbl100.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl100.Appearance.Options.UseFont = True
        Me.lbl100.Location = New System.Drawing.Point(135, 160)
        Me.lbl100.Name = "lbl100"
        Me.lbl100.Size = New System.Drawing.Size(41, 19)
        Me.lbl100.TabIndex = 11
        Me.lbl100.Text = "100.0"
        '
        'lbl50
        '
        Me.lbl50.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl50.Appearance.Options.UseFont = True
        Me.lbl50.Location = New System.Drawing.Point(135, 129)
        Me.lbl50.Name = "lbl50"
        Me.lbl50.Size = New System.Drawing.Size(32, 19)
        Me.lbl50.TabIndex = 10
        Me.lbl50.Text = "50.0"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(11, 198)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(112, 13)
        Me.LabelControl3.TabIndex = 9
        Me.LabelControl3.Text = "Hours to C Check (300)"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(11, 165)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(111, 13)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "Hours to B Check (100)"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(11, 132)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(106, 13)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "Hours to A Check (50)"
        '
        'btnLoadCargo
        '
        Me.btnLoadCargo.Location = New System.Drawing.Point(6, 10)
        Me.btnLoadCargo.Name = "btnLoadCargo"
        Me.btnLoadCargo.Size = New System.Drawing.Size(148, 42)
        Me.btnLoadCargo.TabIndex = 3
        Me.btnLoadCargo.Text = "Load/Unload Cargo"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(320, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(152, 40)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "Position this Aircraft (AI)"
        '
        'btnAssignToVA
        '
        Me.btnAssignToVA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAssignToVA.Location = New System.Drawing.Point(775, 12)
        Me.btnAssignToVA.Name = "btnAssignToVA"
        Me.btnAssignToVA.Size = New System.Drawing.Size(110, 41)
        Me.btnAssignToVA.TabIndex = 1
        Me.btnAssignToVA.Text = "Transfer to VA"
        Me.btnAssignToVA.Visible = False
        '
        'btnFlyAircraft
        '
        Me.btnFlyAircraft.Location = New System.Drawing.Point(162, 11)
        Me.btnFlyAircraft.Name = "btnFlyAircraft"
        Me.btnFlyAircraft.Size = New System.Drawing.Size(152, 41)
        Me.btnFlyAircraft.TabIndex = 0
        Me.btnFlyAircraft.Text = "Fly this Aircraft (self)"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton7)
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton6)
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(889, 321)
        Me.XtraTabPage2.Text = "Cargo on Board"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Location = New System.Drawing.Point(160, 9)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(152, 41)
        Me.SimpleButton7.TabIndex = 7
        Me.SimpleButton7.Text = "Fly this Aircraft (self)"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Location = New System.Drawing.Point(6, 9)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(148, 41)
        Me.SimpleButton6.TabIndex = 6
        Me.SimpleButton6.Text = "Load/Unload Cargo"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "FleetCargo"
        Me.GridControl2.Location = New System.Drawing.Point(6, 56)
        Me.GridControl2.MainView = Me.GridView3
        Me.GridControl2.MenuManager = Me.BarManager1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(863, 259)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.GridControl2
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton9)
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton11)
        Me.XtraTabPage3.Controls.Add(Me.GridControl4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(889, 321)
        Me.XtraTabPage3.Text = "Passengers On Board"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Location = New System.Drawing.Point(6, 9)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(148, 41)
        Me.SimpleButton9.TabIndex = 9
        Me.SimpleButton9.Text = "Disembark Passengers"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton11.Location = New System.Drawing.Point(6, 387)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(152, 43)
        Me.SimpleButton11.TabIndex = 7
        Me.SimpleButton11.Text = "Fly this Aircraft (self)"
        '
        'GridControl4
        '
        Me.GridControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl4.ContextMenuStrip = Me.ctxPassengers
        Me.GridControl4.Location = New System.Drawing.Point(6, 56)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.MenuManager = Me.BarManager1
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(876, 259)
        Me.GridControl4.TabIndex = 0
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        Me.GridControl4.Visible = False
        '
        'ctxPassengers
        '
        Me.ctxPassengers.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ctxPassengers.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DisembarkPassengersToolStripMenuItem})
        Me.ctxPassengers.Name = "ctxPassengers"
        Me.ctxPassengers.Size = New System.Drawing.Size(192, 26)
        '
        'DisembarkPassengersToolStripMenuItem
        '
        Me.DisembarkPassengersToolStripMenuItem.Name = "DisembarkPassengersToolStripMenuItem"
        Me.DisembarkPassengersToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.DisembarkPassengersToolStripMenuItem.Text = "Disembark Passengers"
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        '
        'chkAptNames
        '
        Me.chkAptNames.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAptNames.Location = New System.Drawing.Point(759, 6)
        Me.chkAptNames.MenuManager = Me.BarManager1
        Me.chkAptNames.Name = "chkAptNames"
        Me.chkAptNames.Properties.Caption = "Show Airport Names"
        Me.chkAptNames.Size = New System.Drawing.Size(124, 19)
        Me.chkAptNames.TabIndex = 8
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.chkRangeCircles)
        Me.GroupControl2.Controls.Add(Me.chkDrawAirports)
        Me.GroupControl2.Location = New System.Drawing.Point(196, 7)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(133, 74)
        Me.GroupControl2.TabIndex = 4
        Me.GroupControl2.Text = "Map Options"
        '
        'chkRangeCircles
        '
        Me.chkRangeCircles.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkRangeCircles.EditValue = True
        Me.chkRangeCircles.Location = New System.Drawing.Point(24, 23)
        Me.chkRangeCircles.MenuManager = Me.BarManager1
        Me.chkRangeCircles.Name = "chkRangeCircles"
        Me.chkRangeCircles.Properties.Caption = "Range Circles"
        Me.chkRangeCircles.Size = New System.Drawing.Size(104, 19)
        Me.chkRangeCircles.TabIndex = 7
        '
        'chkDrawAirports
        '
        Me.chkDrawAirports.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDrawAirports.Location = New System.Drawing.Point(24, 48)
        Me.chkDrawAirports.MenuManager = Me.BarManager1
        Me.chkDrawAirports.Name = "chkDrawAirports"
        Me.chkDrawAirports.Properties.Caption = "Draw Airports"
        Me.chkDrawAirports.Size = New System.Drawing.Size(104, 19)
        Me.chkDrawAirports.TabIndex = 4
        '
        'Map1
        '
        Me.Map1.Bearing = 0.0!
        Me.Map1.CanDragMap = True
        Me.Map1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Map1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Map1.EmptyTileColor = System.Drawing.Color.Navy
        Me.Map1.GrayScaleMode = False
        Me.Map1.HelperLineOption = GMap.NET.WindowsForms.HelperLineOptions.DontShow
        Me.Map1.LevelsKeepInMemmory = 5
        Me.Map1.Location = New System.Drawing.Point(0, 0)
        Me.Map1.MarkersEnabled = True
        Me.Map1.MaxZoom = 2
        Me.Map1.MinZoom = 2
        Me.Map1.MouseWheelZoomEnabled = True
        Me.Map1.MouseWheelZoomType = GMap.NET.MouseWheelZoomType.MousePositionAndCenter
        Me.Map1.Name = "Map1"
        Me.Map1.NegativeMode = False
        Me.Map1.PolygonsEnabled = True
        Me.Map1.RetryLoadTile = 0
        Me.Map1.RoutesEnabled = True
        Me.Map1.ScaleMode = GMap.NET.WindowsForms.ScaleModes.[Integer]
        Me.Map1.SelectedAreaFillColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Map1.ShowTileGridLines = False
        Me.Map1.Size = New System.Drawing.Size(341, 657)
        Me.Map1.TabIndex = 1
        Me.Map1.Zoom = 0.0R
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(61, 4)
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnCtxUpdateImage)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "Box.png")
        Me.ImageCollection1.Images.SetKeyName(1, "users.png")
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 26)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.SplitContainerControl2)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.picZoomOut)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.picZoomIn)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.Map1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1239, 657)
        Me.SplitContainerControl1.SplitterPosition = 891
        Me.SplitContainerControl1.TabIndex = 19
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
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
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.chkAptNames)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.XtraTabControl1)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(891, 657)
        Me.SplitContainerControl2.SplitterPosition = 346
        Me.SplitContainerControl2.TabIndex = 0
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'picZoomOut
        '
        Me.picZoomOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picZoomOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.picZoomOut.EditValue = resources.GetObject("picZoomOut.EditValue")
        Me.picZoomOut.Location = New System.Drawing.Point(10, 599)
        Me.picZoomOut.MenuManager = Me.BarManager1
        Me.picZoomOut.Name = "picZoomOut"
        Me.picZoomOut.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picZoomOut.Properties.Appearance.Options.UseBackColor = True
        Me.picZoomOut.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picZoomOut.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.picZoomOut.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.picZoomOut.Properties.ZoomAccelerationFactor = 1.0R
        Me.picZoomOut.Size = New System.Drawing.Size(40, 44)
        Me.picZoomOut.TabIndex = 7
        Me.picZoomOut.Visible = False
        '
        'picZoomIn
        '
        Me.picZoomIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picZoomIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.picZoomIn.EditValue = resources.GetObject("picZoomIn.EditValue")
        Me.picZoomIn.Location = New System.Drawing.Point(56, 599)
        Me.picZoomIn.MenuManager = Me.BarManager1
        Me.picZoomIn.Name = "picZoomIn"
        Me.picZoomIn.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picZoomIn.Properties.Appearance.Options.UseBackColor = True
        Me.picZoomIn.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picZoomIn.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.picZoomIn.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.picZoomIn.Properties.ZoomAccelerationFactor = 1.0R
        Me.picZoomIn.Size = New System.Drawing.Size(40, 44)
        Me.picZoomIn.TabIndex = 6
        Me.picZoomIn.Visible = False
        '
        'Timer_gridRefresh
        '
        Me.Timer_gridRefresh.Enabled = True
        Me.Timer_gridRefresh.Interval = 300000
        '
        'AI_InFlight_Timer
        '
        Me.AI_InFlight_Timer.Interval = 60000
        '
        'lblRwyReq
        '
        Me.lblRwyReq.Location = New System.Drawing.Point(314, 55)
        Me.lblRwyReq.Name = "lblRwyReq"
        Me.lblRwyReq.Size = New System.Drawing.Size(6, 13)
        Me.lblRwyReq.TabIndex = 40
        Me.lblRwyReq.Text = "0"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(172, 55)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(104, 13)
        Me.LabelControl18.TabIndex = 39
        Me.LabelControl18.Text = "Runway Required (m)"
        '
        'Fleet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1239, 683)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Fleet"
        Me.Text = "Fleet"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxPassengers.ResumeLayout(False)
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAptNames.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.chkRangeCircles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDrawAirports.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.picZoomOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picZoomIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
