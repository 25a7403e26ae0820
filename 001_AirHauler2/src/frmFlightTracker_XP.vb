' Declares part of a DevExpress form: its disposal logic, a few designer-declared controls, and
' the state fields the rest of the form works with. The networking fields hold a UDP client, a
' remote endpoint, a receive thread and port and host settings. Other fields keep session objects
' for the player, fleet, company and aircraft, plus a stream writer and the time of the latest
' packet. Per-tank fuel quantities and mixture settings are stored as separate fields next to a
' fuel array.
Imports ImDiskNET
Imports System.IO
Imports Devart.Data.SQLite
Imports GMap.NET
Imports Ionic.Zip
Imports System.Threading
Imports DevExpress.XtraCharts
Imports System.Data.OleDb

Imports System.Media
Imports System.Net
Imports System.Net.Sockets
Imports DevExpress.XtraGauges.Win.Gauges.State
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraEditors.Controls
Imports System.Math
Imports System.Device.Location
Imports System.Net.Mail
Imports System.Web


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFlightTracker_XP
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is Nothing when the designer created no non-control components,
        ' so the check avoids a null call.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's disposal runs on both the disposing and finalizer paths, after the
        ' container has been released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents keeps any Handles-clause handlers attached when one of these fields is assigned a
    ''' new control.
    ''' </summary>
    Friend WithEvents lblFrom As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser


    ''' <summary>
    ''' These are Public, so code outside the form can reach the socket, the endpoint and the
    ''' receive thread.
    ''' </summary>
    Public receivingUdpClient As UdpClient
    Public RemoteIpEndPoint As IPEndPoint
    Public ThreadReceive As Thread
    Private SocketNO As Integer

    'PERSISTANT FLEET BASED VARIABLES
    Private genPlayer As Player
    Private genFleet As FleetAircraft
    Private genCompany As clsCompany
    Private genStaticFleet As Aircraft

    Private objWriter As StreamWriter


    ''' <summary>
    ''' Shared means a single copy of the port and host values exists for every instance of this
    ''' form.
    ''' </summary>
    Private Shared listenPort As Integer
    Private Shared HostIP As IPAddress
    Private Shared sendPort As Integer


    'AUTO_STATS

    'AUTO_PAUSE

    Public latestPacket As DateTime

    Private FailArray As FailStruct


    'PAX_VARS


    '-----REVISED FUEL TANK FUNCTIONS 6.1.16
    Private myFuelArray() As Module_Setup_Environment.FuelArray


    Private alt_Check As Double

    Private secondCounter As Single 'this is for reference of the readout of VAR_C counter (removed July 2015)
    Private secondCounter2 As Single 'this is for referene of the C# readout of counters

    Private ZuluLaunchTime As Date

    Private myFleet As FleetAircraft

    'PART_FAILURE


    'RADAR CONTROL


    'Menu Control variables

    Private Prev_Fuel_Quantity_Center As Single
    ''' <summary>
    ''' Each center, wing and external tank gets its own Single field rather than a slot in
    ''' myFuelArray.
    ''' </summary>
    Private Prev_Fuel_Quantity_Center2 As Single
    Private Prev_Fuel_Quantity_Center3 As Single


    Private Prev_Fuel_Quantity_Left_Main As Single
    Private Prev_Fuel_Quantity_Left_Aux As Single
    Private Prev_Fuel_Quantity_Left_Tip As Single

    Private Prev_Fuel_Quantity_Right_Main As Single
    Private Prev_Fuel_Quantity_Right_Aux As Single
    Private Prev_Fuel_Quantity_Right_Tip As Single

    Private Prev_Fuel_Quantity_External1 As Single
    Private Prev_Fuel_Quantity_External2 As Single


    ''' <summary>
    ''' Mixture values are kept as Integer, unlike the Single fuel quantities, one field per engine
    ''' position.
    ''' </summary>
    Private Prev_Mixture_1 As Integer
    Private Prev_Mixture_2 As Integer
    Private Prev_Mixture_3 As Integer
    Private Prev_Mixture_4 As Integer


End Class
