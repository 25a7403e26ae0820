<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBetaRename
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCompany = New DevExpress.XtraEditors.TextEdit()
        Me.txtPlayer = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHandle = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cboFSVer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnFSPath = New DevExpress.XtraEditors.SimpleButton()
        Me.txtFSPath = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.txtCompany.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPlayer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHandle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFSVer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFSPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(27, 47)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Company Name"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(27, 82)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Your Name"
        '
        'txtCompany
        '
        Me.txtCompany.Location = New System.Drawing.Point(124, 44)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(252, 20)
        Me.txtCompany.TabIndex = 0
        '
        'txtPlayer
        '
        Me.txtPlayer.Location = New System.Drawing.Point(124, 79)
        Me.txtPlayer.Name = "txtPlayer"
        Me.txtPlayer.Size = New System.Drawing.Size(252, 20)
        Me.txtPlayer.TabIndex = 1
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(481, 370)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(95, 42)
        Me.SimpleButton1.TabIndex = 3
        Me.SimpleButton1.Text = "Save"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(27, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(161, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Placeholder Company Setup Form"
        '
        'txtHandle
        '
        Me.txtHandle.Location = New System.Drawing.Point(124, 112)
        Me.txtHandle.Name = "txtHandle"
        Me.txtHandle.Size = New System.Drawing.Size(252, 20)
        Me.txtHandle.TabIndex = 2
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(27, 115)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Pilot Handle"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(27, 149)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "Flight Sim Type"
        '
        'cboFSVer
        '
        Me.cboFSVer.EditValue = "X"
        Me.cboFSVer.Location = New System.Drawing.Point(124, 146)
        Me.cboFSVer.Name = "cboFSVer"
        Me.cboFSVer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFSVer.Properties.Items.AddRange(New Object() {"X", "X:SE", "P3D", "P3D v2", "P3D v3"})
        Me.cboFSVer.Size = New System.Drawing.Size(92, 20)
        Me.cboFSVer.TabIndex = 8
        '
        'btnFSPath
        '
        Me.btnFSPath.Location = New System.Drawing.Point(403, 181)
        Me.btnFSPath.Name = "btnFSPath"
        Me.btnFSPath.Size = New System.Drawing.Size(85, 20)
        Me.btnFSPath.TabIndex = 11
        Me.btnFSPath.Text = "Browse"
        '
        'txtFSPath
        '
        Me.txtFSPath.Location = New System.Drawing.Point(124, 181)
        Me.txtFSPath.Name = "txtFSPath"
        Me.txtFSPath.Size = New System.Drawing.Size(252, 20)
        Me.txtFSPath.TabIndex = 10
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(27, 184)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl6.TabIndex = 9
        Me.LabelControl6.Text = "Flight Sim Path"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.CheckEdit1)
        Me.GroupControl1.Location = New System.Drawing.Point(25, 214)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(551, 150)
        Me.GroupControl1.TabIndex = 12
        Me.GroupControl1.Text = "Starting Cash"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.EditValue = True
        Me.CheckEdit1.Location = New System.Drawing.Point(19, 36)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Beta Starting Cash - £100M"
        Me.CheckEdit1.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.CheckEdit1.Size = New System.Drawing.Size(367, 19)
        Me.CheckEdit1.TabIndex = 0
        '
        'frmBetaRename
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(589, 424)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnFSPath)
        Me.Controls.Add(Me.txtFSPath)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.cboFSVer)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtHandle)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.txtPlayer)
        Me.Controls.Add(Me.txtCompany)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmBetaRename"
        Me.Text = "Create  a New Company"
        CType(Me.txtCompany.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPlayer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHandle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFSVer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFSPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCompany As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPlayer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtHandle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboFSVer As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnFSPath As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtFSPath As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
End Class
