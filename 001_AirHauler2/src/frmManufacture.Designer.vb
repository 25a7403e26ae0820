<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmManufacture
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmManufacture))
        Me.cboItem = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.speQuantity = New DevExpress.XtraEditors.SpinEdit()
        Me.lblTime = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtReq = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cboItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.speQuantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReq.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboItem
        '
        Me.cboItem.EditValue = ""
        Me.cboItem.Location = New System.Drawing.Point(88, 12)
        Me.cboItem.Name = "cboItem"
        Me.cboItem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboItem.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboItem.Size = New System.Drawing.Size(233, 20)
        Me.cboItem.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Item:"
        '
        'speQuantity
        '
        Me.speQuantity.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.speQuantity.Location = New System.Drawing.Point(88, 38)
        Me.speQuantity.Name = "speQuantity"
        Me.speQuantity.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.False
        Me.speQuantity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.speQuantity.Properties.Mask.EditMask = "###,###,###;"
        Me.speQuantity.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.speQuantity.Size = New System.Drawing.Size(82, 20)
        Me.speQuantity.TabIndex = 2
        '
        'lblTime
        '
        Me.lblTime.Location = New System.Drawing.Point(182, 41)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(72, 13)
        Me.lblTime.TabIndex = 3
        Me.lblTime.Text = "Est Build Time: "
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(16, 41)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Quantity:"
        '
        'txtReq
        '
        Me.txtReq.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtReq.Location = New System.Drawing.Point(16, 99)
        Me.txtReq.Name = "txtReq"
        Me.txtReq.Size = New System.Drawing.Size(305, 162)
        Me.txtReq.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(16, 80)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Requires:"
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(193, 283)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(128, 39)
        Me.btnOk.TabIndex = 7
        Me.btnOk.Text = "Add To Queue"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(12, 283)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(128, 39)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        '
        'frmManufacture
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(333, 334)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtReq)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.speQuantity)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cboItem)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmManufacture"
        Me.Text = "Add Item to Manufacturing Queue"
        CType(Me.cboItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.speQuantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReq.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboItem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents speQuantity As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtReq As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
