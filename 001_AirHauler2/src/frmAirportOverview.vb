Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports System
Imports System.Collections.Generic
Imports System.Windows.Forms
Imports GMap.NET.WindowsForms.Markers
Imports GMap.NET.WindowsForms.ToolTips
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraCharts
Imports System.Threading
Imports System.Speech
Imports System.Speech.Synthesis
Imports System.Drawing.Text
Imports System.Drawing.Imaging
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAirportOverview
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because this is typed Object, any value can be stored here, and readers must cast it before
    ''' using members of the real type.
    ''' </summary>
    Private previousMissionRoute As Object
    ''' <summary>
    ''' Dim at class level is Private in Visual Basic, so these fields are as private as the ones
    ''' declared with Private. Until assigned, a DateTime holds DateTime.MinValue, so any comparison
    ''' against the current time treats an unset expiry as already passed.
    ''' </summary>
    Dim ExpiryDate As DateTime
    Dim ExpiryDateMission As DateTime

    ''' <summary>
    ''' This is not declared WithEvents, so no Handles clause can bind to it. It stays Nothing until
    ''' code assigns a control.
    ''' </summary>
    Dim AirportDrawMap As GMapControl
    Private AirportLat1 As Double
    Private AirportLat2 As Double
    Private AirportLon1 As Double
    Private AirportLon2 As Double

    ''' <summary>
    ''' This is separate from the designer's ContextMenuStrip1 and is not WithEvents, so its item
    ''' handlers must be attached with AddHandler.
    ''' </summary>
    Private mapContextMenu As ContextMenuStrip

End Class
