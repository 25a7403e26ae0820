' Declares a value-type record of per-sector flight figures that holds fields only, so the code
' that fills it decides each field's units and meaning.
Partial Public Module Module_FlightTracker_Variable_Declarations
    ''' <summary>
    ''' As a Structure it is copied on assignment, so editing a copy leaves the original unchanged;
    ''' Dim fields in a Structure are Public.
    ''' </summary>
    Public Structure FlightSector
        ''' <summary>
        ''' Declared As Object, so the endpoints may hold any type and reading them needs a cast or
        ''' late binding.
        ''' </summary>
        Dim startICAO As Object
        Dim endICAO As Object
        Dim TOTime As DateTime
        Dim TOSeconds As Double
        Dim TDTime As DateTime
        Dim TDSeconds As Double
        Dim MaxPitch As Single
        Dim MaxRoll As Single
        Dim MaxVSI As Single
        Dim MaxAlt As Single
        Dim MaxSpeed As Single
        Dim TDVSI As Single
        Dim TDDesc As String
        Dim TDPitch As Single
        Dim TDRoll As Single
        Dim TDSpeed As Single
        Dim TDGearDown As Boolean
        ''' <summary>
        ''' Flag paired with the following Single; nothing here keeps the two consistent.
        ''' </summary>
        Dim FDSpeedExceeded As Boolean
        Dim FDSpeed As Single
        Dim TDHeading As Single
        Dim TDWindHeading As Single
        Dim TDWindSpeed As Single
        Dim GDSpeedExceeded As Boolean
        Dim GDSpeed As Single
        Dim FuelTO As Single
        ''' <summary>
        ''' Stored separately from FuelTO with no conversion between them in this type.
        ''' </summary>
        Dim FuelTOGallons As Single
        Dim FuelTD As Single
        Dim FuelTDGallons As Single
        Dim RL_TimeTaken As Single
        Dim TimeTaken As Single
        Dim VARS_landing_damage As Integer
        Dim Overspeed As Boolean
        Dim Stall As Boolean
        Dim Surface As String
        Dim SurfaceDamage As Integer
        Dim Accel As Integer
        Dim minGForce As Double
        Dim maxGForce As Double
        Dim minGExceeded As Integer
        Dim maxGExceeded As Integer
        Dim PaxSat As Integer
        Dim NumPax As Integer
        Dim CargoOnboard As Double
    End Structure
End Module
