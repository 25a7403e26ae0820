<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDayTime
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDayTime))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cboDay = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.dteTime = New DevExpress.XtraEditors.TimeEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cboDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(13, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(228, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Change the departure time of this flight/sector."
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(13, 48)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(291, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Note that subsequent sectors will be rescheuled accordingly."
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(13, 90)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Day"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(193, 90)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Time"
        '
        'cboDay
        '
        Me.cboDay.EditValue = "Monday"
        Me.cboDay.Location = New System.Drawing.Point(54, 87)
        Me.cboDay.Name = "cboDay"
        Me.cboDay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDay.Properties.Items.AddRange(New Object() {"Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday", "Sunday"})
        Me.cboDay.Size = New System.Drawing.Size(117, 20)
        Me.cboDay.TabIndex = 4
        '
        'dteTime
        '
        Me.dteTime.EditValue = New Date(2015, 5, 23, 0, 0, 0, 0)
        Me.dteTime.Location = New System.Drawing.Point(231, 87)
        Me.dteTime.Name = "dteTime"
        Me.dteTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteTime.Size = New System.Drawing.Size(116, 20)
        Me.dteTime.TabIndex = 5
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(137, 141)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(102, 31)
        Me.SimpleButton2.TabIndex = 13
        Me.SimpleButton2.Text = "Cancel"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(245, 141)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(102, 31)
        Me.btnSave.TabIndex = 12
        Me.btnSave.Text = "Save"
        '
        'frmDayTime
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(359, 193)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.dteTime)
        Me.Controls.Add(Me.cboDay)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDayTime"
        Me.Text = "frmDayTime"
        CType(Me.cboDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboDay As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents dteTime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
End Class
