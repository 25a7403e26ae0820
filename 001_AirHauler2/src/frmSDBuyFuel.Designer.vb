<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSDBuyFuel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSDBuyFuel))
        Me.lblAirportICAO = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblFuelPrice = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TrackBarControl1 = New DevExpress.XtraEditors.TrackBarControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalPrice = New DevExpress.XtraEditors.LabelControl()
        Me.lblPurchaseAmount = New DevExpress.XtraEditors.LabelControl()
        Me.lblCurrentStock = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalCapacity = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.lblRemainingCapacity = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtICAOLabel = New DevExpress.XtraEditors.LabelControl()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAirportICAO
        '
        Me.lblAirportICAO.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblAirportICAO.Location = New System.Drawing.Point(12, 21)
        Me.lblAirportICAO.Name = "lblAirportICAO"
        Me.lblAirportICAO.Size = New System.Drawing.Size(81, 25)
        Me.lblAirportICAO.TabIndex = 2
        Me.lblAirportICAO.Text = "Airport:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 68)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Fuel Type:"
        '
        'lblFuelPrice
        '
        Me.lblFuelPrice.Location = New System.Drawing.Point(235, 68)
        Me.lblFuelPrice.Name = "lblFuelPrice"
        Me.lblFuelPrice.Size = New System.Drawing.Size(66, 13)
        Me.lblFuelPrice.TabIndex = 4
        Me.lblFuelPrice.Text = "LabelControl2"
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.EditValue = "JetA1"
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(78, 65)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"JetA1", "Avgas (100LL)"})
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(138, 20)
        Me.ComboBoxEdit1.TabIndex = 5
        '
        'TrackBarControl1
        '
        Me.TrackBarControl1.EditValue = Nothing
        Me.TrackBarControl1.Location = New System.Drawing.Point(12, 104)
        Me.TrackBarControl1.Name = "TrackBarControl1"
        Me.TrackBarControl1.Size = New System.Drawing.Size(482, 45)
        Me.TrackBarControl1.TabIndex = 6
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(22, 167)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "Current Stock:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(22, 197)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "Purchase Amount:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(22, 228)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl4.TabIndex = 9
        Me.LabelControl4.Text = "Total Price:"
        '
        'lblTotalPrice
        '
        Me.lblTotalPrice.Location = New System.Drawing.Point(141, 228)
        Me.lblTotalPrice.Name = "lblTotalPrice"
        Me.lblTotalPrice.Size = New System.Drawing.Size(22, 13)
        Me.lblTotalPrice.TabIndex = 10
        Me.lblTotalPrice.Text = "0.00"
        '
        'lblPurchaseAmount
        '
        Me.lblPurchaseAmount.Location = New System.Drawing.Point(141, 197)
        Me.lblPurchaseAmount.Name = "lblPurchaseAmount"
        Me.lblPurchaseAmount.Size = New System.Drawing.Size(29, 13)
        Me.lblPurchaseAmount.TabIndex = 11
        Me.lblPurchaseAmount.Text = "0 USG"
        '
        'lblCurrentStock
        '
        Me.lblCurrentStock.Location = New System.Drawing.Point(141, 167)
        Me.lblCurrentStock.Name = "lblCurrentStock"
        Me.lblCurrentStock.Size = New System.Drawing.Size(29, 13)
        Me.lblCurrentStock.TabIndex = 12
        Me.lblCurrentStock.Text = "0 USG"
        '
        'lblTotalCapacity
        '
        Me.lblTotalCapacity.Location = New System.Drawing.Point(391, 167)
        Me.lblTotalCapacity.Name = "lblTotalCapacity"
        Me.lblTotalCapacity.Size = New System.Drawing.Size(29, 13)
        Me.lblTotalCapacity.TabIndex = 14
        Me.lblTotalCapacity.Text = "0 USG"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(275, 167)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl9.TabIndex = 13
        Me.LabelControl9.Text = "Avail Capacity:"
        '
        'lblRemainingCapacity
        '
        Me.lblRemainingCapacity.Location = New System.Drawing.Point(391, 197)
        Me.lblRemainingCapacity.Name = "lblRemainingCapacity"
        Me.lblRemainingCapacity.Size = New System.Drawing.Size(29, 13)
        Me.lblRemainingCapacity.TabIndex = 16
        Me.lblRemainingCapacity.Text = "0 USG"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(275, 197)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl11.TabIndex = 15
        Me.LabelControl11.Text = "Remaining Capacity:"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton1.Location = New System.Drawing.Point(268, 259)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(105, 36)
        Me.SimpleButton1.TabIndex = 17
        Me.SimpleButton1.Text = "Cancel"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(389, 259)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(105, 36)
        Me.SimpleButton2.TabIndex = 18
        Me.SimpleButton2.Text = "Buy Fuel"
        '
        'txtICAOLabel
        '
        Me.txtICAOLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.txtICAOLabel.Location = New System.Drawing.Point(111, 21)
        Me.txtICAOLabel.Name = "txtICAOLabel"
        Me.txtICAOLabel.Size = New System.Drawing.Size(59, 25)
        Me.txtICAOLabel.TabIndex = 19
        Me.txtICAOLabel.Text = "EGPD"
        '
        'frmSDBuyFuel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 310)
        Me.Controls.Add(Me.txtICAOLabel)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.lblRemainingCapacity)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.lblTotalCapacity)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.lblCurrentStock)
        Me.Controls.Add(Me.lblPurchaseAmount)
        Me.Controls.Add(Me.lblTotalPrice)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.TrackBarControl1)
        Me.Controls.Add(Me.ComboBoxEdit1)
        Me.Controls.Add(Me.lblFuelPrice)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.lblAirportICAO)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSDBuyFuel"
        Me.Text = "Buy Fuel"
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAirportICAO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFuelPrice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TrackBarControl1 As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTotalPrice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPurchaseAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCurrentStock As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTotalCapacity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRemainingCapacity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtICAOLabel As DevExpress.XtraEditors.LabelControl
End Class
