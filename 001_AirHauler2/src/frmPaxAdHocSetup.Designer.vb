<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPaxAdHocSetup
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
        Me.lblAircraft = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboFrom = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TimeEdit1 = New DevExpress.XtraEditors.TimeEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TimeEdit2 = New DevExpress.XtraEditors.TimeEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cboFSstart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEcon = New DevExpress.XtraEditors.LabelControl()
        Me.spinEcon = New DevExpress.XtraEditors.SpinEdit()
        Me.lblPrem = New DevExpress.XtraEditors.LabelControl()
        Me.spinPrem = New DevExpress.XtraEditors.SpinEdit()
        Me.lblBus = New DevExpress.XtraEditors.LabelControl()
        Me.spinBus = New DevExpress.XtraEditors.SpinEdit()
        Me.lblFirst = New DevExpress.XtraEditors.LabelControl()
        Me.spinFirst = New DevExpress.XtraEditors.SpinEdit()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cboFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFSstart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinEcon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinPrem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinBus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinFirst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(19, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Aircraft:"
        '
        'lblAircraft
        '
        Me.lblAircraft.Location = New System.Drawing.Point(160, 18)
        Me.lblAircraft.Name = "lblAircraft"
        Me.lblAircraft.Size = New System.Drawing.Size(300, 13)
        Me.lblAircraft.TabIndex = 1
        Me.lblAircraft.Text = "-"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(19, 48)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "From:"
        '
        'cboFrom
        '
        Me.cboFrom.Location = New System.Drawing.Point(160, 45)
        Me.cboFrom.Name = "cboFrom"
        Me.cboFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFrom.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboFrom.Size = New System.Drawing.Size(100, 20)
        Me.cboFrom.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(290, 48)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "To:"
        '
        'cboTo
        '
        Me.cboTo.Location = New System.Drawing.Point(330, 45)
        Me.cboTo.Name = "cboTo"
        Me.cboTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboTo.Size = New System.Drawing.Size(100, 20)
        Me.cboTo.TabIndex = 5
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(19, 78)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Departure Time (Zulu):"
        '
        'TimeEdit1
        '
        Me.TimeEdit1.Location = New System.Drawing.Point(160, 75)
        Me.TimeEdit1.Name = "TimeEdit1"
        Me.TimeEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TimeEdit1.Properties.DisplayFormat.FormatString = "dd/MMM/yyyy HH:mm"
        Me.TimeEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TimeEdit1.Properties.EditFormat.FormatString = "dd/MMM/yyyy HH:mm"
        Me.TimeEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TimeEdit1.Properties.Mask.EditMask = "dd/MMM/yyyy HH:mm"
        Me.TimeEdit1.Size = New System.Drawing.Size(160, 20)
        Me.TimeEdit1.TabIndex = 7
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(19, 108)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "Arrival Time (Zulu):"
        '
        'TimeEdit2
        '
        Me.TimeEdit2.Location = New System.Drawing.Point(160, 105)
        Me.TimeEdit2.Name = "TimeEdit2"
        Me.TimeEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TimeEdit2.Properties.DisplayFormat.FormatString = "dd/MMM/yyyy HH:mm"
        Me.TimeEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TimeEdit2.Properties.EditFormat.FormatString = "dd/MMM/yyyy HH:mm"
        Me.TimeEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TimeEdit2.Properties.Mask.EditMask = "dd/MMM/yyyy HH:mm"
        Me.TimeEdit2.Size = New System.Drawing.Size(160, 20)
        Me.TimeEdit2.TabIndex = 9
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(19, 138)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl6.TabIndex = 10
        Me.LabelControl6.Text = "FS Start time:"
        '
        'cboFSstart
        '
        Me.cboFSstart.Location = New System.Drawing.Point(160, 135)
        Me.cboFSstart.Name = "cboFSstart"
        Me.cboFSstart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFSstart.Properties.Items.AddRange(New Object() {"0 Minutes before TO", "5 Minutes before TO", "10 Minutes before TO", "15 Minutes before TO", "20 Minutes before TO", "30 Minutes before TO", "45 Minutes before TO", "1 Hour before TO"})
        Me.cboFSstart.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboFSstart.Size = New System.Drawing.Size(160, 20)
        Me.cboFSstart.TabIndex = 11
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.lblEcon)
        Me.GroupControl1.Controls.Add(Me.spinEcon)
        Me.GroupControl1.Controls.Add(Me.lblPrem)
        Me.GroupControl1.Controls.Add(Me.spinPrem)
        Me.GroupControl1.Controls.Add(Me.lblBus)
        Me.GroupControl1.Controls.Add(Me.spinBus)
        Me.GroupControl1.Controls.Add(Me.lblFirst)
        Me.GroupControl1.Controls.Add(Me.spinFirst)
        Me.GroupControl1.Location = New System.Drawing.Point(19, 170)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(411, 140)
        Me.GroupControl1.TabIndex = 12
        Me.GroupControl1.Text = "Ticket Prices"
        '
        'lblEcon
        '
        Me.lblEcon.Location = New System.Drawing.Point(10, 33)
        Me.lblEcon.Name = "lblEcon"
        Me.lblEcon.Size = New System.Drawing.Size(180, 13)
        Me.lblEcon.TabIndex = 0
        Me.lblEcon.Text = "Economy:"
        '
        'spinEcon
        '
        Me.spinEcon.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinEcon.Location = New System.Drawing.Point(200, 30)
        Me.spinEcon.Name = "spinEcon"
        Me.spinEcon.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinEcon.Properties.Mask.EditMask = "#,##0"
        Me.spinEcon.Properties.MaxValue = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.spinEcon.Size = New System.Drawing.Size(120, 20)
        Me.spinEcon.TabIndex = 1
        '
        'lblPrem
        '
        Me.lblPrem.Location = New System.Drawing.Point(10, 60)
        Me.lblPrem.Name = "lblPrem"
        Me.lblPrem.Size = New System.Drawing.Size(180, 13)
        Me.lblPrem.TabIndex = 2
        Me.lblPrem.Text = "Premium Economy:"
        '
        'spinPrem
        '
        Me.spinPrem.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinPrem.Location = New System.Drawing.Point(200, 57)
        Me.spinPrem.Name = "spinPrem"
        Me.spinPrem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinPrem.Properties.Mask.EditMask = "#,##0"
        Me.spinPrem.Properties.MaxValue = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.spinPrem.Size = New System.Drawing.Size(120, 20)
        Me.spinPrem.TabIndex = 3
        '
        'lblBus
        '
        Me.lblBus.Location = New System.Drawing.Point(10, 87)
        Me.lblBus.Name = "lblBus"
        Me.lblBus.Size = New System.Drawing.Size(180, 13)
        Me.lblBus.TabIndex = 4
        Me.lblBus.Text = "Business:"
        '
        'spinBus
        '
        Me.spinBus.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinBus.Location = New System.Drawing.Point(200, 84)
        Me.spinBus.Name = "spinBus"
        Me.spinBus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinBus.Properties.Mask.EditMask = "#,##0"
        Me.spinBus.Properties.MaxValue = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.spinBus.Size = New System.Drawing.Size(120, 20)
        Me.spinBus.TabIndex = 5
        '
        'lblFirst
        '
        Me.lblFirst.Location = New System.Drawing.Point(10, 114)
        Me.lblFirst.Name = "lblFirst"
        Me.lblFirst.Size = New System.Drawing.Size(180, 13)
        Me.lblFirst.TabIndex = 6
        Me.lblFirst.Text = "First:"
        '
        'spinFirst
        '
        Me.spinFirst.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinFirst.Location = New System.Drawing.Point(200, 111)
        Me.spinFirst.Name = "spinFirst"
        Me.spinFirst.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinFirst.Properties.Mask.EditMask = "#,##0"
        Me.spinFirst.Properties.MaxValue = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.spinFirst.Size = New System.Drawing.Size(120, 20)
        Me.spinFirst.TabIndex = 7
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(19, 325)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(103, 37)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Cancel"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(327, 325)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(103, 37)
        Me.btnOk.TabIndex = 14
        Me.btnOk.Text = "Sell Tickets"
        '
        'frmPaxAdHocSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(449, 377)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.cboFSstart)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.TimeEdit2)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.TimeEdit1)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cboTo)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cboFrom)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.lblAircraft)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPaxAdHocSetup"
        Me.Text = "Passenger Flight Setup"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cboFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFSstart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinEcon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinPrem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinBus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinFirst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAircraft As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboFrom As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TimeEdit1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TimeEdit2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboFSstart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblEcon As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinEcon As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblPrem As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinPrem As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblBus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinBus As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblFirst As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinFirst As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
End Class
