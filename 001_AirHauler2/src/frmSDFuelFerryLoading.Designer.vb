<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSDFuelFerryLoading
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSDFuelFerryLoading))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.TrackBarControl1 = New DevExpress.XtraEditors.TrackBarControl()
        Me.lblAvailableQuantity = New DevExpress.XtraEditors.LabelControl()
        Me.lblAmount = New DevExpress.XtraEditors.LabelControl()
        Me.lblCapacity = New DevExpress.XtraEditors.LabelControl()
        Me.lblCost = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.TrackBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(18, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(175, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Load fuel onto Aircraft for Transport"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(18, 48)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(92, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Available Quantity:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(18, 87)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Quantity"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(18, 145)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Amount (lbs/USG):"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(18, 184)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(109, 13)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Aircraft Capacity (lbs):"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(318, 145)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "Cost:"
        '
        'TrackBarControl1
        '
        Me.TrackBarControl1.EditValue = Nothing
        Me.TrackBarControl1.Location = New System.Drawing.Point(83, 76)
        Me.TrackBarControl1.Name = "TrackBarControl1"
        Me.TrackBarControl1.Size = New System.Drawing.Size(411, 45)
        Me.TrackBarControl1.TabIndex = 6
        '
        'lblAvailableQuantity
        '
        Me.lblAvailableQuantity.Location = New System.Drawing.Point(155, 48)
        Me.lblAvailableQuantity.Name = "lblAvailableQuantity"
        Me.lblAvailableQuantity.Size = New System.Drawing.Size(66, 13)
        Me.lblAvailableQuantity.TabIndex = 7
        Me.lblAvailableQuantity.Text = "LabelControl7"
        '
        'lblAmount
        '
        Me.lblAmount.Location = New System.Drawing.Point(155, 145)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(66, 13)
        Me.lblAmount.TabIndex = 8
        Me.lblAmount.Text = "LabelControl7"
        '
        'lblCapacity
        '
        Me.lblCapacity.Location = New System.Drawing.Point(155, 184)
        Me.lblCapacity.Name = "lblCapacity"
        Me.lblCapacity.Size = New System.Drawing.Size(66, 13)
        Me.lblCapacity.TabIndex = 9
        Me.lblCapacity.Text = "LabelControl7"
        '
        'lblCost
        '
        Me.lblCost.Location = New System.Drawing.Point(350, 145)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(66, 13)
        Me.lblCost.TabIndex = 10
        Me.lblCost.Text = "LabelControl7"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SimpleButton1.Location = New System.Drawing.Point(383, 230)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(126, 49)
        Me.SimpleButton1.TabIndex = 11
        Me.SimpleButton1.Text = "Ok / Load"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(241, 230)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(126, 49)
        Me.SimpleButton2.TabIndex = 12
        Me.SimpleButton2.Text = "Cancel"
        '
        'frmSDFuelFerryLoading
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(521, 291)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.lblCost)
        Me.Controls.Add(Me.lblCapacity)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.lblAvailableQuantity)
        Me.Controls.Add(Me.TrackBarControl1)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSDFuelFerryLoading"
        Me.Text = "Load fuel for Ferry"
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TrackBarControl1 As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents lblAvailableQuantity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCapacity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
End Class
