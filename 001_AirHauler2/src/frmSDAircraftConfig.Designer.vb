<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSDAircraftConfig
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
        Me.lblDesc = New DevExpress.XtraEditors.LabelControl()
        Me.btnCargo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPassenger = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'lblDesc
        '
        Me.lblDesc.Location = New System.Drawing.Point(19, 21)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(400, 13)
        Me.lblDesc.TabIndex = 0
        Me.lblDesc.Text = "How should this aircraft be configured? (Passenger seating is chosen next)"
        '
        'btnCargo
        '
        Me.btnCargo.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnCargo.Location = New System.Drawing.Point(19, 60)
        Me.btnCargo.Name = "btnCargo"
        Me.btnCargo.Size = New System.Drawing.Size(150, 44)
        Me.btnCargo.TabIndex = 1
        Me.btnCargo.Text = "Cargo"
        '
        'btnPassenger
        '
        Me.btnPassenger.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnPassenger.Location = New System.Drawing.Point(271, 60)
        Me.btnPassenger.Name = "btnPassenger"
        Me.btnPassenger.Size = New System.Drawing.Size(150, 44)
        Me.btnPassenger.TabIndex = 2
        Me.btnPassenger.Text = "Passenger"
        '
        'frmSDAircraftConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 122)
        Me.Controls.Add(Me.btnPassenger)
        Me.Controls.Add(Me.btnCargo)
        Me.Controls.Add(Me.lblDesc)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSDAircraftConfig"
        Me.Text = "Aircraft Configuration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCargo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPassenger As DevExpress.XtraEditors.SimpleButton
End Class
