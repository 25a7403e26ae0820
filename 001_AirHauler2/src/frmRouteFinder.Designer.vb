<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRouteFinder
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
        Me.ListBoxControl1 = New DevExpress.XtraEditors.ListBoxControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.MyMap = New GMap.NET.WindowsForms.GMapControl()
        Me.ListBoxControl2 = New DevExpress.XtraEditors.ListBoxControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.chkVOR = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNDB = New DevExpress.XtraEditors.CheckEdit()
        Me.chkWAY = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListBoxControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVOR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNDB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkWAY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBoxControl1
        '
        Me.ListBoxControl1.Location = New System.Drawing.Point(7, 151)
        Me.ListBoxControl1.Name = "ListBoxControl1"
        Me.ListBoxControl1.Size = New System.Drawing.Size(262, 212)
        Me.ListBoxControl1.TabIndex = 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(11, 31)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(257, 45)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "SimpleButton1"
        '
        'MyMap
        '
        Me.MyMap.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MyMap.Bearing = 0!
        Me.MyMap.CanDragMap = True
        Me.MyMap.EmptyTileColor = System.Drawing.Color.Navy
        Me.MyMap.GrayScaleMode = False
        Me.MyMap.LevelsKeepInMemmory = 5
        Me.MyMap.Location = New System.Drawing.Point(275, 31)
        Me.MyMap.MarkersEnabled = true
        Me.MyMap.MaxZoom = 2
        Me.MyMap.MinZoom = 2
        Me.MyMap.MouseWheelZoomType = GMap.NET.MouseWheelZoomType.MousePositionAndCenter
        Me.MyMap.Name = "MyMap"
        Me.MyMap.NegativeMode = False
        Me.MyMap.PolygonsEnabled = true
        Me.MyMap.RetryLoadTile = 0
        Me.MyMap.RoutesEnabled = true
        Me.MyMap.SelectedAreaFillColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MyMap.ShowTileGridLines = false
        Me.MyMap.Size = New System.Drawing.Size(504, 499)
        Me.MyMap.TabIndex = 2
        Me.MyMap.Zoom = 0R
        '
        'ListBoxControl2
        '
        Me.ListBoxControl2.Location = New System.Drawing.Point(7, 369)
        Me.ListBoxControl2.Name = "ListBoxControl2"
        Me.ListBoxControl2.Size = New System.Drawing.Size(261, 161)
        Me.ListBoxControl2.TabIndex = 3
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "1.8"
        Me.TextEdit1.Location = New System.Drawing.Point(69, 85)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(71, 20)
        Me.TextEdit1.TabIndex = 4
        '
        'chkVOR
        '
        Me.chkVOR.Location = New System.Drawing.Point(12, 126)
        Me.chkVOR.Name = "chkVOR"
        Me.chkVOR.Properties.Caption = "VOR"
        Me.chkVOR.Size = New System.Drawing.Size(75, 19)
        Me.chkVOR.TabIndex = 5
        '
        'chkNDB
        '
        Me.chkNDB.Location = New System.Drawing.Point(93, 126)
        Me.chkNDB.Name = "chkNDB"
        Me.chkNDB.Properties.Caption = "NDB"
        Me.chkNDB.Size = New System.Drawing.Size(75, 19)
        Me.chkNDB.TabIndex = 6
        '
        'chkWAY
        '
        Me.chkWAY.Location = New System.Drawing.Point(183, 126)
        Me.chkWAY.Name = "chkWAY"
        Me.chkWAY.Properties.Caption = "WAY"
        Me.chkWAY.Size = New System.Drawing.Size(75, 19)
        Me.chkWAY.TabIndex = 7
        '
        'frmRouteFinder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(791, 542)
        Me.Controls.Add(Me.chkWAY)
        Me.Controls.Add(Me.chkNDB)
        Me.Controls.Add(Me.chkVOR)
        Me.Controls.Add(Me.TextEdit1)
        Me.Controls.Add(Me.ListBoxControl2)
        Me.Controls.Add(Me.MyMap)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.ListBoxControl1)
        Me.Name = "frmRouteFinder"
        Me.Text = "frmRouteFinder"
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListBoxControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVOR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNDB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkWAY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(false)

End Sub

    Friend WithEvents ListBoxControl1 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MyMap As GMap.NET.WindowsForms.GMapControl
    Friend WithEvents ListBoxControl2 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkVOR As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNDB As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkWAY As DevExpress.XtraEditors.CheckEdit
End Class
