<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptionsForm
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
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabSim = New DevExpress.XtraTab.XtraTabPage()
        Me.tabMap = New DevExpress.XtraTab.XtraTabPage()
        Me.tabJobs = New DevExpress.XtraTab.XtraTabPage()
        Me.tabFlight = New DevExpress.XtraTab.XtraTabPage()
        Me.tabGeneral = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboFSVer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFSPath = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOverridePath = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFLTOverridePath = New DevExpress.XtraEditors.TextEdit()
        Me.chkUseAltExe = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPreventFlightLoad = New DevExpress.XtraEditors.CheckEdit()
        Me.chkLoadFLTFromPath = New DevExpress.XtraEditors.CheckEdit()
        Me.chkShowFSTraffic = New DevExpress.XtraEditors.CheckEdit()
        Me.chkXPResume = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMFSMenu = New DevExpress.XtraEditors.CheckEdit()
        Me.chkWideFS = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustomIP = New DevExpress.XtraEditors.CheckEdit()
        Me.txtCustomIP = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHotkey1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHotkey2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cboMapProvider = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.cboLineColour = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.spinLineWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.cboLineStyle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.cboLineInboundColour = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.spinLineInboundWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.cboLineInboundStyle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.cboHighlightColour = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.spinHighlightWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.cboHighlightStyle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.cboAcceptedColour = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.spinAcceptedWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.cboAcceptedStyle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.cboBaseToBaseColour = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.spinBaseToBaseWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.cboBaseToBaseStyle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPaxSectorColour = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.spinPaxSectorWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.cboPaxSectorStyle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.cboMissionColour = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.spinMissionWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.cboMissionStyle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.cboDefaultStyle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtZoomLOD = New DevExpress.XtraEditors.TextEdit()
        Me.chkZoomButtons = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNavVOR = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNavNDB = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNavWAY = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.spinJobDistance = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.spinJobSize = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.spinJobNumToGen = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.spinJobAirport = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.spinJobAirportLow = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.spinJobBaseToBase = New DevExpress.XtraEditors.SpinEdit()
        Me.chkUseAllFleet = New DevExpress.XtraEditors.CheckEdit()
        Me.chkIgnoreWater = New DevExpress.XtraEditors.CheckEdit()
        Me.chkGPWS = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPreventCabin = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPax48 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPreventBoard = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPreventMsg = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFuelBurn = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPreventPayload = New DevExpress.XtraEditors.CheckEdit()
        Me.chkGenerateWeather = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUploadRadar = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUseJACharts = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSpeech = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.spinMasterVolume = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.cboSBUnit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkUSDates = New DevExpress.XtraEditors.CheckEdit()
        Me.chkOfficeCheck = New DevExpress.XtraEditors.CheckEdit()
        Me.chkOfficeHide = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVAURL = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabSim.SuspendLayout()
        Me.tabMap.SuspendLayout()
        Me.tabJobs.SuspendLayout()
        Me.tabFlight.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.cboFSVer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFSPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverridePath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFLTOverridePath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseAltExe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPreventFlightLoad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLoadFLTFromPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShowFSTraffic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkXPResume.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMFSMenu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkWideFS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomIP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomIP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHotkey1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHotkey2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMapProvider.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLineColour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinLineWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLineStyle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLineInboundColour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinLineInboundWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLineInboundStyle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboHighlightColour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinHighlightWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboHighlightStyle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAcceptedColour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinAcceptedWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAcceptedStyle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBaseToBaseColour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinBaseToBaseWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBaseToBaseStyle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPaxSectorColour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinPaxSectorWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPaxSectorStyle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMissionColour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinMissionWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMissionStyle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDefaultStyle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZoomLOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZoomButtons.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNavVOR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNavNDB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNavWAY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinJobDistance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinJobSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinJobNumToGen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinJobAirport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinJobAirportLow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinJobBaseToBase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseAllFleet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIgnoreWater.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGPWS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPreventCabin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPax48.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPreventBoard.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPreventMsg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFuelBurn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPreventPayload.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGenerateWeather.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUploadRadar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseJACharts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSpeech.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinMasterVolume.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSBUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUSDates.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOfficeCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOfficeHide.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVAURL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabSim, Me.tabMap, Me.tabJobs, Me.tabFlight, Me.tabGeneral})
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 12)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabSim
        Me.XtraTabControl1.Size = New System.Drawing.Size(600, 420)
        Me.XtraTabControl1.TabIndex = 0
        '
        'tabSim
        '
        Me.tabSim.Controls.Add(Me.txtHotkey2)
        Me.tabSim.Controls.Add(Me.LabelControl6)
        Me.tabSim.Controls.Add(Me.txtHotkey1)
        Me.tabSim.Controls.Add(Me.LabelControl5)
        Me.tabSim.Controls.Add(Me.txtCustomIP)
        Me.tabSim.Controls.Add(Me.chkCustomIP)
        Me.tabSim.Controls.Add(Me.chkWideFS)
        Me.tabSim.Controls.Add(Me.chkMFSMenu)
        Me.tabSim.Controls.Add(Me.chkXPResume)
        Me.tabSim.Controls.Add(Me.chkShowFSTraffic)
        Me.tabSim.Controls.Add(Me.chkLoadFLTFromPath)
        Me.tabSim.Controls.Add(Me.chkPreventFlightLoad)
        Me.tabSim.Controls.Add(Me.chkUseAltExe)
        Me.tabSim.Controls.Add(Me.txtFLTOverridePath)
        Me.tabSim.Controls.Add(Me.LabelControl4)
        Me.tabSim.Controls.Add(Me.txtOverridePath)
        Me.tabSim.Controls.Add(Me.LabelControl3)
        Me.tabSim.Controls.Add(Me.txtFSPath)
        Me.tabSim.Controls.Add(Me.LabelControl2)
        Me.tabSim.Controls.Add(Me.cboFSVer)
        Me.tabSim.Controls.Add(Me.LabelControl1)
        Me.tabSim.Name = "tabSim"
        Me.tabSim.Size = New System.Drawing.Size(594, 392)
        Me.tabSim.Text = "Simulator"
        '
        'tabMap
        '
        Me.tabMap.Controls.Add(Me.chkNavWAY)
        Me.tabMap.Controls.Add(Me.chkNavNDB)
        Me.tabMap.Controls.Add(Me.chkNavVOR)
        Me.tabMap.Controls.Add(Me.chkZoomButtons)
        Me.tabMap.Controls.Add(Me.txtZoomLOD)
        Me.tabMap.Controls.Add(Me.LabelControl19)
        Me.tabMap.Controls.Add(Me.cboDefaultStyle)
        Me.tabMap.Controls.Add(Me.LabelControl18)
        Me.tabMap.Controls.Add(Me.cboMissionStyle)
        Me.tabMap.Controls.Add(Me.spinMissionWidth)
        Me.tabMap.Controls.Add(Me.cboMissionColour)
        Me.tabMap.Controls.Add(Me.LabelControl17)
        Me.tabMap.Controls.Add(Me.cboPaxSectorStyle)
        Me.tabMap.Controls.Add(Me.spinPaxSectorWidth)
        Me.tabMap.Controls.Add(Me.cboPaxSectorColour)
        Me.tabMap.Controls.Add(Me.LabelControl16)
        Me.tabMap.Controls.Add(Me.cboBaseToBaseStyle)
        Me.tabMap.Controls.Add(Me.spinBaseToBaseWidth)
        Me.tabMap.Controls.Add(Me.cboBaseToBaseColour)
        Me.tabMap.Controls.Add(Me.LabelControl15)
        Me.tabMap.Controls.Add(Me.cboAcceptedStyle)
        Me.tabMap.Controls.Add(Me.spinAcceptedWidth)
        Me.tabMap.Controls.Add(Me.cboAcceptedColour)
        Me.tabMap.Controls.Add(Me.LabelControl14)
        Me.tabMap.Controls.Add(Me.cboHighlightStyle)
        Me.tabMap.Controls.Add(Me.spinHighlightWidth)
        Me.tabMap.Controls.Add(Me.cboHighlightColour)
        Me.tabMap.Controls.Add(Me.LabelControl13)
        Me.tabMap.Controls.Add(Me.cboLineInboundStyle)
        Me.tabMap.Controls.Add(Me.spinLineInboundWidth)
        Me.tabMap.Controls.Add(Me.cboLineInboundColour)
        Me.tabMap.Controls.Add(Me.LabelControl12)
        Me.tabMap.Controls.Add(Me.cboLineStyle)
        Me.tabMap.Controls.Add(Me.spinLineWidth)
        Me.tabMap.Controls.Add(Me.cboLineColour)
        Me.tabMap.Controls.Add(Me.LabelControl11)
        Me.tabMap.Controls.Add(Me.LabelControl10)
        Me.tabMap.Controls.Add(Me.LabelControl9)
        Me.tabMap.Controls.Add(Me.LabelControl8)
        Me.tabMap.Controls.Add(Me.cboMapProvider)
        Me.tabMap.Controls.Add(Me.LabelControl7)
        Me.tabMap.Name = "tabMap"
        Me.tabMap.Size = New System.Drawing.Size(594, 392)
        Me.tabMap.Text = "Map"
        '
        'tabJobs
        '
        Me.tabJobs.Controls.Add(Me.chkIgnoreWater)
        Me.tabJobs.Controls.Add(Me.chkUseAllFleet)
        Me.tabJobs.Controls.Add(Me.spinJobBaseToBase)
        Me.tabJobs.Controls.Add(Me.LabelControl25)
        Me.tabJobs.Controls.Add(Me.spinJobAirportLow)
        Me.tabJobs.Controls.Add(Me.LabelControl24)
        Me.tabJobs.Controls.Add(Me.spinJobAirport)
        Me.tabJobs.Controls.Add(Me.LabelControl23)
        Me.tabJobs.Controls.Add(Me.spinJobNumToGen)
        Me.tabJobs.Controls.Add(Me.LabelControl22)
        Me.tabJobs.Controls.Add(Me.spinJobSize)
        Me.tabJobs.Controls.Add(Me.LabelControl21)
        Me.tabJobs.Controls.Add(Me.spinJobDistance)
        Me.tabJobs.Controls.Add(Me.LabelControl20)
        Me.tabJobs.Name = "tabJobs"
        Me.tabJobs.Size = New System.Drawing.Size(594, 392)
        Me.tabJobs.Text = "Job Generation"
        '
        'tabFlight
        '
        Me.tabFlight.Controls.Add(Me.cboSBUnit)
        Me.tabFlight.Controls.Add(Me.LabelControl27)
        Me.tabFlight.Controls.Add(Me.spinMasterVolume)
        Me.tabFlight.Controls.Add(Me.LabelControl26)
        Me.tabFlight.Controls.Add(Me.chkSpeech)
        Me.tabFlight.Controls.Add(Me.chkUseJACharts)
        Me.tabFlight.Controls.Add(Me.chkUploadRadar)
        Me.tabFlight.Controls.Add(Me.chkGenerateWeather)
        Me.tabFlight.Controls.Add(Me.chkPreventPayload)
        Me.tabFlight.Controls.Add(Me.chkFuelBurn)
        Me.tabFlight.Controls.Add(Me.chkPreventMsg)
        Me.tabFlight.Controls.Add(Me.chkPreventBoard)
        Me.tabFlight.Controls.Add(Me.chkPax48)
        Me.tabFlight.Controls.Add(Me.chkPreventCabin)
        Me.tabFlight.Controls.Add(Me.chkGPWS)
        Me.tabFlight.Name = "tabFlight"
        Me.tabFlight.Size = New System.Drawing.Size(594, 392)
        Me.tabFlight.Text = "Flight"
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.txtVAURL)
        Me.tabGeneral.Controls.Add(Me.LabelControl28)
        Me.tabGeneral.Controls.Add(Me.chkOfficeHide)
        Me.tabGeneral.Controls.Add(Me.chkOfficeCheck)
        Me.tabGeneral.Controls.Add(Me.chkUSDates)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(594, 392)
        Me.tabGeneral.Text = "General"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(15, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Sim Version:"
        '
        'cboFSVer
        '
        Me.cboFSVer.Location = New System.Drawing.Point(160, 15)
        Me.cboFSVer.Name = "cboFSVer"
        Me.cboFSVer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFSVer.Properties.Items.AddRange(New Object() {"X", "X:SE", "P3D", "P3D2", "P3D3", "P3D4", "XP"})
        Me.cboFSVer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboFSVer.Size = New System.Drawing.Size(150, 20)
        Me.cboFSVer.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(15, 48)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Sim Path:"
        '
        'txtFSPath
        '
        Me.txtFSPath.Location = New System.Drawing.Point(160, 45)
        Me.txtFSPath.Name = "txtFSPath"
        Me.txtFSPath.Size = New System.Drawing.Size(410, 20)
        Me.txtFSPath.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(15, 78)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Override Path:"
        '
        'txtOverridePath
        '
        Me.txtOverridePath.Location = New System.Drawing.Point(160, 75)
        Me.txtOverridePath.Name = "txtOverridePath"
        Me.txtOverridePath.Size = New System.Drawing.Size(410, 20)
        Me.txtOverridePath.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(15, 108)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "Flight File Path:"
        '
        'txtFLTOverridePath
        '
        Me.txtFLTOverridePath.Location = New System.Drawing.Point(160, 105)
        Me.txtFLTOverridePath.Name = "txtFLTOverridePath"
        Me.txtFLTOverridePath.Size = New System.Drawing.Size(410, 20)
        Me.txtFLTOverridePath.TabIndex = 8
        '
        'chkUseAltExe
        '
        Me.chkUseAltExe.Location = New System.Drawing.Point(13, 135)
        Me.chkUseAltExe.Name = "chkUseAltExe"
        Me.chkUseAltExe.Properties.Caption = "Use alternative sim program"
        Me.chkUseAltExe.Size = New System.Drawing.Size(400, 19)
        Me.chkUseAltExe.TabIndex = 9
        '
        'chkPreventFlightLoad
        '
        Me.chkPreventFlightLoad.Location = New System.Drawing.Point(13, 160)
        Me.chkPreventFlightLoad.Name = "chkPreventFlightLoad"
        Me.chkPreventFlightLoad.Properties.Caption = "Prevent loading flights through SimConnect (WideFS)"
        Me.chkPreventFlightLoad.Size = New System.Drawing.Size(400, 19)
        Me.chkPreventFlightLoad.TabIndex = 10
        '
        'chkLoadFLTFromPath
        '
        Me.chkLoadFLTFromPath.Location = New System.Drawing.Point(13, 185)
        Me.chkLoadFLTFromPath.Name = "chkLoadFLTFromPath"
        Me.chkLoadFLTFromPath.Properties.Caption = "Load flight files from path"
        Me.chkLoadFLTFromPath.Size = New System.Drawing.Size(400, 19)
        Me.chkLoadFLTFromPath.TabIndex = 11
        '
        'chkShowFSTraffic
        '
        Me.chkShowFSTraffic.Location = New System.Drawing.Point(13, 210)
        Me.chkShowFSTraffic.Name = "chkShowFSTraffic"
        Me.chkShowFSTraffic.Properties.Caption = "Show company aircraft as sim traffic"
        Me.chkShowFSTraffic.Size = New System.Drawing.Size(400, 19)
        Me.chkShowFSTraffic.TabIndex = 12
        '
        'chkXPResume
        '
        Me.chkXPResume.Location = New System.Drawing.Point(13, 235)
        Me.chkXPResume.Name = "chkXPResume"
        Me.chkXPResume.Properties.Caption = "Resume X-Plane flights"
        Me.chkXPResume.Size = New System.Drawing.Size(400, 19)
        Me.chkXPResume.TabIndex = 13
        '
        'chkMFSMenu
        '
        Me.chkMFSMenu.Location = New System.Drawing.Point(13, 260)
        Me.chkMFSMenu.Name = "chkMFSMenu"
        Me.chkMFSMenu.Properties.Caption = "MFS style menu"
        Me.chkMFSMenu.Size = New System.Drawing.Size(400, 19)
        Me.chkMFSMenu.TabIndex = 14
        '
        'chkWideFS
        '
        Me.chkWideFS.Location = New System.Drawing.Point(13, 285)
        Me.chkWideFS.Name = "chkWideFS"
        Me.chkWideFS.Properties.Caption = "WideFS (sim on another computer)"
        Me.chkWideFS.Size = New System.Drawing.Size(400, 19)
        Me.chkWideFS.TabIndex = 15
        '
        'chkCustomIP
        '
        Me.chkCustomIP.Location = New System.Drawing.Point(13, 310)
        Me.chkCustomIP.Name = "chkCustomIP"
        Me.chkCustomIP.Properties.Caption = "Use custom IP:"
        Me.chkCustomIP.Size = New System.Drawing.Size(140, 19)
        Me.chkCustomIP.TabIndex = 16
        '
        'txtCustomIP
        '
        Me.txtCustomIP.Location = New System.Drawing.Point(160, 310)
        Me.txtCustomIP.Name = "txtCustomIP"
        Me.txtCustomIP.Size = New System.Drawing.Size(150, 20)
        Me.txtCustomIP.TabIndex = 17
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(15, 343)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.TabIndex = 18
        Me.LabelControl5.Text = "Tracker Hotkey:"
        '
        'txtHotkey1
        '
        Me.txtHotkey1.Location = New System.Drawing.Point(160, 340)
        Me.txtHotkey1.Name = "txtHotkey1"
        Me.txtHotkey1.Size = New System.Drawing.Size(70, 20)
        Me.txtHotkey1.TabIndex = 19
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(237, 343)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.TabIndex = 20
        Me.LabelControl6.Text = "+"
        '
        'txtHotkey2
        '
        Me.txtHotkey2.Location = New System.Drawing.Point(250, 340)
        Me.txtHotkey2.Name = "txtHotkey2"
        Me.txtHotkey2.Size = New System.Drawing.Size(70, 20)
        Me.txtHotkey2.TabIndex = 21
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(15, 18)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.TabIndex = 22
        Me.LabelControl7.Text = "Map Provider:"
        '
        'cboMapProvider
        '
        Me.cboMapProvider.Location = New System.Drawing.Point(160, 15)
        Me.cboMapProvider.Name = "cboMapProvider"
        Me.cboMapProvider.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMapProvider.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboMapProvider.Size = New System.Drawing.Size(200, 20)
        Me.cboMapProvider.TabIndex = 23
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(160, 50)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.TabIndex = 24
        Me.LabelControl8.Text = "Colour"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(330, 50)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.TabIndex = 25
        Me.LabelControl9.Text = "Width"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(420, 50)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.TabIndex = 26
        Me.LabelControl10.Text = "Style"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(15, 73)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.TabIndex = 27
        Me.LabelControl11.Text = "Jobs:"
        '
        'cboLineColour
        '
        Me.cboLineColour.Location = New System.Drawing.Point(160, 70)
        Me.cboLineColour.Name = "cboLineColour"
        Me.cboLineColour.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLineColour.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboLineColour.Size = New System.Drawing.Size(160, 20)
        Me.cboLineColour.TabIndex = 28
        '
        'spinLineWidth
        '
        Me.spinLineWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinLineWidth.Location = New System.Drawing.Point(330, 70)
        Me.spinLineWidth.Name = "spinLineWidth"
        Me.spinLineWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinLineWidth.Properties.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.spinLineWidth.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinLineWidth.Size = New System.Drawing.Size(80, 20)
        Me.spinLineWidth.TabIndex = 29
        '
        'cboLineStyle
        '
        Me.cboLineStyle.Location = New System.Drawing.Point(420, 70)
        Me.cboLineStyle.Name = "cboLineStyle"
        Me.cboLineStyle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLineStyle.Properties.Items.AddRange(New Object() {"Dash", "Dash Dot", "Dash Dot Dot", "Dot", "Solid"})
        Me.cboLineStyle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboLineStyle.Size = New System.Drawing.Size(150, 20)
        Me.cboLineStyle.TabIndex = 30
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(15, 101)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.TabIndex = 31
        Me.LabelControl12.Text = "Inbound Jobs:"
        '
        'cboLineInboundColour
        '
        Me.cboLineInboundColour.Location = New System.Drawing.Point(160, 98)
        Me.cboLineInboundColour.Name = "cboLineInboundColour"
        Me.cboLineInboundColour.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLineInboundColour.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboLineInboundColour.Size = New System.Drawing.Size(160, 20)
        Me.cboLineInboundColour.TabIndex = 32
        '
        'spinLineInboundWidth
        '
        Me.spinLineInboundWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinLineInboundWidth.Location = New System.Drawing.Point(330, 98)
        Me.spinLineInboundWidth.Name = "spinLineInboundWidth"
        Me.spinLineInboundWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinLineInboundWidth.Properties.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.spinLineInboundWidth.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinLineInboundWidth.Size = New System.Drawing.Size(80, 20)
        Me.spinLineInboundWidth.TabIndex = 33
        '
        'cboLineInboundStyle
        '
        Me.cboLineInboundStyle.Location = New System.Drawing.Point(420, 98)
        Me.cboLineInboundStyle.Name = "cboLineInboundStyle"
        Me.cboLineInboundStyle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLineInboundStyle.Properties.Items.AddRange(New Object() {"Dash", "Dash Dot", "Dash Dot Dot", "Dot", "Solid"})
        Me.cboLineInboundStyle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboLineInboundStyle.Size = New System.Drawing.Size(150, 20)
        Me.cboLineInboundStyle.TabIndex = 34
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(15, 129)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.TabIndex = 35
        Me.LabelControl13.Text = "Highlight:"
        '
        'cboHighlightColour
        '
        Me.cboHighlightColour.Location = New System.Drawing.Point(160, 126)
        Me.cboHighlightColour.Name = "cboHighlightColour"
        Me.cboHighlightColour.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboHighlightColour.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboHighlightColour.Size = New System.Drawing.Size(160, 20)
        Me.cboHighlightColour.TabIndex = 36
        '
        'spinHighlightWidth
        '
        Me.spinHighlightWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinHighlightWidth.Location = New System.Drawing.Point(330, 126)
        Me.spinHighlightWidth.Name = "spinHighlightWidth"
        Me.spinHighlightWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinHighlightWidth.Properties.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.spinHighlightWidth.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinHighlightWidth.Size = New System.Drawing.Size(80, 20)
        Me.spinHighlightWidth.TabIndex = 37
        '
        'cboHighlightStyle
        '
        Me.cboHighlightStyle.Location = New System.Drawing.Point(420, 126)
        Me.cboHighlightStyle.Name = "cboHighlightStyle"
        Me.cboHighlightStyle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboHighlightStyle.Properties.Items.AddRange(New Object() {"Dash", "Dash Dot", "Dash Dot Dot", "Dot", "Solid"})
        Me.cboHighlightStyle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboHighlightStyle.Size = New System.Drawing.Size(150, 20)
        Me.cboHighlightStyle.TabIndex = 38
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(15, 157)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.TabIndex = 39
        Me.LabelControl14.Text = "Accepted Jobs:"
        '
        'cboAcceptedColour
        '
        Me.cboAcceptedColour.Location = New System.Drawing.Point(160, 154)
        Me.cboAcceptedColour.Name = "cboAcceptedColour"
        Me.cboAcceptedColour.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAcceptedColour.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboAcceptedColour.Size = New System.Drawing.Size(160, 20)
        Me.cboAcceptedColour.TabIndex = 40
        '
        'spinAcceptedWidth
        '
        Me.spinAcceptedWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinAcceptedWidth.Location = New System.Drawing.Point(330, 154)
        Me.spinAcceptedWidth.Name = "spinAcceptedWidth"
        Me.spinAcceptedWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinAcceptedWidth.Properties.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.spinAcceptedWidth.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinAcceptedWidth.Size = New System.Drawing.Size(80, 20)
        Me.spinAcceptedWidth.TabIndex = 41
        '
        'cboAcceptedStyle
        '
        Me.cboAcceptedStyle.Location = New System.Drawing.Point(420, 154)
        Me.cboAcceptedStyle.Name = "cboAcceptedStyle"
        Me.cboAcceptedStyle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAcceptedStyle.Properties.Items.AddRange(New Object() {"Dash", "Dash Dot", "Dash Dot Dot", "Dot", "Solid"})
        Me.cboAcceptedStyle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboAcceptedStyle.Size = New System.Drawing.Size(150, 20)
        Me.cboAcceptedStyle.TabIndex = 42
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(15, 185)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.TabIndex = 43
        Me.LabelControl15.Text = "Base to Base:"
        '
        'cboBaseToBaseColour
        '
        Me.cboBaseToBaseColour.Location = New System.Drawing.Point(160, 182)
        Me.cboBaseToBaseColour.Name = "cboBaseToBaseColour"
        Me.cboBaseToBaseColour.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboBaseToBaseColour.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboBaseToBaseColour.Size = New System.Drawing.Size(160, 20)
        Me.cboBaseToBaseColour.TabIndex = 44
        '
        'spinBaseToBaseWidth
        '
        Me.spinBaseToBaseWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinBaseToBaseWidth.Location = New System.Drawing.Point(330, 182)
        Me.spinBaseToBaseWidth.Name = "spinBaseToBaseWidth"
        Me.spinBaseToBaseWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinBaseToBaseWidth.Properties.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.spinBaseToBaseWidth.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinBaseToBaseWidth.Size = New System.Drawing.Size(80, 20)
        Me.spinBaseToBaseWidth.TabIndex = 45
        '
        'cboBaseToBaseStyle
        '
        Me.cboBaseToBaseStyle.Location = New System.Drawing.Point(420, 182)
        Me.cboBaseToBaseStyle.Name = "cboBaseToBaseStyle"
        Me.cboBaseToBaseStyle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboBaseToBaseStyle.Properties.Items.AddRange(New Object() {"Dash", "Dash Dot", "Dash Dot Dot", "Dot", "Solid"})
        Me.cboBaseToBaseStyle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboBaseToBaseStyle.Size = New System.Drawing.Size(150, 20)
        Me.cboBaseToBaseStyle.TabIndex = 46
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(15, 213)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.TabIndex = 47
        Me.LabelControl16.Text = "Pax Sectors:"
        '
        'cboPaxSectorColour
        '
        Me.cboPaxSectorColour.Location = New System.Drawing.Point(160, 210)
        Me.cboPaxSectorColour.Name = "cboPaxSectorColour"
        Me.cboPaxSectorColour.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPaxSectorColour.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPaxSectorColour.Size = New System.Drawing.Size(160, 20)
        Me.cboPaxSectorColour.TabIndex = 48
        '
        'spinPaxSectorWidth
        '
        Me.spinPaxSectorWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinPaxSectorWidth.Location = New System.Drawing.Point(330, 210)
        Me.spinPaxSectorWidth.Name = "spinPaxSectorWidth"
        Me.spinPaxSectorWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinPaxSectorWidth.Properties.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.spinPaxSectorWidth.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinPaxSectorWidth.Size = New System.Drawing.Size(80, 20)
        Me.spinPaxSectorWidth.TabIndex = 49
        '
        'cboPaxSectorStyle
        '
        Me.cboPaxSectorStyle.Location = New System.Drawing.Point(420, 210)
        Me.cboPaxSectorStyle.Name = "cboPaxSectorStyle"
        Me.cboPaxSectorStyle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPaxSectorStyle.Properties.Items.AddRange(New Object() {"Dash", "Dash Dot", "Dash Dot Dot", "Dot", "Solid"})
        Me.cboPaxSectorStyle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPaxSectorStyle.Size = New System.Drawing.Size(150, 20)
        Me.cboPaxSectorStyle.TabIndex = 50
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(15, 241)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.TabIndex = 51
        Me.LabelControl17.Text = "Missions:"
        '
        'cboMissionColour
        '
        Me.cboMissionColour.Location = New System.Drawing.Point(160, 238)
        Me.cboMissionColour.Name = "cboMissionColour"
        Me.cboMissionColour.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMissionColour.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboMissionColour.Size = New System.Drawing.Size(160, 20)
        Me.cboMissionColour.TabIndex = 52
        '
        'spinMissionWidth
        '
        Me.spinMissionWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinMissionWidth.Location = New System.Drawing.Point(330, 238)
        Me.spinMissionWidth.Name = "spinMissionWidth"
        Me.spinMissionWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinMissionWidth.Properties.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.spinMissionWidth.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinMissionWidth.Size = New System.Drawing.Size(80, 20)
        Me.spinMissionWidth.TabIndex = 53
        '
        'cboMissionStyle
        '
        Me.cboMissionStyle.Location = New System.Drawing.Point(420, 238)
        Me.cboMissionStyle.Name = "cboMissionStyle"
        Me.cboMissionStyle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMissionStyle.Properties.Items.AddRange(New Object() {"Dash", "Dash Dot", "Dash Dot Dot", "Dot", "Solid"})
        Me.cboMissionStyle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboMissionStyle.Size = New System.Drawing.Size(150, 20)
        Me.cboMissionStyle.TabIndex = 54
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(15, 269)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.TabIndex = 55
        Me.LabelControl18.Text = "Default Style:"
        '
        'cboDefaultStyle
        '
        Me.cboDefaultStyle.Location = New System.Drawing.Point(420, 266)
        Me.cboDefaultStyle.Name = "cboDefaultStyle"
        Me.cboDefaultStyle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDefaultStyle.Properties.Items.AddRange(New Object() {"Dash", "Dash Dot", "Dash Dot Dot", "Dot", "Solid"})
        Me.cboDefaultStyle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboDefaultStyle.Size = New System.Drawing.Size(150, 20)
        Me.cboDefaultStyle.TabIndex = 56
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(15, 299)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.TabIndex = 57
        Me.LabelControl19.Text = "Zoom Detail Levels:"
        '
        'txtZoomLOD
        '
        Me.txtZoomLOD.Location = New System.Drawing.Point(160, 296)
        Me.txtZoomLOD.Name = "txtZoomLOD"
        Me.txtZoomLOD.Size = New System.Drawing.Size(410, 20)
        Me.txtZoomLOD.TabIndex = 58
        '
        'chkZoomButtons
        '
        Me.chkZoomButtons.Location = New System.Drawing.Point(13, 324)
        Me.chkZoomButtons.Name = "chkZoomButtons"
        Me.chkZoomButtons.Properties.Caption = "Show zoom buttons"
        Me.chkZoomButtons.Size = New System.Drawing.Size(200, 19)
        Me.chkZoomButtons.TabIndex = 59
        '
        'chkNavVOR
        '
        Me.chkNavVOR.Location = New System.Drawing.Point(13, 349)
        Me.chkNavVOR.Name = "chkNavVOR"
        Me.chkNavVOR.Properties.Caption = "Show VORs"
        Me.chkNavVOR.Size = New System.Drawing.Size(120, 19)
        Me.chkNavVOR.TabIndex = 60
        '
        'chkNavNDB
        '
        Me.chkNavNDB.Location = New System.Drawing.Point(160, 349)
        Me.chkNavNDB.Name = "chkNavNDB"
        Me.chkNavNDB.Properties.Caption = "Show NDBs"
        Me.chkNavNDB.Size = New System.Drawing.Size(120, 19)
        Me.chkNavNDB.TabIndex = 61
        '
        'chkNavWAY
        '
        Me.chkNavWAY.Location = New System.Drawing.Point(330, 349)
        Me.chkNavWAY.Name = "chkNavWAY"
        Me.chkNavWAY.Properties.Caption = "Show Waypoints"
        Me.chkNavWAY.Size = New System.Drawing.Size(120, 19)
        Me.chkNavWAY.TabIndex = 62
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(15, 18)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.TabIndex = 63
        Me.LabelControl20.Text = "Job Distance (% of range):"
        '
        'spinJobDistance
        '
        Me.spinJobDistance.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinJobDistance.Location = New System.Drawing.Point(200, 15)
        Me.spinJobDistance.Name = "spinJobDistance"
        Me.spinJobDistance.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinJobDistance.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spinJobDistance.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinJobDistance.Size = New System.Drawing.Size(80, 20)
        Me.spinJobDistance.TabIndex = 64
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(15, 48)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.TabIndex = 65
        Me.LabelControl21.Text = "Light Load Threshold (%):"
        '
        'spinJobSize
        '
        Me.spinJobSize.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinJobSize.Location = New System.Drawing.Point(200, 45)
        Me.spinJobSize.Name = "spinJobSize"
        Me.spinJobSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinJobSize.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spinJobSize.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinJobSize.Size = New System.Drawing.Size(80, 20)
        Me.spinJobSize.TabIndex = 66
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(15, 78)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.TabIndex = 67
        Me.LabelControl22.Text = "Number of Jobs (50 = normal):"
        '
        'spinJobNumToGen
        '
        Me.spinJobNumToGen.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinJobNumToGen.Location = New System.Drawing.Point(200, 75)
        Me.spinJobNumToGen.Name = "spinJobNumToGen"
        Me.spinJobNumToGen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinJobNumToGen.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spinJobNumToGen.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinJobNumToGen.Size = New System.Drawing.Size(80, 20)
        Me.spinJobNumToGen.TabIndex = 68
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(15, 108)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.TabIndex = 69
        Me.LabelControl23.Text = "Airport Size Threshold:"
        '
        'spinJobAirport
        '
        Me.spinJobAirport.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinJobAirport.Location = New System.Drawing.Point(200, 105)
        Me.spinJobAirport.Name = "spinJobAirport"
        Me.spinJobAirport.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinJobAirport.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spinJobAirport.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinJobAirport.Size = New System.Drawing.Size(80, 20)
        Me.spinJobAirport.TabIndex = 70
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(15, 138)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.TabIndex = 71
        Me.LabelControl24.Text = "Airport Size Threshold (Low):"
        '
        'spinJobAirportLow
        '
        Me.spinJobAirportLow.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinJobAirportLow.Location = New System.Drawing.Point(200, 135)
        Me.spinJobAirportLow.Name = "spinJobAirportLow"
        Me.spinJobAirportLow.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinJobAirportLow.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spinJobAirportLow.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinJobAirportLow.Size = New System.Drawing.Size(80, 20)
        Me.spinJobAirportLow.TabIndex = 72
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(15, 168)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.TabIndex = 73
        Me.LabelControl25.Text = "Base to Base Jobs:"
        '
        'spinJobBaseToBase
        '
        Me.spinJobBaseToBase.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinJobBaseToBase.Location = New System.Drawing.Point(200, 165)
        Me.spinJobBaseToBase.Name = "spinJobBaseToBase"
        Me.spinJobBaseToBase.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinJobBaseToBase.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spinJobBaseToBase.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinJobBaseToBase.Size = New System.Drawing.Size(80, 20)
        Me.spinJobBaseToBase.TabIndex = 74
        '
        'chkUseAllFleet
        '
        Me.chkUseAllFleet.Location = New System.Drawing.Point(13, 195)
        Me.chkUseAllFleet.Name = "chkUseAllFleet"
        Me.chkUseAllFleet.Properties.Caption = "Generate jobs for all fleet aircraft"
        Me.chkUseAllFleet.Size = New System.Drawing.Size(400, 19)
        Me.chkUseAllFleet.TabIndex = 75
        '
        'chkIgnoreWater
        '
        Me.chkIgnoreWater.Location = New System.Drawing.Point(13, 220)
        Me.chkIgnoreWater.Name = "chkIgnoreWater"
        Me.chkIgnoreWater.Properties.Caption = "Ignore water runways"
        Me.chkIgnoreWater.Size = New System.Drawing.Size(400, 19)
        Me.chkIgnoreWater.TabIndex = 76
        '
        'chkGPWS
        '
        Me.chkGPWS.Location = New System.Drawing.Point(13, 15)
        Me.chkGPWS.Name = "chkGPWS"
        Me.chkGPWS.Properties.Caption = "GPWS call-outs"
        Me.chkGPWS.Size = New System.Drawing.Size(400, 19)
        Me.chkGPWS.TabIndex = 77
        '
        'chkPreventCabin
        '
        Me.chkPreventCabin.Location = New System.Drawing.Point(13, 40)
        Me.chkPreventCabin.Name = "chkPreventCabin"
        Me.chkPreventCabin.Properties.Caption = "No cabin announcements"
        Me.chkPreventCabin.Size = New System.Drawing.Size(400, 19)
        Me.chkPreventCabin.TabIndex = 78
        '
        'chkPax48
        '
        Me.chkPax48.Location = New System.Drawing.Point(13, 65)
        Me.chkPax48.Name = "chkPax48"
        Me.chkPax48.Properties.Caption = "No 48 hour passenger warning"
        Me.chkPax48.Size = New System.Drawing.Size(400, 19)
        Me.chkPax48.TabIndex = 79
        '
        'chkPreventBoard
        '
        Me.chkPreventBoard.Location = New System.Drawing.Point(13, 90)
        Me.chkPreventBoard.Name = "chkPreventBoard"
        Me.chkPreventBoard.Properties.Caption = "No boarding messages"
        Me.chkPreventBoard.Size = New System.Drawing.Size(400, 19)
        Me.chkPreventBoard.TabIndex = 80
        '
        'chkPreventMsg
        '
        Me.chkPreventMsg.Location = New System.Drawing.Point(13, 115)
        Me.chkPreventMsg.Name = "chkPreventMsg"
        Me.chkPreventMsg.Properties.Caption = "No mission messages"
        Me.chkPreventMsg.Size = New System.Drawing.Size(400, 19)
        Me.chkPreventMsg.TabIndex = 81
        '
        'chkFuelBurn
        '
        Me.chkFuelBurn.Location = New System.Drawing.Point(13, 140)
        Me.chkFuelBurn.Name = "chkFuelBurn"
        Me.chkFuelBurn.Properties.Caption = "Offer to update fuel burn after a flight"
        Me.chkFuelBurn.Size = New System.Drawing.Size(400, 19)
        Me.chkFuelBurn.TabIndex = 82
        '
        'chkPreventPayload
        '
        Me.chkPreventPayload.Location = New System.Drawing.Point(13, 165)
        Me.chkPreventPayload.Name = "chkPreventPayload"
        Me.chkPreventPayload.Properties.Caption = "Do not set payload and fuel in MFS"
        Me.chkPreventPayload.Size = New System.Drawing.Size(400, 19)
        Me.chkPreventPayload.TabIndex = 83
        '
        'chkGenerateWeather
        '
        Me.chkGenerateWeather.Location = New System.Drawing.Point(13, 190)
        Me.chkGenerateWeather.Name = "chkGenerateWeather"
        Me.chkGenerateWeather.Properties.Caption = "Generate weather"
        Me.chkGenerateWeather.Size = New System.Drawing.Size(400, 19)
        Me.chkGenerateWeather.TabIndex = 84
        '
        'chkUploadRadar
        '
        Me.chkUploadRadar.Location = New System.Drawing.Point(13, 215)
        Me.chkUploadRadar.Name = "chkUploadRadar"
        Me.chkUploadRadar.Properties.Caption = "Upload position to AH2 Radar"
        Me.chkUploadRadar.Size = New System.Drawing.Size(400, 19)
        Me.chkUploadRadar.TabIndex = 85
        '
        'chkUseJACharts
        '
        Me.chkUseJACharts.Location = New System.Drawing.Point(13, 240)
        Me.chkUseJACharts.Name = "chkUseJACharts"
        Me.chkUseJACharts.Properties.Caption = "Download airport charts"
        Me.chkUseJACharts.Size = New System.Drawing.Size(400, 19)
        Me.chkUseJACharts.TabIndex = 86
        '
        'chkSpeech
        '
        Me.chkSpeech.Location = New System.Drawing.Point(13, 265)
        Me.chkSpeech.Name = "chkSpeech"
        Me.chkSpeech.Properties.Caption = "Spoken messages"
        Me.chkSpeech.Size = New System.Drawing.Size(400, 19)
        Me.chkSpeech.TabIndex = 87
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(15, 298)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.TabIndex = 88
        Me.LabelControl26.Text = "Master Volume:"
        '
        'spinMasterVolume
        '
        Me.spinMasterVolume.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinMasterVolume.Location = New System.Drawing.Point(160, 295)
        Me.spinMasterVolume.Name = "spinMasterVolume"
        Me.spinMasterVolume.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinMasterVolume.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spinMasterVolume.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinMasterVolume.Size = New System.Drawing.Size(80, 20)
        Me.spinMasterVolume.TabIndex = 89
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(15, 328)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.TabIndex = 90
        Me.LabelControl27.Text = "SimBrief Units:"
        '
        'cboSBUnit
        '
        Me.cboSBUnit.Location = New System.Drawing.Point(160, 325)
        Me.cboSBUnit.Name = "cboSBUnit"
        Me.cboSBUnit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSBUnit.Properties.Items.AddRange(New Object() {"KGS", "LBS"})
        Me.cboSBUnit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboSBUnit.Size = New System.Drawing.Size(80, 20)
        Me.cboSBUnit.TabIndex = 91
        '
        'chkUSDates
        '
        Me.chkUSDates.Location = New System.Drawing.Point(13, 15)
        Me.chkUSDates.Name = "chkUSDates"
        Me.chkUSDates.Properties.Caption = "US dates (MM/dd)"
        Me.chkUSDates.Size = New System.Drawing.Size(400, 19)
        Me.chkUSDates.TabIndex = 92
        '
        'chkOfficeCheck
        '
        Me.chkOfficeCheck.Location = New System.Drawing.Point(13, 40)
        Me.chkOfficeCheck.Name = "chkOfficeCheck"
        Me.chkOfficeCheck.Properties.Caption = "Show Office click areas"
        Me.chkOfficeCheck.Size = New System.Drawing.Size(400, 19)
        Me.chkOfficeCheck.TabIndex = 93
        '
        'chkOfficeHide
        '
        Me.chkOfficeHide.Location = New System.Drawing.Point(13, 65)
        Me.chkOfficeHide.Name = "chkOfficeHide"
        Me.chkOfficeHide.Properties.Caption = "Hide Office click area names"
        Me.chkOfficeHide.Size = New System.Drawing.Size(400, 19)
        Me.chkOfficeHide.TabIndex = 94
        '
        'LabelControl28
        '
        Me.LabelControl28.Location = New System.Drawing.Point(15, 98)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.TabIndex = 95
        Me.LabelControl28.Text = "VA Server URL:"
        '
        'txtVAURL
        '
        Me.txtVAURL.Location = New System.Drawing.Point(160, 95)
        Me.txtVAURL.Name = "txtVAURL"
        Me.txtVAURL.Size = New System.Drawing.Size(410, 20)
        Me.txtVAURL.TabIndex = 96
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(522, 445)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(90, 35)
        Me.SimpleButton1.TabIndex = 97
        Me.SimpleButton1.Text = "OK"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(422, 445)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(90, 35)
        Me.SimpleButton2.TabIndex = 98
        Me.SimpleButton2.Text = "Cancel"
        '
        'frmOptionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 492)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "frmOptionsForm"
        Me.Text = "Options"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabSim.ResumeLayout(False)
        Me.tabSim.PerformLayout()
        Me.tabMap.ResumeLayout(False)
        Me.tabMap.PerformLayout()
        Me.tabJobs.ResumeLayout(False)
        Me.tabJobs.PerformLayout()
        Me.tabFlight.ResumeLayout(False)
        Me.tabFlight.PerformLayout()
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        CType(Me.cboFSVer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFSPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverridePath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFLTOverridePath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseAltExe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPreventFlightLoad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLoadFLTFromPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShowFSTraffic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkXPResume.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMFSMenu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkWideFS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustomIP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustomIP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHotkey1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHotkey2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMapProvider.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLineColour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinLineWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLineStyle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLineInboundColour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinLineInboundWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLineInboundStyle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboHighlightColour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinHighlightWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboHighlightStyle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAcceptedColour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinAcceptedWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAcceptedStyle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBaseToBaseColour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinBaseToBaseWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBaseToBaseStyle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPaxSectorColour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinPaxSectorWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPaxSectorStyle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMissionColour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinMissionWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMissionStyle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDefaultStyle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZoomLOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZoomButtons.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNavVOR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNavNDB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNavWAY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinJobDistance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinJobSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinJobNumToGen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinJobAirport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinJobAirportLow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinJobBaseToBase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseAllFleet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIgnoreWater.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGPWS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPreventCabin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPax48.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPreventBoard.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPreventMsg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFuelBurn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPreventPayload.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGenerateWeather.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUploadRadar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseJACharts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSpeech.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinMasterVolume.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSBUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUSDates.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOfficeCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOfficeHide.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVAURL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabSim As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabMap As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabJobs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabFlight As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabGeneral As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboFSVer As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFSPath As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOverridePath As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFLTOverridePath As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkUseAltExe As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPreventFlightLoad As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkLoadFLTFromPath As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkShowFSTraffic As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkXPResume As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMFSMenu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkWideFS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustomIP As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtCustomIP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtHotkey1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtHotkey2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMapProvider As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboLineColour As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents spinLineWidth As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cboLineStyle As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboLineInboundColour As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents spinLineInboundWidth As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cboLineInboundStyle As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboHighlightColour As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents spinHighlightWidth As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cboHighlightStyle As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboAcceptedColour As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents spinAcceptedWidth As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cboAcceptedStyle As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboBaseToBaseColour As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents spinBaseToBaseWidth As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cboBaseToBaseStyle As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPaxSectorColour As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents spinPaxSectorWidth As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cboPaxSectorStyle As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMissionColour As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents spinMissionWidth As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cboMissionStyle As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboDefaultStyle As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtZoomLOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkZoomButtons As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNavVOR As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNavNDB As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNavWAY As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinJobDistance As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinJobSize As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinJobNumToGen As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinJobAirport As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinJobAirportLow As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinJobBaseToBase As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkUseAllFleet As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkIgnoreWater As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkGPWS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPreventCabin As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPax48 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPreventBoard As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPreventMsg As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFuelBurn As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPreventPayload As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkGenerateWeather As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUploadRadar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUseJACharts As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSpeech As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinMasterVolume As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboSBUnit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkUSDates As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkOfficeCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkOfficeHide As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVAURL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
End Class
