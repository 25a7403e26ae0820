<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAcceptedCargoJobs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAcceptedCargoJobs))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.lblIncome = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DS_AcceptedCargoJobs_GetJobs1 = New AirHauler2.DS_AcceptedCargoJobs_GetJobs()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.lblFee = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnTransferToVA = New DevExpress.XtraEditors.SimpleButton()
        Me.lblExpiry = New DevExpress.XtraEditors.LabelControl()
        Me.txtJobDetailDesc = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAssignAI = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelJob = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFlyNow = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.picZoomOut = New DevExpress.XtraEditors.PictureEdit()
        Me.picZoomIn = New DevExpress.XtraEditors.PictureEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.chkDrawPilots = New DevExpress.XtraEditors.CheckEdit()
        Me.chkRangeCircles = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDrawJobs = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDrawMissions = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDrawAirports = New DevExpress.XtraEditors.CheckEdit()
        Me.MyMap = New GMap.NET.WindowsForms.GMapControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SDA_GetJobs = New Devart.Data.SQLite.SQLiteDataAdapter()
        Me.sQLiteSelectCommand1 = New Devart.Data.SQLite.SQLiteCommand()
        Me.SqLiteConnection1 = New Devart.Data.SQLite.SQLiteConnection()
        Me.timerExpiryDisplay = New System.Windows.Forms.Timer(Me.components)
        Me.AI_InFlight_Timer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_AcceptedCargoJobs_GetJobs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_AcceptedCargoJobs_GetJobs1.CargoJobs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.txtJobDetailDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picZoomOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picZoomIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.chkDrawPilots.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.BarManager1.MaxItemId = 3
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3)})
        Me.Bar1.Text = "Tools"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Refresh"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1096, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 497)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1096, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 471)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1096, 26)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 471)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Load Cargo"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Assign to AI"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 26)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.SplitContainerControl2)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.picZoomOut)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.picZoomIn)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.MyMap)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1096, 471)
        Me.SplitContainerControl1.SplitterPosition = 701
        Me.SplitContainerControl1.TabIndex = 4
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.lblIncome)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.XtraTabControl1)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(701, 471)
        Me.SplitContainerControl2.SplitterPosition = 208
        Me.SplitContainerControl2.TabIndex = 0
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'lblIncome
        '
        Me.lblIncome.Appearance.Options.UseTextOptions = True
        Me.lblIncome.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblIncome.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblIncome.Location = New System.Drawing.Point(386, 12)
        Me.lblIncome.Name = "lblIncome"
        Me.lblIncome.Size = New System.Drawing.Size(179, 14)
        Me.lblIncome.TabIndex = 1
        Me.lblIncome.Text = "Total Income:"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "CargoJobs"
        Me.GridControl1.DataSource = Me.DS_AcceptedCargoJobs_GetJobs1
        Me.GridControl1.Location = New System.Drawing.Point(0, 32)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemProgressBar1})
        Me.GridControl1.Size = New System.Drawing.Size(701, 208)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DS_AcceptedCargoJobs_GetJobs1
        '
        Me.DS_AcceptedCargoJobs_GetJobs1.CargoJobs.Owner = Me
        Me.DS_AcceptedCargoJobs_GetJobs1.DataSetName = "DS_AcceptedCargoJobs_GetJobs"
        Me.DS_AcceptedCargoJobs_GetJobs1.Name = "DS_AcceptedCargoJobs_GetJobs1"
        Me.DS_AcceptedCargoJobs_GetJobs1.Owner = Me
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
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(3, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(698, 208)
        Me.XtraTabControl1.TabIndex = 8
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.lblFee)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.btnTransferToVA)
        Me.XtraTabPage1.Controls.Add(Me.lblExpiry)
        Me.XtraTabPage1.Controls.Add(Me.txtJobDetailDesc)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.btnAssignAI)
        Me.XtraTabPage1.Controls.Add(Me.btnCancelJob)
        Me.XtraTabPage1.Controls.Add(Me.btnFlyNow)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(696, 183)
        Me.XtraTabPage1.Text = "Job Details"
        '
        'lblFee
        '
        Me.lblFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFee.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFee.Appearance.Options.UseFont = True
        Me.lblFee.Appearance.Options.UseTextOptions = True
        Me.lblFee.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFee.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFee.Location = New System.Drawing.Point(545, 88)
        Me.lblFee.Name = "lblFee"
        Me.lblFee.Size = New System.Drawing.Size(163, 23)
        Me.lblFee.TabIndex = 6
        Me.lblFee.Text = "000,000.00"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Location = New System.Drawing.Point(604, 69)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Job Fee:"
        '
        'btnTransferToVA
        '
        Me.btnTransferToVA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTransferToVA.Location = New System.Drawing.Point(415, 146)
        Me.btnTransferToVA.Name = "btnTransferToVA"
        Me.btnTransferToVA.Size = New System.Drawing.Size(118, 33)
        Me.btnTransferToVA.TabIndex = 8
        Me.btnTransferToVA.Text = "Transfer to VA"
        Me.btnTransferToVA.Visible = False
        '
        'lblExpiry
        '
        Me.lblExpiry.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblExpiry.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpiry.Appearance.Options.UseFont = True
        Me.lblExpiry.Appearance.Options.UseTextOptions = True
        Me.lblExpiry.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblExpiry.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblExpiry.Location = New System.Drawing.Point(545, 40)
        Me.lblExpiry.Name = "lblExpiry"
        Me.lblExpiry.Size = New System.Drawing.Size(173, 23)
        Me.lblExpiry.TabIndex = 3
        Me.lblExpiry.Text = "00d:00h:00m"
        '
        'txtJobDetailDesc
        '
        Me.txtJobDetailDesc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtJobDetailDesc.Location = New System.Drawing.Point(7, 5)
        Me.txtJobDetailDesc.MenuManager = Me.BarManager1
        Me.txtJobDetailDesc.Name = "txtJobDetailDesc"
        Me.txtJobDetailDesc.Size = New System.Drawing.Size(526, 132)
        Me.txtJobDetailDesc.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Location = New System.Drawing.Point(600, 21)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Expires In:"
        '
        'btnAssignAI
        '
        Me.btnAssignAI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAssignAI.Image = CType(resources.GetObject("btnAssignAI.Image"), System.Drawing.Image)
        Me.btnAssignAI.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAssignAI.Location = New System.Drawing.Point(141, 146)
        Me.btnAssignAI.Name = "btnAssignAI"
        Me.btnAssignAI.Size = New System.Drawing.Size(100, 33)
        Me.btnAssignAI.TabIndex = 7
        Me.btnAssignAI.Text = "Assign to AI"
        '
        'btnCancelJob
        '
        Me.btnCancelJob.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancelJob.Image = My.Resources.Resources.delete
        Me.btnCancelJob.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCancelJob.Location = New System.Drawing.Point(7, 146)
        Me.btnCancelJob.Name = "btnCancelJob"
        Me.btnCancelJob.Size = New System.Drawing.Size(119, 33)
        Me.btnCancelJob.TabIndex = 0
        Me.btnCancelJob.Text = "Cancel Job"
        '
        'btnFlyNow
        '
        Me.btnFlyNow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFlyNow.Image = CType(resources.GetObject("btnFlyNow.Image"), System.Drawing.Image)
        Me.btnFlyNow.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnFlyNow.Location = New System.Drawing.Point(590, 145)
        Me.btnFlyNow.Name = "btnFlyNow"
        Me.btnFlyNow.Size = New System.Drawing.Size(103, 33)
        Me.btnFlyNow.TabIndex = 1
        Me.btnFlyNow.Text = "Fly Now"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(692, 180)
        Me.XtraTabPage2.Text = "Assigned Pilots"
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.MenuManager = Me.BarManager1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(692, 180)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GridControl3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(692, 180)
        Me.XtraTabPage3.Text = "Cargo Location"
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(0, 0)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.MenuManager = Me.BarManager1
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(692, 180)
        Me.GridControl3.TabIndex = 1
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        '
        'picZoomOut
        '
        Me.picZoomOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picZoomOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.picZoomOut.EditValue = CType(resources.GetObject("picZoomOut.EditValue"), Object)
        Me.picZoomOut.Location = New System.Drawing.Point(10, 417)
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
        Me.picZoomIn.EditValue = CType(resources.GetObject("picZoomIn.EditValue"), Object)
        Me.picZoomIn.Location = New System.Drawing.Point(56, 417)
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
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.chkDrawPilots)
        Me.GroupControl2.Controls.Add(Me.chkRangeCircles)
        Me.GroupControl2.Controls.Add(Me.chkDrawJobs)
        Me.GroupControl2.Controls.Add(Me.chkDrawMissions)
        Me.GroupControl2.Controls.Add(Me.chkDrawAirports)
        Me.GroupControl2.Location = New System.Drawing.Point(139, 6)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(237, 101)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "Map Options"
        '
        'chkDrawPilots
        '
        Me.chkDrawPilots.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDrawPilots.EditValue = True
        Me.chkDrawPilots.Location = New System.Drawing.Point(18, 44)
        Me.chkDrawPilots.MenuManager = Me.BarManager1
        Me.chkDrawPilots.Name = "chkDrawPilots"
        Me.chkDrawPilots.Properties.Caption = "Draw Fleet/Pilots"
        Me.chkDrawPilots.Size = New System.Drawing.Size(104, 19)
        Me.chkDrawPilots.TabIndex = 15
        '
        'chkRangeCircles
        '
        Me.chkRangeCircles.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkRangeCircles.EditValue = True
        Me.chkRangeCircles.Location = New System.Drawing.Point(18, 27)
        Me.chkRangeCircles.MenuManager = Me.BarManager1
        Me.chkRangeCircles.Name = "chkRangeCircles"
        Me.chkRangeCircles.Properties.Caption = "Range Circles"
        Me.chkRangeCircles.Size = New System.Drawing.Size(104, 19)
        Me.chkRangeCircles.TabIndex = 13
        '
        'chkDrawJobs
        '
        Me.chkDrawJobs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDrawJobs.EditValue = True
        Me.chkDrawJobs.Location = New System.Drawing.Point(128, 27)
        Me.chkDrawJobs.MenuManager = Me.BarManager1
        Me.chkDrawJobs.Name = "chkDrawJobs"
        Me.chkDrawJobs.Properties.Caption = "Draw Jobs"
        Me.chkDrawJobs.Size = New System.Drawing.Size(104, 19)
        Me.chkDrawJobs.TabIndex = 12
        '
        'chkDrawMissions
        '
        Me.chkDrawMissions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDrawMissions.EditValue = True
        Me.chkDrawMissions.Location = New System.Drawing.Point(128, 44)
        Me.chkDrawMissions.MenuManager = Me.BarManager1
        Me.chkDrawMissions.Name = "chkDrawMissions"
        Me.chkDrawMissions.Properties.Caption = "Draw Missions"
        Me.chkDrawMissions.Size = New System.Drawing.Size(104, 19)
        Me.chkDrawMissions.TabIndex = 11
        '
        'chkDrawAirports
        '
        Me.chkDrawAirports.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDrawAirports.Location = New System.Drawing.Point(128, 60)
        Me.chkDrawAirports.MenuManager = Me.BarManager1
        Me.chkDrawAirports.Name = "chkDrawAirports"
        Me.chkDrawAirports.Properties.Caption = "Draw Airports"
        Me.chkDrawAirports.Size = New System.Drawing.Size(104, 19)
        Me.chkDrawAirports.TabIndex = 10
        '
        'MyMap
        '
        Me.MyMap.Bearing = 0.0!
        Me.MyMap.CanDragMap = True
        Me.MyMap.ContextMenuStrip = Me.ContextMenuStrip1
        Me.MyMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyMap.EmptyTileColor = System.Drawing.Color.Navy
        Me.MyMap.GrayScaleMode = False
        Me.MyMap.HelperLineOption = GMap.NET.WindowsForms.HelperLineOptions.DontShow
        Me.MyMap.LevelsKeepInMemmory = 5
        Me.MyMap.Location = New System.Drawing.Point(0, 0)
        Me.MyMap.MarkersEnabled = True
        Me.MyMap.MaxZoom = 2
        Me.MyMap.MinZoom = 2
        Me.MyMap.MouseWheelZoomEnabled = True
        Me.MyMap.MouseWheelZoomType = GMap.NET.MouseWheelZoomType.MousePositionAndCenter
        Me.MyMap.Name = "MyMap"
        Me.MyMap.NegativeMode = False
        Me.MyMap.PolygonsEnabled = True
        Me.MyMap.RetryLoadTile = 0
        Me.MyMap.RoutesEnabled = True
        Me.MyMap.ScaleMode = GMap.NET.WindowsForms.ScaleModes.[Integer]
        Me.MyMap.SelectedAreaFillColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MyMap.ShowTileGridLines = False
        Me.MyMap.Size = New System.Drawing.Size(388, 471)
        Me.MyMap.TabIndex = 0
        Me.MyMap.Zoom = 0.0R
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(18, 18)
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'SDA_GetJobs
        '
        Me.SDA_GetJobs.SelectCommand = Me.sQLiteSelectCommand1
        Me.SDA_GetJobs.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "CargoJobs", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("JobId", "JobId"), New System.Data.Common.DataColumnMapping("JobToICAO", "JobToICAO"), New System.Data.Common.DataColumnMapping("JobToCity", "JobToCity"), New System.Data.Common.DataColumnMapping("JobFromICAO", "JobFromICAO"), New System.Data.Common.DataColumnMapping("JobFromCity", "JobFromCity"), New System.Data.Common.DataColumnMapping("JobDistance", "JobDistance"), New System.Data.Common.DataColumnMapping("JobCargo", "JobCargo"), New System.Data.Common.DataColumnMapping("JobCargoDesc", "JobCargoDesc"), New System.Data.Common.DataColumnMapping("JobTASRequired", "JobTASRequired"), New System.Data.Common.DataColumnMapping("JobWeightLBS", "JobWeightLBS"), New System.Data.Common.DataColumnMapping("JobFee", "JobFee"), New System.Data.Common.DataColumnMapping("JobExpiry", "JobExpiry"), New System.Data.Common.DataColumnMapping("JobTime", "JobTime"), New System.Data.Common.DataColumnMapping("JobInProgress", "JobInProgress"), New System.Data.Common.DataColumnMapping("JobIsAI", "JobIsAI"), New System.Data.Common.DataColumnMapping("JobStartLat", "JobStartLat"), New System.Data.Common.DataColumnMapping("JobStartLon", "JobStartLon"), New System.Data.Common.DataColumnMapping("JobEndLat", "JobEndLat"), New System.Data.Common.DataColumnMapping("JobEndLon", "JobEndLon"), New System.Data.Common.DataColumnMapping("JobCompleted", "JobCompleted"), New System.Data.Common.DataColumnMapping("JobCompletedBy", "JobCompletedBy"), New System.Data.Common.DataColumnMapping("JobDelivered", "JobDelivered"), New System.Data.Common.DataColumnMapping("JobCondition", "JobCondition"), New System.Data.Common.DataColumnMapping("JobFeePaid", "JobFeePaid"), New System.Data.Common.DataColumnMapping("JobCompletedAt", "JobCompletedAt"), New System.Data.Common.DataColumnMapping("JobSuggestedAC", "JobSuggestedAC"), New System.Data.Common.DataColumnMapping("JobStatus", "JobStatus"), New System.Data.Common.DataColumnMapping("JobFragile", "JobFragile"), New System.Data.Common.DataColumnMapping("JobWrongDelivery", "JobWrongDelivery"), New System.Data.Common.DataColumnMapping("JobCurrentPilot", "JobCurrentPilot"), New System.Data.Common.DataColumnMapping("JobIsAntiMeridian", "JobIsAntiMeridian"), New System.Data.Common.DataColumnMapping("JobOriginalFee", "JobOriginalFee"), New System.Data.Common.DataColumnMapping("JobUD1", "JobUD1"), New System.Data.Common.DataColumnMapping("JobUD2", "JobUD2"), New System.Data.Common.DataColumnMapping("JobUD3", "JobUD3"), New System.Data.Common.DataColumnMapping("JobUD4", "JobUD4"), New System.Data.Common.DataColumnMapping("JobUD5", "JobUD5"), New System.Data.Common.DataColumnMapping("CargoTypeImage", "CargoTypeImage")})})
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
        Me.SqLiteConnection1.Name = "SqLiteConnection1"
        Me.SqLiteConnection1.Owner = Me
        '
        'timerExpiryDisplay
        '
        Me.timerExpiryDisplay.Interval = 30000
        '
        'AI_InFlight_Timer
        '
        Me.AI_InFlight_Timer.Interval = 60000
        '
        'frmAcceptedCargoJobs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1096, 497)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAcceptedCargoJobs"
        Me.Text = "Accepted Cargo Jobs"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_AcceptedCargoJobs_GetJobs1.CargoJobs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_AcceptedCargoJobs_GetJobs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.txtJobDetailDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picZoomOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picZoomIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.chkDrawPilots.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRangeCircles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDrawJobs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDrawMissions.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDrawAirports.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MyMap As GMap.NET.WindowsForms.GMapControl
    Friend WithEvents SDA_GetJobs As Devart.Data.SQLite.SQLiteDataAdapter
    Friend WithEvents sQLiteSelectCommand1 As Devart.Data.SQLite.SQLiteCommand
    Friend WithEvents SqLiteConnection1 As Devart.Data.SQLite.SQLiteConnection
    Friend WithEvents DS_AcceptedCargoJobs_GetJobs1 As AirHauler2.DS_AcceptedCargoJobs_GetJobs
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents btnTransferToVA As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAssignAI As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFee As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtJobDetailDesc As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblExpiry As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnFlyNow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelJob As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents timerExpiryDisplay As System.Windows.Forms.Timer
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblIncome As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents picZoomOut As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picZoomIn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents AI_InFlight_Timer As Timer
    Friend WithEvents chkDrawPilots As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkRangeCircles As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDrawJobs As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDrawMissions As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDrawAirports As DevExpress.XtraEditors.CheckEdit
End Class
