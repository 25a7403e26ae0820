<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFactories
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFactories))
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtFactoryDetail = New DevExpress.XtraEditors.MemoEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAddStock = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.DS_Factory_GetStock1 = New AirHauler2.DS_Factory_GetStock()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFactoryStockId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFactoryStockFactoryId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFactoryStockCargoItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFactoryStockCargoDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFactoryStockQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnManufacture = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.ctxQueue = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RemoveQueueItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.picZoomOut = New DevExpress.XtraEditors.PictureEdit()
        Me.picZoomIn = New DevExpress.XtraEditors.PictureEdit()
        Me.MyMap = New GMap.NET.WindowsForms.GMapControl()
        Me.DS_Factory_GetFactory1 = New AirHauler2.DS_Factory_GetFactory()
        Me.SqLiteConnection1 = New Devart.Data.SQLite.SQLiteConnection()
        Me.SDA_Factory_GetFactory = New Devart.Data.SQLite.SQLiteDataAdapter()
        Me.sQLiteSelectCommand1 = New Devart.Data.SQLite.SQLiteCommand()
        Me.SDA_Factory_GetStock = New Devart.Data.SQLite.SQLiteDataAdapter()
        Me.sQLiteSelectCommand2 = New Devart.Data.SQLite.SQLiteCommand()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.txtFactoryDetail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Factory_GetStock1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Factory_GetStock1.FactoryStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxQueue.SuspendLayout()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picZoomOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picZoomIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Factory_GetFactory1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Factory_GetFactory1.Factory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.None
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
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.MyMap)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1108, 573)
        Me.SplitContainerControl1.SplitterPosition = 778
        Me.SplitContainerControl1.TabIndex = 0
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
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.XtraTabControl1)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(778, 573)
        Me.SplitContainerControl2.SplitterPosition = 278
        Me.SplitContainerControl2.TabIndex = 0
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1})
        Me.GridControl1.Size = New System.Drawing.Size(778, 288)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9})
        Me.BarManager1.MaxItemId = 9
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8)})
        Me.Bar1.Text = "Tools"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Refresh"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Open New"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Factory Details"
        Me.BarButtonItem9.Id = 8
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Close Factory"
        Me.BarButtonItem7.Id = 6
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Dev"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Process"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Dev_stock"
        Me.BarButtonItem5.Id = 4
        Me.BarButtonItem5.Name = "BarButtonItem5"
        Me.BarButtonItem5.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Rename Factory"
        Me.BarButtonItem6.Id = 5
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Export"
        Me.BarButtonItem8.Id = 7
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1108, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 599)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1108, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 573)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1108, 26)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 573)
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(778, 278)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.txtFactoryDetail)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(776, 253)
        Me.XtraTabPage1.Text = "Factory Details"
        '
        'txtFactoryDetail
        '
        Me.txtFactoryDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFactoryDetail.EditValue = "Please select a Factory to see details"
        Me.txtFactoryDetail.Location = New System.Drawing.Point(0, 0)
        Me.txtFactoryDetail.MenuManager = Me.BarManager1
        Me.txtFactoryDetail.Name = "txtFactoryDetail"
        Me.txtFactoryDetail.Size = New System.Drawing.Size(776, 253)
        Me.txtFactoryDetail.TabIndex = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.SplitContainer1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(776, 253)
        Me.XtraTabPage2.Text = "Stock && Manufacturing"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.LabelControl1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnAddStock)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GridControl2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelControl2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnManufacture)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GridControl4)
        Me.SplitContainer1.Size = New System.Drawing.Size(770, 247)
        Me.SplitContainer1.SplitterDistance = 377
        Me.SplitContainer1.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(6, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(111, 19)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Factory Stock"
        '
        'btnAddStock
        '
        Me.btnAddStock.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddStock.Image = CType(resources.GetObject("btnAddStock.Image"), System.Drawing.Image)
        Me.btnAddStock.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAddStock.Location = New System.Drawing.Point(259, 3)
        Me.btnAddStock.Name = "btnAddStock"
        Me.btnAddStock.Size = New System.Drawing.Size(115, 33)
        Me.btnAddStock.TabIndex = 2
        Me.btnAddStock.Text = "Add/Ship Stock"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "FactoryStock"
        Me.GridControl2.DataSource = Me.DS_Factory_GetStock1
        Me.GridControl2.Location = New System.Drawing.Point(3, 42)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.MenuManager = Me.BarManager1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(371, 202)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'DS_Factory_GetStock1
        '
        Me.DS_Factory_GetStock1.DataSetName = "DS_Factory_GetStock"
        Me.DS_Factory_GetStock1.FactoryStock.Owner = Me
        Me.DS_Factory_GetStock1.Name = "DS_Factory_GetStock1"
        Me.DS_Factory_GetStock1.Owner = Me
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFactoryStockId, Me.colFactoryStockFactoryId, Me.colFactoryStockCargoItem, Me.colFactoryStockCargoDesc, Me.colFactoryStockQuantity})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        '
        'colFactoryStockId
        '
        Me.colFactoryStockId.FieldName = "FactoryStockId"
        Me.colFactoryStockId.Name = "colFactoryStockId"
        '
        'colFactoryStockFactoryId
        '
        Me.colFactoryStockFactoryId.FieldName = "FactoryStockFactoryId"
        Me.colFactoryStockFactoryId.Name = "colFactoryStockFactoryId"
        '
        'colFactoryStockCargoItem
        '
        Me.colFactoryStockCargoItem.FieldName = "FactoryStockCargoItem"
        Me.colFactoryStockCargoItem.Name = "colFactoryStockCargoItem"
        '
        'colFactoryStockCargoDesc
        '
        Me.colFactoryStockCargoDesc.Caption = "Commodity"
        Me.colFactoryStockCargoDesc.FieldName = "FactoryStockCargoDesc"
        Me.colFactoryStockCargoDesc.Name = "colFactoryStockCargoDesc"
        Me.colFactoryStockCargoDesc.Visible = True
        Me.colFactoryStockCargoDesc.VisibleIndex = 0
        Me.colFactoryStockCargoDesc.Width = 205
        '
        'colFactoryStockQuantity
        '
        Me.colFactoryStockQuantity.Caption = "Quantity (lbs)"
        Me.colFactoryStockQuantity.FieldName = "FactoryStockQuantity"
        Me.colFactoryStockQuantity.Name = "colFactoryStockQuantity"
        Me.colFactoryStockQuantity.Visible = True
        Me.colFactoryStockQuantity.VisibleIndex = 1
        Me.colFactoryStockQuantity.Width = 125
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(3, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(174, 19)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Manufacturing Queue"
        '
        'btnManufacture
        '
        Me.btnManufacture.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnManufacture.Image = CType(resources.GetObject("btnManufacture.Image"), System.Drawing.Image)
        Me.btnManufacture.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnManufacture.Location = New System.Drawing.Point(271, 3)
        Me.btnManufacture.Name = "btnManufacture"
        Me.btnManufacture.Size = New System.Drawing.Size(115, 33)
        Me.btnManufacture.TabIndex = 1
        Me.btnManufacture.Text = "Manufacture"
        '
        'GridControl4
        '
        Me.GridControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl4.ContextMenuStrip = Me.ctxQueue
        Me.GridControl4.DataMember = "FactoryQueue"
        Me.GridControl4.Location = New System.Drawing.Point(3, 42)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.MenuManager = Me.BarManager1
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(383, 202)
        Me.GridControl4.TabIndex = 3
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'ctxQueue
        '
        Me.ctxQueue.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemoveQueueItemToolStripMenuItem})
        Me.ctxQueue.Name = "ctxQueue"
        Me.ctxQueue.Size = New System.Drawing.Size(183, 26)
        '
        'RemoveQueueItemToolStripMenuItem
        '
        Me.RemoveQueueItemToolStripMenuItem.Name = "RemoveQueueItemToolStripMenuItem"
        Me.RemoveQueueItemToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.RemoveQueueItemToolStripMenuItem.Text = "Remove Queue Item"
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.Editable = False
        '
        'picZoomOut
        '
        Me.picZoomOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picZoomOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.picZoomOut.EditValue = resources.GetObject("picZoomOut.EditValue")
        Me.picZoomOut.Location = New System.Drawing.Point(11, 508)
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
        Me.picZoomIn.Location = New System.Drawing.Point(57, 508)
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
        'MyMap
        '
        Me.MyMap.Bearing = 0!
        Me.MyMap.CanDragMap = True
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
        Me.MyMap.ScaleMode = GMap.NET.WindowsForms.ScaleModes.Integer
        Me.MyMap.SelectedAreaFillColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MyMap.ShowTileGridLines = False
        Me.MyMap.Size = New System.Drawing.Size(323, 573)
        Me.MyMap.TabIndex = 0
        Me.MyMap.Zoom = 0R
        '
        'DS_Factory_GetFactory1
        '
        Me.DS_Factory_GetFactory1.DataSetName = "DS_Factory_GetFactory"
        Me.DS_Factory_GetFactory1.Factory.Owner = Me
        Me.DS_Factory_GetFactory1.Name = "DS_Factory_GetFactory1"
        Me.DS_Factory_GetFactory1.Owner = Me
        '
        'SqLiteConnection1
        '
        Me.SqLiteConnection1.Name = "SqLiteConnection1"
        Me.SqLiteConnection1.Owner = Me
        '
        'SDA_Factory_GetFactory
        '
        Me.SDA_Factory_GetFactory.SelectCommand = Me.sQLiteSelectCommand1
        Me.SDA_Factory_GetFactory.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Factory", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("FactoryId", "FactoryId"), New System.Data.Common.DataColumnMapping("FactoryICAO", "FactoryICAO"), New System.Data.Common.DataColumnMapping("FactoryName", "FactoryName"), New System.Data.Common.DataColumnMapping("FactoryDefault", "FactoryDefault"), New System.Data.Common.DataColumnMapping("FactoryInactive", "FactoryInactive"), New System.Data.Common.DataColumnMapping("FactoryProd1", "FactoryProd1"), New System.Data.Common.DataColumnMapping("FactoryProd2", "FactoryProd2"), New System.Data.Common.DataColumnMapping("FactoryProd3", "FactoryProd3"), New System.Data.Common.DataColumnMapping("FactoryProd1Desc", "FactoryProd1Desc"), New System.Data.Common.DataColumnMapping("FactoryProd2Desc", "FactoryProd2Desc"), New System.Data.Common.DataColumnMapping("FactoryProd3Desc", "FactoryProd3Desc"), New System.Data.Common.DataColumnMapping("FactoryRequires", "FactoryRequires"), New System.Data.Common.DataColumnMapping("FactoryProd1Priority", "FactoryProd1Priority"), New System.Data.Common.DataColumnMapping("FactoryProd2Priority", "FactoryProd2Priority"), New System.Data.Common.DataColumnMapping("FactoryProd3Priority", "FactoryProd3Priority"), New System.Data.Common.DataColumnMapping("FactoryLastProcess", "FactoryLastProcess"), New System.Data.Common.DataColumnMapping("FactoryStatus", "FactoryStatus"), New System.Data.Common.DataColumnMapping("FactoryOpeningCost", "FactoryOpeningCost"), New System.Data.Common.DataColumnMapping("FactoryOpeningDate", "FactoryOpeningDate")})})
        '
        'sQLiteSelectCommand1
        '
        Me.sQLiteSelectCommand1.CommandText = "SELECT * FROM Factory ORDER BY FactoryICAO"
        Me.sQLiteSelectCommand1.Connection = Me.SqLiteConnection1
        Me.sQLiteSelectCommand1.Name = "sQLiteSelectCommand1"
        Me.sQLiteSelectCommand1.Owner = Me
        '
        'SDA_Factory_GetStock
        '
        Me.SDA_Factory_GetStock.SelectCommand = Me.sQLiteSelectCommand2
        Me.SDA_Factory_GetStock.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "FactoryStock", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("FactoryStockId", "FactoryStockId"), New System.Data.Common.DataColumnMapping("FactoryStockFactoryICAO", "FactoryStockFactoryICAO"), New System.Data.Common.DataColumnMapping("FactoryStockFactoryId", "FactoryStockFactoryId"), New System.Data.Common.DataColumnMapping("FactoryStockCargoItem", "FactoryStockCargoItem"), New System.Data.Common.DataColumnMapping("FactoryStockCargoDesc", "FactoryStockCargoDesc"), New System.Data.Common.DataColumnMapping("FactoryStockQuantity", "FactoryStockQuantity")})})
        '
        'sQLiteSelectCommand2
        '
        Me.sQLiteSelectCommand2.CommandText = "SELECT * FROM FactoryStock WHERE FactoryStockFactoryId = @FactoryId"
        Me.sQLiteSelectCommand2.Connection = Me.SqLiteConnection1
        Me.sQLiteSelectCommand2.Name = "sQLiteSelectCommand2"
        Me.sQLiteSelectCommand2.Parameters.Add(New Devart.Data.SQLite.SQLiteParameter("@FactoryId", Devart.Data.SQLite.SQLiteType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.sQLiteSelectCommand2.Owner = Me
        '
        'frmFactories
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1108, 599)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFactories"
        Me.Text = "Factories"
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.txtFactoryDetail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Factory_GetStock1.FactoryStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Factory_GetStock1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxQueue.ResumeLayout(False)
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picZoomOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picZoomIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Factory_GetFactory1.Factory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Factory_GetFactory1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents MyMap As GMap.NET.WindowsForms.GMapControl
    Friend WithEvents txtFactoryDetail As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnAddStock As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnManufacture As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SqLiteConnection1 As Devart.Data.SQLite.SQLiteConnection
    Friend WithEvents colFactoryStockId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFactoryStockFactoryId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFactoryStockCargoItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFactoryStockCargoDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFactoryStockQuantity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SDA_Factory_GetFactory As Devart.Data.SQLite.SQLiteDataAdapter
    Friend WithEvents sQLiteSelectCommand1 As Devart.Data.SQLite.SQLiteCommand
    Friend WithEvents DS_Factory_GetFactory1 As AirHauler2.DS_Factory_GetFactory
    Friend WithEvents SDA_Factory_GetStock As Devart.Data.SQLite.SQLiteDataAdapter
    Friend WithEvents sQLiteSelectCommand2 As Devart.Data.SQLite.SQLiteCommand
    Friend WithEvents DS_Factory_GetStock1 As AirHauler2.DS_Factory_GetStock
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ctxQueue As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RemoveQueueItemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents picZoomOut As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picZoomIn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
End Class
