<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompanyFinance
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
        Dim XyDiagram5 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series9 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView9 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim Series10 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView10 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim LineSeriesView11 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim XyDiagram4 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series11 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView12 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim Series12 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView13 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim Series13 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView14 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim Series14 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView15 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim LineSeriesView16 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim SimpleDiagram3D1 As DevExpress.XtraCharts.SimpleDiagram3D = New DevExpress.XtraCharts.SimpleDiagram3D()
        Dim Series15 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim Pie3DSeriesLabel1 As DevExpress.XtraCharts.Pie3DSeriesLabel = New DevExpress.XtraCharts.Pie3DSeriesLabel()
        Dim Pie3DSeriesView1 As DevExpress.XtraCharts.Pie3DSeriesView = New DevExpress.XtraCharts.Pie3DSeriesView()
        Dim Pie3DSeriesLabel2 As DevExpress.XtraCharts.Pie3DSeriesLabel = New DevExpress.XtraCharts.Pie3DSeriesLabel()
        Dim Pie3DSeriesView2 As DevExpress.XtraCharts.Pie3DSeriesView = New DevExpress.XtraCharts.Pie3DSeriesView()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompanyFinance))
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl4 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblCash = New DevExpress.XtraEditors.LabelControl()
        Me.lblInsuranceCost = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.lblLast30out = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.lblLast30Income = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.lblLoanRepayments = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalOverhead = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.lblManufacturingCost = New DevExpress.XtraEditors.LabelControl()
        Me.lblStaffCost = New DevExpress.XtraEditors.LabelControl()
        Me.lblPilotCost = New DevExpress.XtraEditors.LabelControl()
        Me.lblAircraftCost = New DevExpress.XtraEditors.LabelControl()
        Me.lblBaseCost = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ChartControl4 = New DevExpress.XtraCharts.ChartControl()
        Me.AccHistoryTableAdapter = New AirHauler2.playerDataSetTableAdapters.AccHistoryTableAdapter()
        Me.AccHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayerDataSet = New AirHauler2.playerDataSet()
        Me.SplitContainerControl5 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.ChartControl5 = New DevExpress.XtraCharts.ChartControl()
        Me.ChartControl3 = New DevExpress.XtraCharts.ChartControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblCrewExpenses = New DevExpress.XtraEditors.LabelControl()
        Me.lblCrewPayRate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblLoanType = New DevExpress.XtraEditors.LabelControl()
        Me.lblInterestRate = New DevExpress.XtraEditors.LabelControl()
        Me.lblMonthly = New DevExpress.XtraEditors.LabelControl()
        Me.lblLoanAmount = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.LoanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colLoanStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLoanDateNextDue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLoanId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLoanCapitalAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLoanMonthlyRepayment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLoanInterestRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLoanSettlementFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLoanMonthlyCapital = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLoanType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLoanBank = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.SqLiteConnection1 = New Devart.Data.SQLite.SQLiteConnection()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.LoanTableAdapter = New AirHauler2.playerDataSetTableAdapters.LoanTableAdapter()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.SplitContainerControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl4.SuspendLayout()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.ChartControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl5.SuspendLayout()
        CType(Me.ChartControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SimpleDiagram3D1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Pie3DSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Pie3DSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Pie3DSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Pie3DSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(8, 35)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(877, 560)
        Me.XtraTabControl1.TabIndex = 5
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.SplitContainerControl4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(871, 532)
        Me.XtraTabPage1.Text = "Finance Overview"
        '
        'SplitContainerControl4
        '
        Me.SplitContainerControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl4.Horizontal = False
        Me.SplitContainerControl4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl4.Name = "SplitContainerControl4"
        '
        'SplitContainerControl4.Panel1
        '
        Me.SplitContainerControl4.Panel1.Controls.Add(Me.SplitContainerControl3)
        Me.SplitContainerControl4.Panel1.Text = "Panel1"
        '
        'SplitContainerControl4.Panel2
        '
        Me.SplitContainerControl4.Panel2.Controls.Add(Me.SplitContainerControl5)
        Me.SplitContainerControl4.Panel2.Text = "Panel2"
        Me.SplitContainerControl4.Size = New System.Drawing.Size(871, 532)
        Me.SplitContainerControl4.SplitterPosition = 355
        Me.SplitContainerControl4.TabIndex = 5
        Me.SplitContainerControl4.Text = "SplitContainerControl4"
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        '
        'SplitContainerControl3.Panel1
        '
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.GroupControl2)
        Me.SplitContainerControl3.Panel1.Text = "Panel1"
        '
        'SplitContainerControl3.Panel2
        '
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.ChartControl4)
        Me.SplitContainerControl3.Panel2.Text = "Panel2"
        Me.SplitContainerControl3.Size = New System.Drawing.Size(871, 355)
        Me.SplitContainerControl3.SplitterPosition = 435
        Me.SplitContainerControl3.TabIndex = 4
        Me.SplitContainerControl3.Text = "SplitContainerControl3"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.lblCash)
        Me.GroupControl2.Controls.Add(Me.lblInsuranceCost)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.LabelControl19)
        Me.GroupControl2.Controls.Add(Me.lblLast30out)
        Me.GroupControl2.Controls.Add(Me.LabelControl18)
        Me.GroupControl2.Controls.Add(Me.lblLast30Income)
        Me.GroupControl2.Controls.Add(Me.LabelControl16)
        Me.GroupControl2.Controls.Add(Me.lblLoanRepayments)
        Me.GroupControl2.Controls.Add(Me.LabelControl11)
        Me.GroupControl2.Controls.Add(Me.lblTotalOverhead)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.lblManufacturingCost)
        Me.GroupControl2.Controls.Add(Me.lblStaffCost)
        Me.GroupControl2.Controls.Add(Me.lblPilotCost)
        Me.GroupControl2.Controls.Add(Me.lblAircraftCost)
        Me.GroupControl2.Controls.Add(Me.lblBaseCost)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(428, 352)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Company Overheads"
        '
        'lblCash
        '
        Me.lblCash.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCash.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCash.Appearance.Options.UseFont = True
        Me.lblCash.Appearance.Options.UseTextOptions = True
        Me.lblCash.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCash.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCash.Location = New System.Drawing.Point(218, 27)
        Me.lblCash.Name = "lblCash"
        Me.lblCash.Size = New System.Drawing.Size(193, 25)
        Me.lblCash.TabIndex = 13
        Me.lblCash.Text = "0.00"
        '
        'lblInsuranceCost
        '
        Me.lblInsuranceCost.Appearance.Options.UseTextOptions = True
        Me.lblInsuranceCost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInsuranceCost.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblInsuranceCost.Location = New System.Drawing.Point(239, 111)
        Me.lblInsuranceCost.Name = "lblInsuranceCost"
        Me.lblInsuranceCost.Size = New System.Drawing.Size(175, 13)
        Me.lblInsuranceCost.TabIndex = 19
        Me.lblInsuranceCost.Text = "0.00"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(17, 25)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(146, 25)
        Me.LabelControl10.TabIndex = 12
        Me.LabelControl10.Text = "Company Cash:"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(17, 111)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(121, 13)
        Me.LabelControl19.TabIndex = 18
        Me.LabelControl19.Text = "Aircraft Insurance Costs:"
        '
        'lblLast30out
        '
        Me.lblLast30out.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLast30out.Appearance.Options.UseFont = True
        Me.lblLast30out.Appearance.Options.UseTextOptions = True
        Me.lblLast30out.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblLast30out.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLast30out.Location = New System.Drawing.Point(239, 243)
        Me.lblLast30out.Name = "lblLast30out"
        Me.lblLast30out.Size = New System.Drawing.Size(175, 18)
        Me.lblLast30out.TabIndex = 17
        Me.lblLast30out.Text = "0.00"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(16, 243)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(159, 18)
        Me.LabelControl18.TabIndex = 16
        Me.LabelControl18.Text = "Outgoing, Last 30 Days:"
        '
        'lblLast30Income
        '
        Me.lblLast30Income.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLast30Income.Appearance.Options.UseFont = True
        Me.lblLast30Income.Appearance.Options.UseTextOptions = True
        Me.lblLast30Income.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblLast30Income.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLast30Income.Location = New System.Drawing.Point(239, 219)
        Me.lblLast30Income.Name = "lblLast30Income"
        Me.lblLast30Income.Size = New System.Drawing.Size(175, 18)
        Me.lblLast30Income.TabIndex = 15
        Me.lblLast30Income.Text = "0.00"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(16, 219)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(151, 18)
        Me.LabelControl16.TabIndex = 14
        Me.LabelControl16.Text = "Income, Last 30 Days:"
        '
        'lblLoanRepayments
        '
        Me.lblLoanRepayments.Appearance.Options.UseTextOptions = True
        Me.lblLoanRepayments.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblLoanRepayments.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLoanRepayments.Location = New System.Drawing.Point(239, 187)
        Me.lblLoanRepayments.Name = "lblLoanRepayments"
        Me.lblLoanRepayments.Size = New System.Drawing.Size(175, 13)
        Me.lblLoanRepayments.TabIndex = 13
        Me.lblLoanRepayments.Text = "0.00"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(15, 187)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl11.TabIndex = 12
        Me.LabelControl11.Text = "Loan Repayments:"
        '
        'lblTotalOverhead
        '
        Me.lblTotalOverhead.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalOverhead.Appearance.Options.UseFont = True
        Me.lblTotalOverhead.Appearance.Options.UseTextOptions = True
        Me.lblTotalOverhead.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTotalOverhead.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTotalOverhead.Location = New System.Drawing.Point(239, 269)
        Me.lblTotalOverhead.Name = "lblTotalOverhead"
        Me.lblTotalOverhead.Size = New System.Drawing.Size(175, 25)
        Me.lblTotalOverhead.TabIndex = 11
        Me.lblTotalOverhead.Text = "0.00"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(15, 269)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(177, 25)
        Me.LabelControl8.TabIndex = 10
        Me.LabelControl8.Text = "Monthly Overhead:"
        '
        'lblManufacturingCost
        '
        Me.lblManufacturingCost.Appearance.Options.UseTextOptions = True
        Me.lblManufacturingCost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblManufacturingCost.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblManufacturingCost.Location = New System.Drawing.Point(239, 168)
        Me.lblManufacturingCost.Name = "lblManufacturingCost"
        Me.lblManufacturingCost.Size = New System.Drawing.Size(175, 13)
        Me.lblManufacturingCost.TabIndex = 9
        Me.lblManufacturingCost.Text = "0.00"
        '
        'lblStaffCost
        '
        Me.lblStaffCost.Appearance.Options.UseTextOptions = True
        Me.lblStaffCost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblStaffCost.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblStaffCost.Location = New System.Drawing.Point(239, 148)
        Me.lblStaffCost.Name = "lblStaffCost"
        Me.lblStaffCost.Size = New System.Drawing.Size(175, 13)
        Me.lblStaffCost.TabIndex = 8
        Me.lblStaffCost.Text = "0.00"
        '
        'lblPilotCost
        '
        Me.lblPilotCost.Appearance.Options.UseTextOptions = True
        Me.lblPilotCost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPilotCost.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPilotCost.Location = New System.Drawing.Point(239, 130)
        Me.lblPilotCost.Name = "lblPilotCost"
        Me.lblPilotCost.Size = New System.Drawing.Size(175, 13)
        Me.lblPilotCost.TabIndex = 7
        Me.lblPilotCost.Text = "0.00"
        '
        'lblAircraftCost
        '
        Me.lblAircraftCost.Appearance.Options.UseTextOptions = True
        Me.lblAircraftCost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblAircraftCost.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblAircraftCost.Location = New System.Drawing.Point(239, 92)
        Me.lblAircraftCost.Name = "lblAircraftCost"
        Me.lblAircraftCost.Size = New System.Drawing.Size(175, 13)
        Me.lblAircraftCost.TabIndex = 6
        Me.lblAircraftCost.Text = "0.00"
        '
        'lblBaseCost
        '
        Me.lblBaseCost.Appearance.Options.UseTextOptions = True
        Me.lblBaseCost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblBaseCost.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblBaseCost.Location = New System.Drawing.Point(239, 73)
        Me.lblBaseCost.Name = "lblBaseCost"
        Me.lblBaseCost.Size = New System.Drawing.Size(175, 13)
        Me.lblBaseCost.TabIndex = 5
        Me.lblBaseCost.Text = "0.00"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(16, 168)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(103, 13)
        Me.LabelControl7.TabIndex = 4
        Me.LabelControl7.Text = "Manufacturing Costs:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(16, 148)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl6.TabIndex = 3
        Me.LabelControl6.Text = "Other Staff Costs:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(16, 130)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl5.TabIndex = 2
        Me.LabelControl5.Text = "Pilot Costs:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(17, 92)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(109, 13)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "Aircraft Leasing Costs:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(17, 73)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(57, 13)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "Base Costs:"
        '
        'ChartControl4
        '
        Me.ChartControl4.DataAdapter = Me.AccHistoryTableAdapter
        Me.ChartControl4.DataBindings = Nothing
        Me.ChartControl4.DataSource = Me.AccHistoryBindingSource
        XyDiagram5.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram5.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram5.AxisY.WholeRange.AlwaysShowZeroLevel = False
        Me.ChartControl4.Diagram = XyDiagram5
        Me.ChartControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl4.Legend.Name = "Default Legend"
        Me.ChartControl4.Location = New System.Drawing.Point(0, 0)
        Me.ChartControl4.Name = "ChartControl4"
        Series9.ArgumentDataMember = "AccHistoryTimestamp"
        Series9.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series9.Name = "Cash"
        Series9.ValueDataMembersSerializable = "AccHistoryCash"
        Series9.View = LineSeriesView9
        Series10.ArgumentDataMember = "AccHistoryTimestamp"
        Series10.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series10.Name = "Expenditure"
        Series10.ValueDataMembersSerializable = "AccHistoryOverhead"
        Series10.View = LineSeriesView10
        Me.ChartControl4.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series9, Series10}
        Me.ChartControl4.SeriesTemplate.View = LineSeriesView11
        Me.ChartControl4.Size = New System.Drawing.Size(431, 355)
        Me.ChartControl4.TabIndex = 0
        '
        'AccHistoryTableAdapter
        '
        Me.AccHistoryTableAdapter.ClearBeforeFill = True
        '
        'AccHistoryBindingSource
        '
        Me.AccHistoryBindingSource.DataMember = "AccHistory"
        Me.AccHistoryBindingSource.DataSource = Me.PlayerDataSet
        '
        'PlayerDataSet
        '
        Me.PlayerDataSet.DataSetName = "playerDataSet"
        Me.PlayerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SplitContainerControl5
        '
        Me.SplitContainerControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl5.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl5.Name = "SplitContainerControl5"
        '
        'SplitContainerControl5.Panel1
        '
        Me.SplitContainerControl5.Panel1.Controls.Add(Me.ChartControl5)
        Me.SplitContainerControl5.Panel1.Text = "Panel1"
        '
        'SplitContainerControl5.Panel2
        '
        Me.SplitContainerControl5.Panel2.Controls.Add(Me.ChartControl3)
        Me.SplitContainerControl5.Panel2.Text = "Panel2"
        Me.SplitContainerControl5.Size = New System.Drawing.Size(871, 172)
        Me.SplitContainerControl5.SplitterPosition = 368
        Me.SplitContainerControl5.TabIndex = 1
        Me.SplitContainerControl5.Text = "SplitContainerControl5"
        '
        'ChartControl5
        '
        Me.ChartControl5.DataAdapter = Me.AccHistoryTableAdapter
        Me.ChartControl5.DataBindings = Nothing
        Me.ChartControl5.DataSource = Me.AccHistoryBindingSource
        XyDiagram4.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram4.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram4.AxisY.WholeRange.AlwaysShowZeroLevel = False
        Me.ChartControl5.Diagram = XyDiagram4
        Me.ChartControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl5.Legend.Name = "Default Legend"
        Me.ChartControl5.Location = New System.Drawing.Point(0, 0)
        Me.ChartControl5.Name = "ChartControl5"
        Series11.ArgumentDataMember = "AccHistoryTimestamp"
        Series11.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series11.Name = "Bases"
        Series11.ValueDataMembersSerializable = "AccHistoryBases"
        Series11.View = LineSeriesView12
        Series12.ArgumentDataMember = "AccHistoryTimestamp"
        Series12.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series12.Name = "Fleet Size"
        Series12.ValueDataMembersSerializable = "AccHistoryAircraft"
        Series12.View = LineSeriesView13
        Series13.ArgumentDataMember = "AccHistoryTimestamp"
        Series13.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series13.Name = "Pilots"
        Series13.ValueDataMembersSerializable = "AccHistoryPilots"
        Series13.View = LineSeriesView14
        Series14.ArgumentDataMember = "AccHistoryTimestamp"
        Series14.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series14.Name = "Factories"
        Series14.ValueDataMembersSerializable = "AccHistoryFactories"
        Series14.View = LineSeriesView15
        Me.ChartControl5.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series11, Series12, Series13, Series14}
        Me.ChartControl5.SeriesTemplate.View = LineSeriesView16
        Me.ChartControl5.Size = New System.Drawing.Size(498, 172)
        Me.ChartControl5.TabIndex = 1
        '
        'ChartControl3
        '
        Me.ChartControl3.DataAdapter = Me.AccHistoryTableAdapter
        Me.ChartControl3.DataBindings = Nothing
        SimpleDiagram3D1.RotationMatrixSerializable = "1;0;0;0;0;0.5;-0.866025403784439;0;0;0.866025403784439;0.5;0;0;0;0;1"
        Me.ChartControl3.Diagram = SimpleDiagram3D1
        Me.ChartControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl3.Legend.Name = "Default Legend"
        Me.ChartControl3.Location = New System.Drawing.Point(0, 0)
        Me.ChartControl3.Name = "ChartControl3"
        Pie3DSeriesLabel1.TextPattern = "{VP:P2}"
        Series15.Label = Pie3DSeriesLabel1
        Series15.Name = "Series 1"
        Series15.View = Pie3DSeriesView1
        Me.ChartControl3.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series15}
        Pie3DSeriesLabel2.TextPattern = "{VP:G4}"
        Me.ChartControl3.SeriesTemplate.Label = Pie3DSeriesLabel2
        Me.ChartControl3.SeriesTemplate.View = Pie3DSeriesView2
        Me.ChartControl3.Size = New System.Drawing.Size(368, 172)
        Me.ChartControl3.TabIndex = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.PageVisible = False
        Me.XtraTabPage2.Size = New System.Drawing.Size(871, 532)
        Me.XtraTabPage2.Text = "HR && Payroll"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.lblCrewExpenses)
        Me.GroupControl1.Controls.Add(Me.lblCrewPayRate)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(496, 187)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Cabin Crew Pay"
        '
        'lblCrewExpenses
        '
        Me.lblCrewExpenses.Location = New System.Drawing.Point(183, 69)
        Me.lblCrewExpenses.Name = "lblCrewExpenses"
        Me.lblCrewExpenses.Size = New System.Drawing.Size(66, 13)
        Me.lblCrewExpenses.TabIndex = 3
        Me.lblCrewExpenses.Text = "LabelControl4"
        '
        'lblCrewPayRate
        '
        Me.lblCrewPayRate.Location = New System.Drawing.Point(183, 38)
        Me.lblCrewPayRate.Name = "lblCrewPayRate"
        Me.lblCrewPayRate.Size = New System.Drawing.Size(66, 13)
        Me.lblCrewPayRate.TabIndex = 2
        Me.lblCrewPayRate.Text = "LabelControl3"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(16, 69)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(124, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Allowable Expenses Rate:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 38)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(106, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Cabin Crew Pay Rate:"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.SimpleButton3)
        Me.XtraTabPage4.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage4.Controls.Add(Me.GridControl2)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(871, 532)
        Me.XtraTabPage4.Text = "Loans"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        Me.SimpleButton3.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.SimpleButton3.Location = New System.Drawing.Point(715, 5)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(150, 39)
        Me.SimpleButton3.TabIndex = 3
        Me.SimpleButton3.Text = "Take out new loan"
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.SimpleButton2)
        Me.GroupControl4.Controls.Add(Me.lblLoanType)
        Me.GroupControl4.Controls.Add(Me.lblInterestRate)
        Me.GroupControl4.Controls.Add(Me.lblMonthly)
        Me.GroupControl4.Controls.Add(Me.lblLoanAmount)
        Me.GroupControl4.Controls.Add(Me.SimpleButton1)
        Me.GroupControl4.Controls.Add(Me.LabelControl15)
        Me.GroupControl4.Controls.Add(Me.LabelControl14)
        Me.GroupControl4.Controls.Add(Me.LabelControl13)
        Me.GroupControl4.Controls.Add(Me.LabelControl12)
        Me.GroupControl4.Location = New System.Drawing.Point(3, 358)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(862, 169)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Loan Details"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.SimpleButton2.Location = New System.Drawing.Point(712, 27)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(136, 45)
        Me.SimpleButton2.TabIndex = 9
        Me.SimpleButton2.Text = "Make Repayment"
        '
        'lblLoanType
        '
        Me.lblLoanType.Location = New System.Drawing.Point(146, 140)
        Me.lblLoanType.Name = "lblLoanType"
        Me.lblLoanType.Size = New System.Drawing.Size(64, 13)
        Me.lblLoanType.TabIndex = 8
        Me.lblLoanType.Text = "Interest Only"
        '
        'lblInterestRate
        '
        Me.lblInterestRate.Location = New System.Drawing.Point(146, 104)
        Me.lblInterestRate.Name = "lblInterestRate"
        Me.lblInterestRate.Size = New System.Drawing.Size(22, 13)
        Me.lblInterestRate.TabIndex = 7
        Me.lblInterestRate.Text = "0.00"
        '
        'lblMonthly
        '
        Me.lblMonthly.Location = New System.Drawing.Point(146, 68)
        Me.lblMonthly.Name = "lblMonthly"
        Me.lblMonthly.Size = New System.Drawing.Size(22, 13)
        Me.lblMonthly.TabIndex = 6
        Me.lblMonthly.Text = "0.00"
        '
        'lblLoanAmount
        '
        Me.lblLoanAmount.Location = New System.Drawing.Point(146, 34)
        Me.lblLoanAmount.Name = "lblLoanAmount"
        Me.lblLoanAmount.Size = New System.Drawing.Size(22, 13)
        Me.lblLoanAmount.TabIndex = 5
        Me.lblLoanAmount.Text = "0.00"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.SimpleButton1.Location = New System.Drawing.Point(712, 101)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(136, 45)
        Me.SimpleButton1.TabIndex = 4
        Me.SimpleButton1.Text = "Repay Capital"
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(16, 140)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl15.TabIndex = 3
        Me.LabelControl15.Text = "Loan Type:"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(16, 104)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl14.TabIndex = 2
        Me.LabelControl14.Text = "Interest Rate: "
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(16, 68)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(103, 13)
        Me.LabelControl13.TabIndex = 1
        Me.LabelControl13.Text = "Monthly Repayment: "
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(16, 34)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(103, 13)
        Me.LabelControl12.TabIndex = 0
        Me.LabelControl12.Text = "Loan Capital Amount:"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataSource = Me.LoanBindingSource
        Me.GridControl2.Location = New System.Drawing.Point(6, 50)
        Me.GridControl2.MainView = Me.GridView3
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(859, 302)
        Me.GridControl2.TabIndex = 1
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'LoanBindingSource
        '
        Me.LoanBindingSource.DataMember = "Loan"
        Me.LoanBindingSource.DataSource = Me.PlayerDataSet
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLoanStartDate, Me.colLoanDateNextDue, Me.colLoanId, Me.colLoanCapitalAmount, Me.colLoanMonthlyRepayment, Me.colLoanInterestRate, Me.colLoanSettlementFee, Me.colLoanMonthlyCapital, Me.colLoanType, Me.colLoanBank})
        Me.GridView3.GridControl = Me.GridControl2
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        '
        'colLoanStartDate
        '
        Me.colLoanStartDate.Caption = "Start Date"
        Me.colLoanStartDate.FieldName = "LoanStartDate"
        Me.colLoanStartDate.Name = "colLoanStartDate"
        Me.colLoanStartDate.Visible = True
        Me.colLoanStartDate.VisibleIndex = 3
        '
        'colLoanDateNextDue
        '
        Me.colLoanDateNextDue.Caption = "Next Payment Date"
        Me.colLoanDateNextDue.FieldName = "LoanDateNextDue"
        Me.colLoanDateNextDue.Name = "colLoanDateNextDue"
        Me.colLoanDateNextDue.Visible = True
        Me.colLoanDateNextDue.VisibleIndex = 4
        '
        'colLoanId
        '
        Me.colLoanId.FieldName = "LoanId"
        Me.colLoanId.Name = "colLoanId"
        '
        'colLoanCapitalAmount
        '
        Me.colLoanCapitalAmount.Caption = "Capital Amount"
        Me.colLoanCapitalAmount.DisplayFormat.FormatString = "c2"
        Me.colLoanCapitalAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLoanCapitalAmount.FieldName = "LoanCapitalAmount"
        Me.colLoanCapitalAmount.Name = "colLoanCapitalAmount"
        Me.colLoanCapitalAmount.Visible = True
        Me.colLoanCapitalAmount.VisibleIndex = 0
        '
        'colLoanMonthlyRepayment
        '
        Me.colLoanMonthlyRepayment.Caption = "Monthly Repayment"
        Me.colLoanMonthlyRepayment.DisplayFormat.FormatString = "c2"
        Me.colLoanMonthlyRepayment.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLoanMonthlyRepayment.FieldName = "LoanMonthlyRepayment"
        Me.colLoanMonthlyRepayment.Name = "colLoanMonthlyRepayment"
        Me.colLoanMonthlyRepayment.Visible = True
        Me.colLoanMonthlyRepayment.VisibleIndex = 2
        '
        'colLoanInterestRate
        '
        Me.colLoanInterestRate.Caption = "Interest Rate"
        Me.colLoanInterestRate.FieldName = "LoanInterestRate"
        Me.colLoanInterestRate.Name = "colLoanInterestRate"
        Me.colLoanInterestRate.Visible = True
        Me.colLoanInterestRate.VisibleIndex = 1
        '
        'colLoanSettlementFee
        '
        Me.colLoanSettlementFee.Caption = "Settlement Fee"
        Me.colLoanSettlementFee.DisplayFormat.FormatString = "c2"
        Me.colLoanSettlementFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLoanSettlementFee.FieldName = "LoanSettlementFee"
        Me.colLoanSettlementFee.Name = "colLoanSettlementFee"
        Me.colLoanSettlementFee.Visible = True
        Me.colLoanSettlementFee.VisibleIndex = 5
        '
        'colLoanMonthlyCapital
        '
        Me.colLoanMonthlyCapital.FieldName = "LoanMonthlyCapital"
        Me.colLoanMonthlyCapital.Name = "colLoanMonthlyCapital"
        '
        'colLoanType
        '
        Me.colLoanType.FieldName = "LoanType"
        Me.colLoanType.Name = "colLoanType"
        '
        'colLoanBank
        '
        Me.colLoanBank.FieldName = "LoanBank"
        Me.colLoanBank.Name = "colLoanBank"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(9, 14)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(87, 18)
        Me.LabelControl9.TabIndex = 0
        Me.LabelControl9.Text = "Open Loans"
        '
        'SqLiteConnection1
        '
        Me.SqLiteConnection1.Name = "SqLiteConnection1"
        Me.SqLiteConnection1.Owner = Me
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
        Me.BarManager1.MaxItemId = 5
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3)})
        Me.Bar1.Text = "Tools"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Refresh"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "ATM"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(891, 31)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 597)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(891, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 31)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 566)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(891, 31)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 566)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "ATM"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'LoanTableAdapter
        '
        Me.LoanTableAdapter.ClearBeforeFill = True
        '
        'frmCompanyFinance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(891, 597)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCompanyFinance"
        Me.Text = "Company Finance"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.SplitContainerControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl4.ResumeLayout(False)
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(XyDiagram5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl5.ResumeLayout(False)
        CType(XyDiagram4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SimpleDiagram3D1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Pie3DSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Pie3DSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Pie3DSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Pie3DSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblCash As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblLoanRepayments As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTotalOverhead As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblManufacturingCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStaffCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPilotCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAircraftCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBaseCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblCrewExpenses As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCrewPayRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblLoanType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInterestRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMonthly As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLoanAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colLoanStartDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLoanDateNextDue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLoanId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLoanCapitalAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLoanMonthlyRepayment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLoanInterestRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLoanSettlementFee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLoanMonthlyCapital As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLoanType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLoanBank As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SqLiteConnection1 As Devart.Data.SQLite.SQLiteConnection
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PlayerDataSet As AirHauler2.playerDataSet
    Friend WithEvents LoanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LoanTableAdapter As AirHauler2.playerDataSetTableAdapters.LoanTableAdapter
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl4 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl3 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents ChartControl3 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents ChartControl4 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents ChartControl5 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents AccHistoryTableAdapter As AirHauler2.playerDataSetTableAdapters.AccHistoryTableAdapter
    Friend WithEvents SplitContainerControl5 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents AccHistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblLast30Income As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLast30out As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInsuranceCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
End Class
