''' <summary>
''' Holds one shared instance of each window together with a flag saying whether it is shown.
''' </summary>
Module Module_Window_Declarations

    ''' <summary>
    ''' Created together with the module, so the DevExpress default look-and-feel is in place before
    ''' any form that uses it is built.
    ''' </summary>
    Public myLookAndFeel As New DevExpress.LookAndFeel.DefaultLookAndFeel

    '=============================================================================================================================
    'Central Office
    '=============================================================================================================================
    Public myOffice As frmOfficeTest
    ''' <summary>
    ''' The flag starts False and is only a Boolean beside the form reference. Nothing here ties the
    ''' two together, so any code that shows or closes myOffice must set this flag itself.
    ''' </summary>
    Public isMyOfficeOpen As Boolean = False

    ''' <summary>
    ''' myMainForm has no open flag beside it, unlike its neighbours. It holds Nothing until some
    ''' code assigns a form to it.
    ''' </summary>
    Public myMainForm As frmMain

#Region "Central Offce Modules"
    ''' <summary>
    ''' Forms in this block are declared without New, so each reference is Nothing until code
    ''' creates and assigns the form. Reading a member through one of them before that raises a
    ''' NullReferenceException.
    ''' </summary>
    Public myCompanyFinance As frmCompanyFinance
    Public isMyCompanyFinanceOpen As Boolean = False
    Public myCompanyInfo As CompanyInfo
    Public isMyCompanyInfoOpen As Boolean = False
    Public myFleetFrm As Fleet
    Public isMyFleetOpen As Boolean = False
    Public myBases As frmBases
    Public isMyBasesOpen As Boolean = False
    Public myAvailCargoJobs As frmAvailCargoJobs
    Public isMyAvailCargoJobsOpen As Boolean = False
    Public myCargoJobs As frmAcceptedCargoJobs
    Public isMyCargoJobsOpen As Boolean = False
    Public myMissions As frmMission
    Public isMyMissionsOpen As Boolean = False
    Public myAcceptedMissions As frmAcceptedMissions
    Public isMyAcceptedMissionsOpen As Boolean = False
    Public myOps As frmOps
    Public isMyOpsOpen As Boolean = False
    Public myVAMain As frmVA_Main
    Public isMyVAMainOpen As Boolean = False
    Public myAircraftForm As frmAircraftManagement
    Public isMyAircraftOpen As Boolean = False
    Public myBuyAircraft As frmBuyAircraft
    Public isMyBuyAircraftOpen As Boolean = False
    Public myForSaleForm As frmForSale
    ''' <summary>
    ''' The flag name breaks the naming pattern of its neighbours, but it is still the partner of
    ''' myForSaleForm declared just above.
    ''' </summary>
    Public isMyForSaleIsOpen As Boolean = False
    ''' <summary>
    ''' Both flight tracker forms share the single ismyFlightTrackerOpen flag.
    ''' </summary>
    Public myFlightTracker As frmFlightTrackerSimConnect
    Public myFlightTrackerXP As frmFlightTracker_XP
    ''' <summary>
    ''' Either tracker uses this one value, so a True result says only that some tracker is open,
    ''' not which of the two.
    ''' </summary>
    Public ismyFlightTrackerOpen As Boolean = False
    Public myFactories As frmFactories
    Public isFactoriesOpen As Boolean = False
    Public MyAvailCrew As frmAvailCrew
    Public ismyAvailCrewOpen As Boolean = False
    Public myHomeOffice As frmHomeOffice
    Public isMyHomeOfficeOpen As Boolean = False
    Public myCustomAirport As frmCustomAirports
    Public isMyCustomAirportOpen As Boolean = False
    Public myOverview As frmAirportOverview
    Public isMyOverviewOpen As Boolean = False
    Public mySimplePax As frmSimplePax
    Public isMySimplePaxOpen As Boolean = False
    Public myContacts As frm_NPCContacts
    Public isMyContactsOpen As Boolean = False
    Public myAidMission As frmAidMissionBrowser
    Public ismyAidMissionOpen As Boolean = False

    ''' <summary>
    ''' From here on each form is built with New. All of them are constructed together when the
    ''' module's fields are first initialized, which happens on the first use of any member of this
    ''' module, whether or not the window is ever shown.
    ''' </summary>
    Public myStockMarket As New frmStockMarkets
    Public isMyStockMarketOpen As Boolean = False
    Public myPortfolio As New frmPortfolio
    Public isMyPortfolioOpen As Boolean = False
    Public myPersonalFrm As New frmPersonal
    Public isMyPersonalOpen As Boolean = False

    ''' <summary>
    ''' The same form type is used for two windows. The constructor argument False or True separates
    ''' them, and each keeps its own open flag.
    ''' </summary>
    Public myUniversal As New frmVAUniversalJobs(False)
    ''' <summary>
    ''' This flag tracks only the instance created with False.
    ''' </summary>
    Public isMyUniversalOpen As Boolean = False

    ''' <summary>
    ''' This is the instance created with True. Its state lives in isMyUniversalCoOpen, so setting
    ''' the flag for one universal window does not mark the other as open.
    ''' </summary>
    Public myUniversalCo As New frmVAUniversalJobs(True)
    Public isMyUniversalCoOpen As Boolean = False
    Public myCommunityJob As New frmCommunityJobs
    Public isMyCommunityJobOpen As Boolean = False

    Public myVAContractJob As New frmVAContractJobs
    Public isMyVAContractJobOpen As Boolean = False

    Public myVAHiring As New frmVA_BBS
    Public isMyVAHiringOpen As Boolean = False

    ''' <summary>
    ''' The form is constructed eagerly like its neighbours, while its flag stays False until code
    ''' that shows it sets the flag.
    ''' </summary>
    Public myPaxSectorList As New frmPaxSectorList
    Public isMyPaxSectorListOpen As Boolean = False

    Public myRadar As New frmRadar
    Public isMyRadarOpen As Boolean = False

    Public myConstruction As New frmConstruction
    Public isMyConstructionOpen As Boolean = False

    Public myAirportManagement As New frmAirportManagement
    Public isMyAirportManagementOpen As Boolean = False

    Public myVAPilots As New frmVAPilots
    Public isMyVAPilotsOpen As Boolean = False

    Public myVABases As New frmVABases
    Public isMyVABasesOpen As Boolean = False

    Public myVAFleet As New frmVAFleet
    Public isMyVAFleetOpen As Boolean = False

    Public myVAEvents As New frmVAEvents
    Public isMyVAEventsOpen As Boolean = False

    Public myVAPax As New frmVAPax
    Public isMyVAPaxOpen As Boolean = False

    Public myVACargoJobs As New frmVACargoJobs
    Public isMyVACargoJobsOpen As Boolean = False

    Public myAllJobs As New frmAllJobs
    Public isMyAllJobsOpen As Boolean = False

    ''' <summary>
    ''' Here the flag comes before its form, but the pairing is the same as elsewhere.
    ''' </summary>
    Public isMyVAChatOpen As Boolean = False
    ''' <summary>
    ''' VAChat is constructed at module initialization like the other New declarations in this
    ''' block. The order of the flag and the form does not affect that.
    ''' </summary>
    Public myVAChat As New VAChat

    Public isMyStockFinderOpen As Boolean = False
    Public myStockFinder As New frmStockFinder

    Public isMyItemDataOpen As Boolean = False
    Public myItemData As New frmItemDatabase

    Public isMyPartsFinderOpen As Boolean = False
    Public myPartsFinder As New frmPartsFinder

    Public isMyLedgerOpen As Boolean = False
    Public myLedger As New frmLedger

    Public isMyPanMapOpen As Boolean = False
    Public myPanMap As New frmPanMap

    Public isMyCommodMarketOpen As Boolean = False
    ''' <summary>
    ''' This last pair follows the same one-flag-per-form arrangement, with myCommodMarket holding a
    ''' frmOpenMarket instance.
    ''' </summary>
    Public myCommodMarket As New frmOpenMarket
#End Region

End Module
