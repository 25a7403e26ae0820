<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayLoan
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPayLoan))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblCapitalOutstanding = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblToSettle = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.TrackBarControl1 = New DevExpress.XtraEditors.TrackBarControl()
        Me.CalcEdit1 = New DevExpress.XtraEditors.CalcEdit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(33, 29)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(530, 19)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "You can pay back a portion of the capital amount, or clear the loan entierly"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.EditValue = True
        Me.CheckEdit1.Location = New System.Drawing.Point(30, 91)
        Me.CheckEdit1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Pay back portion of Capital"
        Me.CheckEdit1.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.CheckEdit1.Properties.RadioGroupIndex = 1
        Me.CheckEdit1.Size = New System.Drawing.Size(252, 23)
        Me.CheckEdit1.TabIndex = 1
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Location = New System.Drawing.Point(30, 225)
        Me.CheckEdit2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Caption = "Clear Loan"
        Me.CheckEdit2.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.CheckEdit2.Properties.RadioGroupIndex = 1
        Me.CheckEdit2.Size = New System.Drawing.Size(231, 23)
        Me.CheckEdit2.TabIndex = 2
        Me.CheckEdit2.TabStop = False
        '
        'lblCapitalOutstanding
        '
        Me.lblCapitalOutstanding.Location = New System.Drawing.Point(357, 94)
        Me.lblCapitalOutstanding.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lblCapitalOutstanding.Name = "lblCapitalOutstanding"
        Me.lblCapitalOutstanding.Size = New System.Drawing.Size(120, 19)
        Me.lblCapitalOutstanding.TabIndex = 3
        Me.lblCapitalOutstanding.Text = "0.00 outstanding"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(68, 151)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(147, 19)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Repayment Amount:"
        '
        'lblToSettle
        '
        Me.lblToSettle.Location = New System.Drawing.Point(357, 229)
        Me.lblToSettle.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lblToSettle.Name = "lblToSettle"
        Me.lblToSettle.Size = New System.Drawing.Size(93, 19)
        Me.lblToSettle.TabIndex = 5
        Me.lblToSettle.Text = "0.00 to settle"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(612, 316)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(174, 58)
        Me.SimpleButton1.TabIndex = 6
        Me.SimpleButton1.Text = "Make Payment"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Location = New System.Drawing.Point(416, 316)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(174, 58)
        Me.SimpleButton2.TabIndex = 7
        Me.SimpleButton2.Text = "Cancel"
        '
        'TrackBarControl1
        '
        Me.TrackBarControl1.EditValue = Nothing
        Me.TrackBarControl1.Location = New System.Drawing.Point(230, 140)
        Me.TrackBarControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TrackBarControl1.Name = "TrackBarControl1"
        Me.TrackBarControl1.Size = New System.Drawing.Size(321, 69)
        Me.TrackBarControl1.TabIndex = 8
        '
        'CalcEdit1
        '
        Me.CalcEdit1.Location = New System.Drawing.Point(591, 140)
        Me.CalcEdit1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CalcEdit1.Name = "CalcEdit1"
        Me.CalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit1.Properties.DisplayFormat.FormatString = "c2"
        Me.CalcEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit1.Size = New System.Drawing.Size(195, 26)
        Me.CalcEdit1.TabIndex = 9
        '
        'frmPayLoan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 387)
        Me.Controls.Add(Me.CalcEdit1)
        Me.Controls.Add(Me.TrackBarControl1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.lblToSettle)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.lblCapitalOutstanding)
        Me.Controls.Add(Me.CheckEdit2)
        Me.Controls.Add(Me.CheckEdit1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmPayLoan"
        Me.Text = "Pay Capital Amount off Loan"
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblCapitalOutstanding As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblToSettle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TrackBarControl1 As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents CalcEdit1 As DevExpress.XtraEditors.CalcEdit
End Class
