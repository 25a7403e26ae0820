<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDevCommodImage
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
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.ComboBoxEdit1 = New System.Windows.Forms.ComboBox()
        Me.CargoTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayerDataSet = New AirHauler2.playerDataSet()
        Me.CargoTypeTableAdapter = New AirHauler2.playerDataSetTableAdapters.CargoTypeTableAdapter()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CargoTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(32, 73)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(141, 42)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "SimpleButton1"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Location = New System.Drawing.Point(222, 41)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Size = New System.Drawing.Size(188, 135)
        Me.PictureEdit1.TabIndex = 2
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.DataSource = Me.CargoTypeBindingSource
        Me.ComboBoxEdit1.DisplayMember = "CargoTypeDesc"
        Me.ComboBoxEdit1.FormattingEnabled = True
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(26, 9)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(383, 21)
        Me.ComboBoxEdit1.TabIndex = 3
        Me.ComboBoxEdit1.ValueMember = "CargoTypeDesc"
        '
        'CargoTypeBindingSource
        '
        Me.CargoTypeBindingSource.DataMember = "CargoType"
        Me.CargoTypeBindingSource.DataSource = Me.PlayerDataSet
        Me.CargoTypeBindingSource.Sort = "CargoTypeDesc"
        '
        'PlayerDataSet
        '
        Me.PlayerDataSet.DataSetName = "playerDataSet"
        Me.PlayerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CargoTypeTableAdapter
        '
        Me.CargoTypeTableAdapter.ClearBeforeFill = True
        '
        'frmDevCommodImage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(447, 181)
        Me.Controls.Add(Me.ComboBoxEdit1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Name = "frmDevCommodImage"
        Me.Text = "Set Commod Image"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CargoTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ComboBoxEdit1 As System.Windows.Forms.ComboBox
    Friend WithEvents PlayerDataSet As AirHauler2.playerDataSet
    Friend WithEvents CargoTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CargoTypeTableAdapter As AirHauler2.playerDataSetTableAdapters.CargoTypeTableAdapter
End Class
