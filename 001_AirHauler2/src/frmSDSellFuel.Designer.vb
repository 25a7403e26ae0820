<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSDSellFuel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSDSellFuel))
        Me.txtICAOLabel = New DevExpress.XtraEditors.LabelControl()
        Me.btnSell = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCurrentStock = New DevExpress.XtraEditors.LabelControl()
        Me.lblSellAmount = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalPrice = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TrackBarControl1 = New DevExpress.XtraEditors.TrackBarControl()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblFuelPrice = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblAirportICAO = New DevExpress.XtraEditors.LabelControl()
        CType(Me.TrackBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtICAOLabel
        '
        Me.txtICAOLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.txtICAOLabel.Location = New System.Drawing.Point(111, 12)
        Me.txtICAOLabel.Name = "txtICAOLabel"
        Me.txtICAOLabel.Size = New System.Drawing.Size(59, 25)
        Me.txtICAOLabel.TabIndex = 33
        Me.txtICAOLabel.Text = "EGPD"
        '
        'btnSell
        '
        Me.btnSell.Location = New System.Drawing.Point(389, 250)
        Me.btnSell.Name = "btnSell"
        Me.btnSell.Size = New System.Drawing.Size(105, 36)
        Me.btnSell.TabIndex = 32
        Me.btnSell.Text = "Sell Fuel"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton1.Location = New System.Drawing.Point(268, 250)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(105, 36)
        Me.SimpleButton1.TabIndex = 31
        Me.SimpleButton1.Text = "Cancel"
        '
        'lblCurrentStock
        '
        Me.lblCurrentStock.Location = New System.Drawing.Point(141, 158)
        Me.lblCurrentStock.Name = "lblCurrentStock"
        Me.lblCurrentStock.Size = New System.Drawing.Size(29, 13)
        Me.lblCurrentStock.TabIndex = 30
        Me.lblCurrentStock.Text = "0 USG"
        '
        'lblSellAmount
        '
        Me.lblSellAmount.Location = New System.Drawing.Point(141, 188)
        Me.lblSellAmount.Name = "lblSellAmount"
        Me.lblSellAmount.Size = New System.Drawing.Size(29, 13)
        Me.lblSellAmount.TabIndex = 29
        Me.lblSellAmount.Text = "0 USG"
        '
        'lblTotalPrice
        '
        Me.lblTotalPrice.Location = New System.Drawing.Point(141, 219)
        Me.lblTotalPrice.Name = "lblTotalPrice"
        Me.lblTotalPrice.Size = New System.Drawing.Size(22, 13)
        Me.lblTotalPrice.TabIndex = 28
        Me.lblTotalPrice.Text = "0.00"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(22, 219)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl4.TabIndex = 27
        Me.LabelControl4.Text = "Total Price:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(22, 188)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl3.TabIndex = 26
        Me.LabelControl3.Text = "Sell Amount:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(22, 158)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl2.TabIndex = 25
        Me.LabelControl2.Text = "Current Stock:"
        '
        'TrackBarControl1
        '
        Me.TrackBarControl1.EditValue = Nothing
        Me.TrackBarControl1.Location = New System.Drawing.Point(12, 95)
        Me.TrackBarControl1.Name = "TrackBarControl1"
        Me.TrackBarControl1.Size = New System.Drawing.Size(482, 45)
        Me.TrackBarControl1.TabIndex = 24
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.EditValue = "JetA1"
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(78, 56)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"JetA1", "Avgas (100LL)"})
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(138, 20)
        Me.ComboBoxEdit1.TabIndex = 23
        '
        'lblFuelPrice
        '
        Me.lblFuelPrice.Location = New System.Drawing.Point(235, 59)
        Me.lblFuelPrice.Name = "lblFuelPrice"
        Me.lblFuelPrice.Size = New System.Drawing.Size(66, 13)
        Me.lblFuelPrice.TabIndex = 22
        Me.lblFuelPrice.Text = "LabelControl2"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 59)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl1.TabIndex = 21
        Me.LabelControl1.Text = "Fuel Type:"
        '
        'lblAirportICAO
        '
        Me.lblAirportICAO.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblAirportICAO.Location = New System.Drawing.Point(12, 12)
        Me.lblAirportICAO.Name = "lblAirportICAO"
        Me.lblAirportICAO.Size = New System.Drawing.Size(81, 25)
        Me.lblAirportICAO.TabIndex = 20
        Me.lblAirportICAO.Text = "Airport:"
        '
        'frmSDSellFuel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(507, 300)
        Me.Controls.Add(Me.txtICAOLabel)
        Me.Controls.Add(Me.btnSell)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.lblCurrentStock)
        Me.Controls.Add(Me.lblSellAmount)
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
        Me.Name = "frmSDSellFuel"
        Me.Text = "Sell Fuel"
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtICAOLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSell As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCurrentStock As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSellAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTotalPrice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TrackBarControl1 As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblFuelPrice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAirportICAO As DevExpress.XtraEditors.LabelControl
End Class
