<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSDCompanyPrivatePurchase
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
        Me.btnPersonal = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCompany = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'lblDesc
        '
        Me.lblDesc.Location = New System.Drawing.Point(19, 21)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(400, 13)
        Me.lblDesc.TabIndex = 0
        Me.lblDesc.Text = "Pay for this aircraft from your personal account or the company account?"
        '
        'btnPersonal
        '
        Me.btnPersonal.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnPersonal.Location = New System.Drawing.Point(19, 60)
        Me.btnPersonal.Name = "btnPersonal"
        Me.btnPersonal.Size = New System.Drawing.Size(150, 44)
        Me.btnPersonal.TabIndex = 1
        Me.btnPersonal.Text = "Personal"
        '
        'btnCompany
        '
        Me.btnCompany.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnCompany.Location = New System.Drawing.Point(271, 60)
        Me.btnCompany.Name = "btnCompany"
        Me.btnCompany.Size = New System.Drawing.Size(150, 44)
        Me.btnCompany.TabIndex = 2
        Me.btnCompany.Text = "Company"
        '
        'frmSDCompanyPrivatePurchase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 122)
        Me.Controls.Add(Me.btnCompany)
        Me.Controls.Add(Me.btnPersonal)
        Me.Controls.Add(Me.lblDesc)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSDCompanyPrivatePurchase"
        Me.Text = "Personal or Company Purchase?"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPersonal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCompany As DevExpress.XtraEditors.SimpleButton
End Class
