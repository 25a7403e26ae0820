<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomAirports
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomAirports))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.AirportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaticDataSet = New AirHauler2.StaticDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAirportId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAirportICAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAirportName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAirportCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAirportRegion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAirportCountry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAirportState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAirportAlt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAirportRunways = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAirportLongestRunway = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.myMap = New GMap.NET.WindowsForms.GMapControl()
        Me.AirportTableAdapter = New AirHauler2.StaticDataSetTableAdapters.AirportTableAdapter()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AirportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaticDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4})
        Me.BarManager1.MaxItemId = 4
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4)})
        Me.Bar1.Text = "Tools"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Refresh"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Add New Airport"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Edit Custom Airport"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Delete Custom Airport"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        Me.BarButtonItem4.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(877, 28)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 415)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(877, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 28)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 387)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(877, 28)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 387)
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.AirportBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(366, 387)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'AirportBindingSource
        '
        Me.AirportBindingSource.DataMember = "Airport"
        Me.AirportBindingSource.DataSource = Me.StaticDataSet
        Me.AirportBindingSource.Filter = "AirportCustom = 1"
        '
        'StaticDataSet
        '
        Me.StaticDataSet.DataSetName = "StaticDataSet"
        Me.StaticDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAirportId, Me.colAirportICAO, Me.colAirportName, Me.colAirportCity, Me.colAirportRegion, Me.colAirportCountry, Me.colAirportState, Me.colAirportAlt, Me.colAirportRunways, Me.colAirportLongestRunway})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'colAirportId
        '
        Me.colAirportId.FieldName = "AirportId"
        Me.colAirportId.Name = "colAirportId"
        '
        'colAirportICAO
        '
        Me.colAirportICAO.Caption = "ICAO"
        Me.colAirportICAO.FieldName = "AirportICAO"
        Me.colAirportICAO.Name = "colAirportICAO"
        Me.colAirportICAO.Visible = True
        Me.colAirportICAO.VisibleIndex = 0
        '
        'colAirportName
        '
        Me.colAirportName.Caption = "Name"
        Me.colAirportName.FieldName = "AirportName"
        Me.colAirportName.Name = "colAirportName"
        Me.colAirportName.Visible = True
        Me.colAirportName.VisibleIndex = 1
        '
        'colAirportCity
        '
        Me.colAirportCity.Caption = "City"
        Me.colAirportCity.FieldName = "AirportCity"
        Me.colAirportCity.Name = "colAirportCity"
        Me.colAirportCity.Visible = True
        Me.colAirportCity.VisibleIndex = 2
        '
        'colAirportRegion
        '
        Me.colAirportRegion.Caption = "Region"
        Me.colAirportRegion.FieldName = "AirportRegion"
        Me.colAirportRegion.Name = "colAirportRegion"
        Me.colAirportRegion.Visible = True
        Me.colAirportRegion.VisibleIndex = 3
        '
        'colAirportCountry
        '
        Me.colAirportCountry.Caption = "Country"
        Me.colAirportCountry.FieldName = "AirportCountry"
        Me.colAirportCountry.Name = "colAirportCountry"
        Me.colAirportCountry.Visible = True
        Me.colAirportCountry.VisibleIndex = 4
        '
        'colAirportState
        '
        Me.colAirportState.Caption = "State"
        Me.colAirportState.FieldName = "AirportState"
        Me.colAirportState.Name = "colAirportState"
        Me.colAirportState.Visible = True
        Me.colAirportState.VisibleIndex = 5
        '
        'colAirportAlt
        '
        Me.colAirportAlt.Caption = "Alt"
        Me.colAirportAlt.FieldName = "AirportAlt"
        Me.colAirportAlt.Name = "colAirportAlt"
        Me.colAirportAlt.Visible = True
        Me.colAirportAlt.VisibleIndex = 6
        '
        'colAirportRunways
        '
        Me.colAirportRunways.Caption = "Runways"
        Me.colAirportRunways.FieldName = "AirportRunways"
        Me.colAirportRunways.Name = "colAirportRunways"
        Me.colAirportRunways.Visible = True
        Me.colAirportRunways.VisibleIndex = 7
        '
        'colAirportLongestRunway
        '
        Me.colAirportLongestRunway.Caption = "Longest"
        Me.colAirportLongestRunway.FieldName = "AirportLongestRunway"
        Me.colAirportLongestRunway.Name = "colAirportLongestRunway"
        Me.colAirportLongestRunway.Visible = True
        Me.colAirportLongestRunway.VisibleIndex = 8
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 28)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.myMap)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(877, 387)
        Me.SplitContainerControl1.SplitterPosition = 504
        Me.SplitContainerControl1.TabIndex = 5
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'myMap
        '
        Me.myMap.Bearing = 0!
        Me.myMap.CanDragMap = True
        Me.myMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myMap.EmptyTileColor = System.Drawing.Color.Navy
        Me.myMap.GrayScaleMode = False
        Me.myMap.HelperLineOption = GMap.NET.WindowsForms.HelperLineOptions.DontShowHelperLines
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
        Me.myMap.ScaleMode = GMap.NET.WindowsForms.ScaleModes.[Integer]
        Me.myMap.SelectedAreaFillColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.myMap.ShowTileGridLines = False
        Me.myMap.Size = New System.Drawing.Size(504, 387)
        Me.myMap.TabIndex = 2
        Me.myMap.Zoom = 0R
        '
        'AirportTableAdapter
        '
        Me.AirportTableAdapter.ClearBeforeFill = True
        '
        'frmCustomAirports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(877, 415)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCustomAirports"
        Me.Text = "Custom Airports"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AirportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaticDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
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
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents StaticDataSet As AirHauler2.StaticDataSet
    Friend WithEvents AirportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AirportTableAdapter As AirHauler2.StaticDataSetTableAdapters.AirportTableAdapter
    Friend WithEvents colAirportId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAirportICAO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAirportName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAirportCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAirportRegion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAirportCountry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAirportState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAirportAlt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAirportRunways As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAirportLongestRunway As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents myMap As GMap.NET.WindowsForms.GMapControl
End Class
