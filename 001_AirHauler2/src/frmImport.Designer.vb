<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImport))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCompanyName = New DevExpress.XtraEditors.LabelControl()
        Me.lblFSVer = New DevExpress.XtraEditors.LabelControl()
        Me.txtNewCompanyName = New DevExpress.XtraEditors.TextEdit()
        Me.cboNewCompanyFS = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFSPath = New DevExpress.XtraEditors.SimpleButton()
        Me.txtFSPath = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.txtNewCompanyName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNewCompanyFS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFSPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(22, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(102, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "AH1 Company Name:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(22, 60)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "AH1 Simulator Type:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(22, 101)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(102, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "AH2 Company Name:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(22, 136)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "AH2 Simulator Type:"
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Location = New System.Drawing.Point(150, 26)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(102, 13)
        Me.lblCompanyName.TabIndex = 4
        Me.lblCompanyName.Text = "AH1 Company Name:"
        '
        'lblFSVer
        '
        Me.lblFSVer.Location = New System.Drawing.Point(150, 60)
        Me.lblFSVer.Name = "lblFSVer"
        Me.lblFSVer.Size = New System.Drawing.Size(102, 13)
        Me.lblFSVer.TabIndex = 5
        Me.lblFSVer.Text = "AH1 Company Name:"
        '
        'txtNewCompanyName
        '
        Me.txtNewCompanyName.Location = New System.Drawing.Point(150, 98)
        Me.txtNewCompanyName.Name = "txtNewCompanyName"
        Me.txtNewCompanyName.Size = New System.Drawing.Size(222, 20)
        Me.txtNewCompanyName.TabIndex = 6
        '
        'cboNewCompanyFS
        '
        Me.cboNewCompanyFS.EditValue = "FSX"
        Me.cboNewCompanyFS.Location = New System.Drawing.Point(151, 133)
        Me.cboNewCompanyFS.Name = "cboNewCompanyFS"
        Me.cboNewCompanyFS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboNewCompanyFS.Properties.Items.AddRange(New Object() {"FSX", "FSX: Steam Edition", "Prepar3d V1", "Prepar3d V2", "Prepar3d V3", "Prepar3d V4"})
        Me.cboNewCompanyFS.Size = New System.Drawing.Size(220, 20)
        Me.cboNewCompanyFS.TabIndex = 7
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(264, 261)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(111, 46)
        Me.SimpleButton1.TabIndex = 8
        Me.SimpleButton1.Text = "Import"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(135, 261)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(111, 46)
        Me.SimpleButton2.TabIndex = 9
        Me.SimpleButton2.Text = "Cancel"
        '
        'btnFSPath
        '
        Me.btnFSPath.Location = New System.Drawing.Point(392, 169)
        Me.btnFSPath.Name = "btnFSPath"
        Me.btnFSPath.Size = New System.Drawing.Size(85, 20)
        Me.btnFSPath.TabIndex = 14
        Me.btnFSPath.Text = "Browse"
        '
        'txtFSPath
        '
        Me.txtFSPath.Location = New System.Drawing.Point(150, 169)
        Me.txtFSPath.Name = "txtFSPath"
        Me.txtFSPath.Size = New System.Drawing.Size(221, 20)
        Me.txtFSPath.TabIndex = 13
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(22, 172)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl6.TabIndex = 12
        Me.LabelControl6.Text = "Flight Sim Path"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(499, 319)
        Me.Controls.Add(Me.btnFSPath)
        Me.Controls.Add(Me.txtFSPath)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.cboNewCompanyFS)
        Me.Controls.Add(Me.txtNewCompanyName)
        Me.Controls.Add(Me.lblFSVer)
        Me.Controls.Add(Me.lblCompanyName)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmImport"
        Me.Text = "Import from AH1 Company"
        CType(Me.txtNewCompanyName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNewCompanyFS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFSPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCompanyName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFSVer As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNewCompanyName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboNewCompanyFS As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFSPath As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtFSPath As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
