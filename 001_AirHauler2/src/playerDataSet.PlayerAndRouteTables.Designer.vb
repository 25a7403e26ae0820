Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlayerDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlayerRow)
        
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
            attribute2.FixedValue = "PlayerDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RouteDataTable
        Inherits Global.System.Data.TypedTableBase(Of RouteRow)
        
        Private columnRouteID As Global.System.Data.DataColumn
        
        Private columnRouteFromICAO As Global.System.Data.DataColumn
        
        Private columnRouteToICAO As Global.System.Data.DataColumn
        
        Private columnRouteAircraft As Global.System.Data.DataColumn
        
        Private columnRouteFleetId As Global.System.Data.DataColumn
        
        Private columnRouteClass As Global.System.Data.DataColumn
        
        Private columnRouteSchedule As Global.System.Data.DataColumn
        
        Private columnRouteSectors As Global.System.Data.DataColumn
        
        Private columnRouteDistance As Global.System.Data.DataColumn
        
        Private columnRouteDuration As Global.System.Data.DataColumn
        
        Private columnRouteEstFuel As Global.System.Data.DataColumn
        
        Private columnRouteCabinService As Global.System.Data.DataColumn
        
        Private columnRouteCabinCrewReq As Global.System.Data.DataColumn
        
        Private columnRoutePilots As Global.System.Data.DataColumn
        
        Private columnRouteMaxSeats As Global.System.Data.DataColumn
        
        Private columnRouteSeatsEcon As Global.System.Data.DataColumn
        
        Private columnRouteSeatsPrem As Global.System.Data.DataColumn
        
        Private columnRouteSeatsBus As Global.System.Data.DataColumn
        
        Private columnRouteSeatsFirst As Global.System.Data.DataColumn
        
        Private columnRoutePriceEcon As Global.System.Data.DataColumn
        
        Private columnRoutePricePrem As Global.System.Data.DataColumn
        
        Private columnRoutePriceBus As Global.System.Data.DataColumn
        
        Private columnRoutePriceFirst As Global.System.Data.DataColumn
        
        Private columnRoutePopFROM As Global.System.Data.DataColumn
        
        Private columnRoutePopTO As Global.System.Data.DataColumn
        
        Private columnRouteDeleted As Global.System.Data.DataColumn
        
        Private columnRouteStartTime As Global.System.Data.DataColumn
        
        Private columnRouteFlightPlan As Global.System.Data.DataColumn
        
        Private columnRouteSlotTotal As Global.System.Data.DataColumn
        
        Private columnRouteLandingTotal As Global.System.Data.DataColumn
        
        Private columnRouteHandlingTotal As Global.System.Data.DataColumn
        
        Private columnRouteLastProcess As Global.System.Data.DataColumn
        
        Private columnRouteStartDayOfWeek As Global.System.Data.DataColumn
        
        Private columnRouteStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Route"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        Public ReadOnly Property RouteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteFromICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteFromICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteToICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteToICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteAircraftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteAircraft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteFleetIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteFleetId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteScheduleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSchedule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSectorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSectors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteDistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteDistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteDurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteEstFuelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteEstFuel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteCabinServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteCabinService
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteCabinCrewReqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteCabinCrewReq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoutePilotsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoutePilots
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteMaxSeatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteMaxSeats
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSeatsEconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSeatsEcon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSeatsPremColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSeatsPrem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSeatsBusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSeatsBus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSeatsFirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSeatsFirst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoutePriceEconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoutePriceEcon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoutePricePremColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoutePricePrem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoutePriceBusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoutePriceBus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoutePriceFirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoutePriceFirst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoutePopFROMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoutePopFROM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoutePopTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoutePopTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteDeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteDeleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteFlightPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteFlightPlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSlotTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSlotTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLandingTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLandingTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteHandlingTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteHandlingTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteLastProcessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteLastProcess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteStartDayOfWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteStartDayOfWeek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteStatus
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As RouteRow
            Get
                Return CType(Me.Rows(index),RouteRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RouteRowChanging As RouteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RouteRowChanged As RouteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RouteRowDeleting As RouteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RouteRowDeleted As RouteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRouteRow(ByVal row As RouteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRouteRow( _
                    ByVal RouteID As Long,  _
                    ByVal RouteFromICAO As String,  _
                    ByVal RouteToICAO As String,  _
                    ByVal RouteAircraft As String,  _
                    ByVal RouteFleetId As Long,  _
                    ByVal RouteClass As Long,  _
                    ByVal RouteSchedule As Long,  _
                    ByVal RouteSectors As Long,  _
                    ByVal RouteDistance As Long,  _
                    ByVal RouteDuration As Double,  _
                    ByVal RouteEstFuel As Double,  _
                    ByVal RouteCabinService As Long,  _
                    ByVal RouteCabinCrewReq As Long,  _
                    ByVal RoutePilots As Long,  _
                    ByVal RouteMaxSeats As Long,  _
                    ByVal RouteSeatsEcon As Long,  _
                    ByVal RouteSeatsPrem As Long,  _
                    ByVal RouteSeatsBus As Long,  _
                    ByVal RouteSeatsFirst As Long,  _
                    ByVal RoutePriceEcon As Decimal,  _
                    ByVal RoutePricePrem As Decimal,  _
                    ByVal RoutePriceBus As Decimal,  _
                    ByVal RoutePriceFirst As Decimal,  _
                    ByVal RoutePopFROM As Double,  _
                    ByVal RoutePopTO As Double,  _
                    ByVal RouteDeleted As Boolean,  _
                    ByVal RouteStartTime As String,  _
                    ByVal RouteFlightPlan As String,  _
                    ByVal RouteSlotTotal As Decimal,  _
                    ByVal RouteLandingTotal As Decimal,  _
                    ByVal RouteHandlingTotal As Decimal,  _
                    ByVal RouteLastProcess As Date,  _
                    ByVal RouteStartDayOfWeek As Long,  _
                    ByVal RouteStatus As String) As RouteRow
            Dim rowRouteRow As RouteRow = CType(Me.NewRow,RouteRow)
            Dim columnValuesArray() As Object = New Object() {RouteID, RouteFromICAO, RouteToICAO, RouteAircraft, RouteFleetId, RouteClass, RouteSchedule, RouteSectors, RouteDistance, RouteDuration, RouteEstFuel, RouteCabinService, RouteCabinCrewReq, RoutePilots, RouteMaxSeats, RouteSeatsEcon, RouteSeatsPrem, RouteSeatsBus, RouteSeatsFirst, RoutePriceEcon, RoutePricePrem, RoutePriceBus, RoutePriceFirst, RoutePopFROM, RoutePopTO, RouteDeleted, RouteStartTime, RouteFlightPlan, RouteSlotTotal, RouteLandingTotal, RouteHandlingTotal, RouteLastProcess, RouteStartDayOfWeek, RouteStatus}
            rowRouteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRouteRow)
            Return rowRouteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRouteID(ByVal RouteID As Long) As RouteRow
            Return CType(Me.Rows.Find(New Object() {RouteID}),RouteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RouteDataTable = CType(MyBase.Clone,RouteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RouteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRouteID = MyBase.Columns("RouteID")
            Me.columnRouteFromICAO = MyBase.Columns("RouteFromICAO")
            Me.columnRouteToICAO = MyBase.Columns("RouteToICAO")
            Me.columnRouteAircraft = MyBase.Columns("RouteAircraft")
            Me.columnRouteFleetId = MyBase.Columns("RouteFleetId")
            Me.columnRouteClass = MyBase.Columns("RouteClass")
            Me.columnRouteSchedule = MyBase.Columns("RouteSchedule")
            Me.columnRouteSectors = MyBase.Columns("RouteSectors")
            Me.columnRouteDistance = MyBase.Columns("RouteDistance")
            Me.columnRouteDuration = MyBase.Columns("RouteDuration")
            Me.columnRouteEstFuel = MyBase.Columns("RouteEstFuel")
            Me.columnRouteCabinService = MyBase.Columns("RouteCabinService")
            Me.columnRouteCabinCrewReq = MyBase.Columns("RouteCabinCrewReq")
            Me.columnRoutePilots = MyBase.Columns("RoutePilots")
            Me.columnRouteMaxSeats = MyBase.Columns("RouteMaxSeats")
            Me.columnRouteSeatsEcon = MyBase.Columns("RouteSeatsEcon")
            Me.columnRouteSeatsPrem = MyBase.Columns("RouteSeatsPrem")
            Me.columnRouteSeatsBus = MyBase.Columns("RouteSeatsBus")
            Me.columnRouteSeatsFirst = MyBase.Columns("RouteSeatsFirst")
            Me.columnRoutePriceEcon = MyBase.Columns("RoutePriceEcon")
            Me.columnRoutePricePrem = MyBase.Columns("RoutePricePrem")
            Me.columnRoutePriceBus = MyBase.Columns("RoutePriceBus")
            Me.columnRoutePriceFirst = MyBase.Columns("RoutePriceFirst")
            Me.columnRoutePopFROM = MyBase.Columns("RoutePopFROM")
            Me.columnRoutePopTO = MyBase.Columns("RoutePopTO")
            Me.columnRouteDeleted = MyBase.Columns("RouteDeleted")
            Me.columnRouteStartTime = MyBase.Columns("RouteStartTime")
            Me.columnRouteFlightPlan = MyBase.Columns("RouteFlightPlan")
            Me.columnRouteSlotTotal = MyBase.Columns("RouteSlotTotal")
            Me.columnRouteLandingTotal = MyBase.Columns("RouteLandingTotal")
            Me.columnRouteHandlingTotal = MyBase.Columns("RouteHandlingTotal")
            Me.columnRouteLastProcess = MyBase.Columns("RouteLastProcess")
            Me.columnRouteStartDayOfWeek = MyBase.Columns("RouteStartDayOfWeek")
            Me.columnRouteStatus = MyBase.Columns("RouteStatus")
        End Sub
        
    End Class
    
End Class
