<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSDAddTypeRating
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSDAddTypeRating))
        Me.lblCost = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.cboType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblTrainingTime = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblFleetWarn = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.chkFleetOnly = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.cboType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFleetOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCost
        '
        Me.lblCost.Location = New System.Drawing.Point(220, 174)
        Me.lblCost.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(50, 19)
        Me.lblCost.TabIndex = 7
        Me.lblCost.Text = "£00.00"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(33, 177)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(37, 19)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Cost:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(32, 22)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(155, 19)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "Choose Aircraft Type:"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(455, 276)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(180, 51)
        Me.SimpleButton1.TabIndex = 9
        Me.SimpleButton1.Text = "Ok"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(266, 276)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(180, 51)
        Me.SimpleButton2.TabIndex = 10
        Me.SimpleButton2.Text = "Cancel"
        '
        'cboType
        '
        Me.cboType.Location = New System.Drawing.Point(220, 18)
        Me.cboType.Margin = New System.Windows.Forms.Padding(4)
        Me.cboType.Name = "cboType"
        Me.cboType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboType.Size = New System.Drawing.Size(410, 26)
        Me.cboType.TabIndex = 11
        '
        'lblTrainingTime
        '
        Me.lblTrainingTime.Location = New System.Drawing.Point(220, 222)
        Me.lblTrainingTime.Margin = New System.Windows.Forms.Padding(4)
        Me.lblTrainingTime.Name = "lblTrainingTime"
        Me.lblTrainingTime.Size = New System.Drawing.Size(9, 19)
        Me.lblTrainingTime.TabIndex = 12
        Me.lblTrainingTime.Text = "0"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(33, 222)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(106, 19)
        Me.LabelControl3.TabIndex = 13
        Me.LabelControl3.Text = "Training Time:"
        '
        'lblFleetWarn
        '
        Me.lblFleetWarn.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblFleetWarn.Appearance.Options.UseForeColor = True
        Me.lblFleetWarn.Location = New System.Drawing.Point(32, 122)
        Me.lblFleetWarn.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFleetWarn.Name = "lblFleetWarn"
        Me.lblFleetWarn.Size = New System.Drawing.Size(596, 19)
        Me.lblFleetWarn.TabIndex = 14
        Me.lblFleetWarn.Text = "Training Cost and Time are higher as you do not own this Aircraft type in your Fl" &
    "eet"
        Me.lblFleetWarn.Visible = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(32, 68)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(175, 19)
        Me.LabelControl4.TabIndex = 15
        Me.LabelControl4.Text = "Show only Fleet Aircraft:"
        '
        'chkFleetOnly
        '
        Me.chkFleetOnly.EditValue = True
        Me.chkFleetOnly.Location = New System.Drawing.Point(220, 68)
        Me.chkFleetOnly.Name = "chkFleetOnly"
        Me.chkFleetOnly.Properties.Caption = ""
        Me.chkFleetOnly.Size = New System.Drawing.Size(75, 19)
        Me.chkFleetOnly.TabIndex = 16
        '
        'frmSDAddTypeRating
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 344)
        Me.Controls.Add(Me.chkFleetOnly)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.lblFleetWarn)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.lblTrainingTime)
        Me.Controls.Add(Me.cboType)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.lblCost)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmSDAddTypeRating"
        Me.Text = "Add Type Rating"
        CType(Me.cboType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFleetOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblTrainingTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFleetWarn As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkFleetOnly As DevExpress.XtraEditors.CheckEdit
End Class
