' Declares the memory layout of the aircraft and simulator data this form reads from SimConnect,
' together with the enums whose values serve as numeric IDs for data definitions, requests, events
' and notification groups. The structure is filled by position, so its field order, types and
' string sizes must match the order in which simulation variables are added to the data
' definition.
Imports System.Management
Imports Microsoft.FlightSimulator.SimConnect ' Imports the SimConnect .NET wrapper
Imports System.Runtime.InteropServices

Partial Public Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables Declarations"

#Region "SimConnect Data Structures"
    ' Note that MarshalAs pads each used string to the size stated. So - ByValTStr, SizeConst = X, is ALWAYS X chars long. Watch the maths!
    Public Structure Struct1
        ''' <summary>
        ''' Fields are laid out in declaration order, so inserting, removing or reordering any field
        ''' shifts every later value onto the wrong variable.
        ''' </summary>
        Public flapsx As Single
        Public altitudex As Single
        Public IASx As Single
        Public com1x As Single
        Public com1sbx As Single
        Public xponderx As Single
        Public nav1obsx As Single
        Public aponoffx As Single
        ''' <summary>
        ''' This 256-character block sits between numeric fields, so changing its SizeConst moves
        ''' the offset of every field after it.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=256)> Public Titlex As String
        Public simOnGroundx As Single
        ''' <summary>
        ''' This is the only integer among the numeric fields; the matching definition entry must
        ''' request a 32-bit integer rather than a float, or the bits are read wrongly.
        ''' </summary>
        Public numberOfEnginesx As Int32
        Public Engine1Onx As Single
        Public Engine2Onx As Single
        Public Engine3Onx As Single
        Public Engine4Onx As Single
        Public AltAboveGroundx As Single
        Public latitudex As Single
        Public longitudex As Single
        Public headingRADx As Single
        Public bankAngleRADx As Single
        Public pitchAngleRADx As Single
        Public gForcex As Single
        Public MaxgForcex As Single
        Public MingForcex As Single
        Public VerticalSpeedx As Single
        Public StallWarningx As Single
        Public OverspeedWarningx As Single
        Public LightLandingx As Single
        Public GroundVelx As Single
        Public SurfaceTypex As Single
        Public ZuluSecondsx As Single
        Public LocalSecondsx As Single
        Public ParkingBreakPosition0_32_x As Single
        Public FlapSpeedExceededx As Single
        Public GearSpeedExceededx As Single
        Public GearHandlePositionx As Single
        Public GearRetractable As Single
        Public WindVelocityx As Single
        Public WindDirectionx As Single
        Public ZuluDayOfMonth As Single
        Public ZuluDayOfYear As Single
        Public ZuluYear As Single
        Public ZuluMonthOfYear As Single
        Public ZuluDayOfWeek As Single
        Public Fuel_Capacity_Center As Single
        Public Fuel_Capacity_Center2 As Single
        Public Fuel_Capacity_Center3 As Single
        Public Fuel_Capacity_Left_Main As Single
        Public Fuel_Capacity_Left_Aux As Single
        Public Fuel_Capacity_Left_Tip As Single
        Public Fuel_Capacity_Right_Main As Single
        Public Fuel_Capacity_Right_Aux As Single
        Public Fuel_Capacity_Right_Tip As Single
        Public Fuel_Capacity_External1 As Single
        Public Fuel_Capacity_External2 As Single
        Public Fuel_Quantity_Center As Single
        Public Fuel_Quantity_Center2 As Single
        Public Fuel_Quantity_Center3 As Single
        Public Fuel_Quantity_Left_Main As Single
        Public Fuel_Quantity_Left_Aux As Single
        Public Fuel_Quantity_Left_Tip As Single
        Public Fuel_Quantity_Right_Main As Single
        Public Fuel_Quantity_Right_Aux As Single
        Public Fuel_Quantity_Right_Tip As Single
        Public Fuel_Quantity_External1 As Single
        Public Fuel_Quantity_External2 As Single
        Public Fuel_Weight_Per_Gallon As Single
        Public Fuel_Total_Quantity_Gallons As Single
        ''' <summary>
        ''' By default a .NET Boolean inside a structure marshals as a 4-byte Win32 BOOL, so this
        ''' slot is four bytes wide, the same size as the Singles around it.
        ''' </summary>
        Public IS_SLEW_ALLOWED As Boolean
        ''' <summary>
        ''' These two 256-character strings add 512 characters before the payload fields, which
        ''' again shifts all later offsets.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=256)> Public ATC_TYPE As String
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=256)> Public ATC_MODEL As String
        ''' <summary>
        ''' Fifteen fixed payload slots follow regardless of this count, so stations beyond the
        ''' fifteenth cannot be received.
        ''' </summary>
        Public PayloadStationCount As Single
        Public Pay1 As Single
        Public Pay2 As Single
        Public Pay3 As Single
        Public Pay4 As Single
        Public Pay5 As Single
        Public Pay6 As Single
        Public Pay7 As Single
        Public Pay8 As Single
        Public Pay9 As Single
        Public Pay10 As Single
        Public Pay11 As Single
        Public Pay12 As Single
        Public Pay13 As Single
        Public Pay14 As Single
        Public Pay15 As Single
    End Structure

#End Region

#Region "SimVars"
    'SimConnect Variables
    Public Enum TestEnum
        ''' <summary>
        ''' Values are explicit and not consecutive, so 1 and 3 are not members.
        ''' </summary>
        Create = 0
        Obs = 2
        Setting = 4
    End Enum

    ''' <summary>
    ''' Members take implicit values 0 to 3 in order, for example REQUEST_INFO = 2; reordering them
    ''' changes the IDs used to tell requests apart.
    ''' </summary>
    Public Enum myDATA
        REQUEST_AC
        ASSIGN_FP
        REQUEST_INFO
        REQUEST_INFO_2
    End Enum

    ''' <summary>
    ''' EVENT_ADDED_AIRCRAFT is 0 and EVENT_REMOVED_AIRCRAFT is 1.
    ''' </summary>
    Public Enum myEVENT
        EVENT_ADDED_AIRCRAFT
        EVENT_REMOVED_AIRCRAFT
    End Enum

    Public Enum hSimconnect
        ''' <summary>
        ''' The only member, so its value is 0.
        ''' </summary>
        group1
    End Enum

#End Region

#End Region

#Region "Functions & Routines"

#Region "SimVar Indexing"
#End Region

#End Region

End Class
