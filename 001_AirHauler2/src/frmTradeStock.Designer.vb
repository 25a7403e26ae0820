<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTradeStock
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTradeStock))
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.chkSell = New DevExpress.XtraEditors.CheckEdit()
        Me.chkBuy = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.chkIncFees = New DevExpress.XtraEditors.CheckEdit()
        Me.CalcEdit2 = New DevExpress.XtraEditors.CalcEdit()
        Me.CalcEdit1 = New DevExpress.XtraEditors.CalcEdit()
        Me.chkCash = New DevExpress.XtraEditors.CheckEdit()
        Me.chkShares = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkSell.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBuy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.chkIncFees.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShares.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(144, 29)
        Me.LabelControl9.TabIndex = 20
        Me.LabelControl9.Text = "LabelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(12, 47)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(77, 19)
        Me.LabelControl1.TabIndex = 21
        Me.LabelControl1.Text = "Price: 0.00"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.chkSell)
        Me.GroupControl1.Controls.Add(Me.chkBuy)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 105)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(352, 81)
        Me.GroupControl1.TabIndex = 22
        Me.GroupControl1.Text = "Buy/Sell"
        '
        'chkSell
        '
        Me.chkSell.Location = New System.Drawing.Point(216, 39)
        Me.chkSell.Name = "chkSell"
        Me.chkSell.Properties.Caption = "Sell Stock"
        Me.chkSell.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkSell.Properties.RadioGroupIndex = 1
        Me.chkSell.Size = New System.Drawing.Size(75, 19)
        Me.chkSell.TabIndex = 1
        Me.chkSell.TabStop = False
        '
        'chkBuy
        '
        Me.chkBuy.EditValue = True
        Me.chkBuy.Location = New System.Drawing.Point(26, 39)
        Me.chkBuy.Name = "chkBuy"
        Me.chkBuy.Properties.Caption = "Buy Stock"
        Me.chkBuy.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkBuy.Properties.RadioGroupIndex = 1
        Me.chkBuy.Size = New System.Drawing.Size(75, 19)
        Me.chkBuy.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.chkIncFees)
        Me.GroupControl2.Controls.Add(Me.CalcEdit2)
        Me.GroupControl2.Controls.Add(Me.CalcEdit1)
        Me.GroupControl2.Controls.Add(Me.chkCash)
        Me.GroupControl2.Controls.Add(Me.chkShares)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 195)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(351, 187)
        Me.GroupControl2.TabIndex = 23
        Me.GroupControl2.Text = "Volume"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(28, 147)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(100, 19)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Buy/Sell: 0.00"
        '
        'chkIncFees
        '
        Me.chkIncFees.EditValue = True
        Me.chkIncFees.Location = New System.Drawing.Point(176, 107)
        Me.chkIncFees.Name = "chkIncFees"
        Me.chkIncFees.Properties.Caption = "Include Fees"
        Me.chkIncFees.Size = New System.Drawing.Size(99, 19)
        Me.chkIncFees.TabIndex = 4
        '
        'CalcEdit2
        '
        Me.CalcEdit2.Location = New System.Drawing.Point(178, 81)
        Me.CalcEdit2.Name = "CalcEdit2"
        Me.CalcEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit2.Properties.Precision = 2
        Me.CalcEdit2.Size = New System.Drawing.Size(146, 20)
        Me.CalcEdit2.TabIndex = 3
        '
        'CalcEdit1
        '
        Me.CalcEdit1.Location = New System.Drawing.Point(178, 42)
        Me.CalcEdit1.Name = "CalcEdit1"
        Me.CalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit1.Properties.Precision = 0
        Me.CalcEdit1.Size = New System.Drawing.Size(146, 20)
        Me.CalcEdit1.TabIndex = 2
        '
        'chkCash
        '
        Me.chkCash.Location = New System.Drawing.Point(26, 81)
        Me.chkCash.Name = "chkCash"
        Me.chkCash.Properties.Caption = "Cash Amount"
        Me.chkCash.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkCash.Properties.RadioGroupIndex = 2
        Me.chkCash.Size = New System.Drawing.Size(118, 19)
        Me.chkCash.TabIndex = 1
        Me.chkCash.TabStop = False
        '
        'chkShares
        '
        Me.chkShares.EditValue = True
        Me.chkShares.Location = New System.Drawing.Point(26, 42)
        Me.chkShares.Name = "chkShares"
        Me.chkShares.Properties.Caption = "Number of Shares"
        Me.chkShares.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkShares.Properties.RadioGroupIndex = 2
        Me.chkShares.Size = New System.Drawing.Size(132, 19)
        Me.chkShares.TabIndex = 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(262, 388)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(101, 38)
        Me.SimpleButton1.TabIndex = 24
        Me.SimpleButton1.Text = "Trade"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(155, 388)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(101, 38)
        Me.SimpleButton2.TabIndex = 25
        Me.SimpleButton2.Text = "Cancel"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(13, 75)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl3.TabIndex = 26
        Me.LabelControl3.Text = "Currently Held:"
        '
        'frmTradeStock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(376, 438)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl9)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTradeStock"
        Me.Text = "Trade Stock"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.chkSell.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBuy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.chkIncFees.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShares.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkBuy As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSell As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkIncFees As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CalcEdit2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents CalcEdit1 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents chkCash As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkShares As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
End Class
