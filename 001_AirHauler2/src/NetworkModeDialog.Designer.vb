<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NetworkModeDialog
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
        Me.txtAircraft = New DevExpress.XtraEditors.TextEdit()
        Me.lblDep = New DevExpress.XtraEditors.LabelControl()
        Me.txtDep = New DevExpress.XtraEditors.TextEdit()
        Me.lblArr = New DevExpress.XtraEditors.LabelControl()
        Me.txtArr = New DevExpress.XtraEditors.TextEdit()
        Me.lblTime = New DevExpress.XtraEditors.LabelControl()
        Me.txtTime = New DevExpress.XtraEditors.TextEdit()
        Me.lblFuel = New DevExpress.XtraEditors.LabelControl()
        Me.txtFuel = New DevExpress.XtraEditors.MemoEdit()
        Me.lblPayload = New DevExpress.XtraEditors.LabelControl()
        Me.txtPayload = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtAircraft.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFuel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayload.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(380, 26)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Networked Mode: set up the aircraft in the simulator as below before you fly." & vbCrLf & "Position the aircraft at the departure airport and load this fuel and payload."
        '
        'lblAircraft
        '
        Me.lblAircraft.Location = New System.Drawing.Point(12, 55)
        Me.lblAircraft.Name = "lblAircraft"
        Me.lblAircraft.Size = New System.Drawing.Size(70, 13)
        Me.lblAircraft.TabIndex = 1
        Me.lblAircraft.Text = "Aircraft:"
        '
        'txtAircraft
        '
        Me.txtAircraft.Location = New System.Drawing.Point(90, 52)
        Me.txtAircraft.Name = "txtAircraft"
        Me.txtAircraft.Properties.ReadOnly = True
        Me.txtAircraft.Size = New System.Drawing.Size(302, 20)
        Me.txtAircraft.TabIndex = 2
        '
        'lblDep
        '
        Me.lblDep.Location = New System.Drawing.Point(12, 83)
        Me.lblDep.Name = "lblDep"
        Me.lblDep.Size = New System.Drawing.Size(70, 13)
        Me.lblDep.TabIndex = 3
        Me.lblDep.Text = "Departure:"
        '
        'txtDep
        '
        Me.txtDep.Location = New System.Drawing.Point(90, 80)
        Me.txtDep.Name = "txtDep"
        Me.txtDep.Properties.ReadOnly = True
        Me.txtDep.Size = New System.Drawing.Size(302, 20)
        Me.txtDep.TabIndex = 4
        '
        'lblArr
        '
        Me.lblArr.Location = New System.Drawing.Point(12, 111)
        Me.lblArr.Name = "lblArr"
        Me.lblArr.Size = New System.Drawing.Size(70, 13)
        Me.lblArr.TabIndex = 5
        Me.lblArr.Text = "Arrival:"
        '
        'txtArr
        '
        Me.txtArr.Location = New System.Drawing.Point(90, 108)
        Me.txtArr.Name = "txtArr"
        Me.txtArr.Properties.ReadOnly = True
        Me.txtArr.Size = New System.Drawing.Size(302, 20)
        Me.txtArr.TabIndex = 6
        '
        'lblTime
        '
        Me.lblTime.Location = New System.Drawing.Point(12, 139)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(70, 13)
        Me.lblTime.TabIndex = 7
        Me.lblTime.Text = "Time:"
        '
        'txtTime
        '
        Me.txtTime.Location = New System.Drawing.Point(90, 136)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Properties.ReadOnly = True
        Me.txtTime.Size = New System.Drawing.Size(302, 20)
        Me.txtTime.TabIndex = 8
        '
        'lblFuel
        '
        Me.lblFuel.Location = New System.Drawing.Point(12, 167)
        Me.lblFuel.Name = "lblFuel"
        Me.lblFuel.Size = New System.Drawing.Size(70, 13)
        Me.lblFuel.TabIndex = 9
        Me.lblFuel.Text = "Fuel:"
        '
        'txtFuel
        '
        Me.txtFuel.Location = New System.Drawing.Point(90, 164)
        Me.txtFuel.Name = "txtFuel"
        Me.txtFuel.Properties.ReadOnly = True
        Me.txtFuel.Size = New System.Drawing.Size(302, 80)
        Me.txtFuel.TabIndex = 10
        '
        'lblPayload
        '
        Me.lblPayload.Location = New System.Drawing.Point(12, 255)
        Me.lblPayload.Name = "lblPayload"
        Me.lblPayload.Size = New System.Drawing.Size(70, 13)
        Me.lblPayload.TabIndex = 11
        Me.lblPayload.Text = "Payload:"
        '
        'txtPayload
        '
        Me.txtPayload.Location = New System.Drawing.Point(90, 252)
        Me.txtPayload.Name = "txtPayload"
        Me.txtPayload.Properties.ReadOnly = True
        Me.txtPayload.Size = New System.Drawing.Size(302, 20)
        Me.txtPayload.TabIndex = 12
        '
        'SimpleButton1
        '
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SimpleButton1.Location = New System.Drawing.Point(293, 284)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(99, 37)
        Me.SimpleButton1.TabIndex = 13
        Me.SimpleButton1.Text = "Ok"
        '
        'NetworkModeDialog
        '
        Me.AcceptButton = Me.SimpleButton1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 333)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.lblAircraft)
        Me.Controls.Add(Me.txtAircraft)
        Me.Controls.Add(Me.lblDep)
        Me.Controls.Add(Me.txtDep)
        Me.Controls.Add(Me.lblArr)
        Me.Controls.Add(Me.txtArr)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.lblFuel)
        Me.Controls.Add(Me.txtFuel)
        Me.Controls.Add(Me.lblPayload)
        Me.Controls.Add(Me.txtPayload)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Name = "NetworkModeDialog"
        Me.Text = "Networked Mode - Load Aircraft"
        CType(Me.txtAircraft.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFuel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayload.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAircraft As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAircraft As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDep As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDep As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblArr As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtArr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFuel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFuel As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblPayload As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPayload As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
