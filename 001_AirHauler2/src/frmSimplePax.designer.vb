<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSimplePax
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSimplePax))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DS_SimplePax_RouteList1 = New AirHauler2.DS_SimplePax_RouteList()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRouteID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteFromICAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteToICAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteAircraft = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteFleetId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteClass = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteSchedule = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteSectors = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteDistance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteDuration = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteEstFuel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteCabinService = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteCabinCrewReq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoutePilots = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteMaxSeats = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteSeatsEcon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteSeatsPrem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteSeatsBus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteSeatsFirst = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoutePriceEcon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoutePricePrem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoutePriceBus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoutePriceFirst = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoutePopFROM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoutePopTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteDeleted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteStartTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteEndTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteStartTimeLocal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteEndTimeLocal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteFlightPlan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteSlotTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteLandingTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteHandlingTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteLastProcess = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteStartDayOfWeek = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteActiveFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblEstFlightTime = New DevExpress.XtraEditors.LabelControl()
        Me.lblDistance = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJobDetailDesc = New DevExpress.XtraEditors.MemoEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.myMap = New GMap.NET.WindowsForms.GMapControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SDA_SimplePac_RouteList = New Devart.Data.SQLite.SQLiteDataAdapter()
        Me.sQLiteSelectCommand1 = New Devart.Data.SQLite.SQLiteCommand()
        Me.SqLiteConnection1 = New Devart.Data.SQLite.SQLiteConnection()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_SimplePax_RouteList1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_SimplePax_RouteList1.PaxRoute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtJobDetailDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.BarManager1.MaxItemId = 3
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3)})
        Me.Bar1.Text = "Tools"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Add Route"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Refresh"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Fly Now"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(892, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 473)
        Me.barDockControlBottom.Size = New System.Drawing.Size(892, 20)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 447)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(892, 26)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 447)
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Location = New System.Drawing.Point(4, 3)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(868, 411)
        Me.SplitContainerControl1.SplitterPosition = 538
        Me.SplitContainerControl1.TabIndex = 4
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "PaxRoute"
        Me.GridControl1.DataSource = Me.DS_SimplePax_RouteList1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(323, 411)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DS_SimplePax_RouteList1
        '
        Me.DS_SimplePax_RouteList1.DataSetName = "DS_SimplePax_RouteList"
        Me.DS_SimplePax_RouteList1.Name = "DS_SimplePax_RouteList1"
        Me.DS_SimplePax_RouteList1.PaxRoute.Owner = Me
        Me.DS_SimplePax_RouteList1.Owner = Me
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRouteID, Me.colRouteFromICAO, Me.colRouteToICAO, Me.colRouteAircraft, Me.colRouteFleetId, Me.colRouteClass, Me.colRouteSchedule, Me.colRouteSectors, Me.colRouteDistance, Me.colRouteDuration, Me.colRouteEstFuel, Me.colRouteCabinService, Me.colRouteCabinCrewReq, Me.colRoutePilots, Me.colRouteMaxSeats, Me.colRouteSeatsEcon, Me.colRouteSeatsPrem, Me.colRouteSeatsBus, Me.colRouteSeatsFirst, Me.colRoutePriceEcon, Me.colRoutePricePrem, Me.colRoutePriceBus, Me.colRoutePriceFirst, Me.colRoutePopFROM, Me.colRoutePopTO, Me.colRouteDeleted, Me.colRouteStartTime, Me.colRouteEndTime, Me.colRouteStartTimeLocal, Me.colRouteEndTimeLocal, Me.colRouteFlightPlan, Me.colRouteSlotTotal, Me.colRouteLandingTotal, Me.colRouteHandlingTotal, Me.colRouteLastProcess, Me.colRouteStartDayOfWeek, Me.colRouteStatus, Me.colRouteActiveFrom})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'colRouteID
        '
        Me.colRouteID.Caption = "Flight Number"
        Me.colRouteID.FieldName = "RouteID"
        Me.colRouteID.Name = "colRouteID"
        Me.colRouteID.Visible = True
        Me.colRouteID.VisibleIndex = 0
        '
        'colRouteFromICAO
        '
        Me.colRouteFromICAO.FieldName = "RouteFromICAO"
        Me.colRouteFromICAO.Name = "colRouteFromICAO"
        Me.colRouteFromICAO.Visible = True
        Me.colRouteFromICAO.VisibleIndex = 1
        '
        'colRouteToICAO
        '
        Me.colRouteToICAO.FieldName = "RouteToICAO"
        Me.colRouteToICAO.Name = "colRouteToICAO"
        Me.colRouteToICAO.Visible = True
        Me.colRouteToICAO.VisibleIndex = 2
        '
        'colRouteAircraft
        '
        Me.colRouteAircraft.FieldName = "RouteAircraft"
        Me.colRouteAircraft.Name = "colRouteAircraft"
        Me.colRouteAircraft.Visible = True
        Me.colRouteAircraft.VisibleIndex = 3
        '
        'colRouteFleetId
        '
        Me.colRouteFleetId.FieldName = "RouteFleetId"
        Me.colRouteFleetId.Name = "colRouteFleetId"
        '
        'colRouteClass
        '
        Me.colRouteClass.FieldName = "RouteClass"
        Me.colRouteClass.Name = "colRouteClass"
        '
        'colRouteSchedule
        '
        Me.colRouteSchedule.FieldName = "RouteSchedule"
        Me.colRouteSchedule.Name = "colRouteSchedule"
        '
        'colRouteSectors
        '
        Me.colRouteSectors.FieldName = "RouteSectors"
        Me.colRouteSectors.Name = "colRouteSectors"
        '
        'colRouteDistance
        '
        Me.colRouteDistance.FieldName = "RouteDistance"
        Me.colRouteDistance.Name = "colRouteDistance"
        Me.colRouteDistance.Visible = True
        Me.colRouteDistance.VisibleIndex = 4
        '
        'colRouteDuration
        '
        Me.colRouteDuration.FieldName = "RouteDuration"
        Me.colRouteDuration.Name = "colRouteDuration"
        Me.colRouteDuration.Visible = True
        Me.colRouteDuration.VisibleIndex = 5
        '
        'colRouteEstFuel
        '
        Me.colRouteEstFuel.FieldName = "RouteEstFuel"
        Me.colRouteEstFuel.Name = "colRouteEstFuel"
        Me.colRouteEstFuel.Visible = True
        Me.colRouteEstFuel.VisibleIndex = 6
        '
        'colRouteCabinService
        '
        Me.colRouteCabinService.FieldName = "RouteCabinService"
        Me.colRouteCabinService.Name = "colRouteCabinService"
        '
        'colRouteCabinCrewReq
        '
        Me.colRouteCabinCrewReq.FieldName = "RouteCabinCrewReq"
        Me.colRouteCabinCrewReq.Name = "colRouteCabinCrewReq"
        '
        'colRoutePilots
        '
        Me.colRoutePilots.FieldName = "RoutePilots"
        Me.colRoutePilots.Name = "colRoutePilots"
        Me.colRoutePilots.Visible = True
        Me.colRoutePilots.VisibleIndex = 7
        '
        'colRouteMaxSeats
        '
        Me.colRouteMaxSeats.FieldName = "RouteMaxSeats"
        Me.colRouteMaxSeats.Name = "colRouteMaxSeats"
        Me.colRouteMaxSeats.Visible = True
        Me.colRouteMaxSeats.VisibleIndex = 8
        '
        'colRouteSeatsEcon
        '
        Me.colRouteSeatsEcon.FieldName = "RouteSeatsEcon"
        Me.colRouteSeatsEcon.Name = "colRouteSeatsEcon"
        '
        'colRouteSeatsPrem
        '
        Me.colRouteSeatsPrem.FieldName = "RouteSeatsPrem"
        Me.colRouteSeatsPrem.Name = "colRouteSeatsPrem"
        '
        'colRouteSeatsBus
        '
        Me.colRouteSeatsBus.FieldName = "RouteSeatsBus"
        Me.colRouteSeatsBus.Name = "colRouteSeatsBus"
        '
        'colRouteSeatsFirst
        '
        Me.colRouteSeatsFirst.FieldName = "RouteSeatsFirst"
        Me.colRouteSeatsFirst.Name = "colRouteSeatsFirst"
        '
        'colRoutePriceEcon
        '
        Me.colRoutePriceEcon.FieldName = "RoutePriceEcon"
        Me.colRoutePriceEcon.Name = "colRoutePriceEcon"
        '
        'colRoutePricePrem
        '
        Me.colRoutePricePrem.FieldName = "RoutePricePrem"
        Me.colRoutePricePrem.Name = "colRoutePricePrem"
        '
        'colRoutePriceBus
        '
        Me.colRoutePriceBus.FieldName = "RoutePriceBus"
        Me.colRoutePriceBus.Name = "colRoutePriceBus"
        '
        'colRoutePriceFirst
        '
        Me.colRoutePriceFirst.FieldName = "RoutePriceFirst"
        Me.colRoutePriceFirst.Name = "colRoutePriceFirst"
        '
        'colRoutePopFROM
        '
        Me.colRoutePopFROM.FieldName = "RoutePopFROM"
        Me.colRoutePopFROM.Name = "colRoutePopFROM"
        '
        'colRoutePopTO
        '
        Me.colRoutePopTO.FieldName = "RoutePopTO"
        Me.colRoutePopTO.Name = "colRoutePopTO"
        '
        'colRouteDeleted
        '
        Me.colRouteDeleted.FieldName = "RouteDeleted"
        Me.colRouteDeleted.Name = "colRouteDeleted"
        '
        'colRouteStartTime
        '
        Me.colRouteStartTime.FieldName = "RouteStartTime"
        Me.colRouteStartTime.Name = "colRouteStartTime"
        '
        'colRouteEndTime
        '
        Me.colRouteEndTime.FieldName = "RouteEndTime"
        Me.colRouteEndTime.Name = "colRouteEndTime"
        '
        'colRouteStartTimeLocal
        '
        Me.colRouteStartTimeLocal.FieldName = "RouteStartTimeLocal"
        Me.colRouteStartTimeLocal.Name = "colRouteStartTimeLocal"
        '
        'colRouteEndTimeLocal
        '
        Me.colRouteEndTimeLocal.FieldName = "RouteEndTimeLocal"
        Me.colRouteEndTimeLocal.Name = "colRouteEndTimeLocal"
        '
        'colRouteFlightPlan
        '
        Me.colRouteFlightPlan.FieldName = "RouteFlightPlan"
        Me.colRouteFlightPlan.Name = "colRouteFlightPlan"
        '
        'colRouteSlotTotal
        '
        Me.colRouteSlotTotal.FieldName = "RouteSlotTotal"
        Me.colRouteSlotTotal.Name = "colRouteSlotTotal"
        '
        'colRouteLandingTotal
        '
        Me.colRouteLandingTotal.FieldName = "RouteLandingTotal"
        Me.colRouteLandingTotal.Name = "colRouteLandingTotal"
        '
        'colRouteHandlingTotal
        '
        Me.colRouteHandlingTotal.FieldName = "RouteHandlingTotal"
        Me.colRouteHandlingTotal.Name = "colRouteHandlingTotal"
        '
        'colRouteLastProcess
        '
        Me.colRouteLastProcess.FieldName = "RouteLastProcess"
        Me.colRouteLastProcess.Name = "colRouteLastProcess"
        '
        'colRouteStartDayOfWeek
        '
        Me.colRouteStartDayOfWeek.FieldName = "RouteStartDayOfWeek"
        Me.colRouteStartDayOfWeek.Name = "colRouteStartDayOfWeek"
        '
        'colRouteStatus
        '
        Me.colRouteStatus.FieldName = "RouteStatus"
        Me.colRouteStatus.Name = "colRouteStatus"
        '
        'colRouteActiveFrom
        '
        Me.colRouteActiveFrom.FieldName = "RouteActiveFrom"
        Me.colRouteActiveFrom.Name = "colRouteActiveFrom"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl1.Controls.Add(Me.lblEstFlightTime)
        Me.GroupControl1.Controls.Add(Me.lblDistance)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txtJobDetailDesc)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(538, 411)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Route Details"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(5, 366)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(528, 40)
        Me.SimpleButton1.TabIndex = 4
        Me.SimpleButton1.Text = "Fly Route (Self)"
        '
        'lblEstFlightTime
        '
        Me.lblEstFlightTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblEstFlightTime.Location = New System.Drawing.Point(179, 331)
        Me.lblEstFlightTime.Name = "lblEstFlightTime"
        Me.lblEstFlightTime.Size = New System.Drawing.Size(73, 13)
        Me.lblEstFlightTime.TabIndex = 3
        Me.lblEstFlightTime.Text = "Est Flight Time:"
        '
        'lblDistance
        '
        Me.lblDistance.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDistance.Location = New System.Drawing.Point(7, 331)
        Me.lblDistance.Name = "lblDistance"
        Me.lblDistance.Size = New System.Drawing.Size(48, 13)
        Me.lblDistance.TabIndex = 2
        Me.lblDistance.Text = "Distance: "
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(7, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(143, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Departure/Arrival Information"
        '
        'txtJobDetailDesc
        '
        Me.txtJobDetailDesc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtJobDetailDesc.Location = New System.Drawing.Point(5, 45)
        Me.txtJobDetailDesc.MenuManager = Me.BarManager1
        Me.txtJobDetailDesc.Name = "txtJobDetailDesc"
        Me.txtJobDetailDesc.Size = New System.Drawing.Size(528, 280)
        Me.txtJobDetailDesc.TabIndex = 0
        Me.txtJobDetailDesc.UseOptimizedRendering = True
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(7, 32)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(873, 441)
        Me.XtraTabControl1.TabIndex = 5
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.SplitContainerControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(871, 416)
        Me.XtraTabPage1.Text = "Route List"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.SplitContainerControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(867, 413)
        Me.XtraTabPage2.Text = "Route Map"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.myMap)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.GroupControl2)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(867, 413)
        Me.SplitContainerControl2.SplitterPosition = 274
        Me.SplitContainerControl2.TabIndex = 0
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'myMap
        '
        Me.myMap.Bearing = 0!
        Me.myMap.CanDragMap = True
        Me.myMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myMap.EmptyTileColor = System.Drawing.Color.Navy
        Me.myMap.GrayScaleMode = False
        Me.myMap.LevelsKeepInMemmory = 5
        Me.myMap.Location = New System.Drawing.Point(0, 0)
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
        Me.myMap.Size = New System.Drawing.Size(586, 413)
        Me.myMap.TabIndex = 2
        Me.myMap.Zoom = 0R
        '
        'GroupControl2
        '
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(274, 413)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Route Details"
        '
        'SDA_SimplePac_RouteList
        '
        Me.SDA_SimplePac_RouteList.SelectCommand = Me.sQLiteSelectCommand1
        Me.SDA_SimplePac_RouteList.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "PaxRoute", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RouteID", "RouteID"), New System.Data.Common.DataColumnMapping("RouteFromICAO", "RouteFromICAO"), New System.Data.Common.DataColumnMapping("RouteFleetId", "RouteFleetId"), New System.Data.Common.DataColumnMapping("RouteToICAO", "RouteToICAO"), New System.Data.Common.DataColumnMapping("RouteAircraft", "RouteAircraft"), New System.Data.Common.DataColumnMapping("FleetDesc", "FleetDesc"), New System.Data.Common.DataColumnMapping("FleetFlightSimAircraft", "FleetFlightSimAircraft"), New System.Data.Common.DataColumnMapping("FleetFlightSimType", "FleetFlightSimType"), New System.Data.Common.DataColumnMapping("RouteDistance", "RouteDistance"), New System.Data.Common.DataColumnMapping("RouteDuration", "RouteDuration"), New System.Data.Common.DataColumnMapping("RouteEstFuel", "RouteEstFuel"), New System.Data.Common.DataColumnMapping("RoutePilots", "RoutePilots"), New System.Data.Common.DataColumnMapping("RouteMaxSeats", "RouteMaxSeats"), New System.Data.Common.DataColumnMapping("RouteDeleted", "RouteDeleted")})})
        '
        'sQLiteSelectCommand1
        '
        Me.sQLiteSelectCommand1.CommandText = resources.GetString("sQLiteSelectCommand1.CommandText")
        Me.sQLiteSelectCommand1.Connection = Me.SqLiteConnection1
        Me.sQLiteSelectCommand1.Name = "sQLiteSelectCommand1"
        Me.sQLiteSelectCommand1.Owner = Me
        '
        'SqLiteConnection1
        '
        Me.SqLiteConnection1.ConnectionString = My.MySettings.Default.PlayerDatasetConnectionString
        Me.SqLiteConnection1.Name = "SqLiteConnection1"
        Me.SqLiteConnection1.Owner = Me
        '
        'frmSimplePax
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 493)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frmSimplePax"
        Me.Text = "Pax Operations"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_SimplePax_RouteList1.PaxRoute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_SimplePax_RouteList1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtJobDetailDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents colRouteID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteFromICAO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteToICAO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteAircraft As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteFleetId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteClass As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteSchedule As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteSectors As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteDistance As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteDuration As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteEstFuel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteCabinService As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteCabinCrewReq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoutePilots As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteMaxSeats As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteSeatsEcon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteSeatsPrem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteSeatsBus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteSeatsFirst As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoutePriceEcon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoutePricePrem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoutePriceBus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoutePriceFirst As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoutePopFROM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoutePopTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteDeleted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteStartTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteEndTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteStartTimeLocal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteEndTimeLocal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteFlightPlan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteSlotTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteLandingTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteHandlingTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteLastProcess As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteStartDayOfWeek As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteActiveFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SDA_SimplePac_RouteList As Devart.Data.SQLite.SQLiteDataAdapter
    Friend WithEvents sQLiteSelectCommand1 As Devart.Data.SQLite.SQLiteCommand
    Friend WithEvents SqLiteConnection1 As Devart.Data.SQLite.SQLiteConnection
    Friend WithEvents DS_SimplePax_RouteList1 As AirHauler2.DS_SimplePax_RouteList
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents myMap As GMap.NET.WindowsForms.GMapControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtJobDetailDesc As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblEstFlightTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDistance As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
