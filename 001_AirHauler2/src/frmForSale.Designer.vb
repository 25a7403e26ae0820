<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmForSale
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmForSale))
    Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
    Me.Bar1 = New DevExpress.XtraBars.Bar()
    Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
    Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
    Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
    Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
    Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
    Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
    Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
    Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
    Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
    Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
    Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
    Me.lblRange = New DevExpress.XtraEditors.LabelControl()
    Me.lblCruise = New DevExpress.XtraEditors.LabelControl()
    Me.lblMTOW = New DevExpress.XtraEditors.LabelControl()
    Me.lblManufacturer = New DevExpress.XtraEditors.LabelControl()
    Me.lblType = New DevExpress.XtraEditors.LabelControl()
    Me.lblName = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
    Me.picZoomOut = New DevExpress.XtraEditors.PictureEdit()
    Me.picZoomIn = New DevExpress.XtraEditors.PictureEdit()
    Me.myMap = New GMap.NET.WindowsForms.GMapControl()
    Me.ForSaleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.StaticDataSet1 = New StaticDataSet()
    Me.ForSaleTableAdapter1 = New StaticDataSetTableAdapters.ForSaleTableAdapter()
    Me.lblRwyReq = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
    CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SplitContainerControl1.SuspendLayout()
    CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SplitContainerControl2.SuspendLayout()
    CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl1.SuspendLayout()
    CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picZoomOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picZoomIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ForSaleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.StaticDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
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
    Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2})
    Me.BarManager1.MaxItemId = 2
    '
    'Bar1
    '
    Me.Bar1.BarName = "Tools"
    Me.Bar1.DockCol = 0
    Me.Bar1.DockRow = 0
    Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
    Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2)})
    Me.Bar1.Text = "Tools"
    '
    'BarButtonItem1
    '
    Me.BarButtonItem1.Caption = "Refresh"
    Me.BarButtonItem1.Id = 0
    Me.BarButtonItem1.Name = "BarButtonItem1"
    '
    'BarButtonItem2
    '
    Me.BarButtonItem2.Caption = "Export"
    Me.BarButtonItem2.Id = 1
    Me.BarButtonItem2.Name = "BarButtonItem2"
    '
    'barDockControlTop
    '
    Me.barDockControlTop.CausesValidation = False
    Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
    Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
    Me.barDockControlTop.Manager = Me.BarManager1
    Me.barDockControlTop.Size = New System.Drawing.Size(1032, 26)
    '
    'barDockControlBottom
    '
    Me.barDockControlBottom.CausesValidation = False
    Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.barDockControlBottom.Location = New System.Drawing.Point(0, 541)
    Me.barDockControlBottom.Manager = Me.BarManager1
    Me.barDockControlBottom.Size = New System.Drawing.Size(1032, 0)
    '
    'barDockControlLeft
    '
    Me.barDockControlLeft.CausesValidation = False
    Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
    Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
    Me.barDockControlLeft.Manager = Me.BarManager1
    Me.barDockControlLeft.Size = New System.Drawing.Size(0, 515)
    '
    'barDockControlRight
    '
    Me.barDockControlRight.CausesValidation = False
    Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
    Me.barDockControlRight.Location = New System.Drawing.Point(1032, 26)
    Me.barDockControlRight.Manager = Me.BarManager1
    Me.barDockControlRight.Size = New System.Drawing.Size(0, 515)
    '
    'SplitContainerControl1
    '
    Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.SplitContainerControl1.Location = New System.Drawing.Point(4, 38)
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
    Me.SplitContainerControl1.Panel2.Controls.Add(Me.myMap)
    Me.SplitContainerControl1.Panel2.Text = "Panel2"
    Me.SplitContainerControl1.Size = New System.Drawing.Size(1022, 496)
    Me.SplitContainerControl1.SplitterPosition = 912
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
    '
    'SplitContainerControl2.Panel1
    '
    Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl1)
    Me.SplitContainerControl2.Panel1.Text = "Panel1"
    '
    'SplitContainerControl2.Panel2
    '
    Me.SplitContainerControl2.Panel2.Controls.Add(Me.GroupControl1)
    Me.SplitContainerControl2.Panel2.Text = "Panel2"
    Me.SplitContainerControl2.Size = New System.Drawing.Size(912, 496)
    Me.SplitContainerControl2.SplitterPosition = 221
    Me.SplitContainerControl2.TabIndex = 1
    Me.SplitContainerControl2.Text = "SplitContainerControl2"
    '
    'GridControl1
    '
    Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GridControl1.Location = New System.Drawing.Point(0, 0)
    Me.GridControl1.MainView = Me.GridView1
    Me.GridControl1.MenuManager = Me.BarManager1
    Me.GridControl1.Name = "GridControl1"
    Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageEdit1, Me.RepositoryItemPictureEdit1})
    Me.GridControl1.Size = New System.Drawing.Size(909, 263)
    Me.GridControl1.TabIndex = 0
    Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
    '
    'GridView1
    '
    Me.GridView1.GridControl = Me.GridControl1
    Me.GridView1.Name = "GridView1"
    Me.GridView1.OptionsBehavior.Editable = False
    '
    'RepositoryItemImageEdit1
    '
    Me.RepositoryItemImageEdit1.AutoHeight = False
    Me.RepositoryItemImageEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
    '
    'RepositoryItemPictureEdit1
    '
    Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
    Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
    '
    'GroupControl1
    '
    Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupControl1.Controls.Add(Me.lblRwyReq)
    Me.GroupControl1.Controls.Add(Me.LabelControl8)
    Me.GroupControl1.Controls.Add(Me.PictureEdit1)
    Me.GroupControl1.Controls.Add(Me.SimpleButton1)
    Me.GroupControl1.Controls.Add(Me.lblRange)
    Me.GroupControl1.Controls.Add(Me.lblCruise)
    Me.GroupControl1.Controls.Add(Me.lblMTOW)
    Me.GroupControl1.Controls.Add(Me.lblManufacturer)
    Me.GroupControl1.Controls.Add(Me.lblType)
    Me.GroupControl1.Controls.Add(Me.lblName)
    Me.GroupControl1.Controls.Add(Me.LabelControl6)
    Me.GroupControl1.Controls.Add(Me.LabelControl5)
    Me.GroupControl1.Controls.Add(Me.LabelControl4)
    Me.GroupControl1.Controls.Add(Me.LabelControl3)
    Me.GroupControl1.Controls.Add(Me.LabelControl2)
    Me.GroupControl1.Controls.Add(Me.LabelControl1)
    Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
    Me.GroupControl1.Name = "GroupControl1"
    Me.GroupControl1.Size = New System.Drawing.Size(909, 221)
    Me.GroupControl1.TabIndex = 0
    Me.GroupControl1.Text = "Aircraft Details"
    '
    'PictureEdit1
    '
    Me.PictureEdit1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
    Me.PictureEdit1.Location = New System.Drawing.Point(529, 25)
    Me.PictureEdit1.MenuManager = Me.BarManager1
    Me.PictureEdit1.Name = "PictureEdit1"
    Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
    Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
    Me.PictureEdit1.Size = New System.Drawing.Size(375, 189)
    Me.PictureEdit1.TabIndex = 13
    '
    'SimpleButton1
    '
    Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.SimpleButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
    Me.SimpleButton1.Location = New System.Drawing.Point(17, 183)
    Me.SimpleButton1.Name = "SimpleButton1"
    Me.SimpleButton1.Size = New System.Drawing.Size(139, 31)
    Me.SimpleButton1.TabIndex = 12
    Me.SimpleButton1.Text = "Buy Aircraft"
    '
    'lblRange
    '
    Me.lblRange.Location = New System.Drawing.Point(122, 148)
    Me.lblRange.Name = "lblRange"
    Me.lblRange.Size = New System.Drawing.Size(66, 13)
    Me.lblRange.TabIndex = 11
    Me.lblRange.Text = "LabelControl7"
    '
    'lblCruise
    '
    Me.lblCruise.Location = New System.Drawing.Point(122, 125)
    Me.lblCruise.Name = "lblCruise"
    Me.lblCruise.Size = New System.Drawing.Size(66, 13)
    Me.lblCruise.TabIndex = 10
    Me.lblCruise.Text = "LabelControl7"
    '
    'lblMTOW
    '
    Me.lblMTOW.Location = New System.Drawing.Point(122, 102)
    Me.lblMTOW.Name = "lblMTOW"
    Me.lblMTOW.Size = New System.Drawing.Size(66, 13)
    Me.lblMTOW.TabIndex = 9
    Me.lblMTOW.Text = "LabelControl7"
    '
    'lblManufacturer
    '
    Me.lblManufacturer.Location = New System.Drawing.Point(122, 79)
    Me.lblManufacturer.Name = "lblManufacturer"
    Me.lblManufacturer.Size = New System.Drawing.Size(66, 13)
    Me.lblManufacturer.TabIndex = 8
    Me.lblManufacturer.Text = "LabelControl7"
    '
    'lblType
    '
    Me.lblType.Location = New System.Drawing.Point(122, 56)
    Me.lblType.Name = "lblType"
    Me.lblType.Size = New System.Drawing.Size(66, 13)
    Me.lblType.TabIndex = 7
    Me.lblType.Text = "LabelControl7"
    '
    'lblName
    '
    Me.lblName.Location = New System.Drawing.Point(122, 33)
    Me.lblName.Name = "lblName"
    Me.lblName.Size = New System.Drawing.Size(66, 13)
    Me.lblName.TabIndex = 6
    Me.lblName.Text = "LabelControl7"
    '
    'LabelControl6
    '
    Me.LabelControl6.Location = New System.Drawing.Point(17, 148)
    Me.LabelControl6.Name = "LabelControl6"
    Me.LabelControl6.Size = New System.Drawing.Size(35, 13)
    Me.LabelControl6.TabIndex = 5
    Me.LabelControl6.Text = "Range:"
    '
    'LabelControl5
    '
    Me.LabelControl5.Location = New System.Drawing.Point(17, 125)
    Me.LabelControl5.Name = "LabelControl5"
    Me.LabelControl5.Size = New System.Drawing.Size(67, 13)
    Me.LabelControl5.TabIndex = 4
    Me.LabelControl5.Text = "Cruise Speed:"
    '
    'LabelControl4
    '
    Me.LabelControl4.Location = New System.Drawing.Point(17, 102)
    Me.LabelControl4.Name = "LabelControl4"
    Me.LabelControl4.Size = New System.Drawing.Size(36, 13)
    Me.LabelControl4.TabIndex = 3
    Me.LabelControl4.Text = "MTOW:"
    '
    'LabelControl3
    '
    Me.LabelControl3.Location = New System.Drawing.Point(17, 79)
    Me.LabelControl3.Name = "LabelControl3"
    Me.LabelControl3.Size = New System.Drawing.Size(69, 13)
    Me.LabelControl3.TabIndex = 2
    Me.LabelControl3.Text = "Manufacturer:"
    '
    'LabelControl2
    '
    Me.LabelControl2.Location = New System.Drawing.Point(17, 56)
    Me.LabelControl2.Name = "LabelControl2"
    Me.LabelControl2.Size = New System.Drawing.Size(28, 13)
    Me.LabelControl2.TabIndex = 1
    Me.LabelControl2.Text = "Type:"
    '
    'LabelControl1
    '
    Me.LabelControl1.Location = New System.Drawing.Point(17, 33)
    Me.LabelControl1.Name = "LabelControl1"
    Me.LabelControl1.Size = New System.Drawing.Size(40, 13)
    Me.LabelControl1.TabIndex = 0
    Me.LabelControl1.Text = "Aircraft:"
    '
    'picZoomOut
    '
    Me.picZoomOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.picZoomOut.EditValue = resources.GetObject("picZoomOut.EditValue")
    Me.picZoomOut.Location = New System.Drawing.Point(9, 433)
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
    Me.picZoomIn.EditValue = resources.GetObject("picZoomIn.EditValue")
    Me.picZoomIn.Location = New System.Drawing.Point(55, 433)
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
    Me.myMap.ScaleMode = GMap.NET.WindowsForms.ScaleModes.Integer
    Me.myMap.SelectedAreaFillColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(225, Byte), Integer))
    Me.myMap.ShowTileGridLines = False
    Me.myMap.Size = New System.Drawing.Size(103, 496)
    Me.myMap.TabIndex = 2
    Me.myMap.Zoom = 0R
    '
    'ForSaleBindingSource
    '
    Me.ForSaleBindingSource.DataMember = "ForSale"
    Me.ForSaleBindingSource.DataSource = Me.StaticDataSet1
    '
    'StaticDataSet1
    '
    Me.StaticDataSet1.DataSetName = "StaticDataSet"
    Me.StaticDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'ForSaleTableAdapter1
    '
    Me.ForSaleTableAdapter1.ClearBeforeFill = True
    '
    'lblRwyReq
    '
    Me.lblRwyReq.Location = New System.Drawing.Point(368, 148)
    Me.lblRwyReq.Name = "lblRwyReq"
    Me.lblRwyReq.Size = New System.Drawing.Size(6, 13)
    Me.lblRwyReq.TabIndex = 15
    Me.lblRwyReq.Text = "0"
    '
    'LabelControl8
    '
    Me.LabelControl8.Location = New System.Drawing.Point(274, 148)
    Me.LabelControl8.Name = "LabelControl8"
    Me.LabelControl8.Size = New System.Drawing.Size(65, 13)
    Me.LabelControl8.TabIndex = 14
    Me.LabelControl8.Text = "Runway Req:"
    '
    'frmForSale
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1032, 541)
    Me.Controls.Add(Me.SplitContainerControl1)
    Me.Controls.Add(Me.barDockControlLeft)
    Me.Controls.Add(Me.barDockControlRight)
    Me.Controls.Add(Me.barDockControlBottom)
    Me.Controls.Add(Me.barDockControlTop)
    Me.Name = "frmForSale"
    Me.Text = "2nd Hand Aircraft Market"
    CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SplitContainerControl1.ResumeLayout(False)
    CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SplitContainerControl2.ResumeLayout(False)
    CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl1.ResumeLayout(False)
    Me.GroupControl1.PerformLayout()
    CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picZoomOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picZoomIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ForSaleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.StaticDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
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
  Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
  Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
  Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
  Friend WithEvents myMap As GMap.NET.WindowsForms.GMapControl
  Friend WithEvents StaticDataSet As StaticDataSet
  Friend WithEvents ForSaleTableAdapter As StaticDataSetTableAdapters.ForSaleTableAdapter
  Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents lblRange As DevExpress.XtraEditors.LabelControl
  Friend WithEvents lblCruise As DevExpress.XtraEditors.LabelControl
  Friend WithEvents lblMTOW As DevExpress.XtraEditors.LabelControl
  Friend WithEvents lblManufacturer As DevExpress.XtraEditors.LabelControl
  Friend WithEvents lblType As DevExpress.XtraEditors.LabelControl
  Friend WithEvents lblName As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents RepositoryItemImageEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
  Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
  Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents StaticDataSet1 As StaticDataSet
  Friend WithEvents ForSaleBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents ForSaleTableAdapter1 As StaticDataSetTableAdapters.ForSaleTableAdapter
  Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
  Friend WithEvents picZoomOut As DevExpress.XtraEditors.PictureEdit
  Friend WithEvents picZoomIn As DevExpress.XtraEditors.PictureEdit
  Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents lblRwyReq As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
End Class
