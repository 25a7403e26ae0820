<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportScenery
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportScenery))
    Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
    Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
    Me.Label1 = New DevExpress.XtraEditors.LabelControl()
    Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
    Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
    Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
    Me.chkForceUpdate = New DevExpress.XtraEditors.CheckEdit()
    CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkForceUpdate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'SimpleButton1
    '
    Me.SimpleButton1.Location = New System.Drawing.Point(64, 90)
    Me.SimpleButton1.Name = "SimpleButton1"
    Me.SimpleButton1.Size = New System.Drawing.Size(250, 42)
    Me.SimpleButton1.TabIndex = 0
    Me.SimpleButton1.Text = "Import Scenery"
    '
    'ProgressBarControl1
    '
    Me.ProgressBarControl1.Location = New System.Drawing.Point(19, 169)
    Me.ProgressBarControl1.Name = "ProgressBarControl1"
    Me.ProgressBarControl1.Size = New System.Drawing.Size(349, 37)
    Me.ProgressBarControl1.TabIndex = 1
    '
    'Label1
    '
    Me.Label1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.Label1.Location = New System.Drawing.Point(19, 150)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(349, 13)
    Me.Label1.TabIndex = 2
    Me.Label1.Text = "Status: Ready....."
    '
    'OpenFileDialog1
    '
    Me.OpenFileDialog1.FileName = "OpenFileDialog1"
    '
    'CheckEdit1
    '
    Me.CheckEdit1.EditValue = True
    Me.CheckEdit1.Location = New System.Drawing.Point(19, 21)
    Me.CheckEdit1.Name = "CheckEdit1"
    Me.CheckEdit1.Properties.Caption = "All Airport Data"
    Me.CheckEdit1.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
    Me.CheckEdit1.Properties.RadioGroupIndex = 1
    Me.CheckEdit1.Size = New System.Drawing.Size(128, 19)
    Me.CheckEdit1.TabIndex = 3
    '
    'CheckEdit2
    '
    Me.CheckEdit2.Location = New System.Drawing.Point(240, 21)
    Me.CheckEdit2.Name = "CheckEdit2"
    Me.CheckEdit2.Properties.Caption = "New Airports Only"
    Me.CheckEdit2.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
    Me.CheckEdit2.Properties.RadioGroupIndex = 1
    Me.CheckEdit2.Size = New System.Drawing.Size(128, 19)
    Me.CheckEdit2.TabIndex = 4
    Me.CheckEdit2.TabStop = False
    '
    'chkForceUpdate
    '
    Me.chkForceUpdate.Location = New System.Drawing.Point(39, 42)
    Me.chkForceUpdate.Name = "chkForceUpdate"
    Me.chkForceUpdate.Properties.Caption = "(Force Update)"
    Me.chkForceUpdate.Size = New System.Drawing.Size(108, 19)
    Me.chkForceUpdate.TabIndex = 5
    '
    'frmImportScenery
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(380, 218)
    Me.Controls.Add(Me.chkForceUpdate)
    Me.Controls.Add(Me.CheckEdit2)
    Me.Controls.Add(Me.CheckEdit1)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.ProgressBarControl1)
    Me.Controls.Add(Me.SimpleButton1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "frmImportScenery"
    Me.Text = "Import Scenery"
    CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chkForceUpdate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

End Sub
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkForceUpdate As DevExpress.XtraEditors.CheckEdit
End Class
