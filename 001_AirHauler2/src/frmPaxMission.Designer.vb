<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPaxMission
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
        Me.TimeEdit2 = New DevExpress.XtraEditors.TimeEdit()
        Me.TimeEdit1 = New DevExpress.XtraEditors.TimeEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblTotalSeats = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalFare = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.lblAircraftName = New DevExpress.XtraEditors.LabelControl()
        Me.cboFSstart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblToDetail = New DevExpress.XtraEditors.LabelControl()
        Me.lblFromDetail = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.lblSlotFees = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.lblLandingFees = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDOC = New DevExpress.XtraEditors.LabelControl()
        Me.lblDuration = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDistance = New DevExpress.XtraEditors.LabelControl()
        Me.lblCostPerSeatMile = New DevExpress.XtraEditors.LabelControl()
        Me.lblSeatMiles = New DevExpress.XtraEditors.LabelControl()
        Me.lblFuelCost = New DevExpress.XtraEditors.LabelControl()
        Me.lblFuel = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.lblFrom = New DevExpress.XtraEditors.LabelControl()
        Me.lblTo = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.txtEstBoardingTime = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboCabinService = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblCabinService = New DevExpress.XtraEditors.LabelControl()
        Me.lblCabinCrew = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.TimeEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cboFSstart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtEstBoardingTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCabinService.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TimeEdit2
        '
        Me.TimeEdit2.EditValue = New Date(2016, 6, 13, 0, 0, 0, 0)
        Me.TimeEdit2.Location = New System.Drawing.Point(751, 78)
        Me.TimeEdit2.Name = "TimeEdit2"
        Me.TimeEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TimeEdit2.Properties.DisplayFormat.FormatString = "dd/MMM/yyyy HH:mm"
        Me.TimeEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TimeEdit2.Properties.EditFormat.FormatString = "dd/MMM/yyyy HH:mm"
        Me.TimeEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TimeEdit2.Properties.Mask.EditMask = "dd/MMM/yyyy HH:mm"
        Me.TimeEdit2.Size = New System.Drawing.Size(233, 20)
        Me.TimeEdit2.TabIndex = 97
        '
        'TimeEdit1
        '
        Me.TimeEdit1.EditValue = New Date(2016, 6, 13, 0, 0, 0, 0)
        Me.TimeEdit1.Location = New System.Drawing.Point(751, 45)
        Me.TimeEdit1.Name = "TimeEdit1"
        Me.TimeEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TimeEdit1.Properties.DisplayFormat.FormatString = "dd/MMM/yyyy HH:mm"
        Me.TimeEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TimeEdit1.Properties.EditFormat.FormatString = "dd/MMM/yyyy HH:mm"
        Me.TimeEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TimeEdit1.Properties.Mask.EditMask = "dd/MMM/yyyy HH:mm"
        Me.TimeEdit1.Size = New System.Drawing.Size(233, 20)
        Me.TimeEdit1.TabIndex = 96
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(553, 79)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(161, 19)
        Me.LabelControl6.TabIndex = 95
        Me.LabelControl6.Text = "Arrival Time (Zulu):"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.lblTotalSeats)
        Me.GroupControl2.Controls.Add(Me.LabelControl23)
        Me.GroupControl2.Controls.Add(Me.lblTotalFare)
        Me.GroupControl2.Controls.Add(Me.LabelControl24)
        Me.GroupControl2.Location = New System.Drawing.Point(876, 167)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(117, 197)
        Me.GroupControl2.TabIndex = 94
        Me.GroupControl2.Text = "Seats Used"
        '
        'lblTotalSeats
        '
        Me.lblTotalSeats.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTotalSeats.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTotalSeats.Location = New System.Drawing.Point(13, 126)
        Me.lblTotalSeats.Name = "lblTotalSeats"
        Me.lblTotalSeats.Size = New System.Drawing.Size(86, 10)
        Me.lblTotalSeats.TabIndex = 82
        Me.lblTotalSeats.Text = "0 seats"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(38, 33)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl23.TabIndex = 6
        Me.LabelControl23.Text = "Totals"
        '
        'lblTotalFare
        '
        Me.lblTotalFare.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTotalFare.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTotalFare.Location = New System.Drawing.Point(9, 89)
        Me.lblTotalFare.Name = "lblTotalFare"
        Me.lblTotalFare.Size = New System.Drawing.Size(90, 10)
        Me.lblTotalFare.TabIndex = 5
        Me.lblTotalFare.Text = "0.00"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl24.Location = New System.Drawing.Point(32, 52)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(37, 26)
        Me.LabelControl24.TabIndex = 4
        Me.LabelControl24.Text = "0"
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Location = New System.Drawing.Point(553, 45)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(189, 19)
        Me.LabelControl17.TabIndex = 92
        Me.LabelControl17.Text = "Departure Time (Zulu):"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Location = New System.Drawing.Point(21, 108)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(27, 19)
        Me.LabelControl18.TabIndex = 91
        Me.LabelControl18.Text = "To:"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Location = New System.Drawing.Point(21, 61)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(47, 19)
        Me.LabelControl19.TabIndex = 90
        Me.LabelControl19.Text = "From:"
        '
        'lblAircraftName
        '
        Me.lblAircraftName.Location = New System.Drawing.Point(94, 32)
        Me.lblAircraftName.Name = "lblAircraftName"
        Me.lblAircraftName.Size = New System.Drawing.Size(66, 13)
        Me.lblAircraftName.TabIndex = 89
        Me.lblAircraftName.Text = "Aircraft Name"
        '
        'cboFSstart
        '
        Me.cboFSstart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboFSstart.EditValue = "15 Minutes before TO"
        Me.cboFSstart.Location = New System.Drawing.Point(752, 110)
        Me.cboFSstart.Name = "cboFSstart"
        Me.cboFSstart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFSstart.Properties.Items.AddRange(New Object() {"0 Minutes before TO", "5 Minutes before TO", "10 Minutes before TO", "15 Minutes before TO", "20 Minutes before TO", "30 Minutes before TO", "45 Minutes before TO", "1 Hour before TO"})
        Me.cboFSstart.Size = New System.Drawing.Size(233, 20)
        Me.cboFSstart.TabIndex = 88
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(553, 111)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(113, 19)
        Me.LabelControl5.TabIndex = 87
        Me.LabelControl5.Text = "FS Start time:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(19, 32)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl4.TabIndex = 86
        Me.LabelControl4.Text = "Aircraft:"
        '
        'lblToDetail
        '
        Me.lblToDetail.Location = New System.Drawing.Point(242, 98)
        Me.lblToDetail.Name = "lblToDetail"
        Me.lblToDetail.Size = New System.Drawing.Size(72, 13)
        Me.lblToDetail.TabIndex = 85
        Me.lblToDetail.Text = "Airport Details:"
        '
        'lblFromDetail
        '
        Me.lblFromDetail.Location = New System.Drawing.Point(242, 48)
        Me.lblFromDetail.Name = "lblFromDetail"
        Me.lblFromDetail.Size = New System.Drawing.Size(72, 13)
        Me.lblFromDetail.TabIndex = 84
        Me.lblFromDetail.Text = "Airport Details:"
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.lblSlotFees)
        Me.GroupControl8.Controls.Add(Me.LabelControl30)
        Me.GroupControl8.Controls.Add(Me.lblLandingFees)
        Me.GroupControl8.Controls.Add(Me.LabelControl31)
        Me.GroupControl8.Controls.Add(Me.lblDOC)
        Me.GroupControl8.Controls.Add(Me.lblDuration)
        Me.GroupControl8.Controls.Add(Me.LabelControl33)
        Me.GroupControl8.Controls.Add(Me.LabelControl35)
        Me.GroupControl8.Controls.Add(Me.lblDistance)
        Me.GroupControl8.Controls.Add(Me.lblCostPerSeatMile)
        Me.GroupControl8.Controls.Add(Me.lblSeatMiles)
        Me.GroupControl8.Controls.Add(Me.lblFuelCost)
        Me.GroupControl8.Controls.Add(Me.lblFuel)
        Me.GroupControl8.Controls.Add(Me.LabelControl37)
        Me.GroupControl8.Controls.Add(Me.LabelControl38)
        Me.GroupControl8.Controls.Add(Me.LabelControl39)
        Me.GroupControl8.Controls.Add(Me.LabelControl40)
        Me.GroupControl8.Controls.Add(Me.LabelControl41)
        Me.GroupControl8.Location = New System.Drawing.Point(320, 167)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(550, 197)
        Me.GroupControl8.TabIndex = 93
        Me.GroupControl8.Text = "Operating Costs"
        '
        'lblSlotFees
        '
        Me.lblSlotFees.Location = New System.Drawing.Point(176, 136)
        Me.lblSlotFees.Name = "lblSlotFees"
        Me.lblSlotFees.Size = New System.Drawing.Size(6, 13)
        Me.lblSlotFees.TabIndex = 24
        Me.lblSlotFees.Text = "0"
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(13, 136)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(108, 13)
        Me.LabelControl30.TabIndex = 23
        Me.LabelControl30.Text = "Slot Fees (Departure):"
        '
        'lblLandingFees
        '
        Me.lblLandingFees.Location = New System.Drawing.Point(176, 163)
        Me.lblLandingFees.Name = "lblLandingFees"
        Me.lblLandingFees.Size = New System.Drawing.Size(6, 13)
        Me.lblLandingFees.TabIndex = 22
        Me.lblLandingFees.Text = "0"
        '
        'LabelControl31
        '
        Me.LabelControl31.Location = New System.Drawing.Point(13, 163)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(109, 13)
        Me.LabelControl31.TabIndex = 21
        Me.LabelControl31.Text = "Landing Fees (Arrival):"
        '
        'lblDOC
        '
        Me.lblDOC.Location = New System.Drawing.Point(449, 31)
        Me.lblDOC.Name = "lblDOC"
        Me.lblDOC.Size = New System.Drawing.Size(6, 13)
        Me.lblDOC.TabIndex = 18
        Me.lblDOC.Text = "0"
        '
        'lblDuration
        '
        Me.lblDuration.Location = New System.Drawing.Point(175, 57)
        Me.lblDuration.Name = "lblDuration"
        Me.lblDuration.Size = New System.Drawing.Size(6, 13)
        Me.lblDuration.TabIndex = 71
        Me.lblDuration.Text = "0"
        '
        'LabelControl33
        '
        Me.LabelControl33.Location = New System.Drawing.Point(287, 31)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(141, 13)
        Me.LabelControl33.TabIndex = 17
        Me.LabelControl33.Text = "Direct Operating Cost (DOC):"
        '
        'LabelControl35
        '
        Me.LabelControl35.Location = New System.Drawing.Point(13, 57)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl35.TabIndex = 15
        Me.LabelControl35.Text = "Duration:"
        '
        'lblDistance
        '
        Me.lblDistance.Location = New System.Drawing.Point(175, 31)
        Me.lblDistance.Name = "lblDistance"
        Me.lblDistance.Size = New System.Drawing.Size(6, 13)
        Me.lblDistance.TabIndex = 67
        Me.lblDistance.Text = "0"
        '
        'lblCostPerSeatMile
        '
        Me.lblCostPerSeatMile.Location = New System.Drawing.Point(449, 83)
        Me.lblCostPerSeatMile.Name = "lblCostPerSeatMile"
        Me.lblCostPerSeatMile.Size = New System.Drawing.Size(6, 13)
        Me.lblCostPerSeatMile.TabIndex = 13
        Me.lblCostPerSeatMile.Text = "0"
        '
        'lblSeatMiles
        '
        Me.lblSeatMiles.Location = New System.Drawing.Point(449, 57)
        Me.lblSeatMiles.Name = "lblSeatMiles"
        Me.lblSeatMiles.Size = New System.Drawing.Size(6, 13)
        Me.lblSeatMiles.TabIndex = 12
        Me.lblSeatMiles.Text = "0"
        '
        'lblFuelCost
        '
        Me.lblFuelCost.Location = New System.Drawing.Point(175, 109)
        Me.lblFuelCost.Name = "lblFuelCost"
        Me.lblFuelCost.Size = New System.Drawing.Size(6, 13)
        Me.lblFuelCost.TabIndex = 9
        Me.lblFuelCost.Text = "0"
        '
        'lblFuel
        '
        Me.lblFuel.Location = New System.Drawing.Point(175, 83)
        Me.lblFuel.Name = "lblFuel"
        Me.lblFuel.Size = New System.Drawing.Size(6, 13)
        Me.lblFuel.TabIndex = 8
        Me.lblFuel.Text = "0"
        '
        'LabelControl37
        '
        Me.LabelControl37.Location = New System.Drawing.Point(287, 83)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl37.TabIndex = 6
        Me.LabelControl37.Text = "Cost per Seat Mile (CASM):"
        '
        'LabelControl38
        '
        Me.LabelControl38.Location = New System.Drawing.Point(287, 57)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(130, 13)
        Me.LabelControl38.TabIndex = 5
        Me.LabelControl38.Text = "Available Seat Miles (ASM):"
        '
        'LabelControl39
        '
        Me.LabelControl39.Location = New System.Drawing.Point(13, 109)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl39.TabIndex = 2
        Me.LabelControl39.Text = "Fuel Costs:"
        '
        'LabelControl40
        '
        Me.LabelControl40.Location = New System.Drawing.Point(13, 83)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl40.TabIndex = 1
        Me.LabelControl40.Text = "Est Fuel:"
        '
        'LabelControl41
        '
        Me.LabelControl41.Location = New System.Drawing.Point(13, 31)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl41.TabIndex = 0
        Me.LabelControl41.Text = "Distance:"
        '
        'lblFrom
        '
        Me.lblFrom.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrom.Location = New System.Drawing.Point(94, 61)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(47, 19)
        Me.lblFrom.TabIndex = 98
        Me.lblFrom.Text = "From:"
        '
        'lblTo
        '
        Me.lblTo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo.Location = New System.Drawing.Point(94, 108)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(47, 19)
        Me.lblTo.TabIndex = 99
        Me.lblTo.Text = "From:"
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.txtEstBoardingTime)
        Me.GroupControl6.Controls.Add(Me.Label5)
        Me.GroupControl6.Controls.Add(Me.cboCabinService)
        Me.GroupControl6.Controls.Add(Me.Label1)
        Me.GroupControl6.Controls.Add(Me.lblCabinService)
        Me.GroupControl6.Controls.Add(Me.lblCabinCrew)
        Me.GroupControl6.Controls.Add(Me.LabelControl21)
        Me.GroupControl6.Controls.Add(Me.LabelControl22)
        Me.GroupControl6.Location = New System.Drawing.Point(6, 167)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(308, 197)
        Me.GroupControl6.TabIndex = 100
        Me.GroupControl6.Text = "Ticket Pricing"
        '
        'txtEstBoardingTime
        '
        Me.txtEstBoardingTime.Location = New System.Drawing.Point(187, 149)
        Me.txtEstBoardingTime.Name = "txtEstBoardingTime"
        Me.txtEstBoardingTime.Size = New System.Drawing.Size(102, 20)
        Me.txtEstBoardingTime.TabIndex = 25
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 13)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Estimated Boarding Time:"
        '
        'cboCabinService
        '
        Me.cboCabinService.EditValue = "No Service"
        Me.cboCabinService.Location = New System.Drawing.Point(95, 32)
        Me.cboCabinService.Name = "cboCabinService"
        Me.cboCabinService.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCabinService.Properties.Items.AddRange(New Object() {"No Service", "Purchase Service", "Complementary Service", "Executive Service"})
        Me.cboCabinService.Size = New System.Drawing.Size(194, 20)
        Me.cboCabinService.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Cabin Service:"
        '
        'lblCabinService
        '
        Me.lblCabinService.Location = New System.Drawing.Point(102, 96)
        Me.lblCabinService.Name = "lblCabinService"
        Me.lblCabinService.Size = New System.Drawing.Size(6, 13)
        Me.lblCabinService.TabIndex = 11
        Me.lblCabinService.Text = "0"
        '
        'lblCabinCrew
        '
        Me.lblCabinCrew.Location = New System.Drawing.Point(102, 67)
        Me.lblCabinCrew.Name = "lblCabinCrew"
        Me.lblCabinCrew.Size = New System.Drawing.Size(6, 13)
        Me.lblCabinCrew.TabIndex = 10
        Me.lblCabinCrew.Text = "0"
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(16, 67)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl21.TabIndex = 3
        Me.LabelControl21.Text = "Cabin Crew:"
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(15, 96)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl22.TabIndex = 4
        Me.LabelControl22.Text = "Cabin Service:"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(677, 383)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(155, 44)
        Me.SimpleButton2.TabIndex = 102
        Me.SimpleButton2.Text = "Cancel"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SimpleButton1.Location = New System.Drawing.Point(838, 383)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(155, 44)
        Me.SimpleButton1.TabIndex = 101
        Me.SimpleButton1.Text = "Fly Now"
        '
        'frmPaxMission
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1005, 439)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.lblTo)
        Me.Controls.Add(Me.lblFrom)
        Me.Controls.Add(Me.TimeEdit2)
        Me.Controls.Add(Me.TimeEdit1)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.lblAircraftName)
        Me.Controls.Add(Me.cboFSstart)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.lblToDetail)
        Me.Controls.Add(Me.lblFromDetail)
        Me.Controls.Add(Me.GroupControl8)
        Me.Name = "frmPaxMission"
        Me.Text = "Charter Mission Flight Details"
        CType(Me.TimeEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.cboFSstart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.GroupControl8.PerformLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.txtEstBoardingTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCabinService.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TimeEdit2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEdit1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblTotalSeats As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTotalFare As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAircraftName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboFSstart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblToDetail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFromDetail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblSlotFees As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLandingFees As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDOC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDuration As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDistance As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCostPerSeatMile As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSeatMiles As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFuelCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFuel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFrom As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtEstBoardingTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboCabinService As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCabinService As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCabinCrew As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
