<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCommodBuySell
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCommodBuySell))
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DS_CommodBuy_GetPrices1 = New AirHauler2.DS_CommodBuy_GetPrices()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAirportPricesId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAirportPricesCargoId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCargoTypeDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAirportPricesPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAirportPricesStockCurrent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAirportPricesICAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblFreeSpace = New DevExpress.XtraEditors.LabelControl()
        Me.lblPrice = New DevExpress.XtraEditors.LabelControl()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtPrice = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboDeliverTo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblSellPrice = New DevExpress.XtraEditors.LabelControl()
        Me.SellSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtSellEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.txtSellPrice = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SDA_GetPrices = New Devart.Data.SQLite.SQLiteDataAdapter()
        Me.sQLiteSelectCommand1 = New Devart.Data.SQLite.SQLiteCommand()
        Me.SqLiteConnection1 = New Devart.Data.SQLite.SQLiteConnection()
        Me.lblICAO = New DevExpress.XtraEditors.LabelControl()
        Me.lblDiscount = New DevExpress.XtraEditors.LabelControl()
        Me.lblBonus = New DevExpress.XtraEditors.LabelControl()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_CommodBuy_GetPrices1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_CommodBuy_GetPrices1.AirportPrices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDeliverTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.SellSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSellEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSellPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(11, 60)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(814, 504)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.SplitContainerControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(812, 479)
        Me.XtraTabPage1.Text = "Buy"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.None
        Me.SplitContainerControl1.Location = New System.Drawing.Point(6, 7)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(798, 455)
        Me.SplitContainerControl1.SplitterPosition = 447
        Me.SplitContainerControl1.TabIndex = 8
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "AirportPrices"
        Me.GridControl1.DataSource = Me.DS_CommodBuy_GetPrices1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(447, 455)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DS_CommodBuy_GetPrices1
        '
        Me.DS_CommodBuy_GetPrices1.AirportPrices.Owner = Me
        Me.DS_CommodBuy_GetPrices1.DataSetName = "DS_CommodBuy_GetPrices"
        Me.DS_CommodBuy_GetPrices1.Name = "DS_CommodBuy_GetPrices1"
        Me.DS_CommodBuy_GetPrices1.Owner = Me
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAirportPricesId, Me.colAirportPricesCargoId, Me.colCargoTypeDesc, Me.colAirportPricesPrice, Me.colAirportPricesStockCurrent, Me.colAirportPricesICAO})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'colAirportPricesId
        '
        Me.colAirportPricesId.FieldName = "AirportPricesId"
        Me.colAirportPricesId.Name = "colAirportPricesId"
        '
        'colAirportPricesCargoId
        '
        Me.colAirportPricesCargoId.FieldName = "AirportPricesCargoId"
        Me.colAirportPricesCargoId.Name = "colAirportPricesCargoId"
        '
        'colCargoTypeDesc
        '
        Me.colCargoTypeDesc.Caption = "Commodity"
        Me.colCargoTypeDesc.FieldName = "CargoTypeDesc"
        Me.colCargoTypeDesc.Name = "colCargoTypeDesc"
        Me.colCargoTypeDesc.Visible = True
        Me.colCargoTypeDesc.VisibleIndex = 0
        Me.colCargoTypeDesc.Width = 332
        '
        'colAirportPricesPrice
        '
        Me.colAirportPricesPrice.Caption = "Price"
        Me.colAirportPricesPrice.FieldName = "AirportPricesPrice"
        Me.colAirportPricesPrice.Name = "colAirportPricesPrice"
        Me.colAirportPricesPrice.Visible = True
        Me.colAirportPricesPrice.VisibleIndex = 1
        Me.colAirportPricesPrice.Width = 132
        '
        'colAirportPricesStockCurrent
        '
        Me.colAirportPricesStockCurrent.Caption = "Stock Level"
        Me.colAirportPricesStockCurrent.DisplayFormat.FormatString = "c2"
        Me.colAirportPricesStockCurrent.FieldName = "AirportPricesStockCurrent"
        Me.colAirportPricesStockCurrent.Name = "colAirportPricesStockCurrent"
        Me.colAirportPricesStockCurrent.Visible = True
        Me.colAirportPricesStockCurrent.VisibleIndex = 2
        Me.colAirportPricesStockCurrent.Width = 135
        '
        'colAirportPricesICAO
        '
        Me.colAirportPricesICAO.FieldName = "AirportPricesICAO"
        Me.colAirportPricesICAO.Name = "colAirportPricesICAO"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.lblDiscount)
        Me.GroupControl1.Controls.Add(Me.lblFreeSpace)
        Me.GroupControl1.Controls.Add(Me.lblPrice)
        Me.GroupControl1.Controls.Add(Me.SpinEdit1)
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl1.Controls.Add(Me.MemoEdit1)
        Me.GroupControl1.Controls.Add(Me.txtPrice)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.cboDeliverTo)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(344, 455)
        Me.GroupControl1.TabIndex = 7
        Me.GroupControl1.Text = "Buying - Item Details"
        '
        'lblFreeSpace
        '
        Me.lblFreeSpace.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblFreeSpace.Location = New System.Drawing.Point(255, 267)
        Me.lblFreeSpace.Name = "lblFreeSpace"
        Me.lblFreeSpace.Size = New System.Drawing.Size(60, 13)
        Me.lblFreeSpace.TabIndex = 15
        Me.lblFreeSpace.Text = "0 free space"
        '
        'lblPrice
        '
        Me.lblPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPrice.Location = New System.Drawing.Point(255, 181)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(35, 13)
        Me.lblPrice.TabIndex = 14
        Me.lblPrice.Text = "@ 0.00"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(88, 178)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Max", -1, True, True, True, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.SpinEdit1.Size = New System.Drawing.Size(147, 20)
        Me.SpinEdit1.TabIndex = 13
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(21, 400)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(308, 40)
        Me.SimpleButton1.TabIndex = 12
        Me.SimpleButton1.Text = "Buy"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoEdit1.Location = New System.Drawing.Point(15, 37)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Size = New System.Drawing.Size(314, 122)
        Me.MemoEdit1.TabIndex = 11
        '
        'txtPrice
        '
        Me.txtPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPrice.Location = New System.Drawing.Point(90, 219)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(145, 20)
        Me.txtPrice.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 223)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Price:"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 182)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Quantity:"
        '
        'cboDeliverTo
        '
        Me.cboDeliverTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboDeliverTo.Location = New System.Drawing.Point(90, 264)
        Me.cboDeliverTo.Name = "cboDeliverTo"
        Me.cboDeliverTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDeliverTo.Size = New System.Drawing.Size(145, 20)
        Me.cboDeliverTo.TabIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(19, 267)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Deliver To:"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.SplitContainerControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.PageVisible = False
        Me.XtraTabPage2.Size = New System.Drawing.Size(812, 479)
        Me.XtraTabPage2.Text = "Sell"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.None
        Me.SplitContainerControl2.Location = New System.Drawing.Point(5, 7)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.GroupControl2)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(798, 454)
        Me.SplitContainerControl2.SplitterPosition = 457
        Me.SplitContainerControl2.TabIndex = 10
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(457, 454)
        Me.GridControl2.TabIndex = 8
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.lblBonus)
        Me.GroupControl2.Controls.Add(Me.lblSellPrice)
        Me.GroupControl2.Controls.Add(Me.SellSpinEdit)
        Me.GroupControl2.Controls.Add(Me.SimpleButton2)
        Me.GroupControl2.Controls.Add(Me.txtSellEdit)
        Me.GroupControl2.Controls.Add(Me.txtSellPrice)
        Me.GroupControl2.Controls.Add(Me.Label3)
        Me.GroupControl2.Controls.Add(Me.Label4)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(334, 454)
        Me.GroupControl2.TabIndex = 9
        Me.GroupControl2.Text = "Selling - Item Details"
        '
        'lblSellPrice
        '
        Me.lblSellPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSellPrice.Location = New System.Drawing.Point(246, 179)
        Me.lblSellPrice.Name = "lblSellPrice"
        Me.lblSellPrice.Size = New System.Drawing.Size(35, 13)
        Me.lblSellPrice.TabIndex = 14
        Me.lblSellPrice.Text = "@ 0.00"
        '
        'SellSpinEdit
        '
        Me.SellSpinEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SellSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SellSpinEdit.Location = New System.Drawing.Point(90, 176)
        Me.SellSpinEdit.Name = "SellSpinEdit"
        Me.SellSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Max", -1, True, True, True, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.SellSpinEdit.Size = New System.Drawing.Size(138, 20)
        Me.SellSpinEdit.TabIndex = 13
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Location = New System.Drawing.Point(23, 271)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(122, 40)
        Me.SimpleButton2.TabIndex = 12
        Me.SimpleButton2.Text = "Sell"
        '
        'txtSellEdit
        '
        Me.txtSellEdit.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSellEdit.Location = New System.Drawing.Point(14, 38)
        Me.txtSellEdit.Name = "txtSellEdit"
        Me.txtSellEdit.Size = New System.Drawing.Size(306, 122)
        Me.txtSellEdit.TabIndex = 11
        '
        'txtSellPrice
        '
        Me.txtSellPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSellPrice.Location = New System.Drawing.Point(92, 217)
        Me.txtSellPrice.Name = "txtSellPrice"
        Me.txtSellPrice.Size = New System.Drawing.Size(136, 20)
        Me.txtSellPrice.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 221)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Price:"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 180)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Quantity:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(15, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(81, 25)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Airport:"
        '
        'SDA_GetPrices
        '
        Me.SDA_GetPrices.SelectCommand = Me.sQLiteSelectCommand1
        Me.SDA_GetPrices.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "AirportPrices", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("AirportPricesId", "AirportPricesId"), New System.Data.Common.DataColumnMapping("AirportPricesCargoId", "AirportPricesCargoId"), New System.Data.Common.DataColumnMapping("CargoTypeDesc", "CargoTypeDesc"), New System.Data.Common.DataColumnMapping("AirportPricesPrice", "AirportPricesPrice"), New System.Data.Common.DataColumnMapping("AirportPricesStockCurrent", "AirportPricesStockCurrent"), New System.Data.Common.DataColumnMapping("AirportPricesICAO", "AirportPricesICAO")})})
        '
        'sQLiteSelectCommand1
        '
        Me.sQLiteSelectCommand1.CommandText = resources.GetString("sQLiteSelectCommand1.CommandText")
        Me.sQLiteSelectCommand1.Connection = Me.SqLiteConnection1
        Me.sQLiteSelectCommand1.Name = "sQLiteSelectCommand1"
        Me.sQLiteSelectCommand1.Parameters.Add(New Devart.Data.SQLite.SQLiteParameter("@myICAO", CType(3, Devart.Data.SQLite.SQLiteType), 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.sQLiteSelectCommand1.Owner = Me
        '
        'SqLiteConnection1
        '
        Me.SqLiteConnection1.ConnectionString = My.MySettings.Default.StaticDatasetConnectionString
        Me.SqLiteConnection1.Name = "SqLiteConnection1"
        Me.SqLiteConnection1.Owner = Me
        '
        'lblICAO
        '
        Me.lblICAO.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblICAO.Appearance.Options.UseFont = True
        Me.lblICAO.Location = New System.Drawing.Point(124, 17)
        Me.lblICAO.Name = "lblICAO"
        Me.lblICAO.Size = New System.Drawing.Size(54, 25)
        Me.lblICAO.TabIndex = 2
        Me.lblICAO.Text = "ICAO"
        '
        'lblDiscount
        '
        Me.lblDiscount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDiscount.Location = New System.Drawing.Point(255, 223)
        Me.lblDiscount.Name = "lblDiscount"
        Me.lblDiscount.Size = New System.Drawing.Size(45, 13)
        Me.lblDiscount.TabIndex = 16
        Me.lblDiscount.Text = "Discount:"
        '
        'lblBonus
        '
        Me.lblBonus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBonus.Location = New System.Drawing.Point(246, 220)
        Me.lblBonus.Name = "lblBonus"
        Me.lblBonus.Size = New System.Drawing.Size(33, 13)
        Me.lblBonus.TabIndex = 16
        Me.lblBonus.Text = "Bonus:"
        '
        'frmCommodBuySell
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 572)
        Me.Controls.Add(Me.lblICAO)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCommodBuySell"
        Me.Text = "Buy and Sell Commodities"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_CommodBuy_GetPrices1.AirportPrices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_CommodBuy_GetPrices1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDeliverTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.SellSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSellEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSellPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboDeliverTo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtPrice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents colAirportPricesId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAirportPricesCargoId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCargoTypeDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAirportPricesPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAirportPricesStockCurrent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAirportPricesICAO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblPrice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFreeSpace As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblSellPrice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SellSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSellEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtSellPrice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SDA_GetPrices As Devart.Data.SQLite.SQLiteDataAdapter
    Friend WithEvents sQLiteSelectCommand1 As Devart.Data.SQLite.SQLiteCommand
    Friend WithEvents SqLiteConnection1 As Devart.Data.SQLite.SQLiteConnection
    Friend WithEvents DS_CommodBuy_GetPrices1 As AirHauler2.DS_CommodBuy_GetPrices
    Friend WithEvents lblICAO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDiscount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBonus As DevExpress.XtraEditors.LabelControl
End Class
