<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSvcsBanking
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSvcsBanking))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblAmount = New DevExpress.XtraEditors.LabelControl()
        Me.tbAmount = New DevExpress.XtraEditors.TrackBarControl()
        Me.ceAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalAmount = New DevExpress.XtraEditors.LabelControl()
        Me.lblRepayment = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.tbAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "New Bank Loan"
        '
        'lblAmount
        '
        Me.lblAmount.Location = New System.Drawing.Point(12, 61)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(109, 13)
        Me.lblAmount.TabIndex = 2
        Me.lblAmount.Text = "You can borrow up to  "
        '
        'tbAmount
        '
        Me.tbAmount.EditValue = Nothing
        Me.tbAmount.Location = New System.Drawing.Point(20, 98)
        Me.tbAmount.Name = "tbAmount"
        Me.tbAmount.Size = New System.Drawing.Size(432, 45)
        Me.tbAmount.TabIndex = 3
        '
        'ceAmount
        '
        Me.ceAmount.Location = New System.Drawing.Point(478, 95)
        Me.ceAmount.Name = "ceAmount"
        Me.ceAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceAmount.Properties.DisplayFormat.FormatString = "c0"
        Me.ceAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceAmount.Size = New System.Drawing.Size(129, 20)
        Me.ceAmount.TabIndex = 4
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(36, 149)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Loan Amount: "
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(36, 187)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(103, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Monthly Repayment: "
        '
        'lblTotalAmount
        '
        Me.lblTotalAmount.Location = New System.Drawing.Point(195, 149)
        Me.lblTotalAmount.Name = "lblTotalAmount"
        Me.lblTotalAmount.Size = New System.Drawing.Size(22, 13)
        Me.lblTotalAmount.TabIndex = 7
        Me.lblTotalAmount.Text = "0.00"
        '
        'lblRepayment
        '
        Me.lblRepayment.Location = New System.Drawing.Point(195, 187)
        Me.lblRepayment.Name = "lblRepayment"
        Me.lblRepayment.Size = New System.Drawing.Size(22, 13)
        Me.lblRepayment.TabIndex = 8
        Me.lblRepayment.Text = "0.00"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(567, 238)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(122, 40)
        Me.SimpleButton1.TabIndex = 9
        Me.SimpleButton1.Text = "Take Out Loan!"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Location = New System.Drawing.Point(427, 238)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(122, 40)
        Me.SimpleButton2.TabIndex = 10
        Me.SimpleButton2.Text = "Cancel"
        '
        'frmSvcsBanking
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(711, 290)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.lblRepayment)
        Me.Controls.Add(Me.lblTotalAmount)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.ceAmount)
        Me.Controls.Add(Me.tbAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSvcsBanking"
        Me.Text = "Take out New Bank Loan"
        CType(Me.tbAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbAmount As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ceAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTotalAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRepayment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
End Class
