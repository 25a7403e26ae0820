<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAvailCargoJobs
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
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMnuAcceptJob = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuBtnLoadCargo = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colJobId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCargoTypeImage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.colJobFromICAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobFromCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobToICAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobToCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobDistance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobCargo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobCargoDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobTASRequired = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobWeightLBS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobExpiry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobInProgress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobIsAI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobStartLat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobStartLon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobEndLat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobEndLon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobCompleted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobCompletedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobDelivered = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobCondition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobFeePaid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobCompletedAt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobSuggestedAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobFragile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobWrongDelivery = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobCurrentPilot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobIsAntiMeridian = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobOriginalFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobUD1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobUD2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobUD3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobUD4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobUD5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnFlyNow = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelJob = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAssignAI = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.txtJobDetails = New DevExpress.XtraEditors.MemoEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtFromDetails = New DevExpress.XtraEditors.MemoEdit()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtToDetails = New DevExpress.XtraEditors.MemoEdit()
        Me.myMap = New GMap.NET.WindowsForms.GMapControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.txtJobDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.txtFromDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.txtToDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.btnMnuAcceptJob, Me.BarButtonItem4, Me.BarButtonItem3, Me.mnuBtnLoadCargo})
        Me.BarManager1.MaxItemId = 6
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.btnMnuAcceptJob), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBtnLoadCargo)})
        Me.Bar1.Text = "Tools"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Refresh"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btnMnuAcceptJob
        '
        Me.btnMnuAcceptJob.Caption = "Accept Job"
        Me.btnMnuAcceptJob.Id = 2
        Me.btnMnuAcceptJob.Name = "btnMnuAcceptJob"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Assign to AI"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'mnuBtnLoadCargo
        '
        Me.mnuBtnLoadCargo.Caption = "Load Cargo"
        Me.mnuBtnLoadCargo.Id = 5
        Me.mnuBtnLoadCargo.Name = "mnuBtnLoadCargo"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(1622, 42)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 840)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1622, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 42)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 798)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1622, 42)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 798)
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager1
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Dev"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Id = 4
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "CargoJobs"
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemPictureEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(925, 440)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colJobId, Me.colCargoTypeImage, Me.colJobFromICAO, Me.colJobFromCity, Me.colJobToICAO, Me.colJobToCity, Me.colJobDistance, Me.colJobCargo, Me.colJobCargoDesc, Me.colJobTASRequired, Me.colJobWeightLBS, Me.colJobFee, Me.colJobExpiry, Me.colJobTime, Me.colJobInProgress, Me.colJobIsAI, Me.colJobStartLat, Me.colJobStartLon, Me.colJobEndLat, Me.colJobEndLon, Me.colJobCompleted, Me.colJobCompletedBy, Me.colJobDelivered, Me.colJobCondition, Me.colJobFeePaid, Me.colJobCompletedAt, Me.colJobSuggestedAC, Me.colJobStatus, Me.colJobFragile, Me.colJobWrongDelivery, Me.colJobCurrentPilot, Me.colJobIsAntiMeridian, Me.colJobOriginalFee, Me.colJobUD1, Me.colJobUD2, Me.colJobUD3, Me.colJobUD4, Me.colJobUD5})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        '
        'colJobId
        '
        Me.colJobId.FieldName = "JobId"
        Me.colJobId.Name = "colJobId"
        '
        'colCargoTypeImage
        '
        Me.colCargoTypeImage.Caption = "Image"
        Me.colCargoTypeImage.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.colCargoTypeImage.FieldName = "CargoTypeImage"
        Me.colCargoTypeImage.Name = "colCargoTypeImage"
        Me.colCargoTypeImage.Visible = True
        Me.colCargoTypeImage.VisibleIndex = 0
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'colJobFromICAO
        '
        Me.colJobFromICAO.Caption = "From"
        Me.colJobFromICAO.FieldName = "JobFromICAO"
        Me.colJobFromICAO.Name = "colJobFromICAO"
        Me.colJobFromICAO.Visible = True
        Me.colJobFromICAO.VisibleIndex = 1
        Me.colJobFromICAO.Width = 62
        '
        'colJobFromCity
        '
        Me.colJobFromCity.Caption = "From City"
        Me.colJobFromCity.FieldName = "JobFromCity"
        Me.colJobFromCity.Name = "colJobFromCity"
        Me.colJobFromCity.Visible = True
        Me.colJobFromCity.VisibleIndex = 2
        Me.colJobFromCity.Width = 114
        '
        'colJobToICAO
        '
        Me.colJobToICAO.Caption = "To"
        Me.colJobToICAO.FieldName = "JobToICAO"
        Me.colJobToICAO.Name = "colJobToICAO"
        Me.colJobToICAO.Visible = True
        Me.colJobToICAO.VisibleIndex = 3
        Me.colJobToICAO.Width = 57
        '
        'colJobToCity
        '
        Me.colJobToCity.Caption = "To City"
        Me.colJobToCity.FieldName = "JobToCity"
        Me.colJobToCity.Name = "colJobToCity"
        Me.colJobToCity.Visible = True
        Me.colJobToCity.VisibleIndex = 4
        Me.colJobToCity.Width = 107
        '
        'colJobDistance
        '
        Me.colJobDistance.Caption = "Distance (NM)"
        Me.colJobDistance.FieldName = "JobDistance"
        Me.colJobDistance.Name = "colJobDistance"
        Me.colJobDistance.Visible = True
        Me.colJobDistance.VisibleIndex = 5
        Me.colJobDistance.Width = 109
        '
        'colJobCargo
        '
        Me.colJobCargo.FieldName = "JobCargo"
        Me.colJobCargo.Name = "colJobCargo"
        '
        'colJobCargoDesc
        '
        Me.colJobCargoDesc.Caption = "Cargo"
        Me.colJobCargoDesc.FieldName = "JobCargoDesc"
        Me.colJobCargoDesc.Name = "colJobCargoDesc"
        Me.colJobCargoDesc.Visible = True
        Me.colJobCargoDesc.VisibleIndex = 6
        Me.colJobCargoDesc.Width = 100
        '
        'colJobTASRequired
        '
        Me.colJobTASRequired.FieldName = "JobTASRequired"
        Me.colJobTASRequired.Name = "colJobTASRequired"
        '
        'colJobWeightLBS
        '
        Me.colJobWeightLBS.Caption = "Quantity (Lbs)"
        Me.colJobWeightLBS.FieldName = "JobWeightLBS"
        Me.colJobWeightLBS.Name = "colJobWeightLBS"
        Me.colJobWeightLBS.Visible = True
        Me.colJobWeightLBS.VisibleIndex = 7
        Me.colJobWeightLBS.Width = 83
        '
        'colJobFee
        '
        Me.colJobFee.Caption = "Fee"
        Me.colJobFee.DisplayFormat.FormatString = "c2"
        Me.colJobFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colJobFee.FieldName = "JobFee"
        Me.colJobFee.Name = "colJobFee"
        Me.colJobFee.Visible = True
        Me.colJobFee.VisibleIndex = 8
        Me.colJobFee.Width = 58
        '
        'colJobExpiry
        '
        Me.colJobExpiry.Caption = "Expiry"
        Me.colJobExpiry.FieldName = "JobExpiry"
        Me.colJobExpiry.Name = "colJobExpiry"
        Me.colJobExpiry.Visible = True
        Me.colJobExpiry.VisibleIndex = 9
        Me.colJobExpiry.Width = 58
        '
        'colJobTime
        '
        Me.colJobTime.Caption = "Time Limit"
        Me.colJobTime.FieldName = "JobTime"
        Me.colJobTime.Name = "colJobTime"
        Me.colJobTime.Visible = True
        Me.colJobTime.VisibleIndex = 10
        Me.colJobTime.Width = 58
        '
        'colJobInProgress
        '
        Me.colJobInProgress.FieldName = "JobInProgress"
        Me.colJobInProgress.Name = "colJobInProgress"
        '
        'colJobIsAI
        '
        Me.colJobIsAI.FieldName = "JobIsAI"
        Me.colJobIsAI.Name = "colJobIsAI"
        '
        'colJobStartLat
        '
        Me.colJobStartLat.FieldName = "JobStartLat"
        Me.colJobStartLat.Name = "colJobStartLat"
        '
        'colJobStartLon
        '
        Me.colJobStartLon.FieldName = "JobStartLon"
        Me.colJobStartLon.Name = "colJobStartLon"
        '
        'colJobEndLat
        '
        Me.colJobEndLat.FieldName = "JobEndLat"
        Me.colJobEndLat.Name = "colJobEndLat"
        '
        'colJobEndLon
        '
        Me.colJobEndLon.FieldName = "JobEndLon"
        Me.colJobEndLon.Name = "colJobEndLon"
        '
        'colJobCompleted
        '
        Me.colJobCompleted.FieldName = "JobCompleted"
        Me.colJobCompleted.Name = "colJobCompleted"
        '
        'colJobCompletedBy
        '
        Me.colJobCompletedBy.FieldName = "JobCompletedBy"
        Me.colJobCompletedBy.Name = "colJobCompletedBy"
        '
        'colJobDelivered
        '
        Me.colJobDelivered.Caption = "Delivered"
        Me.colJobDelivered.FieldName = "JobDelivered"
        Me.colJobDelivered.Name = "colJobDelivered"
        Me.colJobDelivered.Visible = True
        Me.colJobDelivered.VisibleIndex = 11
        Me.colJobDelivered.Width = 58
        '
        'colJobCondition
        '
        Me.colJobCondition.FieldName = "JobCondition"
        Me.colJobCondition.Name = "colJobCondition"
        '
        'colJobFeePaid
        '
        Me.colJobFeePaid.FieldName = "JobFeePaid"
        Me.colJobFeePaid.Name = "colJobFeePaid"
        '
        'colJobCompletedAt
        '
        Me.colJobCompletedAt.FieldName = "JobCompletedAt"
        Me.colJobCompletedAt.Name = "colJobCompletedAt"
        '
        'colJobSuggestedAC
        '
        Me.colJobSuggestedAC.Caption = "Suggested Aircraft"
        Me.colJobSuggestedAC.FieldName = "JobSuggestedAC"
        Me.colJobSuggestedAC.Name = "colJobSuggestedAC"
        Me.colJobSuggestedAC.Visible = True
        Me.colJobSuggestedAC.VisibleIndex = 12
        Me.colJobSuggestedAC.Width = 88
        '
        'colJobStatus
        '
        Me.colJobStatus.FieldName = "JobStatus"
        Me.colJobStatus.Name = "colJobStatus"
        '
        'colJobFragile
        '
        Me.colJobFragile.FieldName = "JobFragile"
        Me.colJobFragile.Name = "colJobFragile"
        '
        'colJobWrongDelivery
        '
        Me.colJobWrongDelivery.FieldName = "JobWrongDelivery"
        Me.colJobWrongDelivery.Name = "colJobWrongDelivery"
        '
        'colJobCurrentPilot
        '
        Me.colJobCurrentPilot.FieldName = "JobCurrentPilot"
        Me.colJobCurrentPilot.Name = "colJobCurrentPilot"
        '
        'colJobIsAntiMeridian
        '
        Me.colJobIsAntiMeridian.FieldName = "JobIsAntiMeridian"
        Me.colJobIsAntiMeridian.Name = "colJobIsAntiMeridian"
        '
        'colJobOriginalFee
        '
        Me.colJobOriginalFee.FieldName = "JobOriginalFee"
        Me.colJobOriginalFee.Name = "colJobOriginalFee"
        '
        'colJobUD1
        '
        Me.colJobUD1.FieldName = "JobUD1"
        Me.colJobUD1.Name = "colJobUD1"
        '
        'colJobUD2
        '
        Me.colJobUD2.FieldName = "JobUD2"
        Me.colJobUD2.Name = "colJobUD2"
        '
        'colJobUD3
        '
        Me.colJobUD3.FieldName = "JobUD3"
        Me.colJobUD3.Name = "colJobUD3"
        '
        'colJobUD4
        '
        Me.colJobUD4.FieldName = "JobUD4"
        Me.colJobUD4.Name = "colJobUD4"
        '
        'colJobUD5
        '
        Me.colJobUD5.FieldName = "JobUD5"
        Me.colJobUD5.Name = "colJobUD5"
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        Me.RepositoryItemPictureEdit2.ShowMenu = False
        Me.RepositoryItemPictureEdit2.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.RepositoryItemPictureEdit2.ZoomAccelerationFactor = 1.0R
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.None
        Me.SplitContainerControl1.Location = New System.Drawing.Point(4, 51)
        Me.SplitContainerControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.SplitContainerControl2)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.myMap)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1604, 783)
        Me.SplitContainerControl1.SplitterPosition = 925
        Me.SplitContainerControl1.TabIndex = 10
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.None
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.XtraTabControl1)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(925, 783)
        Me.SplitContainerControl2.SplitterPosition = 440
        Me.SplitContainerControl2.TabIndex = 0
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(925, 332)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.btnFlyNow)
        Me.XtraTabPage1.Controls.Add(Me.btnCancelJob)
        Me.XtraTabPage1.Controls.Add(Me.btnAssignAI)
        Me.XtraTabPage1.Controls.Add(Me.btnAccept)
        Me.XtraTabPage1.Controls.Add(Me.txtJobDetails)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(921, 295)
        Me.XtraTabPage1.Text = "Job Details"
        '
        'btnFlyNow
        '
        Me.btnFlyNow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFlyNow.Location = New System.Drawing.Point(784, 13)
        Me.btnFlyNow.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnFlyNow.Name = "btnFlyNow"
        Me.btnFlyNow.Size = New System.Drawing.Size(129, 42)
        Me.btnFlyNow.TabIndex = 4
        Me.btnFlyNow.Text = "Fly Now!"
        '
        'btnCancelJob
        '
        Me.btnCancelJob.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelJob.Location = New System.Drawing.Point(784, 253)
        Me.btnCancelJob.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnCancelJob.Name = "btnCancelJob"
        Me.btnCancelJob.Size = New System.Drawing.Size(129, 42)
        Me.btnCancelJob.TabIndex = 3
        Me.btnCancelJob.Text = "Cancel Job"
        '
        'btnAssignAI
        '
        Me.btnAssignAI.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAssignAI.Location = New System.Drawing.Point(784, 64)
        Me.btnAssignAI.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnAssignAI.Name = "btnAssignAI"
        Me.btnAssignAI.Size = New System.Drawing.Size(129, 42)
        Me.btnAssignAI.TabIndex = 2
        Me.btnAssignAI.Text = "Assign to AI"
        '
        'btnAccept
        '
        Me.btnAccept.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAccept.Location = New System.Drawing.Point(784, 115)
        Me.btnAccept.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(129, 42)
        Me.btnAccept.TabIndex = 1
        Me.btnAccept.Text = "Accept Only"
        '
        'txtJobDetails
        '
        Me.txtJobDetails.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtJobDetails.Location = New System.Drawing.Point(4, 12)
        Me.txtJobDetails.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtJobDetails.MenuManager = Me.BarManager1
        Me.txtJobDetails.Name = "txtJobDetails"
        Me.txtJobDetails.Size = New System.Drawing.Size(771, 283)
        Me.txtJobDetails.TabIndex = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.txtFromDetails)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(920, 290)
        Me.XtraTabPage2.Text = "From Airport"
        '
        'txtFromDetails
        '
        Me.txtFromDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFromDetails.Location = New System.Drawing.Point(0, 0)
        Me.txtFromDetails.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtFromDetails.MenuManager = Me.BarManager1
        Me.txtFromDetails.Name = "txtFromDetails"
        Me.txtFromDetails.Size = New System.Drawing.Size(920, 290)
        Me.txtFromDetails.TabIndex = 1
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.txtToDetails)
        Me.XtraTabPage3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(920, 290)
        Me.XtraTabPage3.Text = "To Airport"
        '
        'txtToDetails
        '
        Me.txtToDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtToDetails.Location = New System.Drawing.Point(0, 0)
        Me.txtToDetails.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtToDetails.MenuManager = Me.BarManager1
        Me.txtToDetails.Name = "txtToDetails"
        Me.txtToDetails.Size = New System.Drawing.Size(920, 290)
        Me.txtToDetails.TabIndex = 1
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
        Me.myMap.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.myMap.Size = New System.Drawing.Size(668, 783)
        Me.myMap.TabIndex = 0
        Me.myMap.Zoom = 0R
        '
        'frmAvailCargoJobs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1622, 840)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.DoubleBuffered = True
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmAvailCargoJobs"
        Me.Text = "Available Cargo Jobs"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.txtJobDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.txtFromDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.txtToDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtJobDetails As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtFromDetails As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtToDetails As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnAssignAI As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMnuAcceptJob As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents myMap As GMap.NET.WindowsForms.GMapControl
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents colJobId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobFromICAO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobFromCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobToICAO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobToCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobDistance As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobCargo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCargoTypeImage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents colJobCargoDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobTASRequired As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobWeightLBS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobFee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobExpiry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobInProgress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobIsAI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobStartLat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobStartLon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobEndLat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobEndLon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobCompleted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobCompletedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobDelivered As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobCondition As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobFeePaid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobCompletedAt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobSuggestedAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobFragile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobWrongDelivery As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobCurrentPilot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobIsAntiMeridian As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobOriginalFee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobUD1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobUD2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobUD3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobUD4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobUD5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnFlyNow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelJob As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents mnuBtnLoadCargo As DevExpress.XtraBars.BarButtonItem
End Class
