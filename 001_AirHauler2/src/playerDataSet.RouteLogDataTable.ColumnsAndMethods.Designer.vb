Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RouteLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of RouteLogRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogRouteIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogRouteId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogFromICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogFromICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogToICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogToICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogAircraftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogAircraft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogDayOfWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogDayOfWeek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogProcessTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogProcessTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogActualStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogActualStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogPaxEconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogPaxEcon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogPaxPremColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogPaxPrem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogPaxBusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogPaxBus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogPaxFirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogPaxFirst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogIncomeEconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogIncomeEcon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogIncomePremColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogIncomePrem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogIncomeBusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogIncomeBus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogIncomeFirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogIncomeFirst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogSeatsEconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogSeatsEcon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogSeatsPremColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogSeatsPrem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogSeatsBusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogSeatsBus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogSeatsFirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogSeatsFirst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogPaxTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogPaxTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogIncomeTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogIncomeTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogFuelCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogFuelCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogCabinSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogCabinSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogLandingFeesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogLandingFees
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLogCrewWagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLogCrewWages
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RouteLogRow
            Get
                Return CType(Me.Rows(index),RouteLogRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRouteLogRow(ByVal row As RouteLogRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRouteLogRow( _
                    ByVal RouteLogId As Long,  _
                    ByVal RouteLogRouteId As Long,  _
                    ByVal RouteLogFromICAO As String,  _
                    ByVal RouteLogToICAO As String,  _
                    ByVal RouteLogAircraft As String,  _
                    ByVal RouteLogDayOfWeek As Long,  _
                    ByVal RouteLogProcessTime As Date,  _
                    ByVal RouteLogStartTime As Date,  _
                    ByVal RouteLogActualStartTime As Date,  _
                    ByVal RouteLogPaxEcon As Long,  _
                    ByVal RouteLogPaxPrem As Long,  _
                    ByVal RouteLogPaxBus As Long,  _
                    ByVal RouteLogPaxFirst As Long,  _
                    ByVal RouteLogIncomeEcon As Double,  _
                    ByVal RouteLogIncomePrem As Double,  _
                    ByVal RouteLogIncomeBus As Double,  _
                    ByVal RouteLogIncomeFirst As Double,  _
                    ByVal RouteLogSeatsEcon As Long,  _
                    ByVal RouteLogSeatsPrem As Long,  _
                    ByVal RouteLogSeatsBus As Long,  _
                    ByVal RouteLogSeatsFirst As Long,  _
                    ByVal RouteLogPaxTotal As Long,  _
                    ByVal RouteLogIncomeTotal As Double,  _
                    ByVal RouteLogFuelCost As Double,  _
                    ByVal RouteLogCabinSales As Double,  _
                    ByVal RouteLogLandingFees As Double,  _
                    ByVal RouteLogCrewWages As Double) As RouteLogRow
            Dim rowRouteLogRow As RouteLogRow = CType(Me.NewRow,RouteLogRow)
            Dim columnValuesArray() As Object = New Object() {RouteLogId, RouteLogRouteId, RouteLogFromICAO, RouteLogToICAO, RouteLogAircraft, RouteLogDayOfWeek, RouteLogProcessTime, RouteLogStartTime, RouteLogActualStartTime, RouteLogPaxEcon, RouteLogPaxPrem, RouteLogPaxBus, RouteLogPaxFirst, RouteLogIncomeEcon, RouteLogIncomePrem, RouteLogIncomeBus, RouteLogIncomeFirst, RouteLogSeatsEcon, RouteLogSeatsPrem, RouteLogSeatsBus, RouteLogSeatsFirst, RouteLogPaxTotal, RouteLogIncomeTotal, RouteLogFuelCost, RouteLogCabinSales, RouteLogLandingFees, RouteLogCrewWages}
            rowRouteLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRouteLogRow)
            Return rowRouteLogRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRouteLogId(ByVal RouteLogId As Long) As RouteLogRow
            Return CType(Me.Rows.Find(New Object() {RouteLogId}),RouteLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RouteLogDataTable = CType(MyBase.Clone,RouteLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RouteLogDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRouteLogId = MyBase.Columns("RouteLogId")
            Me.columnRouteLogRouteId = MyBase.Columns("RouteLogRouteId")
            Me.columnRouteLogFromICAO = MyBase.Columns("RouteLogFromICAO")
            Me.columnRouteLogToICAO = MyBase.Columns("RouteLogToICAO")
            Me.columnRouteLogAircraft = MyBase.Columns("RouteLogAircraft")
            Me.columnRouteLogDayOfWeek = MyBase.Columns("RouteLogDayOfWeek")
            Me.columnRouteLogProcessTime = MyBase.Columns("RouteLogProcessTime")
            Me.columnRouteLogStartTime = MyBase.Columns("RouteLogStartTime")
            Me.columnRouteLogActualStartTime = MyBase.Columns("RouteLogActualStartTime")
            Me.columnRouteLogPaxEcon = MyBase.Columns("RouteLogPaxEcon")
            Me.columnRouteLogPaxPrem = MyBase.Columns("RouteLogPaxPrem")
            Me.columnRouteLogPaxBus = MyBase.Columns("RouteLogPaxBus")
            Me.columnRouteLogPaxFirst = MyBase.Columns("RouteLogPaxFirst")
            Me.columnRouteLogIncomeEcon = MyBase.Columns("RouteLogIncomeEcon")
            Me.columnRouteLogIncomePrem = MyBase.Columns("RouteLogIncomePrem")
            Me.columnRouteLogIncomeBus = MyBase.Columns("RouteLogIncomeBus")
            Me.columnRouteLogIncomeFirst = MyBase.Columns("RouteLogIncomeFirst")
            Me.columnRouteLogSeatsEcon = MyBase.Columns("RouteLogSeatsEcon")
            Me.columnRouteLogSeatsPrem = MyBase.Columns("RouteLogSeatsPrem")
            Me.columnRouteLogSeatsBus = MyBase.Columns("RouteLogSeatsBus")
            Me.columnRouteLogSeatsFirst = MyBase.Columns("RouteLogSeatsFirst")
            Me.columnRouteLogPaxTotal = MyBase.Columns("RouteLogPaxTotal")
            Me.columnRouteLogIncomeTotal = MyBase.Columns("RouteLogIncomeTotal")
            Me.columnRouteLogFuelCost = MyBase.Columns("RouteLogFuelCost")
            Me.columnRouteLogCabinSales = MyBase.Columns("RouteLogCabinSales")
            Me.columnRouteLogLandingFees = MyBase.Columns("RouteLogLandingFees")
            Me.columnRouteLogCrewWages = MyBase.Columns("RouteLogCrewWages")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRouteLogId = New Global.System.Data.DataColumn("RouteLogId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogId)
            Me.columnRouteLogRouteId = New Global.System.Data.DataColumn("RouteLogRouteId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogRouteId)
            Me.columnRouteLogFromICAO = New Global.System.Data.DataColumn("RouteLogFromICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogFromICAO)
            Me.columnRouteLogToICAO = New Global.System.Data.DataColumn("RouteLogToICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogToICAO)
            Me.columnRouteLogAircraft = New Global.System.Data.DataColumn("RouteLogAircraft", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogAircraft)
            Me.columnRouteLogDayOfWeek = New Global.System.Data.DataColumn("RouteLogDayOfWeek", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogDayOfWeek)
            Me.columnRouteLogProcessTime = New Global.System.Data.DataColumn("RouteLogProcessTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogProcessTime)
            Me.columnRouteLogStartTime = New Global.System.Data.DataColumn("RouteLogStartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogStartTime)
            Me.columnRouteLogActualStartTime = New Global.System.Data.DataColumn("RouteLogActualStartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogActualStartTime)
            Me.columnRouteLogPaxEcon = New Global.System.Data.DataColumn("RouteLogPaxEcon", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogPaxEcon)
            Me.columnRouteLogPaxPrem = New Global.System.Data.DataColumn("RouteLogPaxPrem", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogPaxPrem)
            Me.columnRouteLogPaxBus = New Global.System.Data.DataColumn("RouteLogPaxBus", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogPaxBus)
            Me.columnRouteLogPaxFirst = New Global.System.Data.DataColumn("RouteLogPaxFirst", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogPaxFirst)
            Me.columnRouteLogIncomeEcon = New Global.System.Data.DataColumn("RouteLogIncomeEcon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogIncomeEcon)
            Me.columnRouteLogIncomePrem = New Global.System.Data.DataColumn("RouteLogIncomePrem", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogIncomePrem)
            Me.columnRouteLogIncomeBus = New Global.System.Data.DataColumn("RouteLogIncomeBus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogIncomeBus)
            Me.columnRouteLogIncomeFirst = New Global.System.Data.DataColumn("RouteLogIncomeFirst", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogIncomeFirst)
            Me.columnRouteLogSeatsEcon = New Global.System.Data.DataColumn("RouteLogSeatsEcon", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogSeatsEcon)
            Me.columnRouteLogSeatsPrem = New Global.System.Data.DataColumn("RouteLogSeatsPrem", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogSeatsPrem)
            Me.columnRouteLogSeatsBus = New Global.System.Data.DataColumn("RouteLogSeatsBus", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogSeatsBus)
            Me.columnRouteLogSeatsFirst = New Global.System.Data.DataColumn("RouteLogSeatsFirst", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogSeatsFirst)
            Me.columnRouteLogPaxTotal = New Global.System.Data.DataColumn("RouteLogPaxTotal", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogPaxTotal)
            Me.columnRouteLogIncomeTotal = New Global.System.Data.DataColumn("RouteLogIncomeTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogIncomeTotal)
            Me.columnRouteLogFuelCost = New Global.System.Data.DataColumn("RouteLogFuelCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogFuelCost)
            Me.columnRouteLogCabinSales = New Global.System.Data.DataColumn("RouteLogCabinSales", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogCabinSales)
            Me.columnRouteLogLandingFees = New Global.System.Data.DataColumn("RouteLogLandingFees", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogLandingFees)
            Me.columnRouteLogCrewWages = New Global.System.Data.DataColumn("RouteLogCrewWages", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLogCrewWages)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRouteLogId}, true))
            Me.columnRouteLogId.AllowDBNull = false
            Me.columnRouteLogId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRouteLogRow() As RouteLogRow
            Return CType(Me.NewRow,RouteLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RouteLogRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RouteLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RouteLogRowChangedEvent) Is Nothing) Then
                RaiseEvent RouteLogRowChanged(Me, New RouteLogRowChangeEvent(CType(e.Row,RouteLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RouteLogRowChangingEvent) Is Nothing) Then
                RaiseEvent RouteLogRowChanging(Me, New RouteLogRowChangeEvent(CType(e.Row,RouteLogRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
