Partial Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim State1 As DevExpress.XtraGauges.Core.Model.IndicatorState = New DevExpress.XtraGauges.Core.Model.IndicatorState()
        Dim State2 As DevExpress.XtraGauges.Core.Model.IndicatorState = New DevExpress.XtraGauges.Core.Model.IndicatorState()
        Dim State3 As DevExpress.XtraGauges.Core.Model.IndicatorState = New DevExpress.XtraGauges.Core.Model.IndicatorState()
        Dim State4 As DevExpress.XtraGauges.Core.Model.IndicatorState = New DevExpress.XtraGauges.Core.Model.IndicatorState()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFlightTrackerSimConnect))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.barText1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.chkShowRadar = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMapCenter = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.picZoomOut = New DevExpress.XtraEditors.PictureEdit()
        Me.picZoomIn = New DevExpress.XtraEditors.PictureEdit()
        Me.lblMetar = New DevExpress.XtraEditors.LabelControl()
        Me.lblPilotsFlying = New DevExpress.XtraEditors.LabelControl()
        Me.myMap = New GMap.NET.WindowsForms.GMapControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFinishFlightMonitoring = New DevExpress.XtraEditors.SimpleButton()
        Me.lblNoLoad = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuyFuel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDevSetFuel = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GaugeControl1 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.StateIndicatorGauge1 = New DevExpress.XtraGauges.Win.Gauges.State.StateIndicatorGauge()
        Me.StateIndicatorComponent1 = New DevExpress.XtraGauges.Win.Gauges.State.StateIndicatorComponent()
        Me.lblMon = New DevExpress.XtraEditors.LabelControl()
        Me.TimerConnect = New System.Windows.Forms.Timer(Me.components)
        Me.TimerFSUIPCProcess = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdateMap = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdateRadar = New System.Windows.Forms.Timer(Me.components)
        Me.TimerWeather = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdatePosition = New System.Windows.Forms.Timer(Me.components)
        Me.TimerOneMinute = New System.Windows.Forms.Timer(Me.components)
        Me.TimerShowFleet = New System.Windows.Forms.Timer(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.tabKneeboard = New DevExpress.XtraTab.XtraTabPage()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.listFlightLog = New DevExpress.XtraEditors.ListBoxControl()
        Me.ctxMessageLog = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.btnSaveAndQuit = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.btnPauseLookup = New DevExpress.XtraEditors.SimpleButton()
        Me.txtAutoPauseICAO = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.spinAutoPause = New DevExpress.XtraEditors.SpinEdit()
        Me.chkAutoPause = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.chkAutoSaveMsg = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAutoSave = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.spinAutoSaveMins = New DevExpress.XtraEditors.SpinEdit()
        Me.TimerMixtureReset = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.lblType = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDepTime = New DevExpress.XtraEditors.LabelControl()
        Me.ListBoxControl1 = New DevExpress.XtraEditors.ListBoxControl()
        Me.lblTo = New DevExpress.XtraEditors.LabelControl()
        Me.lblFrom = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShowRadar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMapCenter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.picZoomOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picZoomIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.StateIndicatorGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateIndicatorComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.tabKneeboard.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.listFlightLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxMessageLog.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtAutoPauseICAO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinAutoPause.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAutoPause.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.chkAutoSaveMsg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAutoSave.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinAutoSaveMins.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.barText1, Me.BarStaticItem1, Me.BarButtonItem1})
        Me.BarManager1.MaxItemId = 3
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barText1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'barText1
        '
        Me.barText1.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Spring
        Me.barText1.Caption = "Ready...."
        Me.barText1.Id = 0
        Me.barText1.Name = "barText1"
        Me.barText1.Size = New System.Drawing.Size(32, 0)
        Me.barText1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.barText1.Width = 32
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "AH2 Flight Tracking"
        Me.BarStaticItem1.Id = 1
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(850, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 571)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(850, 26)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 571)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(850, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 571)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "timetest"
        Me.BarButtonItem1.Id = 2
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'chkShowRadar
        '
        Me.chkShowRadar.EditValue = True
        Me.chkShowRadar.Location = New System.Drawing.Point(235, 1)
        Me.chkShowRadar.MenuManager = Me.BarManager1
        Me.chkShowRadar.Name = "chkShowRadar"
        Me.chkShowRadar.Properties.Caption = "Show AH Radar"
        Me.chkShowRadar.Size = New System.Drawing.Size(118, 19)
        Me.chkShowRadar.TabIndex = 2
        '
        'chkMapCenter
        '
        Me.chkMapCenter.EditValue = True
        Me.chkMapCenter.Location = New System.Drawing.Point(97, 1)
        Me.chkMapCenter.MenuManager = Me.BarManager1
        Me.chkMapCenter.Name = "chkMapCenter"
        Me.chkMapCenter.Properties.Caption = "Center On Aircraft"
        Me.chkMapCenter.Size = New System.Drawing.Size(118, 19)
        Me.chkMapCenter.TabIndex = 1
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.picZoomOut)
        Me.GroupControl3.Controls.Add(Me.picZoomIn)
        Me.GroupControl3.Controls.Add(Me.lblMetar)
        Me.GroupControl3.Controls.Add(Me.lblPilotsFlying)
        Me.GroupControl3.Controls.Add(Me.chkShowRadar)
        Me.GroupControl3.Controls.Add(Me.chkMapCenter)
        Me.GroupControl3.Controls.Add(Me.myMap)
        Me.GroupControl3.Location = New System.Drawing.Point(4, 3)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(652, 462)
        Me.GroupControl3.TabIndex = 21
        Me.GroupControl3.Text = "Map View"
        '
        'picZoomOut
        '
        Me.picZoomOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picZoomOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.picZoomOut.EditValue = resources.GetObject("picZoomOut.EditValue")
        Me.picZoomOut.Location = New System.Drawing.Point(11, 365)
        Me.picZoomOut.MenuManager = Me.BarManager1
        Me.picZoomOut.Name = "picZoomOut"
        Me.picZoomOut.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picZoomOut.Properties.Appearance.Options.UseBackColor = True
        Me.picZoomOut.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.picZoomOut.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.picZoomOut.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.picZoomOut.Properties.ZoomAccelerationFactor = 1.0R
        Me.picZoomOut.Size = New System.Drawing.Size(40, 44)
        Me.picZoomOut.TabIndex = 9
        Me.picZoomOut.Visible = False
        '
        'picZoomIn
        '
        Me.picZoomIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picZoomIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.picZoomIn.EditValue = resources.GetObject("picZoomIn.EditValue")
        Me.picZoomIn.Location = New System.Drawing.Point(57, 365)
        Me.picZoomIn.MenuManager = Me.BarManager1
        Me.picZoomIn.Name = "picZoomIn"
        Me.picZoomIn.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picZoomIn.Properties.Appearance.Options.UseBackColor = True
        Me.picZoomIn.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.picZoomIn.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.picZoomIn.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.picZoomIn.Properties.ZoomAccelerationFactor = 1.0R
        Me.picZoomIn.Size = New System.Drawing.Size(40, 44)
        Me.picZoomIn.TabIndex = 8
        Me.picZoomIn.Visible = False
        '
        'lblMetar
        '
        Me.lblMetar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMetar.Location = New System.Drawing.Point(11, 439)
        Me.lblMetar.Name = "lblMetar"
        Me.lblMetar.Size = New System.Drawing.Size(142, 13)
        Me.lblMetar.TabIndex = 4
        Me.lblMetar.Text = "Last WX Report appears here"
        '
        'lblPilotsFlying
        '
        Me.lblPilotsFlying.Location = New System.Drawing.Point(703, 12)
        Me.lblPilotsFlying.Name = "lblPilotsFlying"
        Me.lblPilotsFlying.Size = New System.Drawing.Size(65, 13)
        Me.lblPilotsFlying.TabIndex = 3
        Me.lblPilotsFlying.Text = "0 Pilots Flying"
        '
        'myMap
        '
        Me.myMap.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myMap.Bearing = 0!
        Me.myMap.CanDragMap = True
        Me.myMap.EmptyTileColor = System.Drawing.Color.Navy
        Me.myMap.GrayScaleMode = False
        Me.myMap.HelperLineOption = GMap.NET.WindowsForms.HelperLineOptions.DontShow
        Me.myMap.LevelsKeepInMemmory = 5
        Me.myMap.Location = New System.Drawing.Point(2, 33)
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
        Me.myMap.Size = New System.Drawing.Size(650, 393)
        Me.myMap.TabIndex = 0
        Me.myMap.Zoom = 0R
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.SimpleButton3)
        Me.GroupControl2.Controls.Add(Me.SimpleButton1)
        Me.GroupControl2.Controls.Add(Me.btnFinishFlightMonitoring)
        Me.GroupControl2.Controls.Add(Me.lblNoLoad)
        Me.GroupControl2.Controls.Add(Me.btnBuyFuel)
        Me.GroupControl2.Controls.Add(Me.btnDevSetFuel)
        Me.GroupControl2.Controls.Add(Me.SimpleButton2)
        Me.GroupControl2.Location = New System.Drawing.Point(232, 6)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(610, 104)
        Me.GroupControl2.TabIndex = 20
        Me.GroupControl2.Text = "Cargo and Fuel Loading/Unloading"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Location = New System.Drawing.Point(566, 33)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(39, 18)
        Me.SimpleButton3.TabIndex = 12
        Me.SimpleButton3.Text = "Boo"
        Me.SimpleButton3.Visible = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(566, 79)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(39, 18)
        Me.SimpleButton1.TabIndex = 11
        Me.SimpleButton1.Text = "Quit"
        '
        'btnFinishFlightMonitoring
        '
        Me.btnFinishFlightMonitoring.Location = New System.Drawing.Point(313, 33)
        Me.btnFinishFlightMonitoring.Name = "btnFinishFlightMonitoring"
        Me.btnFinishFlightMonitoring.Size = New System.Drawing.Size(223, 51)
        Me.btnFinishFlightMonitoring.TabIndex = 10
        Me.btnFinishFlightMonitoring.Text = "Finish Flight Monitoring! (Results)"
        '
        'lblNoLoad
        '
        Me.lblNoLoad.Location = New System.Drawing.Point(57, 52)
        Me.lblNoLoad.Name = "lblNoLoad"
        Me.lblNoLoad.Size = New System.Drawing.Size(395, 13)
        Me.lblNoLoad.TabIndex = 6
        Me.lblNoLoad.Text = "You can not load/unload cargo or buy fuel when your aircraft engines are running!"
        Me.lblNoLoad.Visible = False
        '
        'btnBuyFuel
        '
        Me.btnBuyFuel.Location = New System.Drawing.Point(39, 33)
        Me.btnBuyFuel.Name = "btnBuyFuel"
        Me.btnBuyFuel.Size = New System.Drawing.Size(223, 51)
        Me.btnBuyFuel.TabIndex = 5
        Me.btnBuyFuel.Text = "Cargo/Fuel Loading/Unloading"
        '
        'btnDevSetFuel
        '
        Me.btnDevSetFuel.Location = New System.Drawing.Point(363, 42)
        Me.btnDevSetFuel.Name = "btnDevSetFuel"
        Me.btnDevSetFuel.Size = New System.Drawing.Size(78, 33)
        Me.btnDevSetFuel.TabIndex = 9
        Me.btnDevSetFuel.Text = "Set Fuel"
        Me.btnDevSetFuel.Visible = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(447, 42)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(78, 33)
        Me.SimpleButton2.TabIndex = 8
        Me.SimpleButton2.Text = "WX"
        Me.SimpleButton2.Visible = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GaugeControl1)
        Me.GroupControl1.Controls.Add(Me.lblMon)
        Me.GroupControl1.Location = New System.Drawing.Point(4, 7)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(222, 103)
        Me.GroupControl1.TabIndex = 19
        Me.GroupControl1.Text = "Flight Sim Connection Status"
        '
        'GaugeControl1
        '
        Me.GaugeControl1.AutoLayout = False
        Me.GaugeControl1.BackColor = System.Drawing.Color.Transparent
        Me.GaugeControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GaugeControl1.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.StateIndicatorGauge1})
        Me.GaugeControl1.Location = New System.Drawing.Point(7, 23)
        Me.GaugeControl1.Name = "GaugeControl1"
        Me.GaugeControl1.Size = New System.Drawing.Size(51, 78)
        Me.GaugeControl1.TabIndex = 11
        '
        'StateIndicatorGauge1
        '
        Me.StateIndicatorGauge1.Bounds = New System.Drawing.Rectangle(3, 4, 40, 67)
        Me.StateIndicatorGauge1.Indicators.AddRange(New DevExpress.XtraGauges.Win.Gauges.State.StateIndicatorComponent() {Me.StateIndicatorComponent1})
        Me.StateIndicatorGauge1.Name = "StateIndicatorGauge1"
        '
        'StateIndicatorComponent1
        '
        Me.StateIndicatorComponent1.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(124.0!, 124.0!)
        Me.StateIndicatorComponent1.Name = "stateIndicatorComponent4"
        Me.StateIndicatorComponent1.Size = New System.Drawing.SizeF(248.0!, 382.0!)
        Me.StateIndicatorComponent1.StateIndex = 2
        State1.Name = "State1"
        State1.ShapeType = DevExpress.XtraGauges.Core.Model.StateIndicatorShapeType.TrafficLight1
        State2.Name = "State2"
        State2.ShapeType = DevExpress.XtraGauges.Core.Model.StateIndicatorShapeType.TrafficLight2
        State3.Name = "State3"
        State3.ShapeType = DevExpress.XtraGauges.Core.Model.StateIndicatorShapeType.TrafficLight3
        State4.Name = "State4"
        State4.ShapeType = DevExpress.XtraGauges.Core.Model.StateIndicatorShapeType.TrafficLight4
        Me.StateIndicatorComponent1.States.AddRange(New DevExpress.XtraGauges.Core.Model.IIndicatorState() {State1, State2, State3, State4})
        '
        'lblMon
        '
        Me.lblMon.Location = New System.Drawing.Point(64, 53)
        Me.lblMon.Name = "lblMon"
        Me.lblMon.Size = New System.Drawing.Size(43, 13)
        Me.lblMon.TabIndex = 4
        Me.lblMon.Text = "Ready..."
        '
        'TimerConnect
        '
        Me.TimerConnect.Interval = 3000
        '
        'TimerFSUIPCProcess
        '
        Me.TimerFSUIPCProcess.Interval = 2000
        '
        'TimerUpdateMap
        '
        Me.TimerUpdateMap.Enabled = True
        Me.TimerUpdateMap.Interval = 2000
        '
        'TimerUpdateRadar
        '
        Me.TimerUpdateRadar.Interval = 20000
        '
        'TimerWeather
        '
        Me.TimerWeather.Interval = 60000
        '
        'TimerUpdatePosition
        '
        Me.TimerUpdatePosition.Interval = 20000
        '
        'TimerOneMinute
        '
        Me.TimerOneMinute.Enabled = True
        Me.TimerOneMinute.Interval = 60000
        '
        'TimerShowFleet
        '
        Me.TimerShowFleet.Interval = 60000
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(232, 116)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(606, 448)
        Me.XtraTabControl1.TabIndex = 26
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.tabKneeboard, Me.XtraTabPage3, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(604, 423)
        Me.XtraTabPage1.Text = "Map View"
        '
        'tabKneeboard
        '
        Me.tabKneeboard.Controls.Add(Me.WebBrowser1)
        Me.tabKneeboard.Name = "tabKneeboard"
        Me.tabKneeboard.Size = New System.Drawing.Size(604, 423)
        Me.tabKneeboard.Text = "Kneeboard Information"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(604, 423)
        Me.WebBrowser1.TabIndex = 0
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.listFlightLog)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(604, 423)
        Me.XtraTabPage3.Text = "In-Flight Message Log"
        '
        'listFlightLog
        '
        Me.listFlightLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.listFlightLog.ContextMenuStrip = Me.ctxMessageLog
        Me.listFlightLog.Cursor = System.Windows.Forms.Cursors.Default
        Me.listFlightLog.Location = New System.Drawing.Point(3, 3)
        Me.listFlightLog.Name = "listFlightLog"
        Me.listFlightLog.Size = New System.Drawing.Size(597, 417)
        Me.listFlightLog.TabIndex = 0
        '
        'ctxMessageLog
        '
        Me.ctxMessageLog.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ctxMessageLog.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToClipboardToolStripMenuItem})
        Me.ctxMessageLog.Name = "ctxMessageLog"
        Me.ctxMessageLog.Size = New System.Drawing.Size(172, 26)
        '
        'CopyToClipboardToolStripMenuItem
        '
        Me.CopyToClipboardToolStripMenuItem.Name = "CopyToClipboardToolStripMenuItem"
        Me.CopyToClipboardToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.CopyToClipboardToolStripMenuItem.Text = "Copy to Clipboard"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl6)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl5)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(604, 423)
        Me.XtraTabPage2.Text = "Flight Monitoring Options"
        '
        'GroupControl6
        '
        Me.GroupControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl6.Controls.Add(Me.btnSaveAndQuit)
        Me.GroupControl6.Controls.Add(Me.LabelControl1)
        Me.GroupControl6.Location = New System.Drawing.Point(4, 292)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(209, 120)
        Me.GroupControl6.TabIndex = 2
        Me.GroupControl6.Text = "Save && Resume Later?"
        Me.GroupControl6.Visible = False
        '
        'btnSaveAndQuit
        '
        Me.btnSaveAndQuit.Location = New System.Drawing.Point(32, 65)
        Me.btnSaveAndQuit.Name = "btnSaveAndQuit"
        Me.btnSaveAndQuit.Size = New System.Drawing.Size(152, 37)
        Me.btnSaveAndQuit.TabIndex = 1
        Me.btnSaveAndQuit.Text = "Save && Quit AH2"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(14, 37)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(147, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Save Flight and Exit AH2 Now?"
        '
        'GroupControl5
        '
        Me.GroupControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl5.Controls.Add(Me.btnPauseLookup)
        Me.GroupControl5.Controls.Add(Me.txtAutoPauseICAO)
        Me.GroupControl5.Controls.Add(Me.LabelControl3)
        Me.GroupControl5.Controls.Add(Me.spinAutoPause)
        Me.GroupControl5.Controls.Add(Me.chkAutoPause)
        Me.GroupControl5.Location = New System.Drawing.Point(3, 7)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(826, 120)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "Auto Pause Options"
        '
        'btnPauseLookup
        '
        Me.btnPauseLookup.Location = New System.Drawing.Point(389, 31)
        Me.btnPauseLookup.Name = "btnPauseLookup"
        Me.btnPauseLookup.Size = New System.Drawing.Size(73, 23)
        Me.btnPauseLookup.TabIndex = 8
        Me.btnPauseLookup.Text = "Lookup"
        '
        'txtAutoPauseICAO
        '
        Me.txtAutoPauseICAO.Location = New System.Drawing.Point(282, 33)
        Me.txtAutoPauseICAO.MenuManager = Me.BarManager1
        Me.txtAutoPauseICAO.Name = "txtAutoPauseICAO"
        Me.txtAutoPauseICAO.Size = New System.Drawing.Size(92, 20)
        Me.txtAutoPauseICAO.TabIndex = 7
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(237, 41)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "NM of"
        '
        'spinAutoPause
        '
        Me.spinAutoPause.EditValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.spinAutoPause.Location = New System.Drawing.Point(149, 34)
        Me.spinAutoPause.MenuManager = Me.BarManager1
        Me.spinAutoPause.Name = "spinAutoPause"
        Me.spinAutoPause.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinAutoPause.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spinAutoPause.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinAutoPause.Size = New System.Drawing.Size(81, 20)
        Me.spinAutoPause.TabIndex = 5
        '
        'chkAutoPause
        '
        Me.chkAutoPause.Location = New System.Drawing.Point(13, 34)
        Me.chkAutoPause.MenuManager = Me.BarManager1
        Me.chkAutoPause.Name = "chkAutoPause"
        Me.chkAutoPause.Properties.Caption = "Auto-Pause Sim within "
        Me.chkAutoPause.Size = New System.Drawing.Size(139, 19)
        Me.chkAutoPause.TabIndex = 4
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.chkAutoSaveMsg)
        Me.GroupControl4.Controls.Add(Me.chkAutoSave)
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Controls.Add(Me.spinAutoSaveMins)
        Me.GroupControl4.Location = New System.Drawing.Point(4, 166)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(611, 120)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Auto-Save Options"
        Me.GroupControl4.Visible = False
        '
        'chkAutoSaveMsg
        '
        Me.chkAutoSaveMsg.Location = New System.Drawing.Point(14, 74)
        Me.chkAutoSaveMsg.MenuManager = Me.BarManager1
        Me.chkAutoSaveMsg.Name = "chkAutoSaveMsg"
        Me.chkAutoSaveMsg.Properties.Caption = "Show message in FS when saving?"
        Me.chkAutoSaveMsg.Size = New System.Drawing.Size(253, 19)
        Me.chkAutoSaveMsg.TabIndex = 4
        '
        'chkAutoSave
        '
        Me.chkAutoSave.Location = New System.Drawing.Point(14, 34)
        Me.chkAutoSave.MenuManager = Me.BarManager1
        Me.chkAutoSave.Name = "chkAutoSave"
        Me.chkAutoSave.Properties.Caption = "Save Flight every"
        Me.chkAutoSave.Size = New System.Drawing.Size(116, 19)
        Me.chkAutoSave.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(223, 41)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(21, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "mins"
        '
        'spinAutoSaveMins
        '
        Me.spinAutoSaveMins.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.spinAutoSaveMins.Location = New System.Drawing.Point(136, 34)
        Me.spinAutoSaveMins.MenuManager = Me.BarManager1
        Me.spinAutoSaveMins.Name = "spinAutoSaveMins"
        Me.spinAutoSaveMins.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinAutoSaveMins.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spinAutoSaveMins.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.spinAutoSaveMins.Size = New System.Drawing.Size(81, 20)
        Me.spinAutoSaveMins.TabIndex = 1
        '
        'TimerMixtureReset
        '
        Me.TimerMixtureReset.Interval = 50
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'GroupControl7
        '
        Me.GroupControl7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl7.Controls.Add(Me.lblType)
        Me.GroupControl7.Controls.Add(Me.LabelControl9)
        Me.GroupControl7.Controls.Add(Me.lblDepTime)
        Me.GroupControl7.Controls.Add(Me.ListBoxControl1)
        Me.GroupControl7.Controls.Add(Me.lblTo)
        Me.GroupControl7.Controls.Add(Me.lblFrom)
        Me.GroupControl7.Controls.Add(Me.LabelControl7)
        Me.GroupControl7.Controls.Add(Me.LabelControl6)
        Me.GroupControl7.Controls.Add(Me.LabelControl5)
        Me.GroupControl7.Controls.Add(Me.LabelControl4)
        Me.GroupControl7.Location = New System.Drawing.Point(4, 114)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(222, 449)
        Me.GroupControl7.TabIndex = 31
        Me.GroupControl7.Text = "Flight Details"
        '
        'lblType
        '
        Me.lblType.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblType.Appearance.Options.UseFont = True
        Me.lblType.Location = New System.Drawing.Point(7, 153)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(53, 23)
        Me.lblType.TabIndex = 9
        Me.lblType.Text = "XXXX"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(7, 134)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl9.TabIndex = 8
        Me.LabelControl9.Text = "Aircraft Type"
        '
        'lblDepTime
        '
        Me.lblDepTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDepTime.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDepTime.Appearance.Options.UseFont = True
        Me.lblDepTime.Location = New System.Drawing.Point(8, 420)
        Me.lblDepTime.Name = "lblDepTime"
        Me.lblDepTime.Size = New System.Drawing.Size(89, 13)
        Me.lblDepTime.TabIndex = 7
        Me.lblDepTime.Text = "Departure Time"
        '
        'ListBoxControl1
        '
        Me.ListBoxControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBoxControl1.Location = New System.Drawing.Point(5, 206)
        Me.ListBoxControl1.Name = "ListBoxControl1"
        Me.ListBoxControl1.Size = New System.Drawing.Size(212, 177)
        Me.ListBoxControl1.TabIndex = 6
        '
        'lblTo
        '
        Me.lblTo.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblTo.Appearance.Options.UseFont = True
        Me.lblTo.Location = New System.Drawing.Point(8, 101)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(53, 23)
        Me.lblTo.TabIndex = 5
        Me.lblTo.Text = "XXXX"
        '
        'lblFrom
        '
        Me.lblFrom.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblFrom.Appearance.Options.UseFont = True
        Me.lblFrom.Location = New System.Drawing.Point(8, 52)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(53, 23)
        Me.lblFrom.TabIndex = 4
        Me.lblFrom.Text = "XXXX"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Location = New System.Drawing.Point(8, 401)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl7.TabIndex = 3
        Me.LabelControl7.Text = "Departure Time"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(8, 187)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl6.TabIndex = 2
        Me.LabelControl6.Text = "Cargo/Payload"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(8, 82)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "TO Airport"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(8, 33)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "FROM Airport"
        '
        'frmFlightTrackerSimConnect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(850, 597)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupControl7)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFlightTrackerSimConnect"
        Me.Text = "AirHauler Flight Tracker"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShowRadar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMapCenter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.picZoomOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picZoomIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.StateIndicatorGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateIndicatorComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.tabKneeboard.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.listFlightLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxMessageLog.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.txtAutoPauseICAO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinAutoPause.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAutoPause.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.chkAutoSaveMsg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAutoSave.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinAutoSaveMins.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
