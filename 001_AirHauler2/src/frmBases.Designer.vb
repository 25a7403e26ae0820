<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBases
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
        Me.pnlButtons = New DevExpress.XtraEditors.PanelControl()
        Me.btnCloseBase = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBuildBase = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOpenBase = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.gridBase = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.lblRental = New DevExpress.XtraEditors.LabelControl()
        Me.lblOpened = New DevExpress.XtraEditors.LabelControl()
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.lblLocation = New DevExpress.XtraEditors.LabelControl()
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.tabStock = New DevExpress.XtraTab.XtraTabPage()
        Me.lblStock = New DevExpress.XtraEditors.LabelControl()
        Me.progressStock = New DevExpress.XtraEditors.ProgressBarControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAddStorage = New DevExpress.XtraEditors.SimpleButton()
        Me.gridStock = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabFuel = New DevExpress.XtraTab.XtraTabPage()
        Me.btnSellFuelFromDepot = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBuyFuelForDepot = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSellFuel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBuyFuel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddFuelCapacity = New DevExpress.XtraEditors.SimpleButton()
        Me.lblJetA1 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl100LL = New DevExpress.XtraEditors.LabelControl()
        Me.lblFuel = New DevExpress.XtraEditors.LabelControl()
        Me.progressFuel = New DevExpress.XtraEditors.ProgressBarControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.baseMap = New GMap.NET.WindowsForms.GMapControl()
        CType(Me.pnlButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButtons.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.gridBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabDetails.SuspendLayout()
        Me.tabStock.SuspendLayout()
        CType(Me.progressStock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabFuel.SuspendLayout()
        CType(Me.progressFuel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.btnCloseBase)
        Me.pnlButtons.Controls.Add(Me.btnBuildBase)
        Me.pnlButtons.Controls.Add(Me.btnOpenBase)
        Me.pnlButtons.Controls.Add(Me.btnRefresh)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlButtons.Location = New System.Drawing.Point(0, 0)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(1216, 38)
        Me.pnlButtons.TabIndex = 0
        '
        'btnCloseBase
        '
        Me.btnCloseBase.Location = New System.Drawing.Point(396, 6)
        Me.btnCloseBase.Name = "btnCloseBase"
        Me.btnCloseBase.Size = New System.Drawing.Size(124, 26)
        Me.btnCloseBase.TabIndex = 3
        Me.btnCloseBase.Text = "Close Base"
        '
        'btnBuildBase
        '
        Me.btnBuildBase.Location = New System.Drawing.Point(266, 6)
        Me.btnBuildBase.Name = "btnBuildBase"
        Me.btnBuildBase.Size = New System.Drawing.Size(124, 26)
        Me.btnBuildBase.TabIndex = 2
        Me.btnBuildBase.Text = "Build New Base"
        '
        'btnOpenBase
        '
        Me.btnOpenBase.Location = New System.Drawing.Point(136, 6)
        Me.btnOpenBase.Name = "btnOpenBase"
        Me.btnOpenBase.Size = New System.Drawing.Size(124, 26)
        Me.btnOpenBase.TabIndex = 1
        Me.btnOpenBase.Text = "Open Base"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(6, 6)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(124, 26)
        Me.btnRefresh.TabIndex = 0
        Me.btnRefresh.Text = "Refresh"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 38)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.SplitContainerControl1)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.baseMap)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1216, 602)
        Me.SplitContainerControl2.SplitterPosition = 800
        Me.SplitContainerControl2.TabIndex = 1
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.gridBase)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.XtraTabControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(800, 602)
        Me.SplitContainerControl1.SplitterPosition = 290
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'gridBase
        '
        Me.gridBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridBase.Location = New System.Drawing.Point(0, 0)
        Me.gridBase.MainView = Me.GridView1
        Me.gridBase.Name = "gridBase"
        Me.gridBase.Size = New System.Drawing.Size(800, 290)
        Me.gridBase.TabIndex = 0
        Me.gridBase.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.gridBase
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabDetails
        Me.XtraTabControl1.Size = New System.Drawing.Size(800, 306)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabDetails, Me.tabStock, Me.tabFuel})
        '
        'tabDetails
        '
        Me.tabDetails.Controls.Add(Me.lblRental)
        Me.tabDetails.Controls.Add(Me.lblOpened)
        Me.tabDetails.Controls.Add(Me.lblStatus)
        Me.tabDetails.Controls.Add(Me.lblLocation)
        Me.tabDetails.Controls.Add(Me.lblName)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(798, 281)
        Me.tabDetails.Text = "Base Details"
        '
        'lblRental
        '
        Me.lblRental.Location = New System.Drawing.Point(14, 110)
        Me.lblRental.Name = "lblRental"
        Me.lblRental.Size = New System.Drawing.Size(300, 13)
        Me.lblRental.TabIndex = 4
        Me.lblRental.Text = "Monthly Rental:"
        '
        'lblOpened
        '
        Me.lblOpened.Location = New System.Drawing.Point(14, 86)
        Me.lblOpened.Name = "lblOpened"
        Me.lblOpened.Size = New System.Drawing.Size(300, 13)
        Me.lblOpened.TabIndex = 3
        Me.lblOpened.Text = "Opened:"
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(14, 62)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(300, 13)
        Me.lblStatus.TabIndex = 2
        Me.lblStatus.Text = "Status:"
        '
        'lblLocation
        '
        Me.lblLocation.Location = New System.Drawing.Point(14, 38)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(300, 13)
        Me.lblLocation.TabIndex = 1
        Me.lblLocation.Text = "Location:"
        '
        'lblName
        '
        Me.lblName.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblName.Location = New System.Drawing.Point(14, 10)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(400, 19)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "No base selected"
        '
        'tabStock
        '
        Me.tabStock.Controls.Add(Me.lblStock)
        Me.tabStock.Controls.Add(Me.progressStock)
        Me.tabStock.Controls.Add(Me.LabelControl1)
        Me.tabStock.Controls.Add(Me.btnAddStorage)
        Me.tabStock.Controls.Add(Me.gridStock)
        Me.tabStock.Name = "tabStock"
        Me.tabStock.Size = New System.Drawing.Size(798, 281)
        Me.tabStock.Text = "Stock Depot"
        '
        'lblStock
        '
        Me.lblStock.Location = New System.Drawing.Point(230, 14)
        Me.lblStock.Name = "lblStock"
        Me.lblStock.Size = New System.Drawing.Size(250, 13)
        Me.lblStock.TabIndex = 2
        Me.lblStock.Text = "0%"
        '
        'progressStock
        '
        Me.progressStock.Location = New System.Drawing.Point(90, 13)
        Me.progressStock.Name = "progressStock"
        Me.progressStock.Size = New System.Drawing.Size(130, 15)
        Me.progressStock.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(14, 14)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Storage used"
        '
        'btnAddStorage
        '
        Me.btnAddStorage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddStorage.Location = New System.Drawing.Point(646, 6)
        Me.btnAddStorage.Name = "btnAddStorage"
        Me.btnAddStorage.Size = New System.Drawing.Size(147, 27)
        Me.btnAddStorage.TabIndex = 3
        Me.btnAddStorage.Text = "Increase Base Storage"
        '
        'gridStock
        '
        Me.gridStock.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridStock.Location = New System.Drawing.Point(3, 40)
        Me.gridStock.MainView = Me.GridView2
        Me.gridStock.Name = "gridStock"
        Me.gridStock.Size = New System.Drawing.Size(792, 238)
        Me.gridStock.TabIndex = 4
        Me.gridStock.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.gridStock
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'tabFuel
        '
        Me.tabFuel.Controls.Add(Me.btnSellFuelFromDepot)
        Me.tabFuel.Controls.Add(Me.btnBuyFuelForDepot)
        Me.tabFuel.Controls.Add(Me.btnSellFuel)
        Me.tabFuel.Controls.Add(Me.btnBuyFuel)
        Me.tabFuel.Controls.Add(Me.btnAddFuelCapacity)
        Me.tabFuel.Controls.Add(Me.lblJetA1)
        Me.tabFuel.Controls.Add(Me.lbl100LL)
        Me.tabFuel.Controls.Add(Me.lblFuel)
        Me.tabFuel.Controls.Add(Me.progressFuel)
        Me.tabFuel.Controls.Add(Me.LabelControl2)
        Me.tabFuel.Name = "tabFuel"
        Me.tabFuel.Size = New System.Drawing.Size(798, 281)
        Me.tabFuel.Text = "Fuel Depot"
        '
        'btnSellFuelFromDepot
        '
        Me.btnSellFuelFromDepot.Location = New System.Drawing.Point(170, 150)
        Me.btnSellFuelFromDepot.Name = "btnSellFuelFromDepot"
        Me.btnSellFuelFromDepot.Size = New System.Drawing.Size(150, 27)
        Me.btnSellFuelFromDepot.TabIndex = 9
        Me.btnSellFuelFromDepot.Text = "Sell Fuel from Depot"
        '
        'btnBuyFuelForDepot
        '
        Me.btnBuyFuelForDepot.Location = New System.Drawing.Point(14, 150)
        Me.btnBuyFuelForDepot.Name = "btnBuyFuelForDepot"
        Me.btnBuyFuelForDepot.Size = New System.Drawing.Size(150, 27)
        Me.btnBuyFuelForDepot.TabIndex = 8
        Me.btnBuyFuelForDepot.Text = "Buy Fuel for Depot"
        '
        'btnSellFuel
        '
        Me.btnSellFuel.Location = New System.Drawing.Point(170, 117)
        Me.btnSellFuel.Name = "btnSellFuel"
        Me.btnSellFuel.Size = New System.Drawing.Size(150, 27)
        Me.btnSellFuel.TabIndex = 7
        Me.btnSellFuel.Text = "Sell Fuel"
        '
        'btnBuyFuel
        '
        Me.btnBuyFuel.Location = New System.Drawing.Point(14, 117)
        Me.btnBuyFuel.Name = "btnBuyFuel"
        Me.btnBuyFuel.Size = New System.Drawing.Size(150, 27)
        Me.btnBuyFuel.TabIndex = 6
        Me.btnBuyFuel.Text = "Buy Fuel"
        '
        'btnAddFuelCapacity
        '
        Me.btnAddFuelCapacity.Location = New System.Drawing.Point(14, 84)
        Me.btnAddFuelCapacity.Name = "btnAddFuelCapacity"
        Me.btnAddFuelCapacity.Size = New System.Drawing.Size(306, 27)
        Me.btnAddFuelCapacity.TabIndex = 5
        Me.btnAddFuelCapacity.Text = "Increase Fuel Storage"
        '
        'lblJetA1
        '
        Me.lblJetA1.Location = New System.Drawing.Point(14, 60)
        Me.lblJetA1.Name = "lblJetA1"
        Me.lblJetA1.Size = New System.Drawing.Size(300, 13)
        Me.lblJetA1.TabIndex = 4
        Me.lblJetA1.Text = "JetA1:"
        '
        'lbl100LL
        '
        Me.lbl100LL.Location = New System.Drawing.Point(14, 38)
        Me.lbl100LL.Name = "lbl100LL"
        Me.lbl100LL.Size = New System.Drawing.Size(300, 13)
        Me.lbl100LL.TabIndex = 3
        Me.lbl100LL.Text = "100LL:"
        '
        'lblFuel
        '
        Me.lblFuel.Location = New System.Drawing.Point(230, 14)
        Me.lblFuel.Name = "lblFuel"
        Me.lblFuel.Size = New System.Drawing.Size(250, 13)
        Me.lblFuel.TabIndex = 2
        Me.lblFuel.Text = "0%"
        '
        'progressFuel
        '
        Me.progressFuel.Location = New System.Drawing.Point(90, 13)
        Me.progressFuel.Name = "progressFuel"
        Me.progressFuel.Size = New System.Drawing.Size(130, 15)
        Me.progressFuel.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(14, 14)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Fuel stored"
        '
        'baseMap
        '
        Me.baseMap.Bearing = 0.0!
        Me.baseMap.CanDragMap = True
        Me.baseMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.baseMap.EmptyTileColor = System.Drawing.Color.Navy
        Me.baseMap.GrayScaleMode = False
        Me.baseMap.HelperLineOption = GMap.NET.WindowsForms.HelperLineOptions.DontShow
        Me.baseMap.LevelsKeepInMemmory = 5
        Me.baseMap.Location = New System.Drawing.Point(0, 0)
        Me.baseMap.MarkersEnabled = True
        Me.baseMap.MaxZoom = 2
        Me.baseMap.MinZoom = 2
        Me.baseMap.MouseWheelZoomEnabled = True
        Me.baseMap.MouseWheelZoomType = GMap.NET.MouseWheelZoomType.MousePositionAndCenter
        Me.baseMap.Name = "baseMap"
        Me.baseMap.NegativeMode = False
        Me.baseMap.PolygonsEnabled = True
        Me.baseMap.RetryLoadTile = 0
        Me.baseMap.RoutesEnabled = True
        Me.baseMap.ScaleMode = GMap.NET.WindowsForms.ScaleModes.[Integer]
        Me.baseMap.SelectedAreaFillColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.baseMap.ShowTileGridLines = False
        Me.baseMap.Size = New System.Drawing.Size(410, 602)
        Me.baseMap.TabIndex = 0
        Me.baseMap.Zoom = 0.0R
        '
        'frmBases
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1216, 640)
        Me.Controls.Add(Me.SplitContainerControl2)
        Me.Controls.Add(Me.pnlButtons)
        Me.Name = "frmBases"
        Me.Text = "Bases"
        CType(Me.pnlButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButtons.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.gridBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabDetails.ResumeLayout(False)
        Me.tabDetails.PerformLayout()
        Me.tabStock.ResumeLayout(False)
        Me.tabStock.PerformLayout()
        CType(Me.progressStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabFuel.ResumeLayout(False)
        Me.tabFuel.PerformLayout()
        CType(Me.progressFuel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlButtons As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOpenBase As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBuildBase As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCloseBase As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents gridBase As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLocation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOpened As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRental As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabStock As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents progressStock As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents lblStock As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAddStorage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gridStock As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tabFuel As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents progressFuel As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents lblFuel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl100LL As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblJetA1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAddFuelCapacity As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBuyFuel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSellFuel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBuyFuelForDepot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSellFuelFromDepot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents baseMap As GMap.NET.WindowsForms.GMapControl
End Class
