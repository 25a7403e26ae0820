Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class FleetDataTable
        Inherits Global.System.Data.TypedTableBase(Of FleetRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FleetNumClaimsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetNumClaims
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FleetPriceNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetPriceNew
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FleetUnavailableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetUnavailable
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FleetUnavailableUntilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetUnavailableUntil
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FleetUnavailableReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetUnavailableReason
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FleetFuelBurnPerHourUSGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetFuelBurnPerHourUSG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FleetFuelCapacityUSGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetFuelCapacityUSG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FleetFuelCurrentUSGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetFuelCurrentUSG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FleetClassConfigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetClassConfig
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FleetClass1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetClass1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FleetClass2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetClass2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FleetClass3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetClass3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FleetClass4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetClass4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FleetPersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetPersonal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FleetIsVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetIsVA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As FleetRow
            Get
                Return CType(Me.Rows(index), FleetRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event FleetRowChanging As FleetRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event FleetRowChanged As FleetRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event FleetRowDeleting As FleetRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event FleetRowDeleted As FleetRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddFleetRow(ByVal row As FleetRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddFleetRow(ByVal FleetId As Long, ByVal FleetDesc As String, ByVal FleetRegistry As String, ByVal FleetFlightSimAircraft As String, ByVal FleetFlightSimVariation As String, ByVal FleetStatus As String, ByVal FleetAircraftId As Long, ByVal FleetEndurance As Double, ByVal FleetCruiseSpeed As Long, ByVal FleetRange As Long, ByVal FleetMTOW As Long, ByVal FleetEmptyWeight As Long, ByVal FleetFuelType As Long, ByVal FleetFuelCapacityLBS As Long, ByVal FleetFuelCurrentLBS As Long, ByVal FleetCondition As Long, ByVal FleetLocation As String, ByVal FleetTotalPax As Long, ByVal FleetCargoCapacity As Long, ByVal FleetCurrentCargoCapacity As Long, ByVal FleetPilotsRequired As Long, ByVal FleetCurrentRoute As Long, ByVal FleetInactive As Boolean, ByVal FleetConfig As Long, ByVal FleetISFLYING As Boolean, ByVal FleetCurrentPilot As Integer, ByVal FleetFlightSimType As String, ByVal FleetImage As Byte(), ByVal FleetLat As Double, ByVal FleetLon As Double, ByVal FleetElev As Double, ByVal FleetHeading As Double, ByVal FleetSpeed As Double, ByVal FleetLeased As Boolean, ByVal FleetMonthlyRental As Double, ByVal FleetMonthlyRentalNextDue As Date, ByVal FleetLeaseDeposit As Double, ByVal FleetInsured As Boolean, ByVal FleetNumClaims As Long, ByVal FleetPriceNew As Double, ByVal FleetUnavailable As Boolean, ByVal FleetUnavailableUntil As Date, ByVal FleetUnavailableReason As String, ByVal FleetFuelBurnPerHourUSG As Long, ByVal FleetFuelCapacityUSG As Long, ByVal FleetFuelCurrentUSG As Long, ByVal FleetClassConfig As Long, ByVal FleetClass1 As Long, ByVal FleetClass2 As Long, ByVal FleetClass3 As Long, ByVal FleetClass4 As Long, ByVal FleetPersonal As Boolean, ByVal FleetIsVA As Boolean) As FleetRow
            Dim rowFleetRow As FleetRow = CType(Me.NewRow, FleetRow)
            Dim columnValuesArray() As Object = New Object() {FleetId, FleetDesc, FleetRegistry, FleetFlightSimAircraft, FleetFlightSimVariation, FleetStatus, FleetAircraftId, FleetEndurance, FleetCruiseSpeed, FleetRange, FleetMTOW, FleetEmptyWeight, FleetFuelType, FleetFuelCapacityLBS, FleetFuelCurrentLBS, FleetCondition, FleetLocation, FleetTotalPax, FleetCargoCapacity, FleetCurrentCargoCapacity, FleetPilotsRequired, FleetCurrentRoute, FleetInactive, FleetConfig, FleetISFLYING, FleetCurrentPilot, FleetFlightSimType, FleetImage, FleetLat, FleetLon, FleetElev, FleetHeading, FleetSpeed, FleetLeased, FleetMonthlyRental, FleetMonthlyRentalNextDue, FleetLeaseDeposit, FleetInsured, FleetNumClaims, FleetPriceNew, FleetUnavailable, FleetUnavailableUntil, FleetUnavailableReason, FleetFuelBurnPerHourUSG, FleetFuelCapacityUSG, FleetFuelCurrentUSG, FleetClassConfig, FleetClass1, FleetClass2, FleetClass3, FleetClass4, FleetPersonal, FleetIsVA}
            rowFleetRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFleetRow)
            Return rowFleetRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByFleetId(ByVal FleetId As Long) As FleetRow
            Return CType(Me.Rows.Find(New Object() {FleetId}), FleetRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FleetDataTable = CType(MyBase.Clone, FleetDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FleetDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnFleetId = MyBase.Columns("FleetId")
            Me.columnFleetDesc = MyBase.Columns("FleetDesc")
            Me.columnFleetRegistry = MyBase.Columns("FleetRegistry")
            Me.columnFleetFlightSimAircraft = MyBase.Columns("FleetFlightSimAircraft")
            Me.columnFleetFlightSimVariation = MyBase.Columns("FleetFlightSimVariation")
            Me.columnFleetStatus = MyBase.Columns("FleetStatus")
            Me.columnFleetAircraftId = MyBase.Columns("FleetAircraftId")
            Me.columnFleetEndurance = MyBase.Columns("FleetEndurance")
            Me.columnFleetCruiseSpeed = MyBase.Columns("FleetCruiseSpeed")
            Me.columnFleetRange = MyBase.Columns("FleetRange")
            Me.columnFleetMTOW = MyBase.Columns("FleetMTOW")
            Me.columnFleetEmptyWeight = MyBase.Columns("FleetEmptyWeight")
            Me.columnFleetFuelType = MyBase.Columns("FleetFuelType")
            Me.columnFleetFuelCapacityLBS = MyBase.Columns("FleetFuelCapacityLBS")
            Me.columnFleetFuelCurrentLBS = MyBase.Columns("FleetFuelCurrentLBS")
            Me.columnFleetCondition = MyBase.Columns("FleetCondition")
            Me.columnFleetLocation = MyBase.Columns("FleetLocation")
            Me.columnFleetTotalPax = MyBase.Columns("FleetTotalPax")
            Me.columnFleetCargoCapacity = MyBase.Columns("FleetCargoCapacity")
            Me.columnFleetCurrentCargoCapacity = MyBase.Columns("FleetCurrentCargoCapacity")
            Me.columnFleetPilotsRequired = MyBase.Columns("FleetPilotsRequired")
            Me.columnFleetCurrentRoute = MyBase.Columns("FleetCurrentRoute")
            Me.columnFleetInactive = MyBase.Columns("FleetInactive")
            Me.columnFleetConfig = MyBase.Columns("FleetConfig")
            Me.columnFleetISFLYING = MyBase.Columns("FleetISFLYING")
            Me.columnFleetCurrentPilot = MyBase.Columns("FleetCurrentPilot")
            Me.columnFleetFlightSimType = MyBase.Columns("FleetFlightSimType")
            Me.columnFleetImage = MyBase.Columns("FleetImage")
            Me.columnFleetLat = MyBase.Columns("FleetLat")
            Me.columnFleetLon = MyBase.Columns("FleetLon")
            Me.columnFleetElev = MyBase.Columns("FleetElev")
            Me.columnFleetHeading = MyBase.Columns("FleetHeading")
            Me.columnFleetSpeed = MyBase.Columns("FleetSpeed")
            Me.columnFleetLeased = MyBase.Columns("FleetLeased")
            Me.columnFleetMonthlyRental = MyBase.Columns("FleetMonthlyRental")
            Me.columnFleetMonthlyRentalNextDue = MyBase.Columns("FleetMonthlyRentalNextDue")
            Me.columnFleetLeaseDeposit = MyBase.Columns("FleetLeaseDeposit")
            Me.columnFleetInsured = MyBase.Columns("FleetInsured")
            Me.columnFleetNumClaims = MyBase.Columns("FleetNumClaims")
            Me.columnFleetPriceNew = MyBase.Columns("FleetPriceNew")
            Me.columnFleetUnavailable = MyBase.Columns("FleetUnavailable")
            Me.columnFleetUnavailableUntil = MyBase.Columns("FleetUnavailableUntil")
            Me.columnFleetUnavailableReason = MyBase.Columns("FleetUnavailableReason")
            Me.columnFleetFuelBurnPerHourUSG = MyBase.Columns("FleetFuelBurnPerHourUSG")
            Me.columnFleetFuelCapacityUSG = MyBase.Columns("FleetFuelCapacityUSG")
            Me.columnFleetFuelCurrentUSG = MyBase.Columns("FleetFuelCurrentUSG")
            Me.columnFleetClassConfig = MyBase.Columns("FleetClassConfig")
            Me.columnFleetClass1 = MyBase.Columns("FleetClass1")
            Me.columnFleetClass2 = MyBase.Columns("FleetClass2")
            Me.columnFleetClass3 = MyBase.Columns("FleetClass3")
            Me.columnFleetClass4 = MyBase.Columns("FleetClass4")
            Me.columnFleetPersonal = MyBase.Columns("FleetPersonal")
            Me.columnFleetIsVA = MyBase.Columns("FleetIsVA")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnFleetId = New Global.System.Data.DataColumn("FleetId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetId)
            Me.columnFleetDesc = New Global.System.Data.DataColumn("FleetDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetDesc)
            Me.columnFleetRegistry = New Global.System.Data.DataColumn("FleetRegistry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetRegistry)
            Me.columnFleetFlightSimAircraft = New Global.System.Data.DataColumn("FleetFlightSimAircraft", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetFlightSimAircraft)
            Me.columnFleetFlightSimVariation = New Global.System.Data.DataColumn("FleetFlightSimVariation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetFlightSimVariation)
            Me.columnFleetStatus = New Global.System.Data.DataColumn("FleetStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetStatus)
            Me.columnFleetAircraftId = New Global.System.Data.DataColumn("FleetAircraftId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetAircraftId)
            Me.columnFleetEndurance = New Global.System.Data.DataColumn("FleetEndurance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetEndurance)
            Me.columnFleetCruiseSpeed = New Global.System.Data.DataColumn("FleetCruiseSpeed", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCruiseSpeed)
            Me.columnFleetRange = New Global.System.Data.DataColumn("FleetRange", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetRange)
            Me.columnFleetMTOW = New Global.System.Data.DataColumn("FleetMTOW", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetMTOW)
            Me.columnFleetEmptyWeight = New Global.System.Data.DataColumn("FleetEmptyWeight", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetEmptyWeight)
            Me.columnFleetFuelType = New Global.System.Data.DataColumn("FleetFuelType", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetFuelType)
            Me.columnFleetFuelCapacityLBS = New Global.System.Data.DataColumn("FleetFuelCapacityLBS", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetFuelCapacityLBS)
            Me.columnFleetFuelCurrentLBS = New Global.System.Data.DataColumn("FleetFuelCurrentLBS", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetFuelCurrentLBS)
            Me.columnFleetCondition = New Global.System.Data.DataColumn("FleetCondition", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCondition)
            Me.columnFleetLocation = New Global.System.Data.DataColumn("FleetLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetLocation)
            Me.columnFleetTotalPax = New Global.System.Data.DataColumn("FleetTotalPax", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetTotalPax)
            Me.columnFleetCargoCapacity = New Global.System.Data.DataColumn("FleetCargoCapacity", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCargoCapacity)
            Me.columnFleetCurrentCargoCapacity = New Global.System.Data.DataColumn("FleetCurrentCargoCapacity", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCurrentCargoCapacity)
            Me.columnFleetPilotsRequired = New Global.System.Data.DataColumn("FleetPilotsRequired", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetPilotsRequired)
            Me.columnFleetCurrentRoute = New Global.System.Data.DataColumn("FleetCurrentRoute", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCurrentRoute)
            Me.columnFleetInactive = New Global.System.Data.DataColumn("FleetInactive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetInactive)
            Me.columnFleetConfig = New Global.System.Data.DataColumn("FleetConfig", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetConfig)
            Me.columnFleetISFLYING = New Global.System.Data.DataColumn("FleetISFLYING", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetISFLYING)
            Me.columnFleetCurrentPilot = New Global.System.Data.DataColumn("FleetCurrentPilot", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCurrentPilot)
            Me.columnFleetFlightSimType = New Global.System.Data.DataColumn("FleetFlightSimType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetFlightSimType)
            Me.columnFleetImage = New Global.System.Data.DataColumn("FleetImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetImage)
            Me.columnFleetLat = New Global.System.Data.DataColumn("FleetLat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetLat)
            Me.columnFleetLon = New Global.System.Data.DataColumn("FleetLon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetLon)
            Me.columnFleetElev = New Global.System.Data.DataColumn("FleetElev", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetElev)
            Me.columnFleetHeading = New Global.System.Data.DataColumn("FleetHeading", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetHeading)
            Me.columnFleetSpeed = New Global.System.Data.DataColumn("FleetSpeed", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetSpeed)
            Me.columnFleetLeased = New Global.System.Data.DataColumn("FleetLeased", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetLeased)
            Me.columnFleetMonthlyRental = New Global.System.Data.DataColumn("FleetMonthlyRental", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetMonthlyRental)
            Me.columnFleetMonthlyRentalNextDue = New Global.System.Data.DataColumn("FleetMonthlyRentalNextDue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetMonthlyRentalNextDue)
            Me.columnFleetLeaseDeposit = New Global.System.Data.DataColumn("FleetLeaseDeposit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetLeaseDeposit)
            Me.columnFleetInsured = New Global.System.Data.DataColumn("FleetInsured", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetInsured)
            Me.columnFleetNumClaims = New Global.System.Data.DataColumn("FleetNumClaims", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetNumClaims)
            Me.columnFleetPriceNew = New Global.System.Data.DataColumn("FleetPriceNew", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetPriceNew)
            Me.columnFleetUnavailable = New Global.System.Data.DataColumn("FleetUnavailable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetUnavailable)
            Me.columnFleetUnavailableUntil = New Global.System.Data.DataColumn("FleetUnavailableUntil", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetUnavailableUntil)
            Me.columnFleetUnavailableReason = New Global.System.Data.DataColumn("FleetUnavailableReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetUnavailableReason)
            Me.columnFleetFuelBurnPerHourUSG = New Global.System.Data.DataColumn("FleetFuelBurnPerHourUSG", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetFuelBurnPerHourUSG)
            Me.columnFleetFuelCapacityUSG = New Global.System.Data.DataColumn("FleetFuelCapacityUSG", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetFuelCapacityUSG)
            Me.columnFleetFuelCurrentUSG = New Global.System.Data.DataColumn("FleetFuelCurrentUSG", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetFuelCurrentUSG)
            Me.columnFleetClassConfig = New Global.System.Data.DataColumn("FleetClassConfig", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetClassConfig)
            Me.columnFleetClass1 = New Global.System.Data.DataColumn("FleetClass1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetClass1)
            Me.columnFleetClass2 = New Global.System.Data.DataColumn("FleetClass2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetClass2)
            Me.columnFleetClass3 = New Global.System.Data.DataColumn("FleetClass3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetClass3)
            Me.columnFleetClass4 = New Global.System.Data.DataColumn("FleetClass4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetClass4)
            Me.columnFleetPersonal = New Global.System.Data.DataColumn("FleetPersonal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetPersonal)
            Me.columnFleetIsVA = New Global.System.Data.DataColumn("FleetIsVA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetIsVA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFleetId}, True))
            Me.columnFleetId.AllowDBNull = False
            Me.columnFleetId.Unique = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewFleetRow() As FleetRow
            Return CType(Me.NewRow, FleetRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FleetRow(builder)
        End Function

    End Class

End Class
