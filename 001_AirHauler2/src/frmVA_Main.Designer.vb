Partial Class frmVA_Main
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVA_Main))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl5 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.E = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabVADetails = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHolding = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.listPilotsFlying = New DevExpress.XtraEditors.ListBoxControl()
        Me.chkShowRadar = New DevExpress.XtraEditors.CheckEdit()
        Me.myRadarMap = New GMap.NET.WindowsForms.GMapControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblPaxJobs = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCargoJobs = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.lblPaxRep = New DevExpress.XtraEditors.LabelControl()
        Me.lblCargoRep = New DevExpress.XtraEditors.LabelControl()
        Me.lblOverallRep = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCurrentFlying = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFleet = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBases = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPilots = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCompanyCash = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.tabAdmin = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.lblDefaultPay = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.lblSalScheme = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.lblPercentagePay = New DevExpress.XtraEditors.LabelControl()
        Me.tabHiring = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabControl5 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblRankText = New DevExpress.XtraEditors.LabelControl()
        Me.spinMinRank = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAdvert = New DevExpress.XtraEditors.MemoEdit()
        Me.chkAdvertising = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.SplitContainerControl6 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.chkHidden = New DevExpress.XtraEditors.CheckEdit()
        Me.gridApply = New DevExpress.XtraGrid.GridControl()
        Me.ApplyMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ChangeStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnderReviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoreInfoRequiredToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnHoldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApproveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RejectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.HideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.gridViewApply = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.txtReject = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblApplyRank = New DevExpress.XtraEditors.LabelControl()
        Me.lblApplyPilot = New DevExpress.XtraEditors.LabelControl()
        Me.txtApplication = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCompanyName = New DevExpress.XtraEditors.LabelControl()
        Me.RadarTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ACARSStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SendACARSMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabVADetails.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.listPilotsFlying, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShowRadar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.tabAdmin.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        Me.tabHiring.SuspendLayout()
        CType(Me.XtraTabControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl5.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinMinRank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdvert.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAdvertising.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.SplitContainerControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl6.SuspendLayout()
        CType(Me.chkHidden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridApply, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ApplyMenuStrip.SuspendLayout()
        CType(Me.gridViewApply, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.txtReject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApplication.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ACARSStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar2})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl5)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.E, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem12, Me.BarButtonItem22, Me.BarButtonItem6, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25})
        Me.BarManager1.MaxItemId = 27
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem13), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem14)})
        Me.Bar1.Text = "Tools"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Refresh"
        Me.BarButtonItem5.Id = 4
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "Delete VA"
        Me.BarButtonItem13.Id = 12
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "Leave VA"
        Me.BarButtonItem14.Id = 13
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'Bar2
        '
        Me.Bar2.BarName = "Custom 3"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem25)})
        Me.Bar2.StandaloneBarDockControl = Me.StandaloneBarDockControl5
        Me.Bar2.Text = "Custom 3"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "Refresh"
        Me.BarButtonItem25.Id = 26
        Me.BarButtonItem25.Name = "BarButtonItem25"
        '
        'StandaloneBarDockControl5
        '
        Me.StandaloneBarDockControl5.CausesValidation = False
        Me.StandaloneBarDockControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl5.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl5.Manager = Me.BarManager1
        Me.StandaloneBarDockControl5.Name = "StandaloneBarDockControl5"
        Me.StandaloneBarDockControl5.Size = New System.Drawing.Size(1178, 29)
        Me.StandaloneBarDockControl5.Text = "StandaloneBarDockControl5"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1195, 29)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 642)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1195, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 29)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 613)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1195, 29)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 613)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Open New Base"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.ImageOptions.Image = Global.AirHauler2.My.Resources.Resources.add
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Close Base"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.ImageOptions.Image = Global.AirHauler2.My.Resources.Resources.delete
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Refresh"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Buy Aircraft"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.ImageOptions.Image = Global.AirHauler2.My.Resources.Resources.add
        Me.BarButtonItem4.Name = "BarButtonItem4"
        Me.BarButtonItem4.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Refresh"
        Me.BarButtonItem7.Id = 6
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Book Out"
        Me.BarButtonItem8.Id = 7
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Book In"
        Me.BarButtonItem9.Id = 8
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Advertising Details"
        Me.BarButtonItem10.Id = 9
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Get Join Code"
        Me.BarButtonItem11.Id = 10
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'E
        '
        Me.E.Caption = "Reset Join Code"
        Me.E.Id = 11
        Me.E.Name = "E"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "Refresh"
        Me.BarButtonItem15.Id = 14
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "Clear Event Log"
        Me.BarButtonItem16.Id = 15
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "Export"
        Me.BarButtonItem17.Id = 16
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "Pilot Details"
        Me.BarButtonItem18.Id = 17
        Me.BarButtonItem18.Name = "BarButtonItem18"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "Pay Pilot(s)"
        Me.BarButtonItem19.Id = 18
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "Refresh"
        Me.BarButtonItem20.Id = 19
        Me.BarButtonItem20.Name = "BarButtonItem20"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "Add Sector"
        Me.BarButtonItem21.Id = 20
        Me.BarButtonItem21.Name = "BarButtonItem21"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Edit Sector"
        Me.BarButtonItem12.Id = 21
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "Delete Sector"
        Me.BarButtonItem22.Id = 22
        Me.BarButtonItem22.Name = "BarButtonItem22"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Edit Sector"
        Me.BarButtonItem6.Id = 23
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "Override Booking"
        Me.BarButtonItem23.Id = 24
        Me.BarButtonItem23.Name = "BarButtonItem23"
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "Refresh"
        Me.BarButtonItem24.Id = 25
        Me.BarButtonItem24.Name = "BarButtonItem24"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 71)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabVADetails
        Me.XtraTabControl1.Size = New System.Drawing.Size(1184, 567)
        Me.XtraTabControl1.TabIndex = 4
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabVADetails, Me.tabAdmin, Me.tabHiring})
        '
        'tabVADetails
        '
        Me.tabVADetails.Controls.Add(Me.GroupControl4)
        Me.tabVADetails.Controls.Add(Me.GroupControl1)
        Me.tabVADetails.Controls.Add(Me.GroupControl2)
        Me.tabVADetails.Controls.Add(Me.GroupControl3)
        Me.tabVADetails.Name = "tabVADetails"
        Me.tabVADetails.Size = New System.Drawing.Size(1178, 539)
        Me.tabVADetails.Text = "Virtual Airline"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.SimpleButton7)
        Me.GroupControl4.Controls.Add(Me.LabelControl14)
        Me.GroupControl4.Controls.Add(Me.txtHolding)
        Me.GroupControl4.Location = New System.Drawing.Point(10, 123)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(379, 71)
        Me.GroupControl4.TabIndex = 15
        Me.GroupControl4.Text = "Virtual Airline - Holding Account/Pay"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton7.Location = New System.Drawing.Point(303, 31)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(62, 31)
        Me.SimpleButton7.TabIndex = 15
        Me.SimpleButton7.Text = "Withdraw"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(18, 37)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl14.TabIndex = 14
        Me.LabelControl14.Text = "Holding/Pay:"
        '
        'txtHolding
        '
        Me.txtHolding.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHolding.Appearance.Options.UseFont = True
        Me.txtHolding.Location = New System.Drawing.Point(150, 37)
        Me.txtHolding.Name = "txtHolding"
        Me.txtHolding.Size = New System.Drawing.Size(89, 16)
        Me.txtHolding.TabIndex = 13
        Me.txtHolding.Text = "LabelControl6"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.GroupControl10)
        Me.GroupControl1.Controls.Add(Me.chkShowRadar)
        Me.GroupControl1.Controls.Add(Me.myRadarMap)
        Me.GroupControl1.Location = New System.Drawing.Point(395, 10)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(780, 526)
        Me.GroupControl1.TabIndex = 14
        Me.GroupControl1.Text = "VA Radar"
        '
        'GroupControl10
        '
        Me.GroupControl10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl10.Controls.Add(Me.listPilotsFlying)
        Me.GroupControl10.Location = New System.Drawing.Point(589, 33)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(184, 481)
        Me.GroupControl10.TabIndex = 6
        Me.GroupControl10.Text = "Pilots Flying"
        '
        'listPilotsFlying
        '
        Me.listPilotsFlying.Cursor = System.Windows.Forms.Cursors.Default
        Me.listPilotsFlying.Dock = System.Windows.Forms.DockStyle.Fill
        Me.listPilotsFlying.Location = New System.Drawing.Point(2, 20)
        Me.listPilotsFlying.Name = "listPilotsFlying"
        Me.listPilotsFlying.Size = New System.Drawing.Size(180, 459)
        Me.listPilotsFlying.TabIndex = 5
        '
        'chkShowRadar
        '
        Me.chkShowRadar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkShowRadar.EditValue = True
        Me.chkShowRadar.Location = New System.Drawing.Point(675, 6)
        Me.chkShowRadar.MenuManager = Me.BarManager1
        Me.chkShowRadar.Name = "chkShowRadar"
        Me.chkShowRadar.Properties.Caption = "Update Radar"
        Me.chkShowRadar.Size = New System.Drawing.Size(94, 19)
        Me.chkShowRadar.TabIndex = 4
        '
        'myRadarMap
        '
        Me.myRadarMap.Bearing = 0!
        Me.myRadarMap.CanDragMap = True
        Me.myRadarMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myRadarMap.EmptyTileColor = System.Drawing.Color.Navy
        Me.myRadarMap.GrayScaleMode = False
        Me.myRadarMap.HelperLineOption = GMap.NET.WindowsForms.HelperLineOptions.DontShow
        Me.myRadarMap.LevelsKeepInMemmory = 5
        Me.myRadarMap.Location = New System.Drawing.Point(2, 20)
        Me.myRadarMap.MarkersEnabled = True
        Me.myRadarMap.MaxZoom = 2
        Me.myRadarMap.MinZoom = 2
        Me.myRadarMap.MouseWheelZoomEnabled = True
        Me.myRadarMap.MouseWheelZoomType = GMap.NET.MouseWheelZoomType.MousePositionAndCenter
        Me.myRadarMap.Name = "myRadarMap"
        Me.myRadarMap.NegativeMode = False
        Me.myRadarMap.PolygonsEnabled = True
        Me.myRadarMap.RetryLoadTile = 0
        Me.myRadarMap.RoutesEnabled = True
        Me.myRadarMap.ScaleMode = GMap.NET.WindowsForms.ScaleModes.[Integer]
        Me.myRadarMap.SelectedAreaFillColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.myRadarMap.ShowTileGridLines = False
        Me.myRadarMap.Size = New System.Drawing.Size(776, 504)
        Me.myRadarMap.TabIndex = 3
        Me.myRadarMap.Zoom = 0R
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.lblPaxJobs)
        Me.GroupControl2.Controls.Add(Me.LabelControl17)
        Me.GroupControl2.Controls.Add(Me.lblCargoJobs)
        Me.GroupControl2.Controls.Add(Me.LabelControl15)
        Me.GroupControl2.Controls.Add(Me.lblPaxRep)
        Me.GroupControl2.Controls.Add(Me.lblCargoRep)
        Me.GroupControl2.Controls.Add(Me.lblOverallRep)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.txtCurrentFlying)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.txtFleet)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.txtBases)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.txtPilots)
        Me.GroupControl2.Location = New System.Drawing.Point(11, 200)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(378, 348)
        Me.GroupControl2.TabIndex = 13
        Me.GroupControl2.Text = "Company Details"
        '
        'lblPaxJobs
        '
        Me.lblPaxJobs.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaxJobs.Appearance.Options.UseFont = True
        Me.lblPaxJobs.Location = New System.Drawing.Point(244, 278)
        Me.lblPaxJobs.Name = "lblPaxJobs"
        Me.lblPaxJobs.Size = New System.Drawing.Size(116, 18)
        Me.lblPaxJobs.TabIndex = 19
        Me.lblPaxJobs.Text = "LabelControl10"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(17, 278)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(154, 18)
        Me.LabelControl17.TabIndex = 18
        Me.LabelControl17.Text = "Pax Jobs Completed:"
        '
        'lblCargoJobs
        '
        Me.lblCargoJobs.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCargoJobs.Appearance.Options.UseFont = True
        Me.lblCargoJobs.Location = New System.Drawing.Point(244, 249)
        Me.lblCargoJobs.Name = "lblCargoJobs"
        Me.lblCargoJobs.Size = New System.Drawing.Size(116, 18)
        Me.lblCargoJobs.TabIndex = 17
        Me.lblCargoJobs.Text = "LabelControl10"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(17, 249)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(170, 18)
        Me.LabelControl15.TabIndex = 16
        Me.LabelControl15.Text = "Cargo Jobs Completed:"
        '
        'lblPaxRep
        '
        Me.lblPaxRep.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaxRep.Appearance.Options.UseFont = True
        Me.lblPaxRep.Location = New System.Drawing.Point(244, 220)
        Me.lblPaxRep.Name = "lblPaxRep"
        Me.lblPaxRep.Size = New System.Drawing.Size(116, 18)
        Me.lblPaxRep.TabIndex = 15
        Me.lblPaxRep.Text = "LabelControl10"
        '
        'lblCargoRep
        '
        Me.lblCargoRep.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCargoRep.Appearance.Options.UseFont = True
        Me.lblCargoRep.Location = New System.Drawing.Point(244, 191)
        Me.lblCargoRep.Name = "lblCargoRep"
        Me.lblCargoRep.Size = New System.Drawing.Size(116, 18)
        Me.lblCargoRep.TabIndex = 14
        Me.lblCargoRep.Text = "LabelControl10"
        '
        'lblOverallRep
        '
        Me.lblOverallRep.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverallRep.Appearance.Options.UseFont = True
        Me.lblOverallRep.Location = New System.Drawing.Point(244, 162)
        Me.lblOverallRep.Name = "lblOverallRep"
        Me.lblOverallRep.Size = New System.Drawing.Size(116, 18)
        Me.lblOverallRep.TabIndex = 13
        Me.lblOverallRep.Text = "LabelControl10"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(17, 220)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(169, 18)
        Me.LabelControl9.TabIndex = 12
        Me.LabelControl9.Text = "Passenger Reputation:"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(17, 191)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(135, 18)
        Me.LabelControl8.TabIndex = 11
        Me.LabelControl8.Text = "Cargo Reputation:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(17, 162)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(147, 18)
        Me.LabelControl7.TabIndex = 10
        Me.LabelControl7.Text = "Overall Reputation:"
        '
        'txtCurrentFlying
        '
        Me.txtCurrentFlying.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrentFlying.Appearance.Options.UseFont = True
        Me.txtCurrentFlying.Location = New System.Drawing.Point(244, 135)
        Me.txtCurrentFlying.Name = "txtCurrentFlying"
        Me.txtCurrentFlying.Size = New System.Drawing.Size(116, 18)
        Me.txtCurrentFlying.TabIndex = 9
        Me.txtCurrentFlying.Text = "LabelControl10"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(17, 48)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(125, 18)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Pilots/Members:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(17, 77)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(49, 18)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Bases:"
        '
        'txtFleet
        '
        Me.txtFleet.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFleet.Appearance.Options.UseFont = True
        Me.txtFleet.Location = New System.Drawing.Point(244, 106)
        Me.txtFleet.Name = "txtFleet"
        Me.txtFleet.Size = New System.Drawing.Size(106, 18)
        Me.txtFleet.TabIndex = 8
        Me.txtFleet.Text = "LabelControl9"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(17, 106)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(43, 18)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Fleet:"
        '
        'txtBases
        '
        Me.txtBases.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBases.Appearance.Options.UseFont = True
        Me.txtBases.Location = New System.Drawing.Point(244, 77)
        Me.txtBases.Name = "txtBases"
        Me.txtBases.Size = New System.Drawing.Size(106, 18)
        Me.txtBases.TabIndex = 7
        Me.txtBases.Text = "LabelControl8"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(17, 135)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(126, 18)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Currently Flying:"
        '
        'txtPilots
        '
        Me.txtPilots.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPilots.Appearance.Options.UseFont = True
        Me.txtPilots.Location = New System.Drawing.Point(244, 48)
        Me.txtPilots.Name = "txtPilots"
        Me.txtPilots.Size = New System.Drawing.Size(106, 18)
        Me.txtPilots.TabIndex = 6
        Me.txtPilots.Text = "LabelControl7"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LabelControl10)
        Me.GroupControl3.Controls.Add(Me.txtCompanyCash)
        Me.GroupControl3.Controls.Add(Me.SimpleButton2)
        Me.GroupControl3.Controls.Add(Me.SimpleButton1)
        Me.GroupControl3.Location = New System.Drawing.Point(11, 10)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(378, 107)
        Me.GroupControl3.TabIndex = 12
        Me.GroupControl3.Text = "Company Cash"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(17, 30)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(117, 19)
        Me.LabelControl10.TabIndex = 12
        Me.LabelControl10.Text = "Bank Account:"
        '
        'txtCompanyCash
        '
        Me.txtCompanyCash.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyCash.Appearance.Options.UseFont = True
        Me.txtCompanyCash.Appearance.Options.UseTextOptions = True
        Me.txtCompanyCash.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCompanyCash.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.txtCompanyCash.Location = New System.Drawing.Point(155, 31)
        Me.txtCompanyCash.Name = "txtCompanyCash"
        Me.txtCompanyCash.Size = New System.Drawing.Size(209, 21)
        Me.txtCompanyCash.TabIndex = 5
        Me.txtCompanyCash.Text = "LabelControl6"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Location = New System.Drawing.Point(227, 65)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(137, 31)
        Me.SimpleButton2.TabIndex = 11
        Me.SimpleButton2.Text = "Withdraw cash from VA"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(19, 65)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(133, 31)
        Me.SimpleButton1.TabIndex = 10
        Me.SimpleButton1.Text = "Make Payment to VA"
        '
        'tabAdmin
        '
        Me.tabAdmin.Controls.Add(Me.GroupControl9)
        Me.tabAdmin.Controls.Add(Me.GroupControl8)
        Me.tabAdmin.Name = "tabAdmin"
        Me.tabAdmin.Size = New System.Drawing.Size(1178, 539)
        Me.tabAdmin.Text = "Company Admin"
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.lblDefaultPay)
        Me.GroupControl9.Controls.Add(Me.LabelControl20)
        Me.GroupControl9.Controls.Add(Me.SimpleButton9)
        Me.GroupControl9.Controls.Add(Me.LabelControl18)
        Me.GroupControl9.Controls.Add(Me.lblSalScheme)
        Me.GroupControl9.Location = New System.Drawing.Point(6, 90)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(498, 114)
        Me.GroupControl9.TabIndex = 17
        Me.GroupControl9.Text = "Salary Options"
        '
        'lblDefaultPay
        '
        Me.lblDefaultPay.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultPay.Appearance.Options.UseFont = True
        Me.lblDefaultPay.Location = New System.Drawing.Point(319, 71)
        Me.lblDefaultPay.Name = "lblDefaultPay"
        Me.lblDefaultPay.Size = New System.Drawing.Size(8, 16)
        Me.lblDefaultPay.TabIndex = 17
        Me.lblDefaultPay.Text = "0"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(17, 71)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(196, 16)
        Me.LabelControl20.TabIndex = 16
        Me.LabelControl20.Text = "Default Pay per Salary Period:"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton9.Location = New System.Drawing.Point(429, 47)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(62, 31)
        Me.SimpleButton9.TabIndex = 15
        Me.SimpleButton9.Text = "Set"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(17, 38)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl18.TabIndex = 14
        Me.LabelControl18.Text = "Salary Scheme:"
        '
        'lblSalScheme
        '
        Me.lblSalScheme.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSalScheme.Appearance.Options.UseFont = True
        Me.lblSalScheme.Location = New System.Drawing.Point(319, 38)
        Me.lblSalScheme.Name = "lblSalScheme"
        Me.lblSalScheme.Size = New System.Drawing.Size(32, 16)
        Me.lblSalScheme.TabIndex = 13
        Me.lblSalScheme.Text = "None"
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.SimpleButton8)
        Me.GroupControl8.Controls.Add(Me.LabelControl16)
        Me.GroupControl8.Controls.Add(Me.lblPercentagePay)
        Me.GroupControl8.Location = New System.Drawing.Point(6, 12)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(498, 72)
        Me.GroupControl8.TabIndex = 16
        Me.GroupControl8.Text = "Pilot Renumeration"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton8.Location = New System.Drawing.Point(429, 31)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(62, 31)
        Me.SimpleButton8.TabIndex = 15
        Me.SimpleButton8.Text = "Set"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(17, 38)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(271, 16)
        Me.LabelControl16.TabIndex = 14
        Me.LabelControl16.Text = "Percentage Payout for Cargo/Pax Flights:"
        '
        'lblPercentagePay
        '
        Me.lblPercentagePay.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentagePay.Appearance.Options.UseFont = True
        Me.lblPercentagePay.Location = New System.Drawing.Point(319, 38)
        Me.lblPercentagePay.Name = "lblPercentagePay"
        Me.lblPercentagePay.Size = New System.Drawing.Size(22, 16)
        Me.lblPercentagePay.TabIndex = 13
        Me.lblPercentagePay.Text = "0%"
        '
        'tabHiring
        '
        Me.tabHiring.Controls.Add(Me.XtraTabControl5)
        Me.tabHiring.Controls.Add(Me.StandaloneBarDockControl5)
        Me.tabHiring.Name = "tabHiring"
        Me.tabHiring.Size = New System.Drawing.Size(1178, 539)
        Me.tabHiring.Text = "Advertising and Hiring"
        '
        'XtraTabControl5
        '
        Me.XtraTabControl5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl5.Location = New System.Drawing.Point(6, 35)
        Me.XtraTabControl5.Name = "XtraTabControl5"
        Me.XtraTabControl5.SelectedTabPage = Me.XtraTabPage6
        Me.XtraTabControl5.Size = New System.Drawing.Size(1168, 503)
        Me.XtraTabControl5.TabIndex = 4
        Me.XtraTabControl5.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage6, Me.XtraTabPage7})
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.GroupControl5)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(1162, 475)
        Me.XtraTabPage6.Text = "BBS Advert"
        '
        'GroupControl5
        '
        Me.GroupControl5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl5.Controls.Add(Me.LabelControl19)
        Me.GroupControl5.Controls.Add(Me.LabelControl6)
        Me.GroupControl5.Controls.Add(Me.PictureEdit1)
        Me.GroupControl5.Controls.Add(Me.SimpleButton3)
        Me.GroupControl5.Controls.Add(Me.lblRankText)
        Me.GroupControl5.Controls.Add(Me.spinMinRank)
        Me.GroupControl5.Controls.Add(Me.LabelControl26)
        Me.GroupControl5.Controls.Add(Me.txtAdvert)
        Me.GroupControl5.Controls.Add(Me.chkAdvertising)
        Me.GroupControl5.Controls.Add(Me.SimpleButton4)
        Me.GroupControl5.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(1156, 468)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "Advertising Information"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(255, 75)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(110, 13)
        Me.LabelControl19.TabIndex = 12
        Me.LabelControl19.Text = "Advertising Description"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(7, 75)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "VA Logo Image"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit1.Location = New System.Drawing.Point(6, 88)
        Me.PictureEdit1.MenuManager = Me.BarManager1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.NullText = "Please upload an image!"
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(222, 129)
        Me.PictureEdit1.TabIndex = 10
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(64, 223)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(102, 30)
        Me.SimpleButton3.TabIndex = 8
        Me.SimpleButton3.Text = "Upload Image"
        '
        'lblRankText
        '
        Me.lblRankText.Location = New System.Drawing.Point(91, 323)
        Me.lblRankText.Name = "lblRankText"
        Me.lblRankText.Size = New System.Drawing.Size(19, 13)
        Me.lblRankText.TabIndex = 7
        Me.lblRankText.Text = "Any"
        '
        'spinMinRank
        '
        Me.spinMinRank.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinMinRank.Location = New System.Drawing.Point(91, 291)
        Me.spinMinRank.MenuManager = Me.BarManager1
        Me.spinMinRank.Name = "spinMinRank"
        Me.spinMinRank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.spinMinRank.Properties.MaxValue = New Decimal(New Integer() {24, 0, 0, 0})
        Me.spinMinRank.Size = New System.Drawing.Size(104, 20)
        Me.spinMinRank.TabIndex = 6
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(7, 300)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl26.TabIndex = 5
        Me.LabelControl26.Text = "Minimum Rank"
        '
        'txtAdvert
        '
        Me.txtAdvert.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAdvert.Location = New System.Drawing.Point(255, 94)
        Me.txtAdvert.MenuManager = Me.BarManager1
        Me.txtAdvert.Name = "txtAdvert"
        Me.txtAdvert.Size = New System.Drawing.Size(896, 324)
        Me.txtAdvert.TabIndex = 4
        '
        'chkAdvertising
        '
        Me.chkAdvertising.Location = New System.Drawing.Point(6, 28)
        Me.chkAdvertising.MenuManager = Me.BarManager1
        Me.chkAdvertising.Name = "chkAdvertising"
        Me.chkAdvertising.Properties.Caption = "Show in VA Hiring BBS"
        Me.chkAdvertising.Size = New System.Drawing.Size(161, 19)
        Me.chkAdvertising.TabIndex = 3
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.Location = New System.Drawing.Point(994, 425)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(158, 39)
        Me.SimpleButton4.TabIndex = 2
        Me.SimpleButton4.Text = "Save Advertising Description"
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.GroupControl6)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(1162, 475)
        Me.XtraTabPage7.Text = "Applications"
        '
        'GroupControl6
        '
        Me.GroupControl6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl6.Controls.Add(Me.SplitContainerControl6)
        Me.GroupControl6.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(1156, 472)
        Me.GroupControl6.TabIndex = 2
        Me.GroupControl6.Text = "Pilot Applications"
        '
        'SplitContainerControl6
        '
        Me.SplitContainerControl6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl6.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl6.Location = New System.Drawing.Point(2, 22)
        Me.SplitContainerControl6.Name = "SplitContainerControl6"
        '
        'SplitContainerControl6.Panel1
        '
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.chkHidden)
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.gridApply)
        Me.SplitContainerControl6.Panel1.Text = "Panel1"
        '
        'SplitContainerControl6.Panel2
        '
        Me.SplitContainerControl6.Panel2.Controls.Add(Me.GroupControl7)
        Me.SplitContainerControl6.Panel2.Text = "Panel2"
        Me.SplitContainerControl6.Size = New System.Drawing.Size(1150, 444)
        Me.SplitContainerControl6.SplitterPosition = 540
        Me.SplitContainerControl6.TabIndex = 1
        Me.SplitContainerControl6.Text = "SplitContainerControl6"
        '
        'chkHidden
        '
        Me.chkHidden.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkHidden.Location = New System.Drawing.Point(445, 8)
        Me.chkHidden.MenuManager = Me.BarManager1
        Me.chkHidden.Name = "chkHidden"
        Me.chkHidden.Properties.AutoHeight = False
        Me.chkHidden.Properties.Caption = "Show Hidden/Complete?"
        Me.chkHidden.Size = New System.Drawing.Size(146, 21)
        Me.chkHidden.TabIndex = 1
        '
        'gridApply
        '
        Me.gridApply.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridApply.ContextMenuStrip = Me.ApplyMenuStrip
        Me.gridApply.Location = New System.Drawing.Point(0, 0)
        Me.gridApply.MainView = Me.gridViewApply
        Me.gridApply.MenuManager = Me.BarManager1
        Me.gridApply.Name = "gridApply"
        Me.gridApply.Size = New System.Drawing.Size(598, 448)
        Me.gridApply.TabIndex = 0
        Me.gridApply.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gridViewApply})
        '
        'ApplyMenuStrip
        '
        Me.ApplyMenuStrip.ImageScalingSize = New System.Drawing.Size(18, 18)
        Me.ApplyMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeStatusToolStripMenuItem, Me.ApproveToolStripMenuItem, Me.RejectToolStripMenuItem, Me.ToolStripSeparator1, Me.HideToolStripMenuItem})
        Me.ApplyMenuStrip.Name = "ApplyMenuStrip"
        Me.ApplyMenuStrip.Size = New System.Drawing.Size(151, 98)
        '
        'ChangeStatusToolStripMenuItem
        '
        Me.ChangeStatusToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UnderReviewToolStripMenuItem, Me.MoreInfoRequiredToolStripMenuItem, Me.OnHoldToolStripMenuItem})
        Me.ChangeStatusToolStripMenuItem.Name = "ChangeStatusToolStripMenuItem"
        Me.ChangeStatusToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ChangeStatusToolStripMenuItem.Text = "Change Status"
        '
        'UnderReviewToolStripMenuItem
        '
        Me.UnderReviewToolStripMenuItem.Name = "UnderReviewToolStripMenuItem"
        Me.UnderReviewToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.UnderReviewToolStripMenuItem.Text = "Under Review"
        '
        'MoreInfoRequiredToolStripMenuItem
        '
        Me.MoreInfoRequiredToolStripMenuItem.Name = "MoreInfoRequiredToolStripMenuItem"
        Me.MoreInfoRequiredToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.MoreInfoRequiredToolStripMenuItem.Text = "Awaiting Info"
        '
        'OnHoldToolStripMenuItem
        '
        Me.OnHoldToolStripMenuItem.Name = "OnHoldToolStripMenuItem"
        Me.OnHoldToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.OnHoldToolStripMenuItem.Text = "On Hold"
        '
        'ApproveToolStripMenuItem
        '
        Me.ApproveToolStripMenuItem.Name = "ApproveToolStripMenuItem"
        Me.ApproveToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ApproveToolStripMenuItem.Text = "Approve"
        '
        'RejectToolStripMenuItem
        '
        Me.RejectToolStripMenuItem.Name = "RejectToolStripMenuItem"
        Me.RejectToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.RejectToolStripMenuItem.Text = "Reject"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(147, 6)
        '
        'HideToolStripMenuItem
        '
        Me.HideToolStripMenuItem.Name = "HideToolStripMenuItem"
        Me.HideToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.HideToolStripMenuItem.Text = "Hide"
        '
        'gridViewApply
        '
        Me.gridViewApply.GridControl = Me.gridApply
        Me.gridViewApply.Name = "gridViewApply"
        Me.gridViewApply.OptionsBehavior.Editable = False
        '
        'GroupControl7
        '
        Me.GroupControl7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl7.Controls.Add(Me.txtReject)
        Me.GroupControl7.Controls.Add(Me.LabelControl1)
        Me.GroupControl7.Controls.Add(Me.lblApplyRank)
        Me.GroupControl7.Controls.Add(Me.lblApplyPilot)
        Me.GroupControl7.Controls.Add(Me.txtApplication)
        Me.GroupControl7.Controls.Add(Me.SimpleButton6)
        Me.GroupControl7.Controls.Add(Me.SimpleButton5)
        Me.GroupControl7.Controls.Add(Me.LabelControl13)
        Me.GroupControl7.Controls.Add(Me.LabelControl12)
        Me.GroupControl7.Controls.Add(Me.LabelControl11)
        Me.GroupControl7.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(540, 444)
        Me.GroupControl7.TabIndex = 0
        Me.GroupControl7.Text = "Application Details"
        '
        'txtReject
        '
        Me.txtReject.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtReject.Location = New System.Drawing.Point(9, 338)
        Me.txtReject.MenuManager = Me.BarManager1
        Me.txtReject.Name = "txtReject"
        Me.txtReject.Size = New System.Drawing.Size(525, 59)
        Me.txtReject.TabIndex = 11
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(11, 319)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(230, 13)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "VA Response/Rejection Notes/Application Notes"
        '
        'lblApplyRank
        '
        Me.lblApplyRank.Location = New System.Drawing.Point(67, 71)
        Me.lblApplyRank.Name = "lblApplyRank"
        Me.lblApplyRank.Size = New System.Drawing.Size(87, 13)
        Me.lblApplyRank.TabIndex = 9
        Me.lblApplyRank.Text = "Pilot Name/Handle"
        '
        'lblApplyPilot
        '
        Me.lblApplyPilot.Location = New System.Drawing.Point(67, 32)
        Me.lblApplyPilot.Name = "lblApplyPilot"
        Me.lblApplyPilot.Size = New System.Drawing.Size(87, 13)
        Me.lblApplyPilot.TabIndex = 8
        Me.lblApplyPilot.Text = "Pilot Name/Handle"
        '
        'txtApplication
        '
        Me.txtApplication.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtApplication.Location = New System.Drawing.Point(9, 128)
        Me.txtApplication.MenuManager = Me.BarManager1
        Me.txtApplication.Name = "txtApplication"
        Me.txtApplication.Size = New System.Drawing.Size(525, 185)
        Me.txtApplication.TabIndex = 7
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton6.Location = New System.Drawing.Point(434, 411)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(101, 29)
        Me.SimpleButton6.TabIndex = 4
        Me.SimpleButton6.Text = "Approve"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton5.Location = New System.Drawing.Point(8, 411)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(101, 29)
        Me.SimpleButton5.TabIndex = 3
        Me.SimpleButton5.Text = "Reject"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(11, 109)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl13.TabIndex = 2
        Me.LabelControl13.Text = "Application Letter"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(11, 70)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl12.TabIndex = 1
        Me.LabelControl12.Text = "Rank:"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(8, 32)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl11.TabIndex = 0
        Me.LabelControl11.Text = "Name:"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyName.Appearance.Options.UseFont = True
        Me.txtCompanyName.Location = New System.Drawing.Point(12, 40)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(227, 23)
        Me.txtCompanyName.TabIndex = 9
        Me.txtCompanyName.Text = "Virtual Airline Company"
        '
        'RadarTimer
        '
        Me.RadarTimer.Enabled = True
        Me.RadarTimer.Interval = 30000
        '
        'ACARSStrip
        '
        Me.ACARSStrip.ImageScalingSize = New System.Drawing.Size(18, 18)
        Me.ACARSStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SendACARSMessageToolStripMenuItem})
        Me.ACARSStrip.Name = "ACARSStrip"
        Me.ACARSStrip.Size = New System.Drawing.Size(190, 26)
        '
        'SendACARSMessageToolStripMenuItem
        '
        Me.SendACARSMessageToolStripMenuItem.Name = "SendACARSMessageToolStripMenuItem"
        Me.SendACARSMessageToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.SendACARSMessageToolStripMenuItem.Text = "Send ACARS Message"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Image Files(*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG|All files (*.*)|*.*"
        Me.OpenFileDialog1.Title = "Choose an image to upload"
        '
        'frmVA_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1195, 642)
        Me.Controls.Add(Me.txtCompanyName)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmVA_Main"
        Me.Text = "Virtual Airline"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabVADetails.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.listPilotsFlying, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShowRadar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.tabAdmin.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        Me.GroupControl9.PerformLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.GroupControl8.PerformLayout()
        Me.tabHiring.ResumeLayout(False)
        CType(Me.XtraTabControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl5.ResumeLayout(False)
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinMinRank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdvert.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAdvertising.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage7.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.SplitContainerControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl6.ResumeLayout(False)
        CType(Me.chkHidden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridApply, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ApplyMenuStrip.ResumeLayout(False)
        CType(Me.gridViewApply, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.txtReject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApplication.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ACARSStrip.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
