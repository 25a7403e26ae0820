<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSellFuelForDepot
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSellFuelForDepot))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.chkJetA = New DevExpress.XtraEditors.CheckEdit()
        Me.chk100LL = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCost = New DevExpress.XtraEditors.LabelControl()
        Me.lblAmount = New DevExpress.XtraEditors.LabelControl()
        Me.lblStock = New DevExpress.XtraEditors.LabelControl()
        Me.TrackBarControl1 = New DevExpress.XtraEditors.TrackBarControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkJetA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk100LL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.chkJetA)
        Me.GroupControl1.Controls.Add(Me.chk100LL)
        Me.GroupControl1.Location = New System.Drawing.Point(6, 42)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(574, 65)
        Me.GroupControl1.TabIndex = 38
        Me.GroupControl1.Text = "Fuel Type"
        '
        'chkJetA
        '
        Me.chkJetA.Location = New System.Drawing.Point(190, 32)
        Me.chkJetA.Name = "chkJetA"
        Me.chkJetA.Properties.Caption = "Jet A"
        Me.chkJetA.Properties.CheckStyle = CType((DevExpress.XtraEditors.Controls.CheckStyles.Style1 Or DevExpress.XtraEditors.Controls.CheckStyles.UserDefined), DevExpress.XtraEditors.Controls.CheckStyles)
        Me.chkJetA.Properties.RadioGroupIndex = 1
        Me.chkJetA.Size = New System.Drawing.Size(75, 19)
        Me.chkJetA.TabIndex = 1
        Me.chkJetA.TabStop = False
        '
        'chk100LL
        '
        Me.chk100LL.EditValue = True
        Me.chk100LL.Location = New System.Drawing.Point(41, 32)
        Me.chk100LL.Name = "chk100LL"
        Me.chk100LL.Properties.Caption = "100 LL"
        Me.chk100LL.Properties.CheckStyle = CType((DevExpress.XtraEditors.Controls.CheckStyles.Style1 Or DevExpress.XtraEditors.Controls.CheckStyles.UserDefined), DevExpress.XtraEditors.Controls.CheckStyles)
        Me.chk100LL.Properties.RadioGroupIndex = 1
        Me.chk100LL.Size = New System.Drawing.Size(75, 19)
        Me.chk100LL.TabIndex = 0
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(312, 267)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(126, 49)
        Me.SimpleButton2.TabIndex = 37
        Me.SimpleButton2.Text = "Cancel"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SimpleButton1.Location = New System.Drawing.Point(454, 267)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(126, 49)
        Me.SimpleButton1.TabIndex = 36
        Me.SimpleButton1.Text = "Ok / Sell"
        '
        'lblCost
        '
        Me.lblCost.Location = New System.Drawing.Point(361, 220)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(66, 13)
        Me.lblCost.TabIndex = 35
        Me.lblCost.Text = "LabelControl7"
        '
        'lblAmount
        '
        Me.lblAmount.Location = New System.Drawing.Point(149, 220)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(66, 13)
        Me.lblAmount.TabIndex = 34
        Me.lblAmount.Text = "LabelControl7"
        '
        'lblStock
        '
        Me.lblStock.Location = New System.Drawing.Point(149, 123)
        Me.lblStock.Name = "lblStock"
        Me.lblStock.Size = New System.Drawing.Size(66, 13)
        Me.lblStock.TabIndex = 33
        Me.lblStock.Text = "LabelControl7"
        '
        'TrackBarControl1
        '
        Me.TrackBarControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrackBarControl1.EditValue = Nothing
        Me.TrackBarControl1.Location = New System.Drawing.Point(77, 151)
        Me.TrackBarControl1.Name = "TrackBarControl1"
        Me.TrackBarControl1.Size = New System.Drawing.Size(503, 45)
        Me.TrackBarControl1.TabIndex = 32
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(312, 220)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl6.TabIndex = 31
        Me.LabelControl6.Text = "Value: "
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 220)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl4.TabIndex = 30
        Me.LabelControl4.Text = "Amount (lbs/USG):"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 162)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl3.TabIndex = 29
        Me.LabelControl3.Text = "Quantity"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 123)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl2.TabIndex = 28
        Me.LabelControl2.Text = "Available Stock:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(94, 13)
        Me.LabelControl1.TabIndex = 27
        Me.LabelControl1.Text = "Sell fuel from Depot"
        '
        'frmSellFuelForDepot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 328)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.lblCost)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.lblStock)
        Me.Controls.Add(Me.TrackBarControl1)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSellFuelForDepot"
        Me.Text = "frmSellFuelForDepot"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.chkJetA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk100LL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkJetA As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk100LL As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStock As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TrackBarControl1 As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
