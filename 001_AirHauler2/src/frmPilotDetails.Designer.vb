<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPilotDetails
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPilotDetails))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.lblLastLogin = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.lblLastFlight = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.lblRepairCosts = New DevExpress.XtraEditors.LabelControl()
        Me.lblPaxDelivered = New DevExpress.XtraEditors.LabelControl()
        Me.lblCargoDelivered = New DevExpress.XtraEditors.LabelControl()
        Me.lblPaxFlights = New DevExpress.XtraEditors.LabelControl()
        Me.lblCargoFlights = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.chkCommodDown = New DevExpress.XtraEditors.CheckEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.chkCommodUp = New DevExpress.XtraEditors.CheckEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.chkDonateFunds = New DevExpress.XtraEditors.CheckEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkTransferAircraft = New DevExpress.XtraEditors.CheckEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.chkSellAircraft = New DevExpress.XtraEditors.CheckEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chkBuyAircraft = New DevExpress.XtraEditors.CheckEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkCanPax = New DevExpress.XtraEditors.CheckEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chkAcceptUJ = New DevExpress.XtraEditors.CheckEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkCancelJobs = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUploadJobs = New DevExpress.XtraEditors.CheckEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtRank = New DevExpress.XtraEditors.TextEdit()
        Me.chkRepair = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCash = New DevExpress.XtraEditors.CheckEdit()
        Me.chKAdmin = New DevExpress.XtraEditors.CheckEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.lblJoinDate = New DevExpress.XtraEditors.LabelControl()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.chkCommodDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCommodUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDonateFunds.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTransferAircraft.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSellAircraft.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBuyAircraft.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCanPax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAcceptUJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCancelJobs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUploadJobs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRepair.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chKAdmin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Pilot Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Join Date"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(512, 31)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(103, 25)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "Remove from VA"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(8, 107)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(621, 284)
        Me.XtraTabControl1.TabIndex = 3
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.lblLastLogin)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage1.Controls.Add(Me.lblLastFlight)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage1.Controls.Add(Me.lblRepairCosts)
        Me.XtraTabPage1.Controls.Add(Me.lblPaxDelivered)
        Me.XtraTabPage1.Controls.Add(Me.lblCargoDelivered)
        Me.XtraTabPage1.Controls.Add(Me.lblPaxFlights)
        Me.XtraTabPage1.Controls.Add(Me.lblCargoFlights)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(615, 256)
        Me.XtraTabPage1.Text = "Performance Data"
        '
        'lblLastLogin
        '
        Me.lblLastLogin.Location = New System.Drawing.Point(411, 111)
        Me.lblLastLogin.Name = "lblLastLogin"
        Me.lblLastLogin.Size = New System.Drawing.Size(6, 13)
        Me.lblLastLogin.TabIndex = 13
        Me.lblLastLogin.Text = "0"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(286, 111)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl13.TabIndex = 12
        Me.LabelControl13.Text = "Last Login"
        '
        'lblLastFlight
        '
        Me.lblLastFlight.Location = New System.Drawing.Point(169, 111)
        Me.lblLastFlight.Name = "lblLastFlight"
        Me.lblLastFlight.Size = New System.Drawing.Size(6, 13)
        Me.lblLastFlight.TabIndex = 11
        Me.lblLastFlight.Text = "0"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(17, 111)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl11.TabIndex = 10
        Me.LabelControl11.Text = "Last VA Flight"
        '
        'lblRepairCosts
        '
        Me.lblRepairCosts.Location = New System.Drawing.Point(169, 144)
        Me.lblRepairCosts.Name = "lblRepairCosts"
        Me.lblRepairCosts.Size = New System.Drawing.Size(6, 13)
        Me.lblRepairCosts.TabIndex = 9
        Me.lblRepairCosts.Text = "0"
        '
        'lblPaxDelivered
        '
        Me.lblPaxDelivered.Location = New System.Drawing.Point(411, 54)
        Me.lblPaxDelivered.Name = "lblPaxDelivered"
        Me.lblPaxDelivered.Size = New System.Drawing.Size(6, 13)
        Me.lblPaxDelivered.TabIndex = 8
        Me.lblPaxDelivered.Text = "0"
        '
        'lblCargoDelivered
        '
        Me.lblCargoDelivered.Location = New System.Drawing.Point(411, 26)
        Me.lblCargoDelivered.Name = "lblCargoDelivered"
        Me.lblCargoDelivered.Size = New System.Drawing.Size(6, 13)
        Me.lblCargoDelivered.TabIndex = 7
        Me.lblCargoDelivered.Text = "0"
        '
        'lblPaxFlights
        '
        Me.lblPaxFlights.Location = New System.Drawing.Point(169, 54)
        Me.lblPaxFlights.Name = "lblPaxFlights"
        Me.lblPaxFlights.Size = New System.Drawing.Size(6, 13)
        Me.lblPaxFlights.TabIndex = 6
        Me.lblPaxFlights.Text = "0"
        '
        'lblCargoFlights
        '
        Me.lblCargoFlights.Location = New System.Drawing.Point(169, 26)
        Me.lblCargoFlights.Name = "lblCargoFlights"
        Me.lblCargoFlights.Size = New System.Drawing.Size(6, 13)
        Me.lblCargoFlights.TabIndex = 5
        Me.lblCargoFlights.Text = "0"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(17, 144)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Repair Costs"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(286, 54)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "Pax Delivered"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(286, 26)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl4.TabIndex = 2
        Me.LabelControl4.Text = "Cargo Delivered"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(17, 54)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(106, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Completed Pax Flights"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(17, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(117, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Completed Cargo Flights"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.chkCommodDown)
        Me.XtraTabPage2.Controls.Add(Me.Label15)
        Me.XtraTabPage2.Controls.Add(Me.chkCommodUp)
        Me.XtraTabPage2.Controls.Add(Me.Label16)
        Me.XtraTabPage2.Controls.Add(Me.chkDonateFunds)
        Me.XtraTabPage2.Controls.Add(Me.Label14)
        Me.XtraTabPage2.Controls.Add(Me.chkTransferAircraft)
        Me.XtraTabPage2.Controls.Add(Me.Label13)
        Me.XtraTabPage2.Controls.Add(Me.chkSellAircraft)
        Me.XtraTabPage2.Controls.Add(Me.Label11)
        Me.XtraTabPage2.Controls.Add(Me.chkBuyAircraft)
        Me.XtraTabPage2.Controls.Add(Me.Label12)
        Me.XtraTabPage2.Controls.Add(Me.chkCanPax)
        Me.XtraTabPage2.Controls.Add(Me.Label10)
        Me.XtraTabPage2.Controls.Add(Me.chkAcceptUJ)
        Me.XtraTabPage2.Controls.Add(Me.Label9)
        Me.XtraTabPage2.Controls.Add(Me.chkCancelJobs)
        Me.XtraTabPage2.Controls.Add(Me.chkUploadJobs)
        Me.XtraTabPage2.Controls.Add(Me.Label7)
        Me.XtraTabPage2.Controls.Add(Me.Label8)
        Me.XtraTabPage2.Controls.Add(Me.txtRank)
        Me.XtraTabPage2.Controls.Add(Me.chkRepair)
        Me.XtraTabPage2.Controls.Add(Me.chkCash)
        Me.XtraTabPage2.Controls.Add(Me.chKAdmin)
        Me.XtraTabPage2.Controls.Add(Me.Label6)
        Me.XtraTabPage2.Controls.Add(Me.Label5)
        Me.XtraTabPage2.Controls.Add(Me.Label4)
        Me.XtraTabPage2.Controls.Add(Me.Label3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(615, 256)
        Me.XtraTabPage2.Text = "Permissions"
        '
        'chkCommodDown
        '
        Me.chkCommodDown.Location = New System.Drawing.Point(171, 191)
        Me.chkCommodDown.Name = "chkCommodDown"
        Me.chkCommodDown.Properties.Caption = ""
        Me.chkCommodDown.Size = New System.Drawing.Size(33, 19)
        Me.chkCommodDown.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(17, 194)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(138, 13)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Can Withdraw Commodities"
        '
        'chkCommodUp
        '
        Me.chkCommodUp.Location = New System.Drawing.Point(171, 166)
        Me.chkCommodUp.Name = "chkCommodUp"
        Me.chkCommodUp.Properties.Caption = ""
        Me.chkCommodUp.Size = New System.Drawing.Size(33, 19)
        Me.chkCommodUp.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(18, 169)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(128, 13)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Can Deposit Commodities"
        '
        'chkDonateFunds
        '
        Me.chkDonateFunds.Location = New System.Drawing.Point(171, 99)
        Me.chkDonateFunds.Name = "chkDonateFunds"
        Me.chkDonateFunds.Properties.Caption = ""
        Me.chkDonateFunds.Size = New System.Drawing.Size(33, 19)
        Me.chkDonateFunds.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(18, 102)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 13)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Can Donate Funds"
        '
        'chkTransferAircraft
        '
        Me.chkTransferAircraft.Location = New System.Drawing.Point(573, 99)
        Me.chkTransferAircraft.Name = "chkTransferAircraft"
        Me.chkTransferAircraft.Properties.Caption = ""
        Me.chkTransferAircraft.Size = New System.Drawing.Size(33, 19)
        Me.chkTransferAircraft.TabIndex = 11
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(420, 102)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(109, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Can Transfer Aircraft"
        '
        'chkSellAircraft
        '
        Me.chkSellAircraft.Location = New System.Drawing.Point(573, 73)
        Me.chkSellAircraft.Name = "chkSellAircraft"
        Me.chkSellAircraft.Properties.Caption = ""
        Me.chkSellAircraft.Size = New System.Drawing.Size(33, 19)
        Me.chkSellAircraft.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(419, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 13)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Can Sell Aircraft"
        '
        'chkBuyAircraft
        '
        Me.chkBuyAircraft.Location = New System.Drawing.Point(573, 48)
        Me.chkBuyAircraft.Name = "chkBuyAircraft"
        Me.chkBuyAircraft.Properties.Caption = ""
        Me.chkBuyAircraft.Size = New System.Drawing.Size(33, 19)
        Me.chkBuyAircraft.TabIndex = 9
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(420, 51)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Can Buy Aircraft"
        '
        'chkCanPax
        '
        Me.chkCanPax.Location = New System.Drawing.Point(369, 127)
        Me.chkCanPax.Name = "chkCanPax"
        Me.chkCanPax.Properties.Caption = ""
        Me.chkCanPax.Size = New System.Drawing.Size(33, 19)
        Me.chkCanPax.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(216, 130)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(122, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Can Create Pax Sectors"
        '
        'chkAcceptUJ
        '
        Me.chkAcceptUJ.Location = New System.Drawing.Point(369, 73)
        Me.chkAcceptUJ.Name = "chkAcceptUJ"
        Me.chkAcceptUJ.Properties.Caption = ""
        Me.chkAcceptUJ.Size = New System.Drawing.Size(33, 19)
        Me.chkAcceptUJ.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(215, 76)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(142, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Can Accept WorldWide Jobs"
        '
        'chkCancelJobs
        '
        Me.chkCancelJobs.Location = New System.Drawing.Point(369, 99)
        Me.chkCancelJobs.Name = "chkCancelJobs"
        Me.chkCancelJobs.Properties.Caption = ""
        Me.chkCancelJobs.Size = New System.Drawing.Size(33, 19)
        Me.chkCancelJobs.TabIndex = 7
        '
        'chkUploadJobs
        '
        Me.chkUploadJobs.Location = New System.Drawing.Point(369, 48)
        Me.chkUploadJobs.Name = "chkUploadJobs"
        Me.chkUploadJobs.Properties.Caption = ""
        Me.chkUploadJobs.Size = New System.Drawing.Size(33, 19)
        Me.chkUploadJobs.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(215, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Can Cancel Jobs"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(216, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Can Upload Jobs"
        '
        'txtRank
        '
        Me.txtRank.Location = New System.Drawing.Point(173, 14)
        Me.txtRank.Name = "txtRank"
        Me.txtRank.Size = New System.Drawing.Size(258, 20)
        Me.txtRank.TabIndex = 0
        '
        'chkRepair
        '
        Me.chkRepair.Location = New System.Drawing.Point(171, 127)
        Me.chkRepair.Name = "chkRepair"
        Me.chkRepair.Properties.Caption = ""
        Me.chkRepair.Size = New System.Drawing.Size(33, 19)
        Me.chkRepair.TabIndex = 4
        '
        'chkCash
        '
        Me.chkCash.Location = New System.Drawing.Point(171, 70)
        Me.chkCash.Name = "chkCash"
        Me.chkCash.Properties.Caption = ""
        Me.chkCash.Size = New System.Drawing.Size(33, 19)
        Me.chkCash.TabIndex = 2
        '
        'chKAdmin
        '
        Me.chKAdmin.Location = New System.Drawing.Point(171, 47)
        Me.chKAdmin.Name = "chKAdmin"
        Me.chKAdmin.Properties.Caption = ""
        Me.chKAdmin.Size = New System.Drawing.Size(33, 19)
        Me.chKAdmin.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 130)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Can Repair Aircraft"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Can Withdraw Funds"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Is VA Admin"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Rank"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Location = New System.Drawing.Point(522, 400)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(103, 42)
        Me.SimpleButton2.TabIndex = 4
        Me.SimpleButton2.Text = "Ok"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton3.Location = New System.Drawing.Point(413, 400)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(103, 42)
        Me.SimpleButton3.TabIndex = 5
        Me.SimpleButton3.Text = "Cancel"
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(107, 24)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(6, 13)
        Me.lblName.TabIndex = 6
        Me.lblName.Text = "0"
        '
        'lblJoinDate
        '
        Me.lblJoinDate.Location = New System.Drawing.Point(107, 56)
        Me.lblJoinDate.Name = "lblJoinDate"
        Me.lblJoinDate.Size = New System.Drawing.Size(6, 13)
        Me.lblJoinDate.TabIndex = 7
        Me.lblJoinDate.Text = "0"
        '
        'frmPilotDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(633, 451)
        Me.Controls.Add(Me.lblJoinDate)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPilotDetails"
        Me.Text = "Pilot Details"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.chkCommodDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCommodUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDonateFunds.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTransferAircraft.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSellAircraft.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBuyAircraft.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCanPax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAcceptUJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCancelJobs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUploadJobs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRepair.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chKAdmin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkRepair As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCash As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chKAdmin As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblLastLogin As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLastFlight As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRepairCosts As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPaxDelivered As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCargoDelivered As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPaxFlights As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCargoFlights As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRank As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblJoinDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkCancelJobs As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUploadJobs As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkAcceptUJ As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents chkCanPax As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents chkSellAircraft As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents chkBuyAircraft As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkDonateFunds As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents chkTransferAircraft As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents chkCommodDown As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents chkCommodUp As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
