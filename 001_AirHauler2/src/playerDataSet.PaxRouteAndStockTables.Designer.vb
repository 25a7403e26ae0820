Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PaxRouteDataTable
        Inherits Global.System.Data.TypedTableBase(Of PaxRouteRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPaxRouteRow(ByVal row As PaxRouteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPaxRouteRow( _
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
                    ByVal RouteStartTime As Date,  _
                    ByVal RouteEndTime As Date,  _
                    ByVal RouteStartTimeLocal As Date,  _
                    ByVal RouteEndTimeLocal As Date,  _
                    ByVal RouteFlightPlan As String,  _
                    ByVal RouteSlotTotal As Decimal,  _
                    ByVal RouteLandingTotal As Decimal,  _
                    ByVal RouteHandlingTotal As Decimal,  _
                    ByVal RouteLastProcess As Date,  _
                    ByVal RouteStartDayOfWeek As Long,  _
                    ByVal RouteStatus As String,  _
                    ByVal RouteActiveFrom As Date) As PaxRouteRow
            Dim rowPaxRouteRow As PaxRouteRow = CType(Me.NewRow,PaxRouteRow)
            Dim columnValuesArray() As Object = New Object() {RouteID, RouteFromICAO, RouteToICAO, RouteAircraft, RouteFleetId, RouteClass, RouteSchedule, RouteSectors, RouteDistance, RouteDuration, RouteEstFuel, RouteCabinService, RouteCabinCrewReq, RoutePilots, RouteMaxSeats, RouteSeatsEcon, RouteSeatsPrem, RouteSeatsBus, RouteSeatsFirst, RoutePriceEcon, RoutePricePrem, RoutePriceBus, RoutePriceFirst, RoutePopFROM, RoutePopTO, RouteDeleted, RouteStartTime, RouteEndTime, RouteStartTimeLocal, RouteEndTimeLocal, RouteFlightPlan, RouteSlotTotal, RouteLandingTotal, RouteHandlingTotal, RouteLastProcess, RouteStartDayOfWeek, RouteStatus, RouteActiveFrom}
            rowPaxRouteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPaxRouteRow)
            Return rowPaxRouteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRouteID(ByVal RouteID As Long) As PaxRouteRow
            Return CType(Me.Rows.Find(New Object() {RouteID}),PaxRouteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PaxRouteDataTable = CType(MyBase.Clone,PaxRouteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PaxRouteDataTable()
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
            Me.columnRouteEndTime = MyBase.Columns("RouteEndTime")
            Me.columnRouteStartTimeLocal = MyBase.Columns("RouteStartTimeLocal")
            Me.columnRouteEndTimeLocal = MyBase.Columns("RouteEndTimeLocal")
            Me.columnRouteFlightPlan = MyBase.Columns("RouteFlightPlan")
            Me.columnRouteSlotTotal = MyBase.Columns("RouteSlotTotal")
            Me.columnRouteLandingTotal = MyBase.Columns("RouteLandingTotal")
            Me.columnRouteHandlingTotal = MyBase.Columns("RouteHandlingTotal")
            Me.columnRouteLastProcess = MyBase.Columns("RouteLastProcess")
            Me.columnRouteStartDayOfWeek = MyBase.Columns("RouteStartDayOfWeek")
            Me.columnRouteStatus = MyBase.Columns("RouteStatus")
            Me.columnRouteActiveFrom = MyBase.Columns("RouteActiveFrom")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRouteID = New Global.System.Data.DataColumn("RouteID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteID)
            Me.columnRouteFromICAO = New Global.System.Data.DataColumn("RouteFromICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteFromICAO)
            Me.columnRouteToICAO = New Global.System.Data.DataColumn("RouteToICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteToICAO)
            Me.columnRouteAircraft = New Global.System.Data.DataColumn("RouteAircraft", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteAircraft)
            Me.columnRouteFleetId = New Global.System.Data.DataColumn("RouteFleetId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteFleetId)
            Me.columnRouteClass = New Global.System.Data.DataColumn("RouteClass", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteClass)
            Me.columnRouteSchedule = New Global.System.Data.DataColumn("RouteSchedule", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteSchedule)
            Me.columnRouteSectors = New Global.System.Data.DataColumn("RouteSectors", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteSectors)
            Me.columnRouteDistance = New Global.System.Data.DataColumn("RouteDistance", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteDistance)
            Me.columnRouteDuration = New Global.System.Data.DataColumn("RouteDuration", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteDuration)
            Me.columnRouteEstFuel = New Global.System.Data.DataColumn("RouteEstFuel", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteEstFuel)
            Me.columnRouteCabinService = New Global.System.Data.DataColumn("RouteCabinService", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteCabinService)
            Me.columnRouteCabinCrewReq = New Global.System.Data.DataColumn("RouteCabinCrewReq", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteCabinCrewReq)
            Me.columnRoutePilots = New Global.System.Data.DataColumn("RoutePilots", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoutePilots)
            Me.columnRouteMaxSeats = New Global.System.Data.DataColumn("RouteMaxSeats", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteMaxSeats)
            Me.columnRouteSeatsEcon = New Global.System.Data.DataColumn("RouteSeatsEcon", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteSeatsEcon)
            Me.columnRouteSeatsPrem = New Global.System.Data.DataColumn("RouteSeatsPrem", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteSeatsPrem)
            Me.columnRouteSeatsBus = New Global.System.Data.DataColumn("RouteSeatsBus", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteSeatsBus)
            Me.columnRouteSeatsFirst = New Global.System.Data.DataColumn("RouteSeatsFirst", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteSeatsFirst)
            Me.columnRoutePriceEcon = New Global.System.Data.DataColumn("RoutePriceEcon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoutePriceEcon)
            Me.columnRoutePricePrem = New Global.System.Data.DataColumn("RoutePricePrem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoutePricePrem)
            Me.columnRoutePriceBus = New Global.System.Data.DataColumn("RoutePriceBus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoutePriceBus)
            Me.columnRoutePriceFirst = New Global.System.Data.DataColumn("RoutePriceFirst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoutePriceFirst)
            Me.columnRoutePopFROM = New Global.System.Data.DataColumn("RoutePopFROM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoutePopFROM)
            Me.columnRoutePopTO = New Global.System.Data.DataColumn("RoutePopTO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoutePopTO)
            Me.columnRouteDeleted = New Global.System.Data.DataColumn("RouteDeleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteDeleted)
            Me.columnRouteStartTime = New Global.System.Data.DataColumn("RouteStartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteStartTime)
            Me.columnRouteEndTime = New Global.System.Data.DataColumn("RouteEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteEndTime)
            Me.columnRouteStartTimeLocal = New Global.System.Data.DataColumn("RouteStartTimeLocal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteStartTimeLocal)
            Me.columnRouteEndTimeLocal = New Global.System.Data.DataColumn("RouteEndTimeLocal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteEndTimeLocal)
            Me.columnRouteFlightPlan = New Global.System.Data.DataColumn("RouteFlightPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteFlightPlan)
            Me.columnRouteSlotTotal = New Global.System.Data.DataColumn("RouteSlotTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteSlotTotal)
            Me.columnRouteLandingTotal = New Global.System.Data.DataColumn("RouteLandingTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLandingTotal)
            Me.columnRouteHandlingTotal = New Global.System.Data.DataColumn("RouteHandlingTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteHandlingTotal)
            Me.columnRouteLastProcess = New Global.System.Data.DataColumn("RouteLastProcess", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLastProcess)
            Me.columnRouteStartDayOfWeek = New Global.System.Data.DataColumn("RouteStartDayOfWeek", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteStartDayOfWeek)
            Me.columnRouteStatus = New Global.System.Data.DataColumn("RouteStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteStatus)
            Me.columnRouteActiveFrom = New Global.System.Data.DataColumn("RouteActiveFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteActiveFrom)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRouteID}, true))
            Me.columnRouteID.AllowDBNull = false
            Me.columnRouteID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPaxRouteRow() As PaxRouteRow
            Return CType(Me.NewRow,PaxRouteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PaxRouteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PaxRouteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PaxRouteRowChangedEvent) Is Nothing) Then
                RaiseEvent PaxRouteRowChanged(Me, New PaxRouteRowChangeEvent(CType(e.Row,PaxRouteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PaxRouteRowChangingEvent) Is Nothing) Then
                RaiseEvent PaxRouteRowChanging(Me, New PaxRouteRowChangeEvent(CType(e.Row,PaxRouteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PaxRouteRowDeletedEvent) Is Nothing) Then
                RaiseEvent PaxRouteRowDeleted(Me, New PaxRouteRowChangeEvent(CType(e.Row,PaxRouteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PaxRouteRowDeletingEvent) Is Nothing) Then
                RaiseEvent PaxRouteRowDeleting(Me, New PaxRouteRowChangeEvent(CType(e.Row,PaxRouteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePaxRouteRow(ByVal row As PaxRouteRow)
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
            attribute2.FixedValue = "PaxRouteDataTable"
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
    Partial Public Class StockDataTable
        Inherits Global.System.Data.TypedTableBase(Of StockRow)
        
        Private columnStockId As Global.System.Data.DataColumn
        
        Private columnStockSymbol As Global.System.Data.DataColumn
        
        Private columnStockCompany As Global.System.Data.DataColumn
        
        Private columnStockExchange As Global.System.Data.DataColumn
        
        Private columnStockCountry As Global.System.Data.DataColumn
        
        Private columnStockPosition As Global.System.Data.DataColumn
        
        Private columnStockPrice As Global.System.Data.DataColumn
        
        Private columnStockValue As Global.System.Data.DataColumn
        
        Private columnStockTimestamp As Global.System.Data.DataColumn
        
        Private columnStockCapital As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Stock"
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
        
    End Class
    
End Class
