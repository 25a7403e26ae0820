Imports System.Runtime.InteropServices
Imports Microsoft.FlightSimulator.SimConnect
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFlightTrackerSimConnect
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

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblPilotsFlying As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkShowRadar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMapCenter As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents myMap As GMap.NET.WindowsForms.GMapControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblNoLoad As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBuyFuel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GaugeControl1 As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents StateIndicatorGauge1 As DevExpress.XtraGauges.Win.Gauges.State.StateIndicatorGauge
    Friend WithEvents lblMon As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TimerConnect As System.Windows.Forms.Timer
    Friend WithEvents barText1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents TimerFSUIPCProcess As System.Windows.Forms.Timer
    Friend WithEvents TimerUpdateMap As System.Windows.Forms.Timer
    Friend WithEvents TimerUpdateRadar As System.Windows.Forms.Timer
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TimerWeather As System.Windows.Forms.Timer
    Friend WithEvents lblMetar As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDevSetFuel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnFinishFlightMonitoring As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TimerUpdatePosition As System.Windows.Forms.Timer
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents picZoomOut As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picZoomIn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents TimerOneMinute As System.Windows.Forms.Timer
    Friend WithEvents TimerShowFleet As System.Windows.Forms.Timer
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSaveAndQuit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnPauseLookup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtAutoPauseICAO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinAutoPause As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkAutoPause As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkAutoSave As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinAutoSaveMins As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkAutoSaveMsg As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TimerMixtureReset As System.Windows.Forms.Timer
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents listFlightLog As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents ctxMessageLog As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyToClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDepTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ListBoxControl1 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lblTo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFrom As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabKneeboard As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton


    Dim genPlayer As Player
    Dim genFleet As FleetAircraft
    Dim genCompany As clsCompany

    '============================================================================================================================================
    '=========================================================== SIMCONNECT VARIABLES ===========================================================
    '============================================================================================================================================
    Private fsx_simconnect As Microsoft.FlightSimulator.SimConnect.SimConnect ' SimConnect object
    Const WM_USER_SIMCONNECT As Integer = &H402

    Dim objWriter As StreamWriter


    'UDP NET VARS-------------------------------------------------

    Private Shared listenPort As Integer
    Private Shared HostIP As IPAddress
    Private Shared sendPort As Integer


    Private FailArray As FailStruct


    Public sc1Global As Struct1


    'FLIGHT VARIABLES==========================================================================================




    '==================== PAX VAR ================================================

    '=========================================================================================================

    Private myFuelArray() As FuelArray


    'Interthread Helper Vars

    Dim alt_Check As Double

    Dim secondCounter As Single
    Dim secondCounter2 As Single

    Dim ZuluLaunchTime As DateTime

    Dim myFleet As FleetAircraft
    Dim myAircraft As Aircraft


    '=====================MAIN FLIGHT VARIABLES=====================================================================
    '=====================MAIN FLIGHT VARIABLES END=====================================================================




    Dim Prev_Fuel_Quantity_Center As Single
    Dim Prev_Fuel_Quantity_Center2 As Single
    Dim Prev_Fuel_Quantity_Center3 As Single
    Dim Prev_Fuel_Quantity_Left_Main As Single
    Dim Prev_Fuel_Quantity_Left_Aux As Single
    Dim Prev_Fuel_Quantity_Left_Tip As Single
    Dim Prev_Fuel_Quantity_Right_Main As Single
    Dim Prev_Fuel_Quantity_Right_Aux As Single
    Dim Prev_Fuel_Quantity_Right_Tip As Single
    Dim Prev_Fuel_Quantity_External1 As Single
    Dim Prev_Fuel_Quantity_External2 As Single

    Dim Prev_Mixture_1 As Integer
    Dim Prev_Mixture_2 As Integer
    Dim Prev_Mixture_3 As Integer
    Dim Prev_Mixture_4 As Integer

End Class
