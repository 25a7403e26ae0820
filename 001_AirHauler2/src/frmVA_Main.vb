Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.Data
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports GMap.NET.Internals

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmVA_Main
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field holds a control, so any method of this class can attach to its
    ''' events with a Handles clause; assigning a new object to the field moves those handlers to
    ''' that object.
    ''' </summary>
    Friend WithEvents OnHoldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' RadarTimer is a Windows Forms timer, so its Tick event is raised on the UI thread and can
    ''' update controls such as myRadarMap without Invoke; it raises Tick only while Enabled is
    ''' True.
    ''' </summary>
    Friend WithEvents RadarTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' myRadarMap is a GMap.NET map control; the imported GMap.NET.WindowsForms.Markers namespace
    ''' lets marker types be named without qualification.
    ''' </summary>
    Friend WithEvents myRadarMap As GMap.NET.WindowsForms.GMapControl
    ''' <summary>
    ''' A CheckEdit reports its state through the Boolean Checked property and raises CheckedChanged
    ''' when that state changes.
    ''' </summary>
    Friend WithEvents chkShowRadar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblPaxJobs As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCargoJobs As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents E As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtHolding As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabAdmin As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPercentagePay As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblDefaultPay As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSalScheme As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' SpinEdit.Value is a Decimal, so reading it as a whole number needs a conversion.
    ''' </summary>
    Friend WithEvents spinMinRank As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl5 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblApplyRank As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblApplyPilot As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRankText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' txtReject is a MemoEdit, so the text it holds may span several lines.
    ''' </summary>
    Friend WithEvents txtReject As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkHidden As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A ListBoxControl's Items collection holds Object entries, so anything read back from it must
    ''' be cast to the type that was added.
    ''' </summary>
    Friend WithEvents listPilotsFlying As DevExpress.XtraEditors.ListBoxControl
    ''' <summary>
    ''' A ContextMenuStrip appears only when it is assigned to a control's ContextMenuStrip property
    ''' or when its Show method is called.
    ''' </summary>
    Friend WithEvents ACARSStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SendACARSMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when a file is chosen, and FileName should be read
    ''' only in that case.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Class-level Dim fields are Private; myCompanyId and CurrentApplicationId start at 0 until
    ''' they are assigned.
    ''' </summary>
    Dim myCompanyId As Integer
    ''' <summary>
    ''' Each DataTable field starts as Nothing, so reading its Rows before it is assigned throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim myBaseTable As DataTable
    Dim myFleetTable As DataTable
    Dim myCargoTable As DataTable
    Dim myPilotTable As DataTable
    Dim myJobTable As DataTable
    Dim myEventTable As DataTable
    Dim myApplyTable As DataTable
    Dim myPaxTable As DataTable
    Dim myPaxResult As DataTable
    Dim myCargoLocTable As DataTable
    ''' <summary>
    ''' myPlayer starts as Nothing and must be assigned before any of its members are used.
    ''' </summary>
    Dim myPlayer As Player
    Dim CurrentApplicationId As Integer
    ''' <summary>
    ''' myItems starts as Nothing; calling Add on it before it is created with New throws.
    ''' </summary>
    Dim myItems As List(Of Helper_functions_fn.RadarItem)
    ''' <summary>
    ''' baseList also starts as Nothing and needs a New List(Of String) before entries can be added.
    ''' </summary>
    Dim baseList As List(Of String)
End Class
