<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDevAddStock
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PlayerDataSet = New AirHauler2.playerDataSet()
        Me.PlayerDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CargoTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CargoTypeTableAdapter = New AirHauler2.playerDataSetTableAdapters.CargoTypeTableAdapter()
        Me.colCargoTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCargoTypeDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCargoTypeTier = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCargoTypeRecipe = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CargoTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.CargoTypeBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(7, 10)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(727, 260)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCargoTypeId, Me.colCargoTypeDesc, Me.colCargoTypeTier, Me.colCargoTypeRecipe})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 296)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Quantity"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(77, 293)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(129, 20)
        Me.TextEdit1.TabIndex = 2
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(612, 282)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(122, 40)
        Me.SimpleButton1.TabIndex = 3
        Me.SimpleButton1.Text = "Add >"
        '
        'PlayerDataSet
        '
        Me.PlayerDataSet.DataSetName = "playerDataSet"
        Me.PlayerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PlayerDataSetBindingSource
        '
        Me.PlayerDataSetBindingSource.DataSource = Me.PlayerDataSet
        Me.PlayerDataSetBindingSource.Position = 0
        '
        'CargoTypeBindingSource
        '
        Me.CargoTypeBindingSource.DataMember = "CargoType"
        Me.CargoTypeBindingSource.DataSource = Me.PlayerDataSetBindingSource
        '
        'CargoTypeTableAdapter
        '
        Me.CargoTypeTableAdapter.ClearBeforeFill = True
        '
        'colCargoTypeId
        '
        Me.colCargoTypeId.FieldName = "CargoTypeId"
        Me.colCargoTypeId.Name = "colCargoTypeId"
        Me.colCargoTypeId.Visible = True
        Me.colCargoTypeId.VisibleIndex = 0
        '
        'colCargoTypeDesc
        '
        Me.colCargoTypeDesc.FieldName = "CargoTypeDesc"
        Me.colCargoTypeDesc.Name = "colCargoTypeDesc"
        Me.colCargoTypeDesc.Visible = True
        Me.colCargoTypeDesc.VisibleIndex = 1
        '
        'colCargoTypeTier
        '
        Me.colCargoTypeTier.FieldName = "CargoTypeTier"
        Me.colCargoTypeTier.Name = "colCargoTypeTier"
        Me.colCargoTypeTier.Visible = True
        Me.colCargoTypeTier.VisibleIndex = 2
        '
        'colCargoTypeRecipe
        '
        Me.colCargoTypeRecipe.FieldName = "CargoTypeRecipe"
        Me.colCargoTypeRecipe.Name = "colCargoTypeRecipe"
        Me.colCargoTypeRecipe.Visible = True
        Me.colCargoTypeRecipe.VisibleIndex = 3
        '
        'frmDevAddStock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(746, 334)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.TextEdit1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.GridControl1)
        Me.Name = "frmDevAddStock"
        Me.Text = "frmDevAddStock"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CargoTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PlayerDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlayerDataSet As AirHauler2.playerDataSet
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CargoTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CargoTypeTableAdapter As AirHauler2.playerDataSetTableAdapters.CargoTypeTableAdapter
    Friend WithEvents colCargoTypeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCargoTypeDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCargoTypeTier As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCargoTypeRecipe As DevExpress.XtraGrid.Columns.GridColumn
End Class
