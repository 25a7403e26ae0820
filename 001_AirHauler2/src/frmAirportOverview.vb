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
    ''' Typed as Object, so it can hold any value and callers must cast it before using
    ''' route-specific members; it is Nothing until assigned.
    ''' </summary>
    Private previousMissionRoute As Object
    ''' <summary>
    ''' Both DateTime fields start as DateTime.MinValue until assigned, so comparing them with the
    ''' current time beforehand sees a past date.
    ''' </summary>
    Dim ExpiryDate As DateTime
    Dim ExpiryDateMission As DateTime

    ''' <summary>
    ''' Dim at class level makes this Private; it is Nothing until a GMapControl is assigned.
    ''' </summary>
    Dim AirportDrawMap As GMapControl
    ''' <summary>
    ''' These four Doubles read as 0.0 until set.
    ''' </summary>
    Private AirportLat1 As Double
    Private AirportLat2 As Double
    Private AirportLon1 As Double
    Private AirportLon2 As Double

    ''' <summary>
    ''' This is separate from the designer's ContextMenuStrip1.
    ''' </summary>
    Private mapContextMenu As ContextMenuStrip

End Class
