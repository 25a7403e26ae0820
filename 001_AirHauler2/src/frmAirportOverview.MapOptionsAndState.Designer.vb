Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTab
Imports DevExpress.XtraCharts
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports System.ComponentModel

Partial Class frmAirportOverview
  Inherits DevExpress.XtraEditors.XtraForm

  Friend WithEvents chkStockIncJobItems As CheckEdit
  Friend WithEvents btnTransferToVA As SimpleButton
  Friend WithEvents chkDrawAirports As CheckEdit
  Friend WithEvents chkDrawJobs As CheckEdit
  Friend WithEvents chkDrawMissions As CheckEdit
  Friend WithEvents tabJAChart As XtraTabPage
  Friend WithEvents ImageSlider1 As ImageSlider
  Friend WithEvents chkRangeCircles As CheckEdit
  Friend WithEvents GridPax As GridControl
  Friend WithEvents GridPaxView As GridView
  Friend WithEvents chkPaxRoute As CheckEdit
  Friend WithEvents BarButtonItem2 As BarButtonItem
  Friend WithEvents SplitContainerControl2 As SplitContainerControl
  Friend WithEvents LabelControl2 As LabelControl
  Friend WithEvents RepositoryItemProgressBar1 As RepositoryItemProgressBar
  Friend WithEvents timer_HideExpiredJobs As System.Windows.Forms.Timer
  Friend WithEvents PartsPage As XtraTabPage
  Friend WithEvents partsGrid As GridControl
  Friend WithEvents partGridView As GridView
  Friend WithEvents GroupControl9 As GroupControl
  Friend WithEvents txtPartDetails As MemoEdit
  Friend WithEvents SimpleButton2 As SimpleButton
  Friend WithEvents lblPartWeight As LabelControl
  Friend WithEvents LabelControl7 As LabelControl
  Friend WithEvents lblPartCost As LabelControl
  Friend WithEvents LabelControl9 As LabelControl
  Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
  Friend WithEvents lblZoomLevel As LabelControl
  Friend WithEvents lblMissionNPC As LabelControl
  Friend WithEvents LabelControl5 As LabelControl
  Friend WithEvents picZoomOut As PictureEdit
  Friend WithEvents picZoomIn As PictureEdit
  Friend WithEvents btnCancelMission As SimpleButton
  Friend WithEvents chkDrawPilots As CheckEdit
  Friend WithEvents SplitContainerControl3 As SplitContainerControl
  Friend WithEvents BarButtonItem3 As BarButtonItem
  Friend WithEvents BarButtonItem4 As BarButtonItem
  Friend WithEvents BarButtonItem5 As BarButtonItem
  Friend WithEvents closedPanel As PanelControl
  Friend WithEvents lblMarketClosed As LabelControl
  Friend WithEvents AI_InFlight_Timer As System.Windows.Forms.Timer
  Friend WithEvents InitalMapDraw As System.Windows.Forms.Timer
  Friend WithEvents PictureEdit1 As PictureEdit

    Public isLoading As Boolean = True
    Public isDrawingMap As Boolean = False
    Public ExpiryId As Integer = 0
    Public ExpiryIdMission As Integer = 0
    Public currentICAO As String = ""
    Public prevICAO As String = ""
    Public hasPositionChanged As Boolean = False
    Public isRedraw As Boolean = False
    Public chartICAO As New List(Of String)

    Public myPaxTable As New DataTable
    Public myJobTable As New DataTable
    Public myPartTable As New DataTable
    Public myCommodTable As New DataTable
    Public myMissionTable As New DataTable

    Public lastSelected As Integer = 0

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private isPopulating As Boolean = False

    Private Sub frmAirportOverview_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        isMyOverviewOpen = False
        Call Env_Save_Value("Overview_DrawJobs", "", chkDrawJobs.Checked, 0)
        Call Env_Save_Value("Overview_DrawMissions", "", chkDrawMissions.Checked, 0)
        Call Env_Save_Value("Overview_DrawAirports", "", chkDrawAirports.Checked, 0)
        Call Env_Save_Value("Overview_DrawRangeCircles", "", chkRangeCircles.Checked, 0)
        Call Env_Save_Value("Overview_Pax_Route", "", chkPaxRoute.Checked, 0)
        Call Env_Save_Value("Overview_Draw_Pilots", "", chkDrawPilots.Checked, 0)
    End Sub
End Class
