Imports System.ComponentModel
Imports System.Device.Location
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils.Menu
Imports System.Threading
Imports DevExpress.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Fleet
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtLivery As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSeatConfig As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The same UI-thread rule applies here: a slow refresh in this Tick handler stalls the whole
    ''' form.
    ''' </summary>
    Friend WithEvents Timer_gridRefresh As System.Windows.Forms.Timer
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPayFine As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblImpounded As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SetFuelConsumptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler may touch controls
    ''' directly, but a slow handler freezes the window while it runs.
    ''' </summary>
    Friend WithEvents AI_InFlight_Timer As System.Windows.Forms.Timer
    Friend WithEvents BtnBookIn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkAptNames As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SetRangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblCruise As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRwyReq As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Holds 0 until assigned, and no separate flag records whether it has been set.
    ''' </summary>
    Private myFleetId As Integer
    ''' <summary>
    ''' These three tables are Nothing until assigned, so reading rows from one before it is built
    ''' throws a NullReferenceException.
    ''' </summary>
    Private myPaxTable As DataTable
    Private myCargoTable As DataTable
    Private myFleetTable As DataTable
    ''' <summary>
    ''' A repository item's settings apply to every grid cell it edits, so changing the colour or
    ''' range of one of these bars changes every cell assigned to it, not a single row.
    ''' </summary>
    Private redRep As RepositoryItemProgressBar
    Private greenRep As RepositoryItemProgressBar
    Private yellowRep As RepositoryItemProgressBar
    ''' <summary>
    ''' These Boolean flags start False until they are set.
    ''' </summary>
    Private isLoading As Boolean
    Private hasPositionChanged As Boolean
    ''' <summary>
    ''' Declared without WithEvents, so Handles clauses cannot bind to this map's events; any
    ''' handlers must be attached with AddHandler.
    ''' </summary>
    Private AirportDrawMap As GMapControl
    ''' <summary>
    ''' Double fields start at 0, and 0 is a valid latitude and longitude, so an unassigned bound
    ''' cannot be told apart from a real one by its value alone.
    ''' </summary>
    Private AirportLat1 As Double
    Private AirportLat2 As Double
    Private AirportLon1 As Double
    Private AirportLon2 As Double
    Private isRedraw As Boolean
    ''' <summary>
    ''' Also declared without WithEvents, so handlers for this menu and its items must be attached
    ''' with AddHandler.
    ''' </summary>
    Private mapContextMenu As ContextMenuStrip

End Class
