<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlanFlight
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
        Me.lblFlight = New DevExpress.XtraEditors.LabelControl()
        Me.lblInfo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.spinAlt = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lstRoute = New DevExpress.XtraEditors.ListBoxControl()
        Me.txtWaypoint = New DevExpress.XtraEditors.TextEdit()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.chkGate = New DevExpress.XtraEditors.CheckEdit()
        Me.cboGate = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkLastPos = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.date1 = New DevExpress.XtraEditors.TimeEdit()
        Me.time1 = New DevExpress.XtraEditors.TimeEdit()
        Me.chkRandomTime = New DevExpress.XtraEditors.CheckEdit()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.lstRoute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinAlt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWaypoint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLastPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.date1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.time1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRandomTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblFlight
        '
        Me.lblFlight.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlight.Location = New System.Drawing.Point(12, 12)
        Me.lblFlight.Name = "lblFlight"
        Me.lblFlight.Text = "Flight"
        Me.lblFlight.TabIndex = 0
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(12, 36)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Text = "Distance"
        Me.lblInfo.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 68)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Flight Rules:"
        Me.LabelControl1.TabIndex = 2
        '
        'cboType
        '
        Me.cboType.Location = New System.Drawing.Point(130, 65)
        Me.cboType.Name = "cboType"
        Me.cboType.Properties.Items.AddRange(New Object() {"IFR", "VFR"})
        Me.cboType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboType.Size = New System.Drawing.Size(100, 20)
        Me.cboType.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 98)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Cruise Altitude (ft):"
        Me.LabelControl2.TabIndex = 4
        '
        'spinAlt
        '
        Me.spinAlt.EditValue = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.spinAlt.Location = New System.Drawing.Point(130, 95)
        Me.spinAlt.Name = "spinAlt"
        Me.spinAlt.Properties.MaxValue = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.spinAlt.Size = New System.Drawing.Size(100, 20)
        Me.spinAlt.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 130)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Route:"
        Me.LabelControl3.TabIndex = 6
        '
        'lstRoute
        '
        Me.lstRoute.Location = New System.Drawing.Point(12, 150)
        Me.lstRoute.Name = "lstRoute"
        Me.lstRoute.Size = New System.Drawing.Size(218, 160)
        Me.lstRoute.TabIndex = 7
        '
        'txtWaypoint
        '
        Me.txtWaypoint.Location = New System.Drawing.Point(12, 318)
        Me.txtWaypoint.Name = "txtWaypoint"
        Me.txtWaypoint.Size = New System.Drawing.Size(80, 20)
        Me.txtWaypoint.TabIndex = 8
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(98, 316)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(60, 24)
        Me.btnAdd.Text = "Add"
        Me.btnAdd.TabIndex = 9
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(164, 316)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(66, 24)
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.TabIndex = 10
        '
        'chkGate
        '
        Me.chkGate.Location = New System.Drawing.Point(260, 65)
        Me.chkGate.Name = "chkGate"
        Me.chkGate.Properties.Caption = "Start at Gate / Parking:"
        Me.chkGate.Size = New System.Drawing.Size(250, 19)
        Me.chkGate.TabIndex = 11
        '
        'cboGate
        '
        Me.cboGate.Location = New System.Drawing.Point(280, 90)
        Me.cboGate.Name = "cboGate"
        Me.cboGate.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboGate.Size = New System.Drawing.Size(230, 20)
        Me.cboGate.TabIndex = 12
        '
        'chkLastPos
        '
        Me.chkLastPos.Location = New System.Drawing.Point(260, 125)
        Me.chkLastPos.Name = "chkLastPos"
        Me.chkLastPos.Properties.Caption = "Start at the aircraft's last position"
        Me.chkLastPos.Size = New System.Drawing.Size(250, 19)
        Me.chkLastPos.TabIndex = 13
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(260, 163)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Text = "Departure Date / Time (Zulu):"
        Me.LabelControl4.TabIndex = 14
        '
        'date1
        '
        Me.date1.Location = New System.Drawing.Point(260, 185)
        Me.date1.Name = "date1"
        Me.date1.Properties.Mask.EditMask = "dd/MMM/yyyy"
        Me.date1.Size = New System.Drawing.Size(130, 20)
        Me.date1.TabIndex = 15
        '
        'time1
        '
        Me.time1.Location = New System.Drawing.Point(400, 185)
        Me.time1.Name = "time1"
        Me.time1.Properties.Mask.EditMask = "HH:mm"
        Me.time1.Size = New System.Drawing.Size(110, 20)
        Me.time1.TabIndex = 16
        '
        'chkRandomTime
        '
        Me.chkRandomTime.Location = New System.Drawing.Point(260, 215)
        Me.chkRandomTime.Name = "chkRandomTime"
        Me.chkRandomTime.Properties.Caption = "Random date and time"
        Me.chkRandomTime.Size = New System.Drawing.Size(250, 19)
        Me.chkRandomTime.TabIndex = 17
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(12, 355)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(103, 37)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TabIndex = 18
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(407, 355)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(103, 37)
        Me.btnOK.Text = "Fly!"
        Me.btnOK.TabIndex = 19
        '
        'frmPlanFlight
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(522, 404)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.chkRandomTime)
        Me.Controls.Add(Me.time1)
        Me.Controls.Add(Me.date1)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.chkLastPos)
        Me.Controls.Add(Me.cboGate)
        Me.Controls.Add(Me.chkGate)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.txtWaypoint)
        Me.Controls.Add(Me.lstRoute)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.spinAlt)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.cboType)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.lblFlight)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPlanFlight"
        Me.Text = "Plan Flight"
        CType(Me.lstRoute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinAlt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWaypoint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLastPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.date1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.time1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRandomTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblFlight As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInfo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinAlt As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lstRoute As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents txtWaypoint As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkGate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboGate As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkLastPos As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents date1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents time1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents chkRandomTime As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
End Class
