<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CompanyInfo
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
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView1 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView2 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView3 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim Series4 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView4 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim LineSeriesView5 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CompanyInfo))
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnLoadImage = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFirst = New DevExpress.XtraEditors.TextEdit()
        Me.txtBus = New DevExpress.XtraEditors.TextEdit()
        Me.txtPrem = New DevExpress.XtraEditors.TextEdit()
        Me.txtEcon = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.RepLogTableAdapter = New AirHauler2.playerDataSetTableAdapters.RepLogTableAdapter()
        Me.RepLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayerDataSet = New AirHauler2.playerDataSet()
        Me.lblMissionRep = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalRep = New DevExpress.XtraEditors.LabelControl()
        Me.lblPaxRep = New DevExpress.XtraEditors.LabelControl()
        Me.lblCargoRep = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnChangeName = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCoName = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.RepLogBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepLogTimestamp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepLogTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepLogCargo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepLogPax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepLogMission = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepLogDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtIdent = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtFirst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEcon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepLogBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtIdent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(132, 25)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "Company Info"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit1.Location = New System.Drawing.Point(5, 48)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(224, 169)
        Me.PictureEdit1.TabIndex = 4
        '
        'btnLoadImage
        '
        Me.btnLoadImage.Location = New System.Drawing.Point(244, 189)
        Me.btnLoadImage.Name = "btnLoadImage"
        Me.btnLoadImage.Size = New System.Drawing.Size(73, 28)
        Me.btnLoadImage.TabIndex = 5
        Me.btnLoadImage.Text = "Load Image"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtFirst)
        Me.GroupControl1.Controls.Add(Me.txtBus)
        Me.GroupControl1.Controls.Add(Me.txtPrem)
        Me.GroupControl1.Controls.Add(Me.txtEcon)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Location = New System.Drawing.Point(465, 61)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(498, 154)
        Me.GroupControl1.TabIndex = 6
        Me.GroupControl1.Text = "Pax Pricing Options"
        Me.GroupControl1.Visible = False
        '
        'txtFirst
        '
        Me.txtFirst.Location = New System.Drawing.Point(191, 119)
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.Size = New System.Drawing.Size(91, 20)
        Me.txtFirst.TabIndex = 11
        '
        'txtBus
        '
        Me.txtBus.Location = New System.Drawing.Point(191, 91)
        Me.txtBus.Name = "txtBus"
        Me.txtBus.Size = New System.Drawing.Size(91, 20)
        Me.txtBus.TabIndex = 10
        '
        'txtPrem
        '
        Me.txtPrem.Location = New System.Drawing.Point(191, 63)
        Me.txtPrem.Name = "txtPrem"
        Me.txtPrem.Size = New System.Drawing.Size(91, 20)
        Me.txtPrem.TabIndex = 9
        '
        'txtEcon
        '
        Me.txtEcon.Location = New System.Drawing.Point(191, 34)
        Me.txtEcon.Name = "txtEcon"
        Me.txtEcon.Size = New System.Drawing.Size(91, 20)
        Me.txtEcon.TabIndex = 8
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(297, 122)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(11, 13)
        Me.LabelControl11.TabIndex = 7
        Me.LabelControl11.Text = "%"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(297, 94)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(11, 13)
        Me.LabelControl10.TabIndex = 6
        Me.LabelControl10.Text = "%"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(297, 66)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(11, 13)
        Me.LabelControl9.TabIndex = 5
        Me.LabelControl9.Text = "%"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(297, 37)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(11, 13)
        Me.LabelControl8.TabIndex = 4
        Me.LabelControl8.Text = "%"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(25, 122)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl7.TabIndex = 3
        Me.LabelControl7.Text = "First (Econ x )"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(25, 94)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(87, 13)
        Me.LabelControl6.TabIndex = 2
        Me.LabelControl6.Text = "Business (Econ x )"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(25, 66)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(132, 13)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "Premium Economy (Econ x )"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(25, 37)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(94, 13)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "Economy (CASM x )"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.btnLoadImage)
        Me.GroupControl2.Controls.Add(Me.PictureEdit1)
        Me.GroupControl2.Location = New System.Drawing.Point(7, 13)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(333, 228)
        Me.GroupControl2.TabIndex = 7
        Me.GroupControl2.Text = "Company Logo"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(5, 29)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl1.TabIndex = 6
        Me.LabelControl1.Text = "Airline Logo"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.ChartControl1)
        Me.GroupControl3.Controls.Add(Me.lblMissionRep)
        Me.GroupControl3.Controls.Add(Me.LabelControl16)
        Me.GroupControl3.Controls.Add(Me.lblTotalRep)
        Me.GroupControl3.Controls.Add(Me.lblPaxRep)
        Me.GroupControl3.Controls.Add(Me.lblCargoRep)
        Me.GroupControl3.Controls.Add(Me.LabelControl14)
        Me.GroupControl3.Controls.Add(Me.LabelControl13)
        Me.GroupControl3.Controls.Add(Me.LabelControl12)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(946, 368)
        Me.GroupControl3.TabIndex = 8
        Me.GroupControl3.Text = "Reputation"
        '
        'ChartControl1
        '
        Me.ChartControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChartControl1.DataAdapter = Me.RepLogTableAdapter
        Me.ChartControl1.DataBindings = Nothing
        Me.ChartControl1.DataSource = Me.RepLogBindingSource
        XyDiagram1.AxisX.DateTimeScaleOptions.AggregateFunction = DevExpress.XtraCharts.AggregateFunction.None
        XyDiagram1.AxisX.DateTimeScaleOptions.ScaleMode = DevExpress.XtraCharts.ScaleMode.Automatic
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartControl1.Diagram = XyDiagram1
        Me.ChartControl1.Legend.Name = "Default Legend"
        Me.ChartControl1.Location = New System.Drawing.Point(257, 31)
        Me.ChartControl1.Name = "ChartControl1"
        Series1.ArgumentDataMember = "RepLogTimestamp"
        Series1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series1.Name = "Total Rep"
        Series1.ValueDataMembersSerializable = "RepLogTotal"
        Series1.View = LineSeriesView1
        Series2.ArgumentDataMember = "RepLogTimestamp"
        Series2.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series2.Name = "Cargo Rep"
        Series2.ValueDataMembersSerializable = "RepLogCargo"
        Series2.View = LineSeriesView2
        Series3.ArgumentDataMember = "RepLogTimestamp"
        Series3.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series3.Name = "Pax Rep"
        Series3.ValueDataMembersSerializable = "RepLogPax"
        Series3.View = LineSeriesView3
        Series4.ArgumentDataMember = "RepLogTimestamp"
        Series4.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series4.Name = "Mission Rep"
        Series4.ValueDataMembersSerializable = "RepLogMission"
        Series4.View = LineSeriesView4
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2, Series3, Series4}
        Me.ChartControl1.SeriesTemplate.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Me.ChartControl1.SeriesTemplate.View = LineSeriesView5
        Me.ChartControl1.Size = New System.Drawing.Size(684, 328)
        Me.ChartControl1.TabIndex = 8
        '
        'RepLogTableAdapter
        '
        Me.RepLogTableAdapter.ClearBeforeFill = True
        '
        'RepLogBindingSource
        '
        Me.RepLogBindingSource.DataMember = "RepLog"
        Me.RepLogBindingSource.DataSource = Me.PlayerDataSet
        '
        'PlayerDataSet
        '
        Me.PlayerDataSet.DataSetName = "playerDataSet"
        Me.PlayerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblMissionRep
        '
        Me.lblMissionRep.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblMissionRep.Appearance.Options.UseFont = True
        Me.lblMissionRep.Location = New System.Drawing.Point(200, 91)
        Me.lblMissionRep.Name = "lblMissionRep"
        Me.lblMissionRep.Size = New System.Drawing.Size(25, 19)
        Me.lblMissionRep.TabIndex = 7
        Me.lblMissionRep.Text = "0.0"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(25, 96)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl16.TabIndex = 6
        Me.LabelControl16.Text = "Mission Reputation"
        '
        'lblTotalRep
        '
        Me.lblTotalRep.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTotalRep.Appearance.Options.UseFont = True
        Me.lblTotalRep.Location = New System.Drawing.Point(200, 133)
        Me.lblTotalRep.Name = "lblTotalRep"
        Me.lblTotalRep.Size = New System.Drawing.Size(25, 19)
        Me.lblTotalRep.TabIndex = 5
        Me.lblTotalRep.Text = "0.0"
        '
        'lblPaxRep
        '
        Me.lblPaxRep.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblPaxRep.Appearance.Options.UseFont = True
        Me.lblPaxRep.Location = New System.Drawing.Point(200, 62)
        Me.lblPaxRep.Name = "lblPaxRep"
        Me.lblPaxRep.Size = New System.Drawing.Size(25, 19)
        Me.lblPaxRep.TabIndex = 4
        Me.lblPaxRep.Text = "0.0"
        '
        'lblCargoRep
        '
        Me.lblCargoRep.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCargoRep.Appearance.Options.UseFont = True
        Me.lblCargoRep.Location = New System.Drawing.Point(200, 33)
        Me.lblCargoRep.Name = "lblCargoRep"
        Me.lblCargoRep.Size = New System.Drawing.Size(25, 19)
        Me.lblCargoRep.TabIndex = 3
        Me.lblCargoRep.Text = "0.0"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(25, 138)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl14.TabIndex = 2
        Me.LabelControl14.Text = "Overall Reputation"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(25, 67)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl13.TabIndex = 1
        Me.LabelControl13.Text = "Pax Reputation"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(25, 38)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl12.TabIndex = 0
        Me.LabelControl12.Text = "Cargo Reputation"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(4, 43)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(964, 487)
        Me.XtraTabControl1.TabIndex = 9
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.btnChangeName)
        Me.XtraTabPage1.Controls.Add(Me.lblCoName)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.XtraTabControl2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(962, 462)
        Me.XtraTabPage1.Text = "Details && Reputation"
        '
        'btnChangeName
        '
        Me.btnChangeName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChangeName.Location = New System.Drawing.Point(859, 18)
        Me.btnChangeName.Name = "btnChangeName"
        Me.btnChangeName.Size = New System.Drawing.Size(89, 31)
        Me.btnChangeName.TabIndex = 19
        Me.btnChangeName.Text = "Change Name"
        '
        'lblCoName
        '
        Me.lblCoName.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoName.Appearance.Options.UseFont = True
        Me.lblCoName.Location = New System.Drawing.Point(188, 19)
        Me.lblCoName.Name = "lblCoName"
        Me.lblCoName.Size = New System.Drawing.Size(181, 25)
        Me.lblCoName.TabIndex = 11
        Me.lblCoName.Text = "My Company Name"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(7, 19)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(155, 25)
        Me.LabelControl2.TabIndex = 10
        Me.LabelControl2.Text = "Company Name:"
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl2.Location = New System.Drawing.Point(3, 60)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage3
        Me.XtraTabControl2.Size = New System.Drawing.Size(954, 399)
        Me.XtraTabControl2.TabIndex = 9
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(952, 374)
        Me.XtraTabPage3.Text = "Reputation Graph"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.StandaloneBarDockControl1)
        Me.XtraTabPage4.Controls.Add(Me.GridControl1)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(952, 374)
        Me.XtraTabPage4.Text = "Reputation Log"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(952, 27)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.BarManager1.MaxItemId = 3
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.FloatLocation = New System.Drawing.Point(2, -858)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3)})
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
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
        Me.BarButtonItem2.Caption = "Clear Log"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Export"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(973, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 534)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(973, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 534)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(973, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 534)
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.RepLogBindingSource1
        Me.GridControl1.Location = New System.Drawing.Point(3, 34)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(940, 331)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'RepLogBindingSource1
        '
        Me.RepLogBindingSource1.DataMember = "RepLog"
        Me.RepLogBindingSource1.DataSource = Me.PlayerDataSet
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepLogTimestamp, Me.colRepLogTotal, Me.colRepLogCargo, Me.colRepLogPax, Me.colRepLogMission, Me.colRepLogDesc})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRepLogTimestamp, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colRepLogTimestamp
        '
        Me.colRepLogTimestamp.Caption = "Date/Time"
        Me.colRepLogTimestamp.DisplayFormat.FormatString = "g"
        Me.colRepLogTimestamp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRepLogTimestamp.FieldName = "RepLogTimestamp"
        Me.colRepLogTimestamp.Name = "colRepLogTimestamp"
        Me.colRepLogTimestamp.Visible = True
        Me.colRepLogTimestamp.VisibleIndex = 0
        '
        'colRepLogTotal
        '
        Me.colRepLogTotal.Caption = "Overall Rep"
        Me.colRepLogTotal.DisplayFormat.FormatString = "n2"
        Me.colRepLogTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRepLogTotal.FieldName = "RepLogTotal"
        Me.colRepLogTotal.Name = "colRepLogTotal"
        Me.colRepLogTotal.Visible = True
        Me.colRepLogTotal.VisibleIndex = 1
        '
        'colRepLogCargo
        '
        Me.colRepLogCargo.Caption = "Cargo Rep"
        Me.colRepLogCargo.DisplayFormat.FormatString = "n2"
        Me.colRepLogCargo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRepLogCargo.FieldName = "RepLogCargo"
        Me.colRepLogCargo.Name = "colRepLogCargo"
        Me.colRepLogCargo.Visible = True
        Me.colRepLogCargo.VisibleIndex = 2
        '
        'colRepLogPax
        '
        Me.colRepLogPax.Caption = "Pax Rep"
        Me.colRepLogPax.DisplayFormat.FormatString = "n2"
        Me.colRepLogPax.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRepLogPax.FieldName = "RepLogPax"
        Me.colRepLogPax.Name = "colRepLogPax"
        Me.colRepLogPax.Visible = True
        Me.colRepLogPax.VisibleIndex = 3
        '
        'colRepLogMission
        '
        Me.colRepLogMission.Caption = "Mission Rep"
        Me.colRepLogMission.DisplayFormat.FormatString = "n2"
        Me.colRepLogMission.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRepLogMission.FieldName = "RepLogMission"
        Me.colRepLogMission.Name = "colRepLogMission"
        Me.colRepLogMission.Visible = True
        Me.colRepLogMission.VisibleIndex = 4
        '
        'colRepLogDesc
        '
        Me.colRepLogDesc.Caption = "Description"
        Me.colRepLogDesc.FieldName = "RepLogDesc"
        Me.colRepLogDesc.Name = "colRepLogDesc"
        Me.colRepLogDesc.Visible = True
        Me.colRepLogDesc.VisibleIndex = 5
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(962, 462)
        Me.XtraTabPage2.Text = "Company Logo"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.SimpleButton1)
        Me.GroupControl4.Controls.Add(Me.txtIdent)
        Me.GroupControl4.Controls.Add(Me.LabelControl17)
        Me.GroupControl4.Controls.Add(Me.LabelControl15)
        Me.GroupControl4.Location = New System.Drawing.Point(349, 15)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(253, 226)
        Me.GroupControl4.TabIndex = 8
        Me.GroupControl4.Text = "Company Identifier"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(166, 187)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(73, 28)
        Me.SimpleButton1.TabIndex = 6
        Me.SimpleButton1.Text = "Save Ident"
        '
        'txtIdent
        '
        Me.txtIdent.EditValue = "XXXX"
        Me.txtIdent.Location = New System.Drawing.Point(19, 86)
        Me.txtIdent.MenuManager = Me.BarManager1
        Me.txtIdent.Name = "txtIdent"
        Me.txtIdent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtIdent.Properties.Appearance.Options.UseFont = True
        Me.txtIdent.Properties.MaxLength = 4
        Me.txtIdent.Size = New System.Drawing.Size(75, 32)
        Me.txtIdent.TabIndex = 2
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(13, 50)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(206, 13)
        Me.LabelControl17.TabIndex = 1
        Me.LabelControl17.Text = "1-4 character prefix for pax flight numbers"
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(13, 27)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(92, 13)
        Me.LabelControl15.TabIndex = 0
        Me.LabelControl15.Text = "Company Identifier"
        '
        'CompanyInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(973, 534)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CompanyInfo"
        Me.Text = "Company Info"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtFirst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEcon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepLogBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.txtIdent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnLoadImage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFirst As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPrem As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEcon As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblTotalRep As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPaxRep As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCargoRep As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMissionRep As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents RepLogTableAdapter As playerDataSetTableAdapters.RepLogTableAdapter
    Friend WithEvents PlayerDataSet As playerDataSet
    Friend WithEvents RepLogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RepLogBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents lblCoName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnChangeName As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colRepLogTimestamp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepLogTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepLogCargo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepLogPax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepLogMission As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepLogDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtIdent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
End Class
