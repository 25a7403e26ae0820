Imports BglAnalyser
Imports DevExpress.XtraBars
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports Microsoft.FlightSimulator.SimConnect
Imports System.Data.SqlClient
Imports System.Math
Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPersonal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds the form's non-visual components. It is declared without WithEvents, so no Handles
    ''' clause can bind to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field is visible across the assembly. Methods of this class can bind
    ''' to its events with Handles clauses. Reassigning a field moves those handlers to the new
    ''' object.
    ''' </summary>
    Friend WithEvents colWindDirection As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaxSat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumPax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuration As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsPax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCargoOnboard As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftFSType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAircraftManufacturer As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' BarButtonItem fields are DevExpress bar items. Their clicks surface through the ItemClick
    ''' event, which a Handles clause can bind through these fields.
    ''' </summary>
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' This menu and the ToolStripMenuItem and ToolStripSeparator fields are standard Windows Forms
    ''' types, not DevExpress bar items. Their events follow the Windows Forms model, such as Click
    ''' and Opening.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SetEditRegistryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadUnloadCargoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabVisit As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' A DevExpress StandaloneBarDockControl lets a bar dock at any position on the form rather
    ''' than only at the form's edges.
    ''' </summary>
    Friend WithEvents Bar5 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents lblVisited As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The grid control and grid view are separate objects. Row and column events such as
    ''' FocusedRowChanged are raised by the view, so handlers bind to the GridView field, not the
    ''' GridControl.
    ''' </summary>
    Friend WithEvents GridControl6 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView7 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblTT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtSeatConfig As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A typed TableAdapter from playerDataSet. It runs that table's configured queries to fill or
    ''' update its DataTable.
    ''' </summary>
    Friend WithEvents PilotLogTableAdapter As AirHauler2.playerDataSetTableAdapters.PilotLogTableAdapter
    ''' <summary>
    ''' A BindingSource sits between a data source and bound controls, tracking the current item and
    ''' any filter or sort.
    ''' </summary>
    Friend WithEvents PilotLogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPayFine As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblImpounded As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl7 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView8 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtInsuranceDue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnInsurance As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblInsurance As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMisComp As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPaxComp As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCargoComp As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TransferToCompanyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
