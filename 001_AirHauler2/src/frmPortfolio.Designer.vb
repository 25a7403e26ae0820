<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPortfolio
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
        Dim LineSparklineView1 As DevExpress.Sparkline.LineSparklineView = New DevExpress.Sparkline.LineSparklineView()
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim StockSeriesView1 As DevExpress.XtraCharts.StockSeriesView = New DevExpress.XtraCharts.StockSeriesView()
        Dim StockSeriesView2 As DevExpress.XtraCharts.StockSeriesView = New DevExpress.XtraCharts.StockSeriesView()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.StockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayerDataSet = New AirHauler2.playerDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colStockId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockSymbol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockCompany = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockExchange = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockCountry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockPosition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockTimestamp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockCapital = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProfitLoss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSparklineEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSparklineEdit()
        Me.StockTableAdapter = New AirHauler2.playerDataSetTableAdapters.StockTableAdapter()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit4 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.ChartControl3 = New DevExpress.XtraCharts.ChartControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSparklineEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(StockSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(StockSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarButtonItem2.Caption = "Update Prices"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(803, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 455)
        Me.barDockControlBottom.Size = New System.Drawing.Size(803, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 429)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(803, 26)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 429)
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.StockBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(3, 3)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSparklineEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(783, 235)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'StockBindingSource
        '
        Me.StockBindingSource.DataMember = "Stock"
        Me.StockBindingSource.DataSource = Me.PlayerDataSet
        '
        'PlayerDataSet
        '
        Me.PlayerDataSet.DataSetName = "playerDataSet"
        Me.PlayerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colStockId, Me.colStockSymbol, Me.colStockCompany, Me.colStockExchange, Me.colStockCountry, Me.colStockPosition, Me.colStockPrice, Me.colStockValue, Me.colStockTimestamp, Me.colStockCapital, Me.ProfitLoss})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'colStockId
        '
        Me.colStockId.FieldName = "StockId"
        Me.colStockId.Name = "colStockId"
        '
        'colStockSymbol
        '
        Me.colStockSymbol.Caption = "Symbol"
        Me.colStockSymbol.FieldName = "StockSymbol"
        Me.colStockSymbol.Name = "colStockSymbol"
        Me.colStockSymbol.Visible = True
        Me.colStockSymbol.VisibleIndex = 0
        '
        'colStockCompany
        '
        Me.colStockCompany.Caption = "Company"
        Me.colStockCompany.FieldName = "StockCompany"
        Me.colStockCompany.Name = "colStockCompany"
        Me.colStockCompany.Visible = True
        Me.colStockCompany.VisibleIndex = 1
        '
        'colStockExchange
        '
        Me.colStockExchange.Caption = "Exchange"
        Me.colStockExchange.FieldName = "StockExchange"
        Me.colStockExchange.Name = "colStockExchange"
        Me.colStockExchange.Visible = True
        Me.colStockExchange.VisibleIndex = 2
        '
        'colStockCountry
        '
        Me.colStockCountry.Caption = "Country"
        Me.colStockCountry.FieldName = "StockCountry"
        Me.colStockCountry.Name = "colStockCountry"
        Me.colStockCountry.Visible = True
        Me.colStockCountry.VisibleIndex = 3
        '
        'colStockPosition
        '
        Me.colStockPosition.Caption = "Position"
        Me.colStockPosition.FieldName = "StockPosition"
        Me.colStockPosition.Name = "colStockPosition"
        Me.colStockPosition.Visible = True
        Me.colStockPosition.VisibleIndex = 4
        '
        'colStockPrice
        '
        Me.colStockPrice.Caption = "Price"
        Me.colStockPrice.DisplayFormat.FormatString = "c2"
        Me.colStockPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colStockPrice.FieldName = "StockPrice"
        Me.colStockPrice.Name = "colStockPrice"
        Me.colStockPrice.Visible = True
        Me.colStockPrice.VisibleIndex = 5
        '
        'colStockValue
        '
        Me.colStockValue.Caption = "Value"
        Me.colStockValue.DisplayFormat.FormatString = "c2"
        Me.colStockValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colStockValue.FieldName = "StockValue"
        Me.colStockValue.Name = "colStockValue"
        Me.colStockValue.Visible = True
        Me.colStockValue.VisibleIndex = 6
        '
        'colStockTimestamp
        '
        Me.colStockTimestamp.Caption = "Last Update"
        Me.colStockTimestamp.FieldName = "StockTimestamp"
        Me.colStockTimestamp.Name = "colStockTimestamp"
        Me.colStockTimestamp.Visible = True
        Me.colStockTimestamp.VisibleIndex = 7
        '
        'colStockCapital
        '
        Me.colStockCapital.Caption = "Capital"
        Me.colStockCapital.DisplayFormat.FormatString = "c2"
        Me.colStockCapital.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colStockCapital.FieldName = "StockCapital"
        Me.colStockCapital.Name = "colStockCapital"
        Me.colStockCapital.Visible = True
        Me.colStockCapital.VisibleIndex = 8
        '
        'ProfitLoss
        '
        Me.ProfitLoss.Caption = "Profit/Loss"
        Me.ProfitLoss.DisplayFormat.FormatString = "c2"
        Me.ProfitLoss.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProfitLoss.FieldName = "ProfitLoss"
        Me.ProfitLoss.Name = "ProfitLoss"
        Me.ProfitLoss.UnboundExpression = "[StockValue] - [StockCapital]"
        Me.ProfitLoss.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.ProfitLoss.Visible = True
        Me.ProfitLoss.VisibleIndex = 9
        '
        'RepositoryItemSparklineEdit1
        '
        Me.RepositoryItemSparklineEdit1.Name = "RepositoryItemSparklineEdit1"
        Me.RepositoryItemSparklineEdit1.View = LineSparklineView1
        '
        'StockTableAdapter
        '
        Me.StockTableAdapter.ClearBeforeFill = True
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(6, 32)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.CheckEdit2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.CheckEdit3)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.CheckEdit1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.CheckEdit4)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl10)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SimpleButton1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl5)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl6)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl7)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl8)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl9)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.ChartControl3)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(789, 411)
        Me.SplitContainerControl1.SplitterPosition = 242
        Me.SplitContainerControl1.TabIndex = 9
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Location = New System.Drawing.Point(87, 60)
        Me.CheckEdit2.MenuManager = Me.BarManager1
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Caption = "Month"
        Me.CheckEdit2.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.CheckEdit2.Properties.RadioGroupIndex = 1
        Me.CheckEdit2.Size = New System.Drawing.Size(75, 19)
        Me.CheckEdit2.TabIndex = 36
        Me.CheckEdit2.TabStop = False
        '
        'CheckEdit3
        '
        Me.CheckEdit3.EditValue = True
        Me.CheckEdit3.Location = New System.Drawing.Point(168, 60)
        Me.CheckEdit3.MenuManager = Me.BarManager1
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.Caption = "6 Months"
        Me.CheckEdit3.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.CheckEdit3.Properties.RadioGroupIndex = 1
        Me.CheckEdit3.Size = New System.Drawing.Size(75, 19)
        Me.CheckEdit3.TabIndex = 37
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(6, 59)
        Me.CheckEdit1.MenuManager = Me.BarManager1
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Week"
        Me.CheckEdit1.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.CheckEdit1.Properties.RadioGroupIndex = 1
        Me.CheckEdit1.Size = New System.Drawing.Size(75, 19)
        Me.CheckEdit1.TabIndex = 35
        Me.CheckEdit1.TabStop = False
        '
        'CheckEdit4
        '
        Me.CheckEdit4.Location = New System.Drawing.Point(249, 60)
        Me.CheckEdit4.MenuManager = Me.BarManager1
        Me.CheckEdit4.Name = "CheckEdit4"
        Me.CheckEdit4.Properties.Caption = "Year"
        Me.CheckEdit4.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.CheckEdit4.Properties.RadioGroupIndex = 1
        Me.CheckEdit4.Size = New System.Drawing.Size(75, 19)
        Me.CheckEdit4.TabIndex = 38
        Me.CheckEdit4.TabStop = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl10.Location = New System.Drawing.Point(6, 40)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl10.TabIndex = 34
        Me.LabelControl10.Text = "Current Holding: 0"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(668, 14)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(117, 33)
        Me.SimpleButton1.TabIndex = 33
        Me.SimpleButton1.Text = "Buy/Sell Stock"
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl5.Location = New System.Drawing.Point(324, 36)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(101, 13)
        Me.LabelControl5.TabIndex = 32
        Me.LabelControl5.Text = "at 00:00:00 (Market)"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl6.Location = New System.Drawing.Point(329, 5)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(85, 29)
        Me.LabelControl6.TabIndex = 31
        Me.LabelControl6.Text = "1234.56"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl7.Location = New System.Drawing.Point(501, 36)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(92, 13)
        Me.LabelControl7.TabIndex = 30
        Me.LabelControl7.Text = "Range: 0.00 - 0.00"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl8.Location = New System.Drawing.Point(514, 5)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(63, 29)
        Me.LabelControl8.TabIndex = 29
        Me.LabelControl8.Text = "+0.00"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(6, 5)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(191, 29)
        Me.LabelControl9.TabIndex = 28
        Me.LabelControl9.Text = "No Stock Selected"
        '
        'ChartControl3
        '
        Me.ChartControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.WholeRange.AlwaysShowZeroLevel = False
        Me.ChartControl3.Diagram = XyDiagram1
        Me.ChartControl3.Location = New System.Drawing.Point(0, 80)
        Me.ChartControl3.Name = "ChartControl3"
        Series1.Name = "Price"
        Series1.View = StockSeriesView1
        Me.ChartControl3.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        Me.ChartControl3.SeriesTemplate.View = StockSeriesView2
        Me.ChartControl3.Size = New System.Drawing.Size(789, 81)
        Me.ChartControl3.TabIndex = 26
        '
        'frmPortfolio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(803, 455)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frmPortfolio"
        Me.Text = "My Portfolio"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSparklineEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(StockSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(StockSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PlayerDataSet As AirHauler2.playerDataSet
    Friend WithEvents StockBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StockTableAdapter As AirHauler2.playerDataSetTableAdapters.StockTableAdapter
    Friend WithEvents colStockId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockSymbol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockCompany As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockExchange As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockCountry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockPosition As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockTimestamp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockCapital As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSparklineEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSparklineEdit
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents ChartControl3 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProfitLoss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
End Class
