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

    ''' <summary>
    ''' WithEvents makes these designer controls usable in Handles clauses of methods in this class,
    ''' and Friend exposes them to the rest of the assembly.
    ''' </summary>
    Friend WithEvents txtLivery As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSeatConfig As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A System.Windows.Forms timer raises Tick on the UI thread, so its handler may update grid
    ''' and label controls directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer_gridRefresh As System.Windows.Forms.Timer
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPayFine As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblImpounded As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SetFuelConsumptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Kept apart from Timer_gridRefresh, so each timer has its own interval and can be started or
    ''' stopped on its own.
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
    ''' The fields below are not created or disposed by the designer; until code of the class
    ''' assigns them, references are Nothing, numbers zero and flags False.
    ''' </summary>
    Private myFleetId As Integer
    Private myPaxTable As DataTable
    Private myCargoTable As DataTable
    Private myFleetTable As DataTable
    ''' <summary>
    ''' A DevExpress repository item is an editor template that grid cells can share, so each of
    ''' these three can be assigned to many cells at once.
    ''' </summary>
    Private redRep As RepositoryItemProgressBar
    Private greenRep As RepositoryItemProgressBar
    Private yellowRep As RepositoryItemProgressBar
    Private isLoading As Boolean
    Private hasPositionChanged As Boolean
    ''' <summary>
    ''' Declared without WithEvents, so Handles clauses cannot bind to this map's events; any
    ''' handlers need AddHandler.
    ''' </summary>
    Private AirportDrawMap As GMapControl
    Private AirportLat1 As Double
    Private AirportLat2 As Double
    Private AirportLon1 As Double
    Private AirportLon2 As Double
    Private isRedraw As Boolean
    Private mapContextMenu As ContextMenuStrip

End Class
