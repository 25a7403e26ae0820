<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSDAircraftChooser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSDAircraftChooser))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.AircraftBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaticDataSet = New StaticDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAircraftId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftManufacturer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftUIVar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftCruiseSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftFlapDamageSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftGearDamageSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftMaxWeight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftEmptyWeight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftCargoPositions = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftTotalCargoCapacity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftFuelStations = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftMaxFuelGallons = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftRange = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftFuelBurnPerHour = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftFuelType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftCostNew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftIsDefault = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftIsDeluxe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftFSVersion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftRetractable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAircraftSize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.btnBuy = New DevExpress.XtraEditors.SimpleButton()
        Me.AircraftTableAdapter = New AirHauler2.StaticDataSetTableAdapters.AircraftTableAdapter()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AircraftBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaticDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.MaxItemId = 0
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.Text = "Tools"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(811, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 502)
        Me.barDockControlBottom.Size = New System.Drawing.Size(811, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 476)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(811, 26)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 476)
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
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(811, 476)
        Me.SplitContainerControl1.SplitterPosition = 507
        Me.SplitContainerControl1.TabIndex = 10
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.AircraftBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(507, 476)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'AircraftBindingSource
        '
        Me.AircraftBindingSource.DataMember = "Aircraft"
        Me.AircraftBindingSource.DataSource = Me.StaticDataSet
        '
        'StaticDataSet
        '
        Me.StaticDataSet.DataSetName = "StaticDataSet"
        Me.StaticDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAircraftId, Me.colAircraftTitle, Me.colAircraftManufacturer, Me.colAircraftType, Me.colAircraftUIVar, Me.colAircraftCruiseSpeed, Me.colAircraftFlapDamageSpeed, Me.colAircraftGearDamageSpeed, Me.colAircraftMaxWeight, Me.colAircraftEmptyWeight, Me.colAircraftCargoPositions, Me.colAircraftTotalCargoCapacity, Me.colAircraftFuelStations, Me.colAircraftMaxFuelGallons, Me.colAircraftRange, Me.colAircraftFuelBurnPerHour, Me.colAircraftFuelType, Me.colAircraftCostNew, Me.colAircraftIsDefault, Me.colAircraftIsDeluxe, Me.colAircraftFSVersion, Me.colAircraftRetractable, Me.colAircraftSize})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'colAircraftId
        '
        Me.colAircraftId.FieldName = "AircraftId"
        Me.colAircraftId.Name = "colAircraftId"
        '
        'colAircraftTitle
        '
        Me.colAircraftTitle.Caption = "Description"
        Me.colAircraftTitle.FieldName = "AircraftTitle"
        Me.colAircraftTitle.Name = "colAircraftTitle"
        Me.colAircraftTitle.Visible = True
        Me.colAircraftTitle.VisibleIndex = 0
        '
        'colAircraftManufacturer
        '
        Me.colAircraftManufacturer.Caption = "Manufacturer"
        Me.colAircraftManufacturer.FieldName = "AircraftManufacturer"
        Me.colAircraftManufacturer.Name = "colAircraftManufacturer"
        Me.colAircraftManufacturer.Visible = True
        Me.colAircraftManufacturer.VisibleIndex = 1
        '
        'colAircraftType
        '
        Me.colAircraftType.Caption = "Type"
        Me.colAircraftType.FieldName = "AircraftType"
        Me.colAircraftType.Name = "colAircraftType"
        Me.colAircraftType.Visible = True
        Me.colAircraftType.VisibleIndex = 2
        '
        'colAircraftUIVar
        '
        Me.colAircraftUIVar.Caption = "Paint Scheme"
        Me.colAircraftUIVar.FieldName = "AircraftUIVar"
        Me.colAircraftUIVar.Name = "colAircraftUIVar"
        Me.colAircraftUIVar.Visible = True
        Me.colAircraftUIVar.VisibleIndex = 3
        '
        'colAircraftCruiseSpeed
        '
        Me.colAircraftCruiseSpeed.Caption = "Cruise Speed (kts)"
        Me.colAircraftCruiseSpeed.FieldName = "AircraftCruiseSpeed"
        Me.colAircraftCruiseSpeed.Name = "colAircraftCruiseSpeed"
        Me.colAircraftCruiseSpeed.Visible = True
        Me.colAircraftCruiseSpeed.VisibleIndex = 4
        '
        'colAircraftFlapDamageSpeed
        '
        Me.colAircraftFlapDamageSpeed.FieldName = "AircraftFlapDamageSpeed"
        Me.colAircraftFlapDamageSpeed.Name = "colAircraftFlapDamageSpeed"
        '
        'colAircraftGearDamageSpeed
        '
        Me.colAircraftGearDamageSpeed.FieldName = "AircraftGearDamageSpeed"
        Me.colAircraftGearDamageSpeed.Name = "colAircraftGearDamageSpeed"
        '
        'colAircraftMaxWeight
        '
        Me.colAircraftMaxWeight.Caption = "MTOW (lbs)"
        Me.colAircraftMaxWeight.FieldName = "AircraftMaxWeight"
        Me.colAircraftMaxWeight.Name = "colAircraftMaxWeight"
        Me.colAircraftMaxWeight.Visible = True
        Me.colAircraftMaxWeight.VisibleIndex = 5
        '
        'colAircraftEmptyWeight
        '
        Me.colAircraftEmptyWeight.FieldName = "AircraftEmptyWeight"
        Me.colAircraftEmptyWeight.Name = "colAircraftEmptyWeight"
        '
        'colAircraftCargoPositions
        '
        Me.colAircraftCargoPositions.FieldName = "AircraftCargoPositions"
        Me.colAircraftCargoPositions.Name = "colAircraftCargoPositions"
        '
        'colAircraftTotalCargoCapacity
        '
        Me.colAircraftTotalCargoCapacity.Caption = "Cargo Capacity (lbs)"
        Me.colAircraftTotalCargoCapacity.FieldName = "AircraftTotalCargoCapacity"
        Me.colAircraftTotalCargoCapacity.Name = "colAircraftTotalCargoCapacity"
        Me.colAircraftTotalCargoCapacity.Visible = True
        Me.colAircraftTotalCargoCapacity.VisibleIndex = 6
        '
        'colAircraftFuelStations
        '
        Me.colAircraftFuelStations.FieldName = "AircraftFuelStations"
        Me.colAircraftFuelStations.Name = "colAircraftFuelStations"
        '
        'colAircraftMaxFuelGallons
        '
        Me.colAircraftMaxFuelGallons.Caption = "Max Fuel (USG)"
        Me.colAircraftMaxFuelGallons.FieldName = "AircraftMaxFuelGallons"
        Me.colAircraftMaxFuelGallons.Name = "colAircraftMaxFuelGallons"
        Me.colAircraftMaxFuelGallons.Visible = True
        Me.colAircraftMaxFuelGallons.VisibleIndex = 7
        '
        'colAircraftRange
        '
        Me.colAircraftRange.Caption = "Range (NM)"
        Me.colAircraftRange.FieldName = "AircraftRange"
        Me.colAircraftRange.Name = "colAircraftRange"
        Me.colAircraftRange.Visible = True
        Me.colAircraftRange.VisibleIndex = 8
        '
        'colAircraftFuelBurnPerHour
        '
        Me.colAircraftFuelBurnPerHour.FieldName = "AircraftFuelBurnPerHour"
        Me.colAircraftFuelBurnPerHour.Name = "colAircraftFuelBurnPerHour"
        '
        'colAircraftFuelType
        '
        Me.colAircraftFuelType.FieldName = "AircraftFuelType"
        Me.colAircraftFuelType.Name = "colAircraftFuelType"
        '
        'colAircraftCostNew
        '
        Me.colAircraftCostNew.Caption = "Cost"
        Me.colAircraftCostNew.DisplayFormat.FormatString = "c2"
        Me.colAircraftCostNew.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAircraftCostNew.FieldName = "AircraftCostNew"
        Me.colAircraftCostNew.Name = "colAircraftCostNew"
        Me.colAircraftCostNew.Visible = True
        Me.colAircraftCostNew.VisibleIndex = 9
        '
        'colAircraftIsDefault
        '
        Me.colAircraftIsDefault.FieldName = "AircraftIsDefault"
        Me.colAircraftIsDefault.Name = "colAircraftIsDefault"
        '
        'colAircraftIsDeluxe
        '
        Me.colAircraftIsDeluxe.FieldName = "AircraftIsDeluxe"
        Me.colAircraftIsDeluxe.Name = "colAircraftIsDeluxe"
        '
        'colAircraftFSVersion
        '
        Me.colAircraftFSVersion.FieldName = "AircraftFSVersion"
        Me.colAircraftFSVersion.Name = "colAircraftFSVersion"
        '
        'colAircraftRetractable
        '
        Me.colAircraftRetractable.FieldName = "AircraftRetractable"
        Me.colAircraftRetractable.Name = "colAircraftRetractable"
        '
        'colAircraftSize
        '
        Me.colAircraftSize.FieldName = "AircraftSize"
        Me.colAircraftSize.Name = "colAircraftSize"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.PictureEdit1)
        Me.GroupControl1.Controls.Add(Me.MemoEdit1)
        Me.GroupControl1.Controls.Add(Me.btnBuy)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(297, 476)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Aircraft Details"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.Location = New System.Drawing.Point(7, 25)
        Me.PictureEdit1.MenuManager = Me.BarManager1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(279, 191)
        Me.PictureEdit1.TabIndex = 3
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoEdit1.Location = New System.Drawing.Point(7, 222)
        Me.MemoEdit1.MenuManager = Me.BarManager1
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Size = New System.Drawing.Size(278, 182)
        Me.MemoEdit1.TabIndex = 2
        '
        'btnBuy
        '
        Me.btnBuy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBuy.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnBuy.Location = New System.Drawing.Point(21, 426)
        Me.btnBuy.Name = "btnBuy"
        Me.btnBuy.Size = New System.Drawing.Size(264, 38)
        Me.btnBuy.TabIndex = 0
        Me.btnBuy.Text = "Select Aircraft"
        '
        'AircraftTableAdapter
        '
        Me.AircraftTableAdapter.ClearBeforeFill = True
        '
        'frmSDAircraftChooser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(811, 502)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSDAircraftChooser"
        Me.Text = "frmSDAircraftChooser"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AircraftBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaticDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents colAircraftId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftManufacturer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftUIVar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftCruiseSpeed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftFlapDamageSpeed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftGearDamageSpeed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftMaxWeight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftEmptyWeight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftCargoPositions As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftTotalCargoCapacity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftFuelStations As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftMaxFuelGallons As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftRange As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftFuelBurnPerHour As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftFuelType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftCostNew As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftIsDefault As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftIsDeluxe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftFSVersion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftRetractable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftSize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnBuy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StaticDataSet As StaticDataSet
    Friend WithEvents AircraftBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AircraftTableAdapter As StaticDataSetTableAdapters.AircraftTableAdapter
End Class
