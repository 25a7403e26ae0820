<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRouteDetails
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
        Me.txtIdent = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblFrom = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDistance = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDeparture = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lblArrival = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDuration = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.lblAircraft = New DevExpress.XtraEditors.LabelControl()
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
        CType(Me.txtIdent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinEcon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinPrem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinBus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinFirst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(19, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Flight Number:"
        '
        'txtIdent
        '
        Me.txtIdent.Location = New System.Drawing.Point(120, 17)
        Me.txtIdent.Name = "txtIdent"
        Me.txtIdent.Size = New System.Drawing.Size(120, 20)
        Me.txtIdent.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(19, 50)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "From:"
        '
        'lblFrom
        '
        Me.lblFrom.Location = New System.Drawing.Point(120, 50)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(300, 13)
        Me.lblFrom.TabIndex = 3
        Me.lblFrom.Text = "-"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(19, 74)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "To:"
        '
        'lblTo
        '
        Me.lblTo.Location = New System.Drawing.Point(120, 74)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(300, 13)
        Me.lblTo.TabIndex = 5
        Me.lblTo.Text = "-"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(19, 98)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Distance:"
        '
        'lblDistance
        '
        Me.lblDistance.Location = New System.Drawing.Point(120, 98)
        Me.lblDistance.Name = "lblDistance"
        Me.lblDistance.Size = New System.Drawing.Size(300, 13)
        Me.lblDistance.TabIndex = 7
        Me.lblDistance.Text = "-"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(19, 122)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "Departure:"
        '
        'lblDeparture
        '
        Me.lblDeparture.Location = New System.Drawing.Point(120, 122)
        Me.lblDeparture.Name = "lblDeparture"
        Me.lblDeparture.Size = New System.Drawing.Size(300, 13)
        Me.lblDeparture.TabIndex = 9
        Me.lblDeparture.Text = "-"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(19, 146)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl6.TabIndex = 10
        Me.LabelControl6.Text = "Arrival:"
        '
        'lblArrival
        '
        Me.lblArrival.Location = New System.Drawing.Point(120, 146)
        Me.lblArrival.Name = "lblArrival"
        Me.lblArrival.Size = New System.Drawing.Size(300, 13)
        Me.lblArrival.TabIndex = 11
        Me.lblArrival.Text = "-"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(19, 170)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl7.TabIndex = 12
        Me.LabelControl7.Text = "Duration:"
        '
        'lblDuration
        '
        Me.lblDuration.Location = New System.Drawing.Point(120, 170)
        Me.lblDuration.Name = "lblDuration"
        Me.lblDuration.Size = New System.Drawing.Size(300, 13)
        Me.lblDuration.TabIndex = 13
        Me.lblDuration.Text = "-"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(19, 194)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "Aircraft:"
        '
        'lblAircraft
        '
        Me.lblAircraft.Location = New System.Drawing.Point(120, 194)
        Me.lblAircraft.Name = "lblAircraft"
        Me.lblAircraft.Size = New System.Drawing.Size(300, 13)
        Me.lblAircraft.TabIndex = 15
        Me.lblAircraft.Text = "-"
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
        Me.GroupControl1.Location = New System.Drawing.Point(19, 225)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(421, 140)
        Me.GroupControl1.TabIndex = 16
        Me.GroupControl1.Text = "Ticket Prices"
        '
        'lblEcon
        '
        Me.lblEcon.Location = New System.Drawing.Point(10, 33)
        Me.lblEcon.Name = "lblEcon"
        Me.lblEcon.Size = New System.Drawing.Size(150, 13)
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
        Me.lblPrem.Size = New System.Drawing.Size(150, 13)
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
        Me.lblBus.Size = New System.Drawing.Size(150, 13)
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
        Me.lblFirst.Size = New System.Drawing.Size(150, 13)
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
        Me.btnCancel.Location = New System.Drawing.Point(19, 370)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(103, 37)
        Me.btnCancel.TabIndex = 17
        Me.btnCancel.Text = "Cancel"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(337, 370)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(103, 37)
        Me.btnOk.TabIndex = 18
        Me.btnOk.Text = "Ok"
        '
        'frmRouteDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(459, 418)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.lblAircraft)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.lblDuration)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.lblArrival)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.lblDeparture)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.lblDistance)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.lblTo)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.lblFrom)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtIdent)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRouteDetails"
        Me.Text = "Sector Details"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtIdent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinEcon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinPrem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinBus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinFirst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIdent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFrom As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDistance As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDeparture As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblArrival As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDuration As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAircraft As DevExpress.XtraEditors.LabelControl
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
