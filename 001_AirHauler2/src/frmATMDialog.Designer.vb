<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmATMDialog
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
        Me.btnToCompany = New DevExpress.XtraEditors.SimpleButton()
        Me.btnToPersonal = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(23, 21)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(188, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Which way do you want to move cash?"
        '
        'btnToCompany
        '
        Me.btnToCompany.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnToCompany.Location = New System.Drawing.Point(23, 53)
        Me.btnToCompany.Name = "btnToCompany"
        Me.btnToCompany.Size = New System.Drawing.Size(311, 35)
        Me.btnToCompany.TabIndex = 1
        Me.btnToCompany.Text = "Personal Account -> Company Account"
        '
        'btnToPersonal
        '
        Me.btnToPersonal.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnToPersonal.Location = New System.Drawing.Point(23, 98)
        Me.btnToPersonal.Name = "btnToPersonal"
        Me.btnToPersonal.Size = New System.Drawing.Size(311, 35)
        Me.btnToPersonal.TabIndex = 2
        Me.btnToPersonal.Text = "Company Account -> Personal Account"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(244, 153)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(90, 35)
        Me.SimpleButton2.TabIndex = 3
        Me.SimpleButton2.Text = "Cancel"
        '
        'frmATMDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButton2
        Me.ClientSize = New System.Drawing.Size(355, 203)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.btnToPersonal)
        Me.Controls.Add(Me.btnToCompany)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmATMDialog"
        Me.Text = "ATM"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnToCompany As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnToPersonal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
End Class
