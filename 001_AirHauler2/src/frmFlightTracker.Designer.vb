<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFlightTracker
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim StateIndicatorGaugeState1 As DevExpress.XtraGauges.Core.Model.IndicatorState = New DevExpress.XtraGauges.Core.Model.IndicatorState()
        Dim StateIndicatorGaugeState2 As DevExpress.XtraGauges.Core.Model.IndicatorState = New DevExpress.XtraGauges.Core.Model.IndicatorState()
        Dim StateIndicatorGaugeState3 As DevExpress.XtraGauges.Core.Model.IndicatorState = New DevExpress.XtraGauges.Core.Model.IndicatorState()
        Dim StateIndicatorGaugeState4 As DevExpress.XtraGauges.Core.Model.IndicatorState = New DevExpress.XtraGauges.Core.Model.IndicatorState()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.barText1 = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.TimerConnect = New System.Windows.Forms.Timer(Me.components)
        Me.TimerFSUIPCProcess = New System.Windows.Forms.Timer(Me.components)
        Me.lblMon = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuyFuel = New DevExpress.XtraEditors.SimpleButton()
        Me.lblNoLoad = New DevExpress.XtraEditors.LabelControl()
        Me.TimerRW = New System.Windows.Forms.Timer(Me.components)
        Me.GaugeControl1 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.StateIndicatorGauge1 = New DevExpress.XtraGauges.Win.Gauges.State.StateIndicatorGauge()
        Me.StateIndicatorComponent1 = New DevExpress.XtraGauges.Win.Gauges.State.StateIndicatorComponent()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblPilotsFlying = New DevExpress.XtraEditors.LabelControl()
        Me.chkShowRadar = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMapCenter = New DevExpress.XtraEditors.CheckEdit()
        Me.myMap = New GMap.NET.WindowsForms.GMapControl()
        Me.TimerUpdateMap = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdateRadar = New System.Windows.Forms.Timer(Me.components)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateIndicatorGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateIndicatorComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.chkShowRadar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMapCenter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.barText1})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 1
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barText1)})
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
        Me.barText1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.barText1.Width = 32
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(699, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 493)
        Me.barDockControlBottom.Size = New System.Drawing.Size(699, 26)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 467)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(699, 26)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 467)
        '
        'TimerConnect
        '
        Me.TimerConnect.Interval = 10000
        '
        'TimerFSUIPCProcess
        '
        Me.TimerFSUIPCProcess.Interval = 500
        '
        'lblMon
        '
        Me.lblMon.Location = New System.Drawing.Point(64, 53)
        Me.lblMon.Name = "lblMon"
        Me.lblMon.Size = New System.Drawing.Size(43, 13)
        Me.lblMon.TabIndex = 4
        Me.lblMon.Text = "Ready..."
        '
        'btnBuyFuel
        '
        Me.btnBuyFuel.Location = New System.Drawing.Point(137, 33)
        Me.btnBuyFuel.Name = "btnBuyFuel"
        Me.btnBuyFuel.Size = New System.Drawing.Size(223, 51)
        Me.btnBuyFuel.TabIndex = 5
        Me.btnBuyFuel.Text = "Cargo/Fuel Loading/Unloading"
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
        'TimerRW
        '
        Me.TimerRW.Interval = 1000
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
        StateIndicatorGaugeState1.Name = "State1"
        StateIndicatorGaugeState1.ShapeType = CType(20, DevExpress.XtraGauges.Core.Model.StateIndicatorShapeType)
        StateIndicatorGaugeState2.Name = "State2"
        StateIndicatorGaugeState2.ShapeType = CType(21, DevExpress.XtraGauges.Core.Model.StateIndicatorShapeType)
        StateIndicatorGaugeState3.Name = "State3"
        StateIndicatorGaugeState3.ShapeType = CType(22, DevExpress.XtraGauges.Core.Model.StateIndicatorShapeType)
        StateIndicatorGaugeState4.Name = "State4"
        StateIndicatorGaugeState4.ShapeType = CType(23, DevExpress.XtraGauges.Core.Model.StateIndicatorShapeType)
        Me.StateIndicatorComponent1.States.AddRange(New DevExpress.XtraGauges.Core.Model.IIndicatorState() {StateIndicatorGaugeState1, StateIndicatorGaugeState2, StateIndicatorGaugeState3, StateIndicatorGaugeState4})
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GaugeControl1)
        Me.GroupControl1.Controls.Add(Me.lblMon)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 28)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(183, 103)
        Me.GroupControl1.TabIndex = 12
        Me.GroupControl1.Text = "Flight Sim Connection Status"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.lblNoLoad)
        Me.GroupControl2.Controls.Add(Me.btnBuyFuel)
        Me.GroupControl2.Location = New System.Drawing.Point(197, 29)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(488, 102)
        Me.GroupControl2.TabIndex = 17
        Me.GroupControl2.Text = "Cargo and Fuel Loading/Unloading"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.lblPilotsFlying)
        Me.GroupControl3.Controls.Add(Me.chkShowRadar)
        Me.GroupControl3.Controls.Add(Me.chkMapCenter)
        Me.GroupControl3.Controls.Add(Me.myMap)
        Me.GroupControl3.Location = New System.Drawing.Point(10, 140)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(674, 342)
        Me.GroupControl3.TabIndex = 18
        Me.GroupControl3.Text = "Map View"
        '
        'lblPilotsFlying
        '
        Me.lblPilotsFlying.Location = New System.Drawing.Point(359, 3)
        Me.lblPilotsFlying.Name = "lblPilotsFlying"
        Me.lblPilotsFlying.Size = New System.Drawing.Size(65, 13)
        Me.lblPilotsFlying.TabIndex = 3
        Me.lblPilotsFlying.Text = "0 Pilots Flying"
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
        'myMap
        '
        Me.myMap.Bearing = 0!
        Me.myMap.CanDragMap = True
        Me.myMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myMap.EmptyTileColor = System.Drawing.Color.Navy
        Me.myMap.GrayScaleMode = False
        Me.myMap.LevelsKeepInMemmory = 5
        Me.myMap.Location = New System.Drawing.Point(2, 21)
        Me.myMap.MarkersEnabled = True
        Me.myMap.MaxZoom = 2
        Me.myMap.MinZoom = 2
        Me.myMap.MouseWheelZoomType = GMap.NET.MouseWheelZoomType.MousePositionAndCenter
        Me.myMap.Name = "myMap"
        Me.myMap.NegativeMode = False
        Me.myMap.PolygonsEnabled = True
        Me.myMap.RetryLoadTile = 0
        Me.myMap.RoutesEnabled = True
        Me.myMap.SelectedAreaFillColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.myMap.ShowTileGridLines = False
        Me.myMap.Size = New System.Drawing.Size(670, 319)
        Me.myMap.TabIndex = 0
        Me.myMap.Zoom = 0R
        '
        'TimerUpdateMap
        '
        Me.TimerUpdateMap.Enabled = True
        Me.TimerUpdateMap.Interval = 2000
        '
        'TimerUpdateRadar
        '
        Me.TimerUpdateRadar.Enabled = True
        Me.TimerUpdateRadar.Interval = 10000
        '
        'frmFlightTracker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(699, 519)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frmFlightTracker"
        Me.Text = "frmFlightTracker"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateIndicatorGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateIndicatorComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.chkShowRadar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMapCenter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents TimerConnect As System.Windows.Forms.Timer
    Friend WithEvents barText1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents TimerFSUIPCProcess As System.Windows.Forms.Timer
    Friend WithEvents lblMon As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNoLoad As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBuyFuel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TimerRW As System.Windows.Forms.Timer
    Friend WithEvents GaugeControl1 As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents StateIndicatorGauge1 As DevExpress.XtraGauges.Win.Gauges.State.StateIndicatorGauge
    Private WithEvents StateIndicatorComponent1 As DevExpress.XtraGauges.Win.Gauges.State.StateIndicatorComponent
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents myMap As GMap.NET.WindowsForms.GMapControl
    Friend WithEvents TimerUpdateMap As System.Windows.Forms.Timer
    Friend WithEvents chkShowRadar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMapCenter As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TimerUpdateRadar As System.Windows.Forms.Timer
    Friend WithEvents lblPilotsFlying As DevExpress.XtraEditors.LabelControl
End Class
