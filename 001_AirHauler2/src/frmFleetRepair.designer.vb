<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFleetRepair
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFleetRepair))
        Me.lblAircraftDetails = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCondition = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblTrackVal = New DevExpress.XtraEditors.LabelControl()
        Me.lblTrackMax = New DevExpress.XtraEditors.LabelControl()
        Me.lblTrackMin = New DevExpress.XtraEditors.LabelControl()
        Me.TrackBarControl1 = New DevExpress.XtraEditors.TrackBarControl()
        Me.chkPartial = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFull = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblRepaircost = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblInsured = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckEdit15 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit14 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit13 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit12 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit11 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit10 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit9 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit8 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit7 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit6 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit5 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit4 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDiscount = New DevExpress.XtraEditors.LabelControl()
        Me.lblCost = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TrackBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPartial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFull.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.CheckEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAircraftDetails
        '
        Me.lblAircraftDetails.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAircraftDetails.Appearance.Options.UseFont = True
        Me.lblAircraftDetails.Location = New System.Drawing.Point(12, 12)
        Me.lblAircraftDetails.Name = "lblAircraftDetails"
        Me.lblAircraftDetails.Size = New System.Drawing.Size(104, 19)
        Me.lblAircraftDetails.TabIndex = 0
        Me.lblAircraftDetails.Text = "Aircraft Details"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(14, 33)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(156, 23)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "General Condition:"
        '
        'lblCondition
        '
        Me.lblCondition.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondition.Appearance.Options.UseFont = True
        Me.lblCondition.Location = New System.Drawing.Point(197, 33)
        Me.lblCondition.Name = "lblCondition"
        Me.lblCondition.Size = New System.Drawing.Size(49, 23)
        Me.lblCondition.TabIndex = 2
        Me.lblCondition.Text = "100%"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.lblTrackVal)
        Me.GroupControl1.Controls.Add(Me.lblTrackMax)
        Me.GroupControl1.Controls.Add(Me.lblTrackMin)
        Me.GroupControl1.Controls.Add(Me.TrackBarControl1)
        Me.GroupControl1.Controls.Add(Me.chkPartial)
        Me.GroupControl1.Controls.Add(Me.chkFull)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.lblCondition)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 68)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(467, 307)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "Aircraft Condition"
        '
        'lblTrackVal
        '
        Me.lblTrackVal.Location = New System.Drawing.Point(272, 94)
        Me.lblTrackVal.Name = "lblTrackVal"
        Me.lblTrackVal.Size = New System.Drawing.Size(29, 13)
        Me.lblTrackVal.TabIndex = 8
        Me.lblTrackVal.Text = "100%"
        '
        'lblTrackMax
        '
        Me.lblTrackMax.Location = New System.Drawing.Point(407, 107)
        Me.lblTrackMax.Name = "lblTrackMax"
        Me.lblTrackMax.Size = New System.Drawing.Size(29, 13)
        Me.lblTrackMax.TabIndex = 7
        Me.lblTrackMax.Text = "100%"
        '
        'lblTrackMin
        '
        Me.lblTrackMin.Location = New System.Drawing.Point(135, 107)
        Me.lblTrackMin.Name = "lblTrackMin"
        Me.lblTrackMin.Size = New System.Drawing.Size(29, 13)
        Me.lblTrackMin.TabIndex = 6
        Me.lblTrackMin.Text = "100%"
        '
        'TrackBarControl1
        '
        Me.TrackBarControl1.EditValue = Nothing
        Me.TrackBarControl1.Location = New System.Drawing.Point(175, 104)
        Me.TrackBarControl1.Name = "TrackBarControl1"
        Me.TrackBarControl1.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TrackBarControl1.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TrackBarControl1.Properties.Maximum = 100
        Me.TrackBarControl1.Size = New System.Drawing.Size(226, 45)
        Me.TrackBarControl1.TabIndex = 5
        '
        'chkPartial
        '
        Me.chkPartial.Location = New System.Drawing.Point(6, 101)
        Me.chkPartial.Name = "chkPartial"
        Me.chkPartial.Properties.Caption = "Partial Repair"
        Me.chkPartial.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkPartial.Properties.RadioGroupIndex = 1
        Me.chkPartial.Size = New System.Drawing.Size(102, 19)
        Me.chkPartial.TabIndex = 4
        Me.chkPartial.TabStop = False
        '
        'chkFull
        '
        Me.chkFull.EditValue = True
        Me.chkFull.Location = New System.Drawing.Point(6, 71)
        Me.chkFull.Name = "chkFull"
        Me.chkFull.Properties.Caption = "Full Repair (to 100%)"
        Me.chkFull.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkFull.Properties.RadioGroupIndex = 1
        Me.chkFull.Size = New System.Drawing.Size(188, 19)
        Me.chkFull.TabIndex = 3
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(676, 458)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(129, 44)
        Me.SimpleButton2.TabIndex = 13
        Me.SimpleButton2.Text = "Cancel"
        '
        'lblRepaircost
        '
        Me.lblRepaircost.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRepaircost.Appearance.Options.UseFont = True
        Me.lblRepaircost.Appearance.Options.UseTextOptions = True
        Me.lblRepaircost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblRepaircost.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRepaircost.Location = New System.Drawing.Point(147, 465)
        Me.lblRepaircost.Name = "lblRepaircost"
        Me.lblRepaircost.Size = New System.Drawing.Size(237, 23)
        Me.lblRepaircost.TabIndex = 12
        Me.lblRepaircost.Text = "0.00"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(18, 465)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(89, 23)
        Me.LabelControl3.TabIndex = 11
        Me.LabelControl3.Text = "Total Cost:"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(811, 458)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(129, 44)
        Me.SimpleButton1.TabIndex = 9
        Me.SimpleButton1.Text = "Carry out Repairs"
        '
        'lblInsured
        '
        Me.lblInsured.Location = New System.Drawing.Point(13, 40)
        Me.lblInsured.Name = "lblInsured"
        Me.lblInsured.Size = New System.Drawing.Size(299, 13)
        Me.lblInsured.TabIndex = 10
        Me.lblInsured.Text = "This aircraft is insured, click Repair for option to use Insurance"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.CheckEdit15)
        Me.GroupControl2.Controls.Add(Me.CheckEdit14)
        Me.GroupControl2.Controls.Add(Me.CheckEdit13)
        Me.GroupControl2.Controls.Add(Me.CheckEdit12)
        Me.GroupControl2.Controls.Add(Me.CheckEdit11)
        Me.GroupControl2.Controls.Add(Me.CheckEdit10)
        Me.GroupControl2.Controls.Add(Me.CheckEdit9)
        Me.GroupControl2.Controls.Add(Me.CheckEdit8)
        Me.GroupControl2.Controls.Add(Me.CheckEdit7)
        Me.GroupControl2.Controls.Add(Me.CheckEdit6)
        Me.GroupControl2.Controls.Add(Me.CheckEdit5)
        Me.GroupControl2.Controls.Add(Me.CheckEdit4)
        Me.GroupControl2.Controls.Add(Me.CheckEdit3)
        Me.GroupControl2.Controls.Add(Me.CheckEdit2)
        Me.GroupControl2.Controls.Add(Me.CheckEdit1)
        Me.GroupControl2.Location = New System.Drawing.Point(488, 69)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(452, 306)
        Me.GroupControl2.TabIndex = 11
        Me.GroupControl2.Text = "Aircraft Systems / Equipment"
        '
        'CheckEdit15
        '
        Me.CheckEdit15.Enabled = False
        Me.CheckEdit15.Location = New System.Drawing.Point(250, 256)
        Me.CheckEdit15.Name = "CheckEdit15"
        Me.CheckEdit15.Properties.Caption = "Starboard Flaps"
        Me.CheckEdit15.Size = New System.Drawing.Size(124, 19)
        Me.CheckEdit15.TabIndex = 14
        '
        'CheckEdit14
        '
        Me.CheckEdit14.Enabled = False
        Me.CheckEdit14.Location = New System.Drawing.Point(250, 231)
        Me.CheckEdit14.Name = "CheckEdit14"
        Me.CheckEdit14.Properties.Caption = "Port Flaps"
        Me.CheckEdit14.Size = New System.Drawing.Size(124, 19)
        Me.CheckEdit14.TabIndex = 13
        '
        'CheckEdit13
        '
        Me.CheckEdit13.Enabled = False
        Me.CheckEdit13.Location = New System.Drawing.Point(250, 181)
        Me.CheckEdit13.Name = "CheckEdit13"
        Me.CheckEdit13.Properties.Caption = "Nose Gear"
        Me.CheckEdit13.Size = New System.Drawing.Size(124, 19)
        Me.CheckEdit13.TabIndex = 12
        '
        'CheckEdit12
        '
        Me.CheckEdit12.Enabled = False
        Me.CheckEdit12.Location = New System.Drawing.Point(250, 157)
        Me.CheckEdit12.Name = "CheckEdit12"
        Me.CheckEdit12.Properties.Caption = "Right Gear"
        Me.CheckEdit12.Size = New System.Drawing.Size(124, 19)
        Me.CheckEdit12.TabIndex = 11
        '
        'CheckEdit11
        '
        Me.CheckEdit11.Enabled = False
        Me.CheckEdit11.Location = New System.Drawing.Point(250, 133)
        Me.CheckEdit11.Name = "CheckEdit11"
        Me.CheckEdit11.Properties.Caption = "Left Gear"
        Me.CheckEdit11.Size = New System.Drawing.Size(124, 19)
        Me.CheckEdit11.TabIndex = 10
        '
        'CheckEdit10
        '
        Me.CheckEdit10.Enabled = False
        Me.CheckEdit10.Location = New System.Drawing.Point(250, 87)
        Me.CheckEdit10.Name = "CheckEdit10"
        Me.CheckEdit10.Properties.Caption = "Vacuum System"
        Me.CheckEdit10.Size = New System.Drawing.Size(124, 19)
        Me.CheckEdit10.TabIndex = 9
        '
        'CheckEdit9
        '
        Me.CheckEdit9.Enabled = False
        Me.CheckEdit9.Location = New System.Drawing.Point(250, 62)
        Me.CheckEdit9.Name = "CheckEdit9"
        Me.CheckEdit9.Properties.Caption = "Pitot System"
        Me.CheckEdit9.Size = New System.Drawing.Size(124, 19)
        Me.CheckEdit9.TabIndex = 8
        '
        'CheckEdit8
        '
        Me.CheckEdit8.Enabled = False
        Me.CheckEdit8.Location = New System.Drawing.Point(24, 193)
        Me.CheckEdit8.Name = "CheckEdit8"
        Me.CheckEdit8.Properties.Caption = "Nav Radio"
        Me.CheckEdit8.Size = New System.Drawing.Size(124, 19)
        Me.CheckEdit8.TabIndex = 7
        '
        'CheckEdit7
        '
        Me.CheckEdit7.Enabled = False
        Me.CheckEdit7.Location = New System.Drawing.Point(24, 167)
        Me.CheckEdit7.Name = "CheckEdit7"
        Me.CheckEdit7.Properties.Caption = "Transponder"
        Me.CheckEdit7.Size = New System.Drawing.Size(124, 19)
        Me.CheckEdit7.TabIndex = 6
        '
        'CheckEdit6
        '
        Me.CheckEdit6.Enabled = False
        Me.CheckEdit6.Location = New System.Drawing.Point(24, 141)
        Me.CheckEdit6.Name = "CheckEdit6"
        Me.CheckEdit6.Properties.Caption = "HSI"
        Me.CheckEdit6.Size = New System.Drawing.Size(124, 19)
        Me.CheckEdit6.TabIndex = 5
        '
        'CheckEdit5
        '
        Me.CheckEdit5.Enabled = False
        Me.CheckEdit5.Location = New System.Drawing.Point(250, 37)
        Me.CheckEdit5.Name = "CheckEdit5"
        Me.CheckEdit5.Properties.Caption = "Electrical System"
        Me.CheckEdit5.Size = New System.Drawing.Size(124, 19)
        Me.CheckEdit5.TabIndex = 4
        '
        'CheckEdit4
        '
        Me.CheckEdit4.Enabled = False
        Me.CheckEdit4.Location = New System.Drawing.Point(24, 115)
        Me.CheckEdit4.Name = "CheckEdit4"
        Me.CheckEdit4.Properties.Caption = "Attitude Indicator"
        Me.CheckEdit4.Size = New System.Drawing.Size(124, 19)
        Me.CheckEdit4.TabIndex = 3
        '
        'CheckEdit3
        '
        Me.CheckEdit3.Enabled = False
        Me.CheckEdit3.Location = New System.Drawing.Point(24, 89)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.Caption = "Altimeter"
        Me.CheckEdit3.Size = New System.Drawing.Size(124, 19)
        Me.CheckEdit3.TabIndex = 2
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Enabled = False
        Me.CheckEdit2.Location = New System.Drawing.Point(24, 63)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Caption = "Airspeed Indicator"
        Me.CheckEdit2.Size = New System.Drawing.Size(124, 19)
        Me.CheckEdit2.TabIndex = 1
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Enabled = False
        Me.CheckEdit1.Location = New System.Drawing.Point(24, 37)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "ADF"
        Me.CheckEdit1.Size = New System.Drawing.Size(75, 19)
        Me.CheckEdit1.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(18, 426)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(67, 19)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "Discount:"
        '
        'lblDiscount
        '
        Me.lblDiscount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiscount.Appearance.Options.UseFont = True
        Me.lblDiscount.Appearance.Options.UseTextOptions = True
        Me.lblDiscount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDiscount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDiscount.Location = New System.Drawing.Point(147, 426)
        Me.lblDiscount.Name = "lblDiscount"
        Me.lblDiscount.Size = New System.Drawing.Size(237, 23)
        Me.lblDiscount.TabIndex = 15
        Me.lblDiscount.Text = "0.00"
        '
        'lblCost
        '
        Me.lblCost.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCost.Appearance.Options.UseFont = True
        Me.lblCost.Appearance.Options.UseTextOptions = True
        Me.lblCost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCost.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCost.Location = New System.Drawing.Point(147, 397)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(237, 23)
        Me.lblCost.TabIndex = 16
        Me.lblCost.Text = "0.00"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(18, 397)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(87, 19)
        Me.LabelControl6.TabIndex = 17
        Me.LabelControl6.Text = "Repair Cost:"
        '
        'frmFleetRepair
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(947, 511)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.lblCost)
        Me.Controls.Add(Me.lblDiscount)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.lblRepaircost)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.lblAircraftDetails)
        Me.Controls.Add(Me.lblInsured)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFleetRepair"
        Me.Text = "Repair Aircraft"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPartial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFull.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.CheckEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAircraftDetails As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCondition As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TrackBarControl1 As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents chkPartial As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFull As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblRepaircost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInsured As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTrackVal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTrackMax As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTrackMin As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit15 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit14 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit13 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit12 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit11 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit10 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDiscount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl

End Class
