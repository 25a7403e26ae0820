Partial Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement14 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement15 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement16 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement17 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement18 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement19 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement20 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement21 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.btnVAFleet.Name = "btnVAFleet"
        Me.btnVAEvents.Caption = "VA Events"
        Me.btnVAEvents.Id = 114
        Me.btnVAEvents.ImageOptions.Image = CType(resources.GetObject("btnVAEvents.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVAEvents.ImageOptions.LargeImage = CType(resources.GetObject("btnVAEvents.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVAEvents.Name = "btnVAEvents"
        Me.btnVAPax.Caption = "VA Pax Routes"
        Me.btnVAPax.Id = 115
        Me.btnVAPax.ImageOptions.Image = CType(resources.GetObject("btnVAPax.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVAPax.ImageOptions.LargeImage = CType(resources.GetObject("btnVAPax.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVAPax.Name = "btnVAPax"
        Me.btnVACargoJobs.Caption = "VA Cargo Jobs"
        Me.btnVACargoJobs.Id = 116
        Me.btnVACargoJobs.ImageOptions.Image = CType(resources.GetObject("btnVACargoJobs.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVACargoJobs.ImageOptions.LargeImage = CType(resources.GetObject("btnVACargoJobs.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVACargoJobs.Name = "btnVACargoJobs"
        Me.btnAllJobs.Caption = "Available Jobs"
        Me.btnAllJobs.Id = 117
        Me.btnAllJobs.ImageOptions.Image = CType(resources.GetObject("btnAllJobs.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAllJobs.ImageOptions.LargeImage = CType(resources.GetObject("btnAllJobs.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAllJobs.Name = "btnAllJobs"
        Me.btnVAChat.Caption = "VA Chat"
        Me.btnVAChat.Id = 118
        Me.btnVAChat.ImageOptions.Image = CType(resources.GetObject("btnVAChat.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVAChat.ImageOptions.LargeImage = CType(resources.GetObject("btnVAChat.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVAChat.Name = "btnVAChat"
        Me.BarButtonItem33.Caption = "Stock Finder"
        Me.BarButtonItem33.Id = 119
        Me.BarButtonItem33.ImageOptions.Image = My.Resources.Resources.map_location2
        Me.BarButtonItem33.ImageOptions.LargeImage = My.Resources.Resources.map_location2
        Me.BarButtonItem33.Name = "BarButtonItem33"
        Me.BarButtonItem34.Caption = "Part Finder"
        Me.BarButtonItem34.Id = 120
        Me.BarButtonItem34.ImageOptions.Image = CType(resources.GetObject("BarButtonItem34.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem34.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem34.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem34.Name = "BarButtonItem34"
        Me.BarButtonItem35.Caption = "MakeRunways"
        Me.BarButtonItem35.Id = 121
        Me.BarButtonItem35.Name = "BarButtonItem35"
        Me.BarButtonItem35.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BarButtonItem36.Caption = "AH2 Manual"
        Me.BarButtonItem36.Id = 122
        Me.BarButtonItem36.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem36.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem36.Name = "BarButtonItem36"
        Me.btnLedger.Caption = "Ledger"
        Me.btnLedger.Id = 123
        Me.btnLedger.ImageOptions.Image = CType(resources.GetObject("btnLedger.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLedger.ImageOptions.LargeImage = CType(resources.GetObject("btnLedger.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnLedger.Name = "btnLedger"
        Me.BarButtonItem37.Caption = "Ver 2020"
        Me.BarButtonItem37.Id = 124
        Me.BarButtonItem37.Name = "BarButtonItem37"
        Me.BarButtonItem38.Caption = "MFS AC IMPORT"
        Me.BarButtonItem38.Id = 125
        Me.BarButtonItem38.Name = "BarButtonItem38"
        Me.BarButtonItem40.Caption = "World Wide Job BBS"
        Me.BarButtonItem40.Id = 126
        Me.BarButtonItem40.ImageOptions.Image = CType(resources.GetObject("BarButtonItem40.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem40.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem40.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem40.Name = "BarButtonItem40"
        Me.btnPandemic.Caption = "Pandemic"
        Me.btnPandemic.Id = 127
        Me.btnPandemic.Name = "btnPandemic"
        Me.BarButtonItem41.Caption = "Pic merge"
        Me.BarButtonItem41.Id = 128
        Me.BarButtonItem41.Name = "BarButtonItem41"
        Me.BarButtonItem42.Caption = "Supply test"
        Me.BarButtonItem42.Id = 129
        Me.BarButtonItem42.Name = "BarButtonItem42"
        Me.BarButtonItem43.Caption = "JSON"
        Me.BarButtonItem43.Id = 130
        Me.BarButtonItem43.Name = "BarButtonItem43"
        Me.BarButtonItem44.Caption = "BarButtonItem44"
        Me.BarButtonItem44.Id = 131
        Me.BarButtonItem44.Name = "BarButtonItem44"
        Me.BarButtonItem45.Caption = "Commodity Marketplace"
        Me.BarButtonItem45.Id = 132
        Me.BarButtonItem45.Name = "BarButtonItem45"
        Me.BarButtonItem45.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7, Me.RibbonPageGroup8, Me.grpMissions, Me.RibbonPageGroup26, Me.RibbonPageGroup28, Me.RibbonPageGroup30, Me.RibbonPageGroup32, Me.RibbonPageGroup33})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Cargo Jobs and Passenger Routes"
        Me.RibbonPageGroup7.AllowTextClipping = False
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnOverview)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnAllJobs)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnAcceptedJobsList)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem40)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Cargo Operations"
        Me.RibbonPageGroup8.AllowTextClipping = False
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnPaxRoutes)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnPaxAdHoc)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Pax Operations"
        Me.grpMissions.ItemLinks.Add(Me.btnMission)
        Me.grpMissions.ItemLinks.Add(Me.btnAcceptedMissions)
        Me.grpMissions.ItemLinks.Add(Me.BarButtonItem12)
        Me.grpMissions.Name = "grpMissions"
        Me.grpMissions.Text = "Missions"
        Me.RibbonPageGroup26.AllowTextClipping = False
        Me.RibbonPageGroup26.ItemLinks.Add(Me.BarButtonItem22)
        Me.RibbonPageGroup26.Name = "RibbonPageGroup26"
        Me.RibbonPageGroup26.Text = "Community Jobs"
        Me.RibbonPageGroup26.Visible = False
        Me.RibbonPageGroup28.AllowTextClipping = False
        Me.RibbonPageGroup28.ItemLinks.Add(Me.btnRadar)
        Me.RibbonPageGroup28.Name = "RibbonPageGroup28"
        Me.RibbonPageGroup28.Text = "AH2 Radar"
        Me.RibbonPageGroup30.AllowTextClipping = False
        Me.RibbonPageGroup30.ItemLinks.Add(Me.btnEAForum)
        Me.RibbonPageGroup30.Name = "RibbonPageGroup30"
        Me.RibbonPageGroup30.Text = "AH2 Forums"
        Me.RibbonPageGroup32.ItemLinks.Add(Me.btnPandemic)
        Me.RibbonPageGroup32.Name = "RibbonPageGroup32"
        Me.RibbonPageGroup32.Text = "Pandemic"
        Me.RibbonPageGroup32.Visible = False
        Me.RibbonPageGroup33.ItemLinks.Add(Me.BarButtonItem45)
        Me.RibbonPageGroup33.Name = "RibbonPageGroup33"
        Me.RibbonPageGroup33.Text = "Commodities"
        Me.RibbonPageGroup33.Visible = False
        Me.companyPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4, Me.RibbonPageGroup12, Me.RibbonPageGroup13, Me.RibbonPageGroup17, Me.RibbonPageGroup16, Me.RibbonPageGroup24})
        Me.companyPage.Name = "companyPage"
        Me.companyPage.Text = "Company Information"
        Me.RibbonPageGroup4.AllowTextClipping = False
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCompanyBases)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnFleet)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Assets"
        Me.RibbonPageGroup12.AllowTextClipping = False
        Me.RibbonPageGroup12.ItemLinks.Add(Me.btnOps)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.Text = "Crewing"
        Me.RibbonPageGroup13.AllowTextClipping = False
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnCompanyInfo)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnFinance)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnLedger)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.Text = "Corporate Info"
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        Me.RibbonPageGroup17.Text = "Office"
        Me.RibbonPageGroup16.AllowTextClipping = False
        Me.RibbonPageGroup16.ItemLinks.Add(Me.btnContacts)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.Text = "Contacts"
        Me.RibbonPageGroup16.Visible = False
        Me.RibbonPageGroup24.AllowTextClipping = False
        Me.RibbonPageGroup24.ItemLinks.Add(Me.BarButtonItem19)
        Me.RibbonPageGroup24.Name = "RibbonPageGroup24"
        Me.RibbonPageGroup24.Text = "Personal Info"
        Me.RibbonPage7.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup9, Me.RibbonPageGroup25, Me.RibbonPageGroup10, Me.RibbonPageGroup27})
        Me.RibbonPage7.Name = "RibbonPage7"
        Me.RibbonPage7.Text = "Virtual Airline"
        Me.RibbonPageGroup9.AllowTextClipping = False
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnVABases)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnVAPilots)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnVAFleet)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnVACargoJobs)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnVAPax)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnVAEvents)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnVAChat)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Virtual Airline"
        Me.RibbonPageGroup25.AllowTextClipping = False
        Me.RibbonPageGroup25.ItemLinks.Add(Me.BarButtonItem21)
        Me.RibbonPageGroup25.Name = "RibbonPageGroup25"
        Me.RibbonPageGroup25.Text = "World Wide Job Board"
        Me.RibbonPageGroup10.AllowTextClipping = False
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "VA Hiring Board"
        Me.RibbonPageGroup27.AllowTextClipping = False
        Me.RibbonPageGroup27.ItemLinks.Add(Me.BarButtonItem23)
        Me.RibbonPageGroup27.Name = "RibbonPageGroup27"
        Me.RibbonPageGroup27.Text = "Contract Jobs"
        Me.RibbonPageGroup27.Visible = False
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup11, Me.RibbonPageGroup29})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Factories & Construction"
        Me.RibbonPageGroup11.AllowTextClipping = False
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnFactory)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnItems)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem33)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "Factories && Production"
        Me.RibbonPageGroup29.AllowTextClipping = False
        Me.RibbonPageGroup29.ItemLinks.Add(Me.BarButtonItem32)
        Me.RibbonPageGroup29.ItemLinks.Add(Me.BarButtonItem34)
        Me.RibbonPageGroup29.Name = "RibbonPageGroup29"
        Me.RibbonPageGroup29.Text = "Construction"
        Me.marketPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup22, Me.RibbonPageGroup23})
        Me.marketPage.Name = "marketPage"
        Me.marketPage.Text = "Marketplace"
        Me.RibbonPageGroup1.AllowTextClipping = False
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnBuyAircraft)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCrewMarketplace)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Aircraft/Crew Marketplace"
        Me.RibbonPageGroup22.AllowTextClipping = False
        Me.RibbonPageGroup22.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup22.Name = "RibbonPageGroup22"
        Me.RibbonPageGroup22.Text = "Banking"
        Me.RibbonPageGroup23.AllowTextClipping = False
        Me.RibbonPageGroup23.ItemLinks.Add(Me.BarButtonItem18)
        Me.RibbonPageGroup23.Name = "RibbonPageGroup23"
        Me.RibbonPageGroup23.Text = "Used Aircraft Market"
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup20, Me.RibbonPageGroup21})
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "Stock Market"
        Me.RibbonPage6.Visible = False
        Me.RibbonPageGroup20.AllowTextClipping = False
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup20.Name = "RibbonPageGroup20"
        Me.RibbonPageGroup20.Text = "Portfolio"
        Me.RibbonPageGroup21.AllowTextClipping = False
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup21.Name = "RibbonPageGroup21"
        Me.RibbonPageGroup21.Text = "Data"
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.grpImport, Me.RibbonPageGroup18})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Management"
        Me.grpImport.AllowTextClipping = False
        Me.grpImport.ItemLinks.Add(Me.btnAircraft)
        Me.grpImport.Name = "grpImport"
        Me.grpImport.Text = "Import Data"
        Me.RibbonPageGroup18.AllowTextClipping = False
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnAirportMgt)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnCustomAirports)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.btnImportScenery)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem35)
        Me.RibbonPageGroup18.Name = "RibbonPageGroup18"
        Me.RibbonPageGroup18.Text = "Airports/Scenery"
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6, Me.RibbonPageGroup3, Me.RibbonPageGroup5, Me.RibbonPageGroup19, Me.RibbonPageGroup31})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Options"
        Me.RibbonPageGroup6.AllowTextClipping = False
        Me.RibbonPageGroup6.ItemLinks.Add(Me.RibbonGalleryBarItem1)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Skins"
        Me.RibbonPageGroup3.AllowTextClipping = False
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnOptions)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "AirHauler 2 Options"
        Me.RibbonPageGroup5.AllowTextClipping = False
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnDev)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnCycleAI)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem30)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnFlightPlan)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.DevCrewTest)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnDevEcon)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.devMission)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.devCommodImage)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem15)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem17)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem20)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem24)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.devBtnresulttest)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem27)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem28)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem29)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem31)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem26)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.Dev_XMLLoader)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem37)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem38)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem41)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem42)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem43)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem44)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Dev"
        Me.RibbonPageGroup5.Visible = False
        Me.RibbonPageGroup19.AllowTextClipping = False
        Me.RibbonPageGroup19.ItemLinks.Add(Me.btnOfficeDesigner)
        Me.RibbonPageGroup19.Name = "RibbonPageGroup19"
        Me.RibbonPageGroup19.Text = "Office Screen"
        Me.RibbonPageGroup31.ItemLinks.Add(Me.BarButtonItem36)
        Me.RibbonPageGroup31.Name = "RibbonPageGroup31"
        Me.RibbonPageGroup31.Text = "AH2 Help"
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem2)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarLblVersionNumber)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarLblUTC)
        Me.RibbonStatusBar.ItemLinks.Add(Me.barVersion)
        Me.RibbonStatusBar.ItemLinks.Add(Me.barVAItem)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 745)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(6)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1366, 29)
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Darkroom"
        Me.XtraTabbedMdiManager1.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InAllTabPagesAndTabControlHeader
        Me.XtraTabbedMdiManager1.CloseTabOnMiddleClick = DevExpress.XtraTabbedMdi.CloseTabOnMiddleClick.OnMouseDown
        Me.XtraTabbedMdiManager1.FloatOnDoubleClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabbedMdiManager1.FloatOnDrag = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabbedMdiManager1.MdiParent = Me
        Me.AI_Thinker.Interval = 60000
        Me.Factory_Process.Interval = 60000
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.Text = "RibbonPageGroup15"
        Me.Pax_Process.Interval = 300000
        Me.Base_Process.Interval = 120000
        Me.RibbonPageGroup2.AllowTextClipping = False
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Items"
        Me.RibbonPageGroup14.AllowTextClipping = False
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.Text = "Production"
        Me.TimerUTC.Enabled = True
        Me.TimerUTC.Interval = 5000
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane"})
        Me.Timer_VA_Numbers.Interval = 120000
        Me.Timer_AI_InFlight_Update.Enabled = True
        Me.Timer_AI_InFlight_Update.Interval = 60000
        Me.StockUpdateTimer.Interval = 300000
        Me.TileBar1.AllowDrag = False
        Me.TileBar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TileBar1.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBar1.Groups.Add(Me.TileBarGroup2)
        Me.TileBar1.Groups.Add(Me.TileBarGroup7)
        Me.TileBar1.Groups.Add(Me.TileBarGroup8)
        Me.TileBar1.Groups.Add(Me.TileBarGroup9)
        Me.TileBar1.Groups.Add(Me.TileBarGroup10)
        Me.TileBar1.Groups.Add(Me.TileBarGroup11)
        Me.TileBar1.Groups.Add(Me.TileBarGroup12)
        Me.TileBar1.Groups.Add(Me.TileBarGroup19)
        Me.TileBar1.Groups.Add(Me.TileBarGroup13)
        Me.TileBar1.Location = New System.Drawing.Point(0, 147)
        Me.TileBar1.MaxId = 17
        Me.TileBar1.Name = "TileBar1"
        Me.TileBar1.Padding = New System.Windows.Forms.Padding(22, 5, 22, 0)
        Me.TileBar1.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileBar1.ShowGroupText = False
        Me.TileBar1.Size = New System.Drawing.Size(1366, 82)
        Me.TileBar1.TabIndex = 3
        Me.TileBar1.Text = "TileBar1"
        Me.TileBarGroup2.Items.Add(Me.TileBarItem1)
        Me.TileBarGroup2.Name = "TileBarGroup2"
        Me.TileBarItem1.DropDownControl = Me.tbDDCargo
        Me.TileBarItem1.DropDownOptions.AutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileBarItem1.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement11.Text = "CARGO OPS"
        Me.TileBarItem1.Elements.Add(TileItemElement11)
        Me.TileBarItem1.Id = 7
        Me.TileBarItem1.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem1.Name = "TileBarItem1"
        Me.tbDDCargo.AutoSize = True
        Me.tbDDCargo.Controls.Add(Me.TileBar2)
        Me.tbDDCargo.Location = New System.Drawing.Point(12, 244)
        Me.tbDDCargo.Name = "tbDDCargo"
        Me.tbDDCargo.Size = New System.Drawing.Size(593, 101)
        Me.tbDDCargo.TabIndex = 6
        Me.TileBar2.AllowDrag = False
        Me.TileBar2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileBar2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileBar2.DropDownOptions.AutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileBar2.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBar2.DropDownOptions.CloseOnOuterClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileBar2.Groups.Add(Me.TileBarGroup4)
        Me.TileBar2.Location = New System.Drawing.Point(0, 0)
        Me.TileBar2.MaxId = 4
        Me.TileBar2.Name = "TileBar2"
        Me.TileBar2.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileBar2.ShowGroupText = False
        Me.TileBar2.Size = New System.Drawing.Size(593, 101)
        Me.TileBar2.TabIndex = 0
        Me.TileBar2.Text = "TileBar2"
        Me.TileBar2.WideTileWidth = 120
        Me.TileBarGroup4.Items.Add(Me.TileBarItem8)
        Me.TileBarGroup4.Items.Add(Me.TileBarItem6)
        Me.TileBarGroup4.Items.Add(Me.TileBarItem7)
        Me.TileBarGroup4.Items.Add(Me.TileBarItem52)
        Me.TileBarGroup4.Name = "TileBarGroup4"
        Me.TileBarGroup4.Text = "WORLD JOB BBS"
        Me.TileBarItem8.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem8.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem8.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem8.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem8.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem8.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem8.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem8.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem8.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem8.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem8.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem8.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem8.AppearanceItem.Selected.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem8.AppearanceItem.Selected.Options.UseFont = True
        Me.TileBarItem8.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement12.Text = "WORLD MAP"
        TileItemElement12.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem8.Elements.Add(TileItemElement12)
        Me.TileBarItem8.Id = 2
        Me.TileBarItem8.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem8.Name = "TileBarItem8"
        Me.TileBarItem6.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem6.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem6.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem6.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem6.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem6.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem6.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem6.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem6.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem6.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem6.AppearanceItem.Selected.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem6.AppearanceItem.Selected.Image = CType(resources.GetObject("TileBarItem6.AppearanceItem.Selected.Image"), System.Drawing.Image)
        Me.TileBarItem6.AppearanceItem.Selected.Options.UseForeColor = True
        Me.TileBarItem6.AppearanceItem.Selected.Options.UseImage = True
        Me.TileBarItem6.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement13.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItemElement13.Appearance.Normal.Options.UseFont = True
        TileItemElement13.Text = "AVAILABLE JOBS"
        TileItemElement13.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem6.Elements.Add(TileItemElement13)
        Me.TileBarItem6.Id = 0
        Me.TileBarItem6.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem6.Name = "TileBarItem6"
        Me.TileBarItem7.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem7.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem7.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem7.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem7.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem7.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem7.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem7.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem7.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem7.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem7.AppearanceItem.Selected.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem7.AppearanceItem.Selected.Image = CType(resources.GetObject("TileBarItem7.AppearanceItem.Selected.Image"), System.Drawing.Image)
        Me.TileBarItem7.AppearanceItem.Selected.Options.UseForeColor = True
        Me.TileBarItem7.AppearanceItem.Selected.Options.UseImage = True
        Me.TileBarItem7.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement14.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItemElement14.Appearance.Normal.Options.UseFont = True
        TileItemElement14.Text = "ACCEPTED JOBS"
        TileItemElement14.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem7.Elements.Add(TileItemElement14)
        Me.TileBarItem7.Id = 1
        Me.TileBarItem7.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem7.Name = "TileBarItem7"
        Me.TileBarItem52.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem52.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem52.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem52.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem52.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem52.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem52.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem52.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem52.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem52.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem52.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem52.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem52.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement15.Text = "WORLD JOB BBS"
        TileItemElement15.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem52.Elements.Add(TileItemElement15)
        Me.TileBarItem52.Id = 3
        Me.TileBarItem52.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem52.Name = "TileBarItem52"
        Me.TileBarGroup7.Items.Add(Me.TileBarItem5)
        Me.TileBarGroup7.Name = "TileBarGroup7"
        Me.TileBarItem5.DropDownControl = Me.tbDD_Pax
        Me.TileBarItem5.DropDownOptions.AutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileBarItem5.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBarItem5.DropDownOptions.CloseOnOuterClick = DevExpress.Utils.DefaultBoolean.[True]
        TileItemElement16.Text = "PAX OPS"
        Me.TileBarItem5.Elements.Add(TileItemElement16)
        Me.TileBarItem5.Id = 8
        Me.TileBarItem5.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem5.Name = "TileBarItem5"
        Me.tbDD_Pax.AutoSize = True
        Me.tbDD_Pax.Controls.Add(Me.TileBar3)
        Me.tbDD_Pax.Location = New System.Drawing.Point(12, 361)
        Me.tbDD_Pax.Name = "tbDD_Pax"
        Me.tbDD_Pax.Size = New System.Drawing.Size(593, 101)
        Me.tbDD_Pax.TabIndex = 9
        Me.TileBar3.AllowDrag = False
        Me.TileBar3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileBar3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileBar3.DropDownOptions.AutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileBar3.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBar3.DropDownOptions.CloseOnOuterClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileBar3.Groups.Add(Me.TileBarGroup5)
        Me.TileBar3.Location = New System.Drawing.Point(0, 0)
        Me.TileBar3.MaxId = 2
        Me.TileBar3.Name = "TileBar3"
        Me.TileBar3.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileBar3.ShowGroupText = False
        Me.TileBar3.Size = New System.Drawing.Size(593, 101)
        Me.TileBar3.TabIndex = 0
        Me.TileBar3.Text = "TileBar3"
        Me.TileBar3.WideTileWidth = 120
        Me.TileBarGroup5.Items.Add(Me.TileBarItem2)
        Me.TileBarGroup5.Items.Add(Me.TileBarItem3)
        Me.TileBarGroup5.Name = "TileBarGroup5"
        Me.TileBarItem2.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem2.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem2.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem2.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem2.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem2.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem2.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem2.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem2.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem2.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem2.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem2.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem2.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement17.Text = "ROUTES"
        TileItemElement17.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem2.Elements.Add(TileItemElement17)
        Me.TileBarItem2.Id = 0
        Me.TileBarItem2.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem2.Name = "TileBarItem2"
        Me.TileBarItem3.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem3.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem3.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem3.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem3.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem3.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem3.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem3.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem3.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem3.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem3.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem3.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem3.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement18.Text = "FLY AD-HOC"
        TileItemElement18.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem3.Elements.Add(TileItemElement18)
        Me.TileBarItem3.Id = 1
        Me.TileBarItem3.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem3.Name = "TileBarItem3"
        Me.TileBarGroup8.Items.Add(Me.TileBarItem9)
        Me.TileBarGroup8.Name = "TileBarGroup8"
        Me.TileBarItem9.DropDownControl = Me.tbDD_Mission
        Me.TileBarItem9.DropDownOptions.AutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileBarItem9.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBarItem9.DropDownOptions.CloseOnOuterClick = DevExpress.Utils.DefaultBoolean.[True]
        TileItemElement19.Text = "MISSIONS"
        Me.TileBarItem9.Elements.Add(TileItemElement19)
        Me.TileBarItem9.Id = 9
        Me.TileBarItem9.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem9.Name = "TileBarItem9"
        Me.tbDD_Mission.AutoSize = True
        Me.tbDD_Mission.Controls.Add(Me.tb_Mission_Bar)
        Me.tbDD_Mission.Location = New System.Drawing.Point(12, 468)
        Me.tbDD_Mission.Name = "tbDD_Mission"
        Me.tbDD_Mission.Size = New System.Drawing.Size(593, 101)
        Me.tbDD_Mission.TabIndex = 12
        Me.tb_Mission_Bar.AllowDrag = False
        Me.tb_Mission_Bar.Cursor = System.Windows.Forms.Cursors.Default
        Me.tb_Mission_Bar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tb_Mission_Bar.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.tb_Mission_Bar.Groups.Add(Me.TileBarGroup14)
        Me.tb_Mission_Bar.Location = New System.Drawing.Point(0, 0)
        Me.tb_Mission_Bar.MaxId = 3
        Me.tb_Mission_Bar.Name = "tb_Mission_Bar"
        Me.tb_Mission_Bar.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.tb_Mission_Bar.ShowGroupText = False
        Me.tb_Mission_Bar.Size = New System.Drawing.Size(593, 101)
        Me.tb_Mission_Bar.TabIndex = 0
        Me.tb_Mission_Bar.Text = "TileBar4"
        Me.tb_Mission_Bar.WideTileWidth = 120
        Me.TileBarGroup14.Items.Add(Me.TileBarItem15)
        Me.TileBarGroup14.Items.Add(Me.TileBarItem16)
        Me.TileBarGroup14.Items.Add(Me.TileBarItem17)
        Me.TileBarGroup14.Name = "TileBarGroup14"
        Me.TileBarItem15.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem15.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem15.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem15.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem15.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem15.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem15.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem15.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem15.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem15.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem15.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem15.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem15.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement20.Text = "AVAILABLE"
        TileItemElement20.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem15.Elements.Add(TileItemElement20)
        Me.TileBarItem15.Id = 0
        Me.TileBarItem15.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem15.Name = "TileBarItem15"
        Me.TileBarItem16.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem16.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem16.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem16.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem16.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem16.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem16.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem16.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem16.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem16.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem16.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem16.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem16.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement21.Text = "ACCEPTED"
        TileItemElement21.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem16.Elements.Add(TileItemElement21)
        Me.TileBarItem16.Id = 1
        Me.TileBarItem16.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem16.Name = "TileBarItem16"
        Me.TileBarItem17.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem17.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem17.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem17.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem17.AppearanceItem.Hovered.Options.UseFont = True
    End Sub

End Class
