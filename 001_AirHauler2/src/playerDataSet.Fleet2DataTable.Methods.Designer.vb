Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Fleet2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Fleet2Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Fleet2RowDeleting As Fleet2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Fleet2RowDeleted As Fleet2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFleet2Row(ByVal row As Fleet2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFleet2Row( _
                    ByVal FleetId As Long,  _
                    ByVal FleetDesc As String,  _
                    ByVal FleetRegistry As String,  _
                    ByVal FleetFlightSimAircraft As String,  _
                    ByVal FleetFlightSimType As String,  _
                    ByVal FleetFlightSimVariation As String,  _
                    ByVal FleetStatus As String,  _
                    ByVal FleetAircraftId As Long,  _
                    ByVal FleetEndurance As Double,  _
                    ByVal FleetCruiseSpeed As Long,  _
                    ByVal FleetRange As Long,  _
                    ByVal FleetFuelBurnPerHourUSG As Long,  _
                    ByVal FleetMTOW As Long,  _
                    ByVal FleetEmptyWeight As Long,  _
                    ByVal FleetFuelType As Long,  _
                    ByVal FleetFuelCapacityUSG As Long,  _
                    ByVal FleetFuelCapacityLBS As Long,  _
                    ByVal FleetFuelCurrentUSG As Long,  _
                    ByVal FleetFuelCurrentLBS As Long,  _
                    ByVal FleetCondition As Long,  _
                    ByVal FleetLocation As String,  _
                    ByVal FleetTotalPax As Long,  _
                    ByVal FleetCargoCapacity As Long,  _
                    ByVal FleetCurrentCargoCapacity As Long,  _
                    ByVal FleetPilotsRequired As Long,  _
                    ByVal FleetCurrentRoute As Long,  _
                    ByVal FleetInactive As Boolean,  _
                    ByVal FleetConfig As Long,  _
                    ByVal FleetISFLYING As Boolean,  _
                    ByVal FleetCurrentPilot As Integer,  _
                    ByVal FleetLat As Double,  _
                    ByVal FleetLon As Double,  _
                    ByVal FleetElev As Double,  _
                    ByVal FleetHeading As Double,  _
                    ByVal FleetSpeed As Double,  _
                    ByVal FleetImage() As Byte,  _
                    ByVal FleetLeased As Boolean,  _
                    ByVal FleetMonthlyRental As Double,  _
                    ByVal FleetMonthlyRentalNextDue As Date,  _
                    ByVal FleetLeaseDeposit As Double,  _
                    ByVal FleetInsured As Boolean,  _
                    ByVal FleetNumClaims As Long,  _
                    ByVal FleetPriceNew As Double,  _
                    ByVal FleetUnavailable As Boolean,  _
                    ByVal FleetUnavailableUntil As Date,  _
                    ByVal FleetUnavailableReason As String,  _
                    ByVal FleetClassConfig As Long,  _
                    ByVal FleetClass1 As Long,  _
                    ByVal FleetClass2 As Long,  _
                    ByVal FleetClass3 As Long,  _
                    ByVal FleetClass4 As Long,  _
                    ByVal FleetPersonal As Boolean,  _
                    ByVal FleetIsVA As Boolean) As Fleet2Row
            Dim rowFleet2Row As Fleet2Row = CType(Me.NewRow,Fleet2Row)
            Dim columnValuesArray() As Object = New Object() {FleetId, FleetDesc, FleetRegistry, FleetFlightSimAircraft, FleetFlightSimType, FleetFlightSimVariation, FleetStatus, FleetAircraftId, FleetEndurance, FleetCruiseSpeed, FleetRange, FleetFuelBurnPerHourUSG, FleetMTOW, FleetEmptyWeight, FleetFuelType, FleetFuelCapacityUSG, FleetFuelCapacityLBS, FleetFuelCurrentUSG, FleetFuelCurrentLBS, FleetCondition, FleetLocation, FleetTotalPax, FleetCargoCapacity, FleetCurrentCargoCapacity, FleetPilotsRequired, FleetCurrentRoute, FleetInactive, FleetConfig, FleetISFLYING, FleetCurrentPilot, FleetLat, FleetLon, FleetElev, FleetHeading, FleetSpeed, FleetImage, FleetLeased, FleetMonthlyRental, FleetMonthlyRentalNextDue, FleetLeaseDeposit, FleetInsured, FleetNumClaims, FleetPriceNew, FleetUnavailable, FleetUnavailableUntil, FleetUnavailableReason, FleetClassConfig, FleetClass1, FleetClass2, FleetClass3, FleetClass4, FleetPersonal, FleetIsVA}
            rowFleet2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowFleet2Row)
            Return rowFleet2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByFleetId(ByVal FleetId As Long) As Fleet2Row
            Return CType(Me.Rows.Find(New Object() {FleetId}),Fleet2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Fleet2DataTable = CType(MyBase.Clone,Fleet2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Fleet2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFleetId = MyBase.Columns("FleetId")
            Me.columnFleetDesc = MyBase.Columns("FleetDesc")
            Me.columnFleetRegistry = MyBase.Columns("FleetRegistry")
            Me.columnFleetFlightSimAircraft = MyBase.Columns("FleetFlightSimAircraft")
            Me.columnFleetFlightSimType = MyBase.Columns("FleetFlightSimType")
            Me.columnFleetFlightSimVariation = MyBase.Columns("FleetFlightSimVariation")
            Me.columnFleetStatus = MyBase.Columns("FleetStatus")
            Me.columnFleetAircraftId = MyBase.Columns("FleetAircraftId")
            Me.columnFleetEndurance = MyBase.Columns("FleetEndurance")
            Me.columnFleetCruiseSpeed = MyBase.Columns("FleetCruiseSpeed")
            Me.columnFleetRange = MyBase.Columns("FleetRange")
            Me.columnFleetFuelBurnPerHourUSG = MyBase.Columns("FleetFuelBurnPerHourUSG")
            Me.columnFleetMTOW = MyBase.Columns("FleetMTOW")
            Me.columnFleetEmptyWeight = MyBase.Columns("FleetEmptyWeight")
            Me.columnFleetFuelType = MyBase.Columns("FleetFuelType")
            Me.columnFleetFuelCapacityUSG = MyBase.Columns("FleetFuelCapacityUSG")
            Me.columnFleetFuelCapacityLBS = MyBase.Columns("FleetFuelCapacityLBS")
            Me.columnFleetFuelCurrentUSG = MyBase.Columns("FleetFuelCurrentUSG")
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
            Me.columnFleetLat = MyBase.Columns("FleetLat")
            Me.columnFleetLon = MyBase.Columns("FleetLon")
            Me.columnFleetElev = MyBase.Columns("FleetElev")
            Me.columnFleetHeading = MyBase.Columns("FleetHeading")
            Me.columnFleetSpeed = MyBase.Columns("FleetSpeed")
            Me.columnFleetImage = MyBase.Columns("FleetImage")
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
            Me.columnFleetClassConfig = MyBase.Columns("FleetClassConfig")
            Me.columnFleetClass1 = MyBase.Columns("FleetClass1")
            Me.columnFleetClass2 = MyBase.Columns("FleetClass2")
            Me.columnFleetClass3 = MyBase.Columns("FleetClass3")
            Me.columnFleetClass4 = MyBase.Columns("FleetClass4")
            Me.columnFleetPersonal = MyBase.Columns("FleetPersonal")
            Me.columnFleetIsVA = MyBase.Columns("FleetIsVA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFleetId = New Global.System.Data.DataColumn("FleetId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetId)
            Me.columnFleetDesc = New Global.System.Data.DataColumn("FleetDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetDesc)
            Me.columnFleetRegistry = New Global.System.Data.DataColumn("FleetRegistry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetRegistry)
            Me.columnFleetFlightSimAircraft = New Global.System.Data.DataColumn("FleetFlightSimAircraft", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetFlightSimAircraft)
            Me.columnFleetFlightSimType = New Global.System.Data.DataColumn("FleetFlightSimType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetFlightSimType)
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
            Me.columnFleetFuelBurnPerHourUSG = New Global.System.Data.DataColumn("FleetFuelBurnPerHourUSG", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetFuelBurnPerHourUSG)
            Me.columnFleetMTOW = New Global.System.Data.DataColumn("FleetMTOW", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetMTOW)
            Me.columnFleetEmptyWeight = New Global.System.Data.DataColumn("FleetEmptyWeight", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetEmptyWeight)
            Me.columnFleetFuelType = New Global.System.Data.DataColumn("FleetFuelType", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetFuelType)
            Me.columnFleetFuelCapacityUSG = New Global.System.Data.DataColumn("FleetFuelCapacityUSG", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetFuelCapacityUSG)
            Me.columnFleetFuelCapacityLBS = New Global.System.Data.DataColumn("FleetFuelCapacityLBS", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetFuelCapacityLBS)
            Me.columnFleetFuelCurrentUSG = New Global.System.Data.DataColumn("FleetFuelCurrentUSG", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetFuelCurrentUSG)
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
            Me.columnFleetImage = New Global.System.Data.DataColumn("FleetImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetImage)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFleetId}, true))
            Me.columnFleetId.AllowDBNull = false
            Me.columnFleetId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFleet2Row() As Fleet2Row
            Return CType(Me.NewRow,Fleet2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Fleet2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Fleet2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Fleet2RowChangedEvent) Is Nothing) Then
                RaiseEvent Fleet2RowChanged(Me, New Fleet2RowChangeEvent(CType(e.Row,Fleet2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Fleet2RowChangingEvent) Is Nothing) Then
                RaiseEvent Fleet2RowChanging(Me, New Fleet2RowChangeEvent(CType(e.Row,Fleet2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Fleet2RowDeletedEvent) Is Nothing) Then
                RaiseEvent Fleet2RowDeleted(Me, New Fleet2RowChangeEvent(CType(e.Row,Fleet2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Fleet2RowDeletingEvent) Is Nothing) Then
                RaiseEvent Fleet2RowDeleting(Me, New Fleet2RowChangeEvent(CType(e.Row,Fleet2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFleet2Row(ByVal row As Fleet2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As playerDataSet = New playerDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Fleet2DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
