Imports System.Threading
Imports BglAnalyser
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports INIFile
Imports Devart
Imports Devart.Data.SQLite
Imports Microsoft.FlightSimulator.SimConnect
Imports DevExpress.XtraCharts
Imports System.Threading.Timer
Imports System.Drawing.Drawing2D
Imports TaskScheduler
Imports DevExpress.XtraEditors
Imports DevExpress.Sparkline
Imports DevExpress.XtraBars

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field lets methods with a Handles clause on it receive its events. Assigning
    ''' a new object to the field moves those handlers to that object, and assigning Nothing
    ''' detaches them, so replacing a control here changes which handlers fire. The class is marked
    ''' DesignerGenerated, so the Windows Forms designer maintains these declarations and may
    ''' rewrite hand edits.
    ''' </summary>
    Public WithEvents btnMissionAccepted As BarButtonItem
    Public WithEvents btnAcceptedCargoJobs As BarButtonItem
    Public WithEvents DevCrewTest As BarButtonItem
    Public WithEvents btnDevEcon As BarButtonItem
    Public WithEvents devMission As BarButtonItem
    Public WithEvents btnYourAircraft As BarButtonItem
    Public WithEvents btnFreelanceCargo As BarButtonItem
    ''' <summary>
    ''' Private, unlike most buttons here, so only code inside frmMain, including its other partial
    ''' parts, can reach it. Widening or narrowing an access level here changes which classes can
    ''' compile against the field.
    ''' </summary>
    Private WithEvents btnPaxJobs As BarButtonItem
    ''' <summary>
    ''' A RibbonPage holds RibbonPageGroup objects, and a group holds links to bar items. A
    ''' BarButtonItem declared here appears on the ribbon only when a link to it is added to a
    ''' group, so removing a page or group also hides the buttons linked through it.
    ''' </summary>
    Private WithEvents companyPage As Ribbon.RibbonPage
    Public WithEvents btnEmployment As BarButtonItem
    Private WithEvents RibbonPageGroup15 As Ribbon.RibbonPageGroup
    Public WithEvents BarButtonItem3 As BarButtonItem
    Public WithEvents btnPersonalJobCenter As BarButtonItem
    Public WithEvents btnPersonalAircraft As BarButtonItem
    Public WithEvents BarButtonItem4 As BarButtonItem
    Public WithEvents BarButtonItem5 As BarButtonItem
    Public WithEvents btnPaxRoutes As BarButtonItem
    ''' <summary>
    ''' Friend gives access to any code in the same assembly but not to other assemblies, a middle
    ''' level between the Private and Public fields around it.
    ''' </summary>
    Friend WithEvents btnCrewMarketplace As BarButtonItem
    Public WithEvents btnPaxAdHoc As BarButtonItem
    Public WithEvents btnCustomAirports As BarButtonItem
    Private WithEvents btnImportScenery As BarButtonItem
    Private WithEvents RibbonPageGroup18 As Ribbon.RibbonPageGroup
    Public WithEvents btnVAHiring As BarButtonItem
    Public WithEvents BarButtonItem6 As BarButtonItem
    Public WithEvents devCommodImage As BarButtonItem
    Public WithEvents BarButtonItem7 As BarButtonItem
    Friend WithEvents btnPersonalCargoJobs As BarButtonItem
    Friend WithEvents btnOverview As BarButtonItem
    Private WithEvents marketPage As Ribbon.RibbonPage
    Private WithEvents RibbonPageGroup1 As Ribbon.RibbonPageGroup
    Public WithEvents BarButtonItem8 As BarButtonItem
    Friend WithEvents btnContacts As BarButtonItem
    Private WithEvents RibbonPage4 As Ribbon.RibbonPage
    Private WithEvents RibbonPageGroup7 As Ribbon.RibbonPageGroup
    Private WithEvents RibbonPageGroup8 As Ribbon.RibbonPageGroup
    Private WithEvents RibbonPage6 As Ribbon.RibbonPage
    Private WithEvents RibbonPage7 As Ribbon.RibbonPage
    Public WithEvents BarButtonItem1 As BarButtonItem
    Public WithEvents BarButtonItem9 As BarButtonItem
    Private WithEvents RibbonPageGroup9 As Ribbon.RibbonPageGroup
    Private WithEvents RibbonPageGroup10 As Ribbon.RibbonPageGroup
    Public WithEvents BarButtonItem10 As BarButtonItem
    Private WithEvents RibbonPageGroup12 As Ribbon.RibbonPageGroup
    Private WithEvents RibbonPageGroup16 As Ribbon.RibbonPageGroup
    Private WithEvents RibbonPageGroup13 As Ribbon.RibbonPageGroup
    Public WithEvents BarButtonItem11 As BarButtonItem
    Private WithEvents RibbonPageGroup17 As Ribbon.RibbonPageGroup
    Public WithEvents BarButtonItem12 As BarButtonItem
    Public WithEvents BarButtonItem13 As BarButtonItem
    Public WithEvents BarButtonItem14 As BarButtonItem
    Private WithEvents RibbonPageGroup20 As Ribbon.RibbonPageGroup
    Private WithEvents RibbonPageGroup21 As Ribbon.RibbonPageGroup
    Public WithEvents BarButtonItem15 As BarButtonItem
    ''' <summary>
    ''' This is one of two separate AlertControl instances (see AlertControl2). Each one keeps its
    ''' own settings, so an alert raised through one is shaped by that control's settings, not the
    ''' other's.
    ''' </summary>
    Public WithEvents AlertControl1 As Alerter.AlertControl
    Public WithEvents BarButtonItem16 As BarButtonItem
    Private WithEvents RibbonPageGroup22 As Ribbon.RibbonPageGroup
    Public WithEvents BarButtonItem17 As BarButtonItem
    Public WithEvents BarButtonItem18 As BarButtonItem
    Private WithEvents RibbonPageGroup23 As Ribbon.RibbonPageGroup
    Public WithEvents BarButtonItem19 As BarButtonItem
    Private WithEvents RibbonPageGroup24 As Ribbon.RibbonPageGroup
    Public WithEvents AlertControl2 As Alerter.AlertControl
    Public WithEvents BarButtonItem20 As BarButtonItem
    Public WithEvents BarButtonItem21 As BarButtonItem
    Private WithEvents RibbonPageGroup25 As Ribbon.RibbonPageGroup
    Public WithEvents BarButtonItem22 As BarButtonItem
    Private WithEvents RibbonPageGroup26 As Ribbon.RibbonPageGroup
    Public WithEvents BarButtonItem23 As BarButtonItem
    Private WithEvents RibbonPageGroup27 As Ribbon.RibbonPageGroup
    Public WithEvents BarButtonItem24 As BarButtonItem
    Public WithEvents devBtnresulttest As BarButtonItem
    ''' <summary>
    ''' A BarStaticItem shows a caption on the bar rather than acting as a command. Being Public,
    ''' its Caption can be set from other classes.
    ''' </summary>
    Public WithEvents BarLblVersionNumber As BarStaticItem
    Public WithEvents btnAcceptedJobsList As BarButtonItem
    Public WithEvents BarButtonItem27 As BarButtonItem
    ''' <summary>
    ''' The type is written as Windows.Forms.Timer because the file also imports System.Threading,
    ''' which has its own Timer type. A Windows Forms timer raises Tick on the UI thread through the
    ''' message loop, so handlers may touch controls directly. A slow Tick handler freezes the form,
    ''' and ticks never overlap, because they queue behind the running one.
    ''' </summary>
    Private WithEvents Pax_Process As Windows.Forms.Timer
    Public WithEvents btnRadar As BarButtonItem
    Private WithEvents RibbonPageGroup28 As Ribbon.RibbonPageGroup
    Public WithEvents BarButtonItem28 As BarButtonItem
    ''' <summary>
    ''' This timer has the same UI-thread Tick behaviour as Pax_Process. Ticks of different Windows
    ''' Forms timers run one after another on that thread, never in parallel.
    ''' </summary>
    Private WithEvents Base_Process As Windows.Forms.Timer
    Public WithEvents BarButtonItem29 As BarButtonItem
    Public WithEvents BarButtonItem30 As BarButtonItem
    Private WithEvents RibbonPageGroup2 As Ribbon.RibbonPageGroup
    Private WithEvents RibbonPageGroup14 As Ribbon.RibbonPageGroup
    Private WithEvents RibbonPage1 As Ribbon.RibbonPage
    Private WithEvents RibbonPageGroup11 As Ribbon.RibbonPageGroup
    Public WithEvents BarButtonItem31 As BarButtonItem
    Public WithEvents BarButtonItem32 As BarButtonItem
    Private WithEvents RibbonPageGroup29 As Ribbon.RibbonPageGroup
    Public WithEvents btnEAForum As BarButtonItem
    Private WithEvents RibbonPageGroup30 As Ribbon.RibbonPageGroup
    Public WithEvents BarLblUTC As BarStaticItem
    ''' <summary>
    ''' This timer also ticks on the UI thread, so it can update BarLblUTC without marshalling. Its
    ''' ticks are delayed while any other handler on that thread is busy, so display updates can lag
    ''' under load.
    ''' </summary>
    Private WithEvents TimerUTC As Windows.Forms.Timer
    Public WithEvents barVersion As BarStaticItem
    Public WithEvents btnAcceptedMissions As BarButtonItem
    Public WithEvents grpMissions As Ribbon.RibbonPageGroup
    ''' <summary>
    ''' DockManager1 is Public, so other classes can reach the dock panels it manages.
    ''' </summary>
    Public WithEvents DockManager1 As Docking.DockManager
    Public WithEvents barVAItem As BarStaticItem
    Public WithEvents btnMission As BarButtonItem
    Private WithEvents btnAirportMgt As BarButtonItem
    Public WithEvents BarButtonItem25 As BarButtonItem
    Public WithEvents BarButtonItem26 As BarButtonItem
    Public WithEvents BarStaticItem2 As BarStaticItem
    Public WithEvents btnOfficeDesigner As BarButtonItem
    Private WithEvents RibbonPageGroup19 As Ribbon.RibbonPageGroup
    Private WithEvents Dev_XMLLoader As BarButtonItem
    Public WithEvents btnVAPilots As BarButtonItem
    Public WithEvents btnVABases As BarButtonItem
    Public WithEvents btnVAFleet As BarButtonItem
    Public WithEvents btnVAEvents As BarButtonItem
    Public WithEvents btnVAPax As BarButtonItem
    Public WithEvents btnVACargoJobs As BarButtonItem
    ''' <summary>
    ''' This timer is Public, unlike the Private timers near it, so code outside the form can change
    ''' its Interval or start and stop it.
    ''' </summary>
    Public WithEvents Timer_VA_Numbers As Windows.Forms.Timer
    Public WithEvents btnAllJobs As BarButtonItem
    Public WithEvents btnVAChat As BarButtonItem
    ''' <summary>
    ''' This timer is Private, so only frmMain controls it. Its ticks share the UI thread with every
    ''' other Windows Forms timer declared here.
    ''' </summary>
    Private WithEvents Timer_AI_InFlight_Update As Windows.Forms.Timer
    Public WithEvents BarButtonItem33 As BarButtonItem
    Public WithEvents BarButtonItem34 As BarButtonItem
    ''' <summary>
    ''' Stopping the form's other timers does not stop this one. Each Windows Forms timer has its
    ''' own Enabled state and Interval.
    ''' </summary>
    Private WithEvents StockUpdateTimer As Windows.Forms.Timer
    Public WithEvents BarButtonItem35 As BarButtonItem
    Public WithEvents BarButtonItem36 As BarButtonItem
    Private WithEvents RibbonPageGroup31 As Ribbon.RibbonPageGroup
    Public WithEvents btnLedger As BarButtonItem
    Public WithEvents BarButtonItem37 As BarButtonItem
    ''' <summary>
    ''' TileBarItem and TileBarGroup come from DevExpress navigation: a TileBarGroup holds
    ''' TileBarItem tiles, and a TileBar shows groups. These fields are Friend, so they can be
    ''' reached anywhere in the assembly.
    ''' </summary>
    Friend WithEvents TileBarItem36 As Navigation.TileBarItem
    Friend WithEvents TileBarItem37 As Navigation.TileBarItem
    Friend WithEvents TileBarItem38 As Navigation.TileBarItem
    Friend WithEvents TileBarItem39 As Navigation.TileBarItem
    Friend WithEvents TileBarGroup19 As Navigation.TileBarGroup
    Friend WithEvents TileBarItem40 As Navigation.TileBarItem
    Friend WithEvents TileBarGroup13 As Navigation.TileBarGroup
    Friend WithEvents TileBarItem14 As Navigation.TileBarItem
    ''' <summary>
    ''' A TileBarDropDownContainer holds content that opens as a drop-down panel below its tile. The
    ''' TileBar fields declared near each container hold the tiles shown inside that drop-down.
    ''' </summary>
    Friend WithEvents tbDD_Market As Navigation.TileBarDropDownContainer
    Friend WithEvents TileBar7 As Navigation.TileBar
    Friend WithEvents TileBarGroup20 As Navigation.TileBarGroup
    Friend WithEvents TileBarItem41 As Navigation.TileBarItem
    Friend WithEvents TileBarItem42 As Navigation.TileBarItem
    Friend WithEvents TileBarGroup21 As Navigation.TileBarGroup
    Friend WithEvents TileBarItem43 As Navigation.TileBarItem
    Friend WithEvents TileBarGroup22 As Navigation.TileBarGroup
    Friend WithEvents TileBarItem44 As Navigation.TileBarItem
    Friend WithEvents tbDD_Management As Navigation.TileBarDropDownContainer
    Friend WithEvents TileBar8 As Navigation.TileBar
    Friend WithEvents TileBarGroup23 As Navigation.TileBarGroup
    Friend WithEvents TileBarItem45 As Navigation.TileBarItem
    Friend WithEvents TileBarGroup24 As Navigation.TileBarGroup
    Friend WithEvents TileBarItem46 As Navigation.TileBarItem
    Friend WithEvents TileBarItem47 As Navigation.TileBarItem
    Friend WithEvents TileBarItem48 As Navigation.TileBarItem
    Friend WithEvents tbDD_Options As Navigation.TileBarDropDownContainer
    Friend WithEvents TileBar9 As Navigation.TileBar
    Friend WithEvents TileBarGroup25 As Navigation.TileBarGroup
    Friend WithEvents TileBarItem49 As Navigation.TileBarItem
    Friend WithEvents TileBarItem50 As Navigation.TileBarItem
    Friend WithEvents TileBarItem51 As Navigation.TileBarItem
    Friend WithEvents TileBarItem52 As Navigation.TileBarItem
    Friend WithEvents BarButtonItem38 As BarButtonItem
    Friend WithEvents BarButtonItem40 As BarButtonItem
    Friend WithEvents BarButtonItem39 As BarButtonItem
    Friend WithEvents btnPandemic As BarButtonItem
    Public WithEvents RibbonPageGroup32 As Ribbon.RibbonPageGroup
    Public WithEvents BarButtonItem41 As BarButtonItem
    ''' <summary>
    ''' This timer is Public like Timer_VA_Numbers, and like the other Windows Forms timers it ticks
    ''' only on the UI thread. Work in its handler therefore runs in turn with the rest of the UI,
    ''' never alongside it.
    ''' </summary>
    Public WithEvents Job_Gen_Timer As Windows.Forms.Timer
    Public WithEvents BarButtonItem42 As BarButtonItem
    Public WithEvents BarButtonItem43 As BarButtonItem
    Public WithEvents BarButtonItem44 As BarButtonItem
    Public WithEvents BarButtonItem45 As BarButtonItem
    Friend WithEvents RibbonPageGroup33 As Ribbon.RibbonPageGroup

    ''' <summary>
    ''' It holds Nothing until a SimConnect connection is opened. After a disconnect it must be
    ''' cleared or replaced before reuse.
    ''' </summary>
    Dim fsx_simconnect As Microsoft.FlightSimulator.SimConnect.SimConnect
    ''' <summary>
    ''' Worked value: &amp;H402 is 1026, which is WM_USER (&amp;H400) plus 2. Values from WM_USER
    ''' upward are private to the window class, so this one cannot collide with system messages. The
    ''' number must equal the user-event id given when the SimConnect object is created. The window
    ''' procedure then has to call ReceiveMessage when it sees this id, or no SimConnect data or
    ''' events are delivered.
    ''' </summary>
    Const WM_USER_SIMCONNECT As Integer = &H402   'SIMCONNECT MESSAGES come in under this Windows message category

    ''' <summary>
    ''' Unlike the Windows Forms timers above, a System.Threading.Timer runs its callback on
    ''' thread-pool threads. Callback code must therefore use Invoke or BeginInvoke before touching
    ''' any control. Callbacks can overlap when one runs longer than the period. Holding the timer
    ''' in this field keeps it from being garbage collected, and an unreferenced timer can stop
    ''' firing. It keeps firing until it is disposed or its due time and period are changed, so
    ''' closing the form alone is not enough.
    ''' </summary>
    Dim AItimer As Threading.Timer
End Class
