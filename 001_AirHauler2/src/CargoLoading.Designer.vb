Partial Class CargoLoading
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CargoLoading))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.lblBaseDetails = New DevExpress.XtraEditors.LabelControl
        Me.ListBoxControl1 = New DevExpress.XtraEditors.ListBoxControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.lblOverlandIndicator = New DevExpress.XtraEditors.LabelControl
        Me.lblEmpty = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.lblRampWeight = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.btnTransfer = New DevExpress.XtraEditors.SimpleButton
        Me.chkShowParts = New DevExpress.XtraEditors.CheckEdit
        Me.chkShowVA = New DevExpress.XtraEditors.CheckEdit
        Me.lblCapacity = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.lblAvail = New DevExpress.XtraEditors.LabelControl
        Me.lblOnboard = New DevExpress.XtraEditors.LabelControl
        Me.lblMTOW = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.ListBoxControl2 = New DevExpress.XtraEditors.ListBoxControl
        Me.ctxOnBoard = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DumpCargoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.lblTotalLbs = New DevExpress.XtraEditors.LabelControl
        Me.lblPaxLuggageLbs = New DevExpress.XtraEditors.LabelControl
        Me.lblPaxLbs = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.lblBaseIcao = New DevExpress.XtraEditors.LabelControl
        Me.lblAircraftDesc = New DevExpress.XtraEditors.LabelControl
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.lblTotalFuel = New DevExpress.XtraEditors.LabelControl
        Me.lblDistTo = New DevExpress.XtraEditors.LabelControl
        Me.lblEstrange = New DevExpress.XtraEditors.LabelControl
        Me.lblCurrentFuel = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.lblAvailFuel = New DevExpress.XtraEditors.LabelControl
        Me.lblFuelCost = New DevExpress.XtraEditors.LabelControl
        Me.lblFuelToLoad = New DevExpress.XtraEditors.LabelControl
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.lblSliderUpper = New DevExpress.XtraEditors.LabelControl
        Me.lblSliderLower = New DevExpress.XtraEditors.LabelControl
        Me.trackFuel = New DevExpress.XtraEditors.TrackBarControl
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton
        Me.radioDepot = New DevExpress.XtraEditors.CheckEdit
        Me.radioAirport = New DevExpress.XtraEditors.CheckEdit
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkShowParts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShowVA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListBoxControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxOnBoard.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.trackFuel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackFuel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radioDepot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radioAirport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(9, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(68, 19)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Aircraft:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(10, 48)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(66, 19)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Airfield:"
        '
        'lblBaseDetails
        '
        Me.lblBaseDetails.Location = New System.Drawing.Point(451, 18)
        Me.lblBaseDetails.Name = "lblBaseDetails"
        Me.lblBaseDetails.Size = New System.Drawing.Size(68, 13)
        Me.lblBaseDetails.TabIndex = 2
        Me.lblBaseDetails.Text = "Airfield Details"
        '
        'ListBoxControl1
        '
        Me.ListBoxControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBoxControl1.Location = New System.Drawing.Point(13, 48)
        Me.ListBoxControl1.Name = "ListBoxControl1"
        Me.ListBoxControl1.Size = New System.Drawing.Size(336, 114)
        Me.ListBoxControl1.TabIndex = 3
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.lblOverlandIndicator)
        Me.GroupControl1.Controls.Add(Me.lblEmpty)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.lblRampWeight)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.btnTransfer)
        Me.GroupControl1.Controls.Add(Me.chkShowParts)
        Me.GroupControl1.Controls.Add(Me.chkShowVA)
        Me.GroupControl1.Controls.Add(Me.lblCapacity)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.lblAvail)
        Me.GroupControl1.Controls.Add(Me.lblOnboard)
        Me.GroupControl1.Controls.Add(Me.lblMTOW)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.SimpleButton3)
        Me.GroupControl1.Controls.Add(Me.SimpleButton2)
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.ListBoxControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.ListBoxControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(10, 146)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(807, 270)
        Me.GroupControl1.TabIndex = 4
        Me.GroupControl1.Text = "Cargo Loading"
        '
        'lblOverlandIndicator
        '
        Me.lblOverlandIndicator.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOverlandIndicator.Appearance.Options.UseForeColor = True
        Me.lblOverlandIndicator.Location = New System.Drawing.Point(477, 241)
        Me.lblOverlandIndicator.Name = "lblOverlandIndicator"
        Me.lblOverlandIndicator.Size = New System.Drawing.Size(157, 13)
        Me.lblOverlandIndicator.TabIndex = 33
        Me.lblOverlandIndicator.Text = "Overland Transport Available to:"
        Me.lblOverlandIndicator.Visible = False
        '
        'lblEmpty
        '
        Me.lblEmpty.Location = New System.Drawing.Point(151, 241)
        Me.lblEmpty.Name = "lblEmpty"
        Me.lblEmpty.Size = New System.Drawing.Size(72, 13)
        Me.lblEmpty.TabIndex = 32
        Me.lblEmpty.Text = "LabelControl12"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(13, 241)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl10.TabIndex = 31
        Me.LabelControl10.Text = "Empty Weight:"
        '
        'lblRampWeight
        '
        Me.lblRampWeight.Location = New System.Drawing.Point(151, 218)
        Me.lblRampWeight.Name = "lblRampWeight"
        Me.lblRampWeight.Size = New System.Drawing.Size(72, 13)
        Me.lblRampWeight.TabIndex = 30
        Me.lblRampWeight.Text = "LabelControl12"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(13, 218)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl3.TabIndex = 29
        Me.LabelControl3.Text = "Ramp Weight:"
        '
        'btnTransfer
        '
        Me.btnTransfer.Location = New System.Drawing.Point(366, 144)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(83, 26)
        Me.btnTransfer.TabIndex = 28
        Me.btnTransfer.Text = "< Transfer"
        Me.btnTransfer.Visible = False
        '
        'chkShowParts
        '
        Me.chkShowParts.EditValue = True
        Me.chkShowParts.Location = New System.Drawing.Point(274, 25)
        Me.chkShowParts.Name = "chkShowParts"
        Me.chkShowParts.Properties.Caption = "Show Parts"
        Me.chkShowParts.Size = New System.Drawing.Size(84, 19)
        Me.chkShowParts.TabIndex = 27
        '
        'chkShowVA
        '
        Me.chkShowVA.EditValue = True
        Me.chkShowVA.Location = New System.Drawing.Point(157, 26)
        Me.chkShowVA.Name = "chkShowVA"
        Me.chkShowVA.Properties.Caption = "Show VA Cargo"
        Me.chkShowVA.Size = New System.Drawing.Size(102, 19)
        Me.chkShowVA.TabIndex = 26
        '
        'lblCapacity
        '
        Me.lblCapacity.Location = New System.Drawing.Point(151, 195)
        Me.lblCapacity.Name = "lblCapacity"
        Me.lblCapacity.Size = New System.Drawing.Size(72, 13)
        Me.lblCapacity.TabIndex = 17
        Me.lblCapacity.Text = "LabelControl12"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(13, 195)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(123, 13)
        Me.LabelControl13.TabIndex = 16
        Me.LabelControl13.Text = "Max Capacity (Zero fuel):"
        '
        'lblAvail
        '
        Me.lblAvail.Location = New System.Drawing.Point(596, 195)
        Me.lblAvail.Name = "lblAvail"
        Me.lblAvail.Size = New System.Drawing.Size(72, 13)
        Me.lblAvail.TabIndex = 15
        Me.lblAvail.Text = "LabelControl12"
        '
        'lblOnboard
        '
        Me.lblOnboard.Location = New System.Drawing.Point(596, 172)
        Me.lblOnboard.Name = "lblOnboard"
        Me.lblOnboard.Size = New System.Drawing.Size(72, 13)
        Me.lblOnboard.TabIndex = 14
        Me.lblOnboard.Text = "LabelControl12"
        '
        'lblMTOW
        '
        Me.lblMTOW.Location = New System.Drawing.Point(151, 172)
        Me.lblMTOW.Name = "lblMTOW"
        Me.lblMTOW.Size = New System.Drawing.Size(72, 13)
        Me.lblMTOW.TabIndex = 13
        Me.lblMTOW.Text = "LabelControl12"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(477, 195)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl8.TabIndex = 12
        Me.LabelControl8.Text = "Avail Capacity:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(478, 172)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl7.TabIndex = 11
        Me.LabelControl7.Text = "Onboard:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(13, 172)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl6.TabIndex = 10
        Me.LabelControl6.Text = "MTOW:"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(366, 80)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(83, 26)
        Me.SimpleButton3.TabIndex = 9
        Me.SimpleButton3.Text = "Part Load >"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(366, 112)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(83, 26)
        Me.SimpleButton2.TabIndex = 8
        Me.SimpleButton2.Text = "< Unload"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(366, 48)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(83, 26)
        Me.SimpleButton1.TabIndex = 7
        Me.SimpleButton1.Text = "Load >"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(478, 29)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl5.TabIndex = 6
        Me.LabelControl5.Text = "On Board"
        '
        'ListBoxControl2
        '
        Me.ListBoxControl2.ContextMenuStrip = Me.ctxOnBoard
        Me.ListBoxControl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBoxControl2.Location = New System.Drawing.Point(478, 48)
        Me.ListBoxControl2.Name = "ListBoxControl2"
        Me.ListBoxControl2.Size = New System.Drawing.Size(315, 114)
        Me.ListBoxControl2.TabIndex = 5
        '
        'ctxOnBoard
        '
        Me.ctxOnBoard.ImageScalingSize = New System.Drawing.Size(18, 18)
        Me.ctxOnBoard.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DumpCargoToolStripMenuItem})
        Me.ctxOnBoard.Name = "ctxOnBoard"
        Me.ctxOnBoard.Size = New System.Drawing.Size(146, 26)
        '
        'DumpCargoToolStripMenuItem
        '
        Me.DumpCargoToolStripMenuItem.Name = "DumpCargoToolStripMenuItem"
        Me.DumpCargoToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.DumpCargoToolStripMenuItem.Text = "Dump Cargo!"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(13, 29)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "Available to Load"
        '
        'lblTotalLbs
        '
        Me.lblTotalLbs.Location = New System.Drawing.Point(446, 34)
        Me.lblTotalLbs.Name = "lblTotalLbs"
        Me.lblTotalLbs.Size = New System.Drawing.Size(22, 13)
        Me.lblTotalLbs.TabIndex = 24
        Me.lblTotalLbs.Text = "0 lbs"
        '
        'lblPaxLuggageLbs
        '
        Me.lblPaxLuggageLbs.Location = New System.Drawing.Point(274, 34)
        Me.lblPaxLuggageLbs.Name = "lblPaxLuggageLbs"
        Me.lblPaxLuggageLbs.Size = New System.Drawing.Size(22, 13)
        Me.lblPaxLuggageLbs.TabIndex = 23
        Me.lblPaxLuggageLbs.Text = "0 lbs"
        '
        'lblPaxLbs
        '
        Me.lblPaxLbs.Location = New System.Drawing.Point(87, 34)
        Me.lblPaxLbs.Name = "lblPaxLbs"
        Me.lblPaxLbs.Size = New System.Drawing.Size(22, 13)
        Me.lblPaxLbs.TabIndex = 22
        Me.lblPaxLbs.Text = "0 lbs"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(214, 34)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl17.TabIndex = 21
        Me.LabelControl17.Text = "Luggage:"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(400, 34)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl16.TabIndex = 20
        Me.LabelControl16.Text = "Total:"
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(13, 34)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl15.TabIndex = 19
        Me.LabelControl15.Text = "Passengers:"
        '
        'lblBaseIcao
        '
        Me.lblBaseIcao.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseIcao.Appearance.Options.UseFont = True
        Me.lblBaseIcao.Location = New System.Drawing.Point(97, 48)
        Me.lblBaseIcao.Name = "lblBaseIcao"
        Me.lblBaseIcao.Size = New System.Drawing.Size(42, 19)
        Me.lblBaseIcao.TabIndex = 6
        Me.lblBaseIcao.Text = "ICAO"
        '
        'lblAircraftDesc
        '
        Me.lblAircraftDesc.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAircraftDesc.Appearance.Options.UseFont = True
        Me.lblAircraftDesc.Location = New System.Drawing.Point(97, 12)
        Me.lblAircraftDesc.Name = "lblAircraftDesc"
        Me.lblAircraftDesc.Size = New System.Drawing.Size(159, 19)
        Me.lblAircraftDesc.TabIndex = 5
        Me.lblAircraftDesc.Text = "Aircraft Description"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.Location = New System.Drawing.Point(707, 590)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(108, 44)
        Me.SimpleButton4.TabIndex = 7
        Me.SimpleButton4.Text = "Ok"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.lblTotalFuel)
        Me.GroupControl2.Controls.Add(Me.lblDistTo)
        Me.GroupControl2.Controls.Add(Me.lblEstrange)
        Me.GroupControl2.Controls.Add(Me.lblCurrentFuel)
        Me.GroupControl2.Controls.Add(Me.LabelControl14)
        Me.GroupControl2.Controls.Add(Me.lblAvailFuel)
        Me.GroupControl2.Controls.Add(Me.lblFuelCost)
        Me.GroupControl2.Controls.Add(Me.lblFuelToLoad)
        Me.GroupControl2.Controls.Add(Me.SimpleButton7)
        Me.GroupControl2.Controls.Add(Me.LabelControl11)
        Me.GroupControl2.Controls.Add(Me.lblSliderUpper)
        Me.GroupControl2.Controls.Add(Me.lblSliderLower)
        Me.GroupControl2.Controls.Add(Me.trackFuel)
        Me.GroupControl2.Controls.Add(Me.SimpleButton6)
        Me.GroupControl2.Controls.Add(Me.radioDepot)
        Me.GroupControl2.Controls.Add(Me.radioAirport)
        Me.GroupControl2.Location = New System.Drawing.Point(10, 422)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(807, 162)
        Me.GroupControl2.TabIndex = 9
        Me.GroupControl2.Text = "Fuel Loading"
        '
        'lblTotalFuel
        '
        Me.lblTotalFuel.Appearance.Options.UseTextOptions = True
        Me.lblTotalFuel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTotalFuel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTotalFuel.Location = New System.Drawing.Point(226, 117)
        Me.lblTotalFuel.Name = "lblTotalFuel"
        Me.lblTotalFuel.Size = New System.Drawing.Size(376, 16)
        Me.lblTotalFuel.TabIndex = 16
        Me.lblTotalFuel.Text = "Total Fuel:"
        '
        'lblDistTo
        '
        Me.lblDistTo.Appearance.Options.UseTextOptions = True
        Me.lblDistTo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblDistTo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDistTo.Location = New System.Drawing.Point(239, 139)
        Me.lblDistTo.Name = "lblDistTo"
        Me.lblDistTo.Size = New System.Drawing.Size(351, 16)
        Me.lblDistTo.TabIndex = 15
        Me.lblDistTo.Text = "Distance: "
        '
        'lblEstrange
        '
        Me.lblEstrange.Appearance.Options.UseTextOptions = True
        Me.lblEstrange.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstrange.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstrange.Location = New System.Drawing.Point(316, 95)
        Me.lblEstrange.Name = "lblEstrange"
        Me.lblEstrange.Size = New System.Drawing.Size(193, 16)
        Me.lblEstrange.TabIndex = 14
        Me.lblEstrange.Text = "Estimated Range: 0 NM"
        '
        'lblCurrentFuel
        '
        Me.lblCurrentFuel.Location = New System.Drawing.Point(182, 76)
        Me.lblCurrentFuel.Name = "lblCurrentFuel"
        Me.lblCurrentFuel.Size = New System.Drawing.Size(22, 13)
        Me.lblCurrentFuel.TabIndex = 13
        Me.lblCurrentFuel.Text = "0 lbs"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(121, 76)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl14.TabIndex = 12
        Me.LabelControl14.Text = "Onboard:"
        '
        'lblAvailFuel
        '
        Me.lblAvailFuel.Appearance.Options.UseTextOptions = True
        Me.lblAvailFuel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblAvailFuel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAvailFuel.Location = New System.Drawing.Point(209, 29)
        Me.lblAvailFuel.Name = "lblAvailFuel"
        Me.lblAvailFuel.Size = New System.Drawing.Size(409, 16)
        Me.lblAvailFuel.TabIndex = 11
        Me.lblAvailFuel.Text = "Available:"
        '
        'lblFuelCost
        '
        Me.lblFuelCost.Location = New System.Drawing.Point(717, 76)
        Me.lblFuelCost.Name = "lblFuelCost"
        Me.lblFuelCost.Size = New System.Drawing.Size(22, 13)
        Me.lblFuelCost.TabIndex = 10
        Me.lblFuelCost.Text = "0 lbs"
        '
        'lblFuelToLoad
        '
        Me.lblFuelToLoad.Appearance.Options.UseTextOptions = True
        Me.lblFuelToLoad.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFuelToLoad.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFuelToLoad.Location = New System.Drawing.Point(251, 76)
        Me.lblFuelToLoad.Name = "lblFuelToLoad"
        Me.lblFuelToLoad.Size = New System.Drawing.Size(328, 13)
        Me.lblFuelToLoad.TabIndex = 9
        Me.lblFuelToLoad.Text = "Amount to Load: 0 Lbs"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Location = New System.Drawing.Point(629, 121)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(164, 22)
        Me.SimpleButton7.TabIndex = 8
        Me.SimpleButton7.Text = "Offload Fuel (from tanks only)"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(685, 76)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl11.TabIndex = 7
        Me.LabelControl11.Text = "Cost:"
        '
        'lblSliderUpper
        '
        Me.lblSliderUpper.Appearance.Options.UseTextOptions = True
        Me.lblSliderUpper.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSliderUpper.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSliderUpper.Location = New System.Drawing.Point(629, 29)
        Me.lblSliderUpper.Name = "lblSliderUpper"
        Me.lblSliderUpper.Size = New System.Drawing.Size(164, 16)
        Me.lblSliderUpper.TabIndex = 5
        Me.lblSliderUpper.Text = "Max"
        '
        'lblSliderLower
        '
        Me.lblSliderLower.Location = New System.Drawing.Point(126, 32)
        Me.lblSliderLower.Name = "lblSliderLower"
        Me.lblSliderLower.Size = New System.Drawing.Size(22, 13)
        Me.lblSliderLower.TabIndex = 4
        Me.lblSliderLower.Text = "Zero"
        '
        'trackFuel
        '
        Me.trackFuel.EditValue = Nothing
        Me.trackFuel.Location = New System.Drawing.Point(173, 44)
        Me.trackFuel.Name = "trackFuel"
        Me.trackFuel.Properties.LargeChange = 1
        Me.trackFuel.Properties.Maximum = 1000
        Me.trackFuel.Properties.TickFrequency = 1000
        Me.trackFuel.Size = New System.Drawing.Size(547, 45)
        Me.trackFuel.TabIndex = 3
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Location = New System.Drawing.Point(13, 121)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(164, 22)
        Me.SimpleButton6.TabIndex = 2
        Me.SimpleButton6.Text = "Load onto Aircraft (Ferry)"
        '
        'radioDepot
        '
        Me.radioDepot.Location = New System.Drawing.Point(11, 60)
        Me.radioDepot.Name = "radioDepot"
        Me.radioDepot.Properties.Caption = "From Depot"
        Me.radioDepot.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.radioDepot.Properties.RadioGroupIndex = 1
        Me.radioDepot.Size = New System.Drawing.Size(104, 19)
        Me.radioDepot.TabIndex = 1
        Me.radioDepot.TabStop = False
        '
        'radioAirport
        '
        Me.radioAirport.EditValue = True
        Me.radioAirport.Location = New System.Drawing.Point(11, 35)
        Me.radioAirport.Name = "radioAirport"
        Me.radioAirport.Properties.Caption = "From Airport"
        Me.radioAirport.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.radioAirport.Properties.RadioGroupIndex = 1
        Me.radioAirport.Size = New System.Drawing.Size(104, 19)
        Me.radioAirport.TabIndex = 0
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton5.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton5.Location = New System.Drawing.Point(9, 590)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(108, 44)
        Me.SimpleButton5.TabIndex = 10
        Me.SimpleButton5.Text = "Close"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.SimpleButton8)
        Me.GroupControl3.Controls.Add(Me.lblTotalLbs)
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Controls.Add(Me.lblPaxLuggageLbs)
        Me.GroupControl3.Controls.Add(Me.LabelControl16)
        Me.GroupControl3.Controls.Add(Me.lblPaxLbs)
        Me.GroupControl3.Controls.Add(Me.LabelControl17)
        Me.GroupControl3.Location = New System.Drawing.Point(10, 86)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(808, 58)
        Me.GroupControl3.TabIndex = 11
        Me.GroupControl3.Text = "Passengers && Luggage"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton8.Location = New System.Drawing.Point(746, 23)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(57, 31)
        Me.SimpleButton8.TabIndex = 25
        Me.SimpleButton8.Text = "Details"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton9.Location = New System.Drawing.Point(349, 615)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(149, 19)
        Me.SimpleButton9.TabIndex = 12
        Me.SimpleButton9.Text = "Send to SimBrief"
        '
        'CargoLoading
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(827, 646)
        Me.Controls.Add(Me.SimpleButton9)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.lblBaseIcao)
        Me.Controls.Add(Me.lblAircraftDesc)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.lblBaseDetails)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CargoLoading"
        Me.Text = "Cargo Loading"
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.chkShowParts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShowVA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListBoxControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxOnBoard.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.trackFuel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackFuel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radioDepot.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radioAirport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
