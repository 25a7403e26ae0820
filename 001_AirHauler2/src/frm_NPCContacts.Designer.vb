<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_NPCContacts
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
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.NPCGrid = New DevExpress.XtraGrid.GridControl()
        Me.NPCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayerDataSet = New AirHauler2.playerDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNPCId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNPCName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNPCGender = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNPCDefaultICAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNPCRep = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNPCPreferredCommodTypeList = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNPCPreferredCommodBonusList = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNPCDeleted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NPCTableAdapter = New AirHauler2.playerDataSetTableAdapters.NPCTableAdapter()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NPCGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NPCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.MaxItemId = 0
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.Text = "Tools"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(847, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 442)
        Me.barDockControlBottom.Size = New System.Drawing.Size(847, 20)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 416)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(847, 26)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 416)
        '
        'NPCGrid
        '
        Me.NPCGrid.DataSource = Me.NPCBindingSource
        Me.NPCGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NPCGrid.Location = New System.Drawing.Point(0, 0)
        Me.NPCGrid.MainView = Me.GridView1
        Me.NPCGrid.MenuManager = Me.BarManager1
        Me.NPCGrid.Name = "NPCGrid"
        Me.NPCGrid.Size = New System.Drawing.Size(319, 406)
        Me.NPCGrid.TabIndex = 4
        Me.NPCGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'NPCBindingSource
        '
        Me.NPCBindingSource.DataMember = "NPC"
        Me.NPCBindingSource.DataSource = Me.PlayerDataSet
        Me.NPCBindingSource.Filter = "NPCDeleted = 0"
        '
        'PlayerDataSet
        '
        Me.PlayerDataSet.DataSetName = "playerDataSet"
        Me.PlayerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNPCId, Me.colNPCName, Me.colNPCGender, Me.colNPCDefaultICAO, Me.colNPCRep, Me.colNPCPreferredCommodTypeList, Me.colNPCPreferredCommodBonusList, Me.colNPCDeleted})
        Me.GridView1.GridControl = Me.NPCGrid
        Me.GridView1.Name = "GridView1"
        '
        'colNPCId
        '
        Me.colNPCId.FieldName = "NPCId"
        Me.colNPCId.Name = "colNPCId"
        '
        'colNPCName
        '
        Me.colNPCName.Caption = "Contact Name"
        Me.colNPCName.FieldName = "NPCName"
        Me.colNPCName.Name = "colNPCName"
        Me.colNPCName.Visible = True
        Me.colNPCName.VisibleIndex = 0
        '
        'colNPCGender
        '
        Me.colNPCGender.FieldName = "NPCGender"
        Me.colNPCGender.Name = "colNPCGender"
        '
        'colNPCDefaultICAO
        '
        Me.colNPCDefaultICAO.Caption = "Current Location"
        Me.colNPCDefaultICAO.FieldName = "NPCDefaultICAO"
        Me.colNPCDefaultICAO.Name = "colNPCDefaultICAO"
        Me.colNPCDefaultICAO.Visible = True
        Me.colNPCDefaultICAO.VisibleIndex = 1
        '
        'colNPCRep
        '
        Me.colNPCRep.Caption = "Reputation"
        Me.colNPCRep.FieldName = "NPCRep"
        Me.colNPCRep.Name = "colNPCRep"
        Me.colNPCRep.Visible = True
        Me.colNPCRep.VisibleIndex = 2
        '
        'colNPCPreferredCommodTypeList
        '
        Me.colNPCPreferredCommodTypeList.FieldName = "NPCPreferredCommodTypeList"
        Me.colNPCPreferredCommodTypeList.Name = "colNPCPreferredCommodTypeList"
        '
        'colNPCPreferredCommodBonusList
        '
        Me.colNPCPreferredCommodBonusList.FieldName = "NPCPreferredCommodBonusList"
        Me.colNPCPreferredCommodBonusList.Name = "colNPCPreferredCommodBonusList"
        '
        'colNPCDeleted
        '
        Me.colNPCDeleted.FieldName = "NPCDeleted"
        Me.colNPCDeleted.Name = "colNPCDeleted"
        '
        'NPCTableAdapter
        '
        Me.NPCTableAdapter.ClearBeforeFill = True
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Location = New System.Drawing.Point(8, 32)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.NPCGrid)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(827, 406)
        Me.SplitContainerControl1.SplitterPosition = 501
        Me.SplitContainerControl1.TabIndex = 9
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(501, 406)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Contact Details"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(12, 361)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(478, 35)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Call Contact"
        '
        'frm_NPCContacts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(847, 462)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frm_NPCContacts"
        Me.Text = "Mission Contacts"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NPCGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NPCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents NPCGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNPCId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNPCName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNPCGender As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNPCDefaultICAO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNPCRep As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNPCPreferredCommodTypeList As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNPCPreferredCommodBonusList As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNPCDeleted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PlayerDataSet As AirHauler2.playerDataSet
    Friend WithEvents NPCBindingSource As BindingSource
    Friend WithEvents NPCTableAdapter As AirHauler2.playerDataSetTableAdapters.NPCTableAdapter
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
