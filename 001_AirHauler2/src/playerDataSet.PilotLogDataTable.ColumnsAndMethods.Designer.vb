Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PilotLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of PilotLogRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TDFuelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDFuel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxAltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxAlt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxPitchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxPitch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxRollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxRoll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinGExceededColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinGExceeded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxGExceededColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxGExceeded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStall
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OverspeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverspeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LandingDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLandingDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GearDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGearDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SurfaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurface
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SurfaceDamageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurfaceDamage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LandingDamageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLandingDamage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVSI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PitchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPitch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WindspeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWindspeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WindDirectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWindDirection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaxSatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaxSat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepartureDeltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartureDelta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArrivalDeltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArrivalDelta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumPaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumPax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsPaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoOnboardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoOnboard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AircraftDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAircraftDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AircraftTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAircraftType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AircraftFSTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAircraftFSType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AircraftManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAircraftManufacturer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PilotLogRow
            Get
                Return CType(Me.Rows(index),PilotLogRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PilotLogRowChanging As PilotLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PilotLogRowChanged As PilotLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PilotLogRowDeleting As PilotLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PilotLogRowDeleted As PilotLogRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPilotLogRow(ByVal row As PilotLogRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPilotLogRow( _
                    ByVal ID As Long,  _
                    ByVal FromICAO As String,  _
                    ByVal ToICAO As String,  _
                    ByVal TOTime As Date,  _
                    ByVal TDTime As Date,  _
                    ByVal TOFuel As Double,  _
                    ByVal TDFuel As Double,  _
                    ByVal MaxAlt As Double,  _
                    ByVal MaxPitch As Double,  _
                    ByVal MaxRoll As Double,  _
                    ByVal MaxSpeed As Long,  _
                    ByVal MinG As Double,  _
                    ByVal MinGExceeded As Boolean,  _
                    ByVal MaxG As Double,  _
                    ByVal MaxGExceeded As Boolean,  _
                    ByVal Stall As Boolean,  _
                    ByVal Overspeed As Boolean,  _
                    ByVal LandingDesc As String,  _
                    ByVal GearDown As Boolean,  _
                    ByVal Surface As String,  _
                    ByVal SurfaceDamage As Double,  _
                    ByVal LandingDamage As Double,  _
                    ByVal VSI As Double,  _
                    ByVal Speed As Long,  _
                    ByVal Pitch As Double,  _
                    ByVal Roll As Double,  _
                    ByVal Heading As Long,  _
                    ByVal Windspeed As Long,  _
                    ByVal WindDirection As Long,  _
                    ByVal PaxSat As Double,  _
                    ByVal DepartureDelta As Double,  _
                    ByVal ArrivalDelta As Double,  _
                    ByVal NumPax As Long,  _
                    ByVal Duration As Long,  _
                    ByVal IsPax As Boolean,  _
                    ByVal CargoOnboard As Double,  _
                    ByVal AircraftDesc As String,  _
                    ByVal AircraftType As String,  _
                    ByVal AircraftFSType As String,  _
                    ByVal AircraftManufacturer As String) As PilotLogRow
            Dim rowPilotLogRow As PilotLogRow = CType(Me.NewRow,PilotLogRow)
            Dim columnValuesArray() As Object = New Object() {ID, FromICAO, ToICAO, TOTime, TDTime, TOFuel, TDFuel, MaxAlt, MaxPitch, MaxRoll, MaxSpeed, MinG, MinGExceeded, MaxG, MaxGExceeded, Stall, Overspeed, LandingDesc, GearDown, Surface, SurfaceDamage, LandingDamage, VSI, Speed, Pitch, Roll, Heading, Windspeed, WindDirection, PaxSat, DepartureDelta, ArrivalDelta, NumPax, Duration, IsPax, CargoOnboard, AircraftDesc, AircraftType, AircraftFSType, AircraftManufacturer}
            rowPilotLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPilotLogRow)
            Return rowPilotLogRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Long) As PilotLogRow
            Return CType(Me.Rows.Find(New Object() {ID}),PilotLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PilotLogDataTable = CType(MyBase.Clone,PilotLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PilotLogDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFromICAO = MyBase.Columns("FromICAO")
            Me.columnToICAO = MyBase.Columns("ToICAO")
            Me.columnTOTime = MyBase.Columns("TOTime")
            Me.columnTDTime = MyBase.Columns("TDTime")
            Me.columnTOFuel = MyBase.Columns("TOFuel")
            Me.columnTDFuel = MyBase.Columns("TDFuel")
            Me.columnMaxAlt = MyBase.Columns("MaxAlt")
            Me.columnMaxPitch = MyBase.Columns("MaxPitch")
            Me.columnMaxRoll = MyBase.Columns("MaxRoll")
            Me.columnMaxSpeed = MyBase.Columns("MaxSpeed")
            Me.columnMinG = MyBase.Columns("MinG")
            Me.columnMinGExceeded = MyBase.Columns("MinGExceeded")
            Me.columnMaxG = MyBase.Columns("MaxG")
            Me.columnMaxGExceeded = MyBase.Columns("MaxGExceeded")
            Me.columnStall = MyBase.Columns("Stall")
            Me.columnOverspeed = MyBase.Columns("Overspeed")
            Me.columnLandingDesc = MyBase.Columns("LandingDesc")
            Me.columnGearDown = MyBase.Columns("GearDown")
            Me.columnSurface = MyBase.Columns("Surface")
            Me.columnSurfaceDamage = MyBase.Columns("SurfaceDamage")
            Me.columnLandingDamage = MyBase.Columns("LandingDamage")
            Me.columnVSI = MyBase.Columns("VSI")
            Me.columnSpeed = MyBase.Columns("Speed")
            Me.columnPitch = MyBase.Columns("Pitch")
            Me.columnRoll = MyBase.Columns("Roll")
            Me.columnHeading = MyBase.Columns("Heading")
            Me.columnWindspeed = MyBase.Columns("Windspeed")
            Me.columnWindDirection = MyBase.Columns("WindDirection")
            Me.columnPaxSat = MyBase.Columns("PaxSat")
            Me.columnDepartureDelta = MyBase.Columns("DepartureDelta")
            Me.columnArrivalDelta = MyBase.Columns("ArrivalDelta")
            Me.columnNumPax = MyBase.Columns("NumPax")
            Me.columnDuration = MyBase.Columns("Duration")
            Me.columnIsPax = MyBase.Columns("IsPax")
            Me.columnCargoOnboard = MyBase.Columns("CargoOnboard")
            Me.columnAircraftDesc = MyBase.Columns("AircraftDesc")
            Me.columnAircraftType = MyBase.Columns("AircraftType")
            Me.columnAircraftFSType = MyBase.Columns("AircraftFSType")
            Me.columnAircraftManufacturer = MyBase.Columns("AircraftManufacturer")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFromICAO = New Global.System.Data.DataColumn("FromICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromICAO)
            Me.columnToICAO = New Global.System.Data.DataColumn("ToICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToICAO)
            Me.columnTOTime = New Global.System.Data.DataColumn("TOTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTime)
            Me.columnTDTime = New Global.System.Data.DataColumn("TDTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDTime)
            Me.columnTOFuel = New Global.System.Data.DataColumn("TOFuel", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOFuel)
            Me.columnTDFuel = New Global.System.Data.DataColumn("TDFuel", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDFuel)
            Me.columnMaxAlt = New Global.System.Data.DataColumn("MaxAlt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxAlt)
            Me.columnMaxPitch = New Global.System.Data.DataColumn("MaxPitch", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxPitch)
            Me.columnMaxRoll = New Global.System.Data.DataColumn("MaxRoll", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxRoll)
            Me.columnMaxSpeed = New Global.System.Data.DataColumn("MaxSpeed", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSpeed)
            Me.columnMinG = New Global.System.Data.DataColumn("MinG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinG)
            Me.columnMinGExceeded = New Global.System.Data.DataColumn("MinGExceeded", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinGExceeded)
            Me.columnMaxG = New Global.System.Data.DataColumn("MaxG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxG)
            Me.columnMaxGExceeded = New Global.System.Data.DataColumn("MaxGExceeded", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxGExceeded)
            Me.columnStall = New Global.System.Data.DataColumn("Stall", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStall)
            Me.columnOverspeed = New Global.System.Data.DataColumn("Overspeed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverspeed)
            Me.columnLandingDesc = New Global.System.Data.DataColumn("LandingDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLandingDesc)
            Me.columnGearDown = New Global.System.Data.DataColumn("GearDown", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGearDown)
            Me.columnSurface = New Global.System.Data.DataColumn("Surface", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurface)
            Me.columnSurfaceDamage = New Global.System.Data.DataColumn("SurfaceDamage", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurfaceDamage)
            Me.columnLandingDamage = New Global.System.Data.DataColumn("LandingDamage", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLandingDamage)
            Me.columnVSI = New Global.System.Data.DataColumn("VSI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVSI)
            Me.columnSpeed = New Global.System.Data.DataColumn("Speed", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpeed)
            Me.columnPitch = New Global.System.Data.DataColumn("Pitch", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPitch)
            Me.columnRoll = New Global.System.Data.DataColumn("Roll", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoll)
            Me.columnHeading = New Global.System.Data.DataColumn("Heading", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeading)
            Me.columnWindspeed = New Global.System.Data.DataColumn("Windspeed", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWindspeed)
            Me.columnWindDirection = New Global.System.Data.DataColumn("WindDirection", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWindDirection)
            Me.columnPaxSat = New Global.System.Data.DataColumn("PaxSat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaxSat)
            Me.columnDepartureDelta = New Global.System.Data.DataColumn("DepartureDelta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartureDelta)
            Me.columnArrivalDelta = New Global.System.Data.DataColumn("ArrivalDelta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrivalDelta)
            Me.columnNumPax = New Global.System.Data.DataColumn("NumPax", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumPax)
            Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuration)
            Me.columnIsPax = New Global.System.Data.DataColumn("IsPax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPax)
            Me.columnCargoOnboard = New Global.System.Data.DataColumn("CargoOnboard", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoOnboard)
            Me.columnAircraftDesc = New Global.System.Data.DataColumn("AircraftDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftDesc)
            Me.columnAircraftType = New Global.System.Data.DataColumn("AircraftType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftType)
            Me.columnAircraftFSType = New Global.System.Data.DataColumn("AircraftFSType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftFSType)
            Me.columnAircraftManufacturer = New Global.System.Data.DataColumn("AircraftManufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftManufacturer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPilotLogRow() As PilotLogRow
            Return CType(Me.NewRow,PilotLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PilotLogRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PilotLogRow)
        End Function
        
    End Class
    
End Class
