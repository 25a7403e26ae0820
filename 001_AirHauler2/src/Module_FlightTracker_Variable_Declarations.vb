Partial Public Module Module_FlightTracker_Variable_Declarations
    ''' <summary>
    ''' Integer setting that starts at 5.
    ''' </summary>
    Public MissionShowMessageTime As Integer = 5
    Public Stalled As Boolean = False
    Public GearDamage As Boolean = False
    Public FlapDamage As Boolean = False
    ''' <summary>
    ''' Each minimum/maximum pair for pitch, bank and vertical speed starts at 0 rather than at an
    ''' extreme value.
    ''' </summary>
    Public MinPitch As Double = 0
    Public MaxPitch As Double = 0
    Public MinBank As Double = 0
    Public MaxBank As Double = 0
    Public MinVSI As Double = 0
    Public MaxVSI As Double = 0
    ''' <summary>
    ''' These DateTime fields have no initializer, so each holds DateTime.MinValue until assigned.
    ''' </summary>
    Public taxiStartTime As DateTime
    Public takeOffTime As DateTime
    ''' <summary>
    ''' Crashed is a String, unlike the Boolean Stalled and damage flags, and is Nothing until
    ''' assigned.
    ''' </summary>
    Public Crashed As String
    Public LandedTime As DateTime
    Public LandedVSI As Double
    Public LandedGearDown As Integer
    Public LandedSpeed As Double
    Public LandedSurface As Integer
    Public shutdownTime As DateTime
    Public UseAutoPause As Boolean = False
    Public LocalUseAutoPause As Boolean = False
    ''' <summary>
    ''' The threshold is an Integer while the current distance below it is a Single, so comparing
    ''' them widens the Integer.
    ''' </summary>
    Public UseAutoPauseDistance As Integer = 30
    Public UseAutoPauseCurrentDistance As Single
    Public UseAutoPauseReferenceICAO As String
    ''' <summary>
    ''' prevLat and PrevLon have no As clause, so they are Object fields holding Nothing, which
    ''' compiles only with Option Strict Off, and arithmetic on them is late bound, unlike the typed
    ''' PrevAlt.
    ''' </summary>
    Public prevLat = Nothing
    Public PrevLon = Nothing
    Public PrevAlt As Double
    ''' <summary>
    ''' Int64 counterparts of the previous latitude, longitude and altitude, all 0 until set.
    ''' </summary>
    Public PrevRAWLat As Int64
    Public PrevRAWLon As Int64
    Public PrevRAWAlt As Int64
    Public LastTime As DateTime
    Public usePayloadAdvanced As Boolean = False
    Public RWTime As Integer
    Public ShowInFlightWarning As Boolean = True
    Public PauseOnFailure As Boolean = False
    Public Minimums As Integer = 300
    Public UseCoPilot As Boolean = False
    ''' <summary>
    ''' Starts empty rather than Nothing, alongside UseCoPilot being False.
    ''' </summary>
    Public CoPilotDir As String = ""
    Public UseGPWS As Boolean = True
    Public preventCabinAnnouncement As Boolean = False
    '    GPWS announcements...
    Public GPWS500 As Boolean = False
    ''' <summary>
    ''' One Boolean per announcement, all starting False.
    ''' </summary>
    Public GPWS100 As Boolean = False
    Public GPWS50 As Boolean = False
    Public GPWS40 As Boolean = False
    Public GPWS30 As Boolean = False
    Public GPWS20 As Boolean = False
    Public GPWS10 As Boolean = False
    Public GPWSMin As Boolean = False
    Public GPWSBank As Boolean = False

    Public CargoDamageBank As Boolean = False
    Public cargoDamagePitch As Boolean = False
    Public hasRetractable As Boolean = False
    ''' <summary>
    ''' Capacity and quantity fields pair up by tank name, eleven tanks each.
    ''' </summary>
    Public Fuel_Capacity_Center As Double
    ''' <summary>
    ''' All tank fields are Doubles with no initializer, so each reads 0 until assigned.
    ''' </summary>
    Public Fuel_Capacity_Center2 As Double
    Public Fuel_Capacity_Center3 As Double
    Public Fuel_Capacity_Left_Main As Double
    Public Fuel_Capacity_Left_Aux As Double
    Public Fuel_Capacity_Left_Tip As Double
    Public Fuel_Capacity_Right_Main As Double
    Public Fuel_Capacity_Right_Aux As Double
    Public Fuel_Capacity_Right_Tip As Double
    Public Fuel_Capacity_External1 As Double
    Public Fuel_Capacity_External2 As Double
    Public Fuel_Quantity_Center As Double
    Public Fuel_Quantity_Center2 As Double
    Public Fuel_Quantity_Center3 As Double
    Public Fuel_Quantity_Left_Main As Double
    Public Fuel_Quantity_Left_Aux As Double
    Public Fuel_Quantity_Left_Tip As Double
    Public Fuel_Quantity_Right_Main As Double
    Public Fuel_Quantity_Right_Aux As Double
    Public Fuel_Quantity_Right_Tip As Double
    Public Fuel_Quantity_External1 As Double
    Public Fuel_Quantity_External2 As Double
    ''' <summary>
    ''' These strings start empty rather than Nothing, so string members can be called on them
    ''' before the first assignment.
    ''' </summary>
    Public myDesc As String = ""
    Public landing_string As String = ""
    ''' <summary>
    ''' Starts at 0, separate from LandedVSI declared above.
    ''' </summary>
    Public myLDVSI As Double = 0

    ' ***** Next Line allows how close the aircraft must be to the departure and destination airports before it can load/unload cargo or passengers
    Public Airport_Check_Unload_Distance = 3.0 ' set at 3 miles...

End Module
