<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportScenery_XP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportScenery_XP))
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.chkCustom = New DevExpress.XtraEditors.CheckEdit()
        Me.lblCurrentFile = New DevExpress.XtraEditors.LabelControl()
        Me.chkDefault = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.chkIgnoreHeli = New DevExpress.XtraEditors.CheckEdit()
        Me.chkIgnoreWater = New DevExpress.XtraEditors.CheckEdit()
        Me.chkClearAll = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDefault.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIgnoreHeli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIgnoreWater.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkClearAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label1.Location = New System.Drawing.Point(25, 189)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(414, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Status: Ready....."
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(25, 208)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Size = New System.Drawing.Size(513, 37)
        Me.ProgressBarControl1.TabIndex = 4
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(130, 122)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(309, 42)
        Me.SimpleButton1.TabIndex = 3
        Me.SimpleButton1.Text = "Import Scenery"
        '
        'chkCustom
        '
        Me.chkCustom.Location = New System.Drawing.Point(194, 12)
        Me.chkCustom.Name = "chkCustom"
        Me.chkCustom.Properties.Caption = "Include Custom Scenery Packs"
        Me.chkCustom.Size = New System.Drawing.Size(214, 19)
        Me.chkCustom.TabIndex = 6
        '
        'lblCurrentFile
        '
        Me.lblCurrentFile.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCurrentFile.Location = New System.Drawing.Point(25, 170)
        Me.lblCurrentFile.Name = "lblCurrentFile"
        Me.lblCurrentFile.Size = New System.Drawing.Size(513, 13)
        Me.lblCurrentFile.TabIndex = 7
        Me.lblCurrentFile.Text = "Current File:"
        '
        'chkDefault
        '
        Me.chkDefault.Location = New System.Drawing.Point(21, 12)
        Me.chkDefault.Name = "chkDefault"
        Me.chkDefault.Properties.Caption = "Include Default Scenery"
        Me.chkDefault.Size = New System.Drawing.Size(140, 19)
        Me.chkDefault.TabIndex = 8
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(463, 18)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton2.TabIndex = 9
        Me.SimpleButton2.Text = "c:\apt.dat"
        Me.SimpleButton2.Visible = False
        '
        'chkIgnoreHeli
        '
        Me.chkIgnoreHeli.Location = New System.Drawing.Point(21, 52)
        Me.chkIgnoreHeli.Name = "chkIgnoreHeli"
        Me.chkIgnoreHeli.Properties.Caption = "Ignore Heliports"
        Me.chkIgnoreHeli.Size = New System.Drawing.Size(110, 19)
        Me.chkIgnoreHeli.TabIndex = 10
        '
        'chkIgnoreWater
        '
        Me.chkIgnoreWater.Location = New System.Drawing.Point(21, 77)
        Me.chkIgnoreWater.Name = "chkIgnoreWater"
        Me.chkIgnoreWater.Properties.Caption = "Ignore Water Runways"
        Me.chkIgnoreWater.Size = New System.Drawing.Size(140, 19)
        Me.chkIgnoreWater.TabIndex = 10
        '
        'chkClearAll
        '
        Me.chkClearAll.Location = New System.Drawing.Point(194, 77)
        Me.chkClearAll.Name = "chkClearAll"
        Me.chkClearAll.Properties.Caption = "CLEAR ALL BEFORE STARTING!"
        Me.chkClearAll.Size = New System.Drawing.Size(190, 19)
        Me.chkClearAll.TabIndex = 11
        '
        'frmImportScenery_XP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(558, 255)
        Me.Controls.Add(Me.chkClearAll)
        Me.Controls.Add(Me.chkIgnoreWater)
        Me.Controls.Add(Me.chkIgnoreHeli)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.chkDefault)
        Me.Controls.Add(Me.lblCurrentFile)
        Me.Controls.Add(Me.chkCustom)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmImportScenery_XP"
        Me.Text = "Import Scenery from X-Plane"
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDefault.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIgnoreHeli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIgnoreWater.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkClearAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkCustom As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblCurrentFile As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkDefault As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkIgnoreHeli As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkIgnoreWater As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkClearAll As DevExpress.XtraEditors.CheckEdit
End Class
