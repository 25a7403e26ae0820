''' <summary>
''' The simulator state shared by both flight trackers and the MFS aircraft import. Each tracker
''' fills s1 from its own simulator data (the SimConnect Struct1 or the X-Plane text message) and
''' every other part reads it from here.
''' </summary>
Module SimConnectBased_Functions

    ''' <summary>
    ''' One sample of the simulator state, in the units the trackers convert to: degrees, feet,
    ''' knots, feet per minute, pounds and US gallons. The warning and switch fields are Booleans,
    ''' so they accept both the -1/0 and the 1/0 that the two trackers assign.
    ''' </summary>
    Public Structure SimStateData
        Public title As String
        Public atc_type As String
        Public atc_model As String
        ''' <summary>The X-Plane aircraft file name (message type 99).</summary>
        Public XP_Acf As String

        Public latitude As Double
        Public longitude As Double
        Public altitude As Double
        Public AltAboveGround As Double
        Public heading As Double
        Public speed As Double
        Public GroundVel As Double
        Public VSI As Double
        Public VSIOnTouchdown As Double
        Public gForce As Double
        Public PitchAngle As Double
        Public BankAngle As Double
        Public FlapPosition As Double
        Public localX As Double
        Public localY As Double
        Public localZ As Double

        Public simOnGround As Boolean
        Public Stalled As Boolean
        Public Overspeed As Boolean
        Public Crashed As Boolean
        Public FlapSpeedExceeded As Boolean
        Public GearSpeedExceeded As Boolean
        Public GearIsRetractable As Boolean
        Public LandingLightOn As Boolean
        Public Engine1On As Boolean
        Public Engine2On As Boolean
        Public Engine3On As Boolean
        Public Engine4On As Boolean

        ''' <summary>Gear handle position; X-Plane sets 32000.</summary>
        Public GearState As Integer
        ''' <summary>Gear extension, 16383 when fully down.</summary>
        Public GearNose As Integer
        Public GearLeft As Integer
        Public GearRight As Integer
        ''' <summary>0 to 32000.</summary>
        Public ParkingBrakePosition As Integer
        Public NumberOfEngines As Integer
        ''' <summary>The simulator's surface code, mapped by the X-Plane trackers onto the same numbers.</summary>
        Public surfaceType As Integer
        Public Paused As Integer
        Public SimStart As Integer
        Public windHeading As Integer
        Public windSpeed As Integer

        Public ZuluTime As Date
        Public LocalTime As Date
        ''' <summary>When the X-Plane tracker last received a position message.</summary>
        Public timestamp As Date
        ''' <summary>Seconds, as the simulator reports them.</summary>
        Public ElapsedTime As Double
        Public ZuluYear As Integer
        Public ZuluMonthOfYear As Integer
        Public ZuluDayOfMonth As Integer
        Public ZuluDayOfYear As Integer
        Public ZuluDayOfWeek As Integer

        Public EmptyWeight As Double
        Public MaxGrossWeight As Double
        Public EstCruiseFPS As Double
        Public FuelFlowPerHourInLbs As Double

        Public fuel_total_capacity As Double
        Public Fuel_Total_Quantity_Gallons As Double
        Public Fuel_Total_Quantity_Lbs As Double
        Public Fuel_Weight_Per_Gallon As Double
        Public Fuel_Capacity_Center As Double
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

        Public PayloadStationCount As Integer
        Public Pay1 As Double
        Public Pay2 As Double
        Public Pay3 As Double
        Public Pay4 As Double
        Public Pay5 As Double
        Public Pay6 As Double
        Public Pay7 As Double
        Public Pay8 As Double
        Public Pay9 As Double
        Public Pay10 As Double
        Public Pay11 As Double
        Public Pay12 As Double
        Public Pay13 As Double
        Public Pay14 As Double
        Public Pay15 As Double
    End Structure

    Public s1 As SimStateData

End Module
