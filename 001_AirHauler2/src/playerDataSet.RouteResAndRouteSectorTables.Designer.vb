Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RouteResDataTable
        Inherits Global.System.Data.TypedTableBase(Of RouteResRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RouteResRowDeleting As RouteResRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RouteResRowDeleted As RouteResRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRouteResRow(ByVal row As RouteResRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRouteResRow( _
                    ByVal RouteResId As Long,  _
                    ByVal RouteResRoute As Long,  _
                    ByVal RouteResFlightNumber As String,  _
                    ByVal RouteResFrom As String,  _
                    ByVal RouteResTo As String,  _
                    ByVal RouteResAircraft As String,  _
                    ByVal RouteResFleet As String,  _
                    ByVal RouteResETD As Date,  _
                    ByVal RouteResSeatsTotal As Long,  _
                    ByVal RouteResSeatsEcon As Long,  _
                    ByVal RouteResSeatsPrem As Long,  _
                    ByVal RouteResSeatsBus As Long,  _
                    ByVal RouteResSeatsFirst As Long,  _
                    ByVal RouteResEcon As Long,  _
                    ByVal RouteResPrem As Long,  _
                    ByVal RouteResBus As Long,  _
                    ByVal RouteResFirst As Long,  _
                    ByVal RouteResTicketsTotal As Long,  _
                    ByVal RouteResEconRevenue As Decimal,  _
                    ByVal RouteResBusRevenue As Decimal,  _
                    ByVal RouteResPremRevenue As Decimal,  _
                    ByVal RouteResFirstRevenue As Decimal,  _
                    ByVal RouteLoadFactor As Double,  _
                    ByVal RouteRevenueTotal As Decimal,  _
                    ByVal RouteUtilisation As String) As RouteResRow
            Dim rowRouteResRow As RouteResRow = CType(Me.NewRow,RouteResRow)
            Dim columnValuesArray() As Object = New Object() {RouteResId, RouteResRoute, RouteResFlightNumber, RouteResFrom, RouteResTo, RouteResAircraft, RouteResFleet, RouteResETD, RouteResSeatsTotal, RouteResSeatsEcon, RouteResSeatsPrem, RouteResSeatsBus, RouteResSeatsFirst, RouteResEcon, RouteResPrem, RouteResBus, RouteResFirst, RouteResTicketsTotal, RouteResEconRevenue, RouteResBusRevenue, RouteResPremRevenue, RouteResFirstRevenue, RouteLoadFactor, RouteRevenueTotal, RouteUtilisation}
            rowRouteResRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRouteResRow)
            Return rowRouteResRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRouteResId(ByVal RouteResId As Long) As RouteResRow
            Return CType(Me.Rows.Find(New Object() {RouteResId}),RouteResRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RouteResDataTable = CType(MyBase.Clone,RouteResDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RouteResDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRouteResId = MyBase.Columns("RouteResId")
            Me.columnRouteResRoute = MyBase.Columns("RouteResRoute")
            Me.columnRouteResFlightNumber = MyBase.Columns("RouteResFlightNumber")
            Me.columnRouteResFrom = MyBase.Columns("RouteResFrom")
            Me.columnRouteResTo = MyBase.Columns("RouteResTo")
            Me.columnRouteResAircraft = MyBase.Columns("RouteResAircraft")
            Me.columnRouteResFleet = MyBase.Columns("RouteResFleet")
            Me.columnRouteResETD = MyBase.Columns("RouteResETD")
            Me.columnRouteResSeatsTotal = MyBase.Columns("RouteResSeatsTotal")
            Me.columnRouteResSeatsEcon = MyBase.Columns("RouteResSeatsEcon")
            Me.columnRouteResSeatsPrem = MyBase.Columns("RouteResSeatsPrem")
            Me.columnRouteResSeatsBus = MyBase.Columns("RouteResSeatsBus")
            Me.columnRouteResSeatsFirst = MyBase.Columns("RouteResSeatsFirst")
            Me.columnRouteResEcon = MyBase.Columns("RouteResEcon")
            Me.columnRouteResPrem = MyBase.Columns("RouteResPrem")
            Me.columnRouteResBus = MyBase.Columns("RouteResBus")
            Me.columnRouteResFirst = MyBase.Columns("RouteResFirst")
            Me.columnRouteResTicketsTotal = MyBase.Columns("RouteResTicketsTotal")
            Me.columnRouteResEconRevenue = MyBase.Columns("RouteResEconRevenue")
            Me.columnRouteResBusRevenue = MyBase.Columns("RouteResBusRevenue")
            Me.columnRouteResPremRevenue = MyBase.Columns("RouteResPremRevenue")
            Me.columnRouteResFirstRevenue = MyBase.Columns("RouteResFirstRevenue")
            Me.columnRouteLoadFactor = MyBase.Columns("RouteLoadFactor")
            Me.columnRouteRevenueTotal = MyBase.Columns("RouteRevenueTotal")
            Me.columnRouteUtilisation = MyBase.Columns("RouteUtilisation")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRouteResId = New Global.System.Data.DataColumn("RouteResId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResId)
            Me.columnRouteResRoute = New Global.System.Data.DataColumn("RouteResRoute", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResRoute)
            Me.columnRouteResFlightNumber = New Global.System.Data.DataColumn("RouteResFlightNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResFlightNumber)
            Me.columnRouteResFrom = New Global.System.Data.DataColumn("RouteResFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResFrom)
            Me.columnRouteResTo = New Global.System.Data.DataColumn("RouteResTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResTo)
            Me.columnRouteResAircraft = New Global.System.Data.DataColumn("RouteResAircraft", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResAircraft)
            Me.columnRouteResFleet = New Global.System.Data.DataColumn("RouteResFleet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResFleet)
            Me.columnRouteResETD = New Global.System.Data.DataColumn("RouteResETD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResETD)
            Me.columnRouteResSeatsTotal = New Global.System.Data.DataColumn("RouteResSeatsTotal", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResSeatsTotal)
            Me.columnRouteResSeatsEcon = New Global.System.Data.DataColumn("RouteResSeatsEcon", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResSeatsEcon)
            Me.columnRouteResSeatsPrem = New Global.System.Data.DataColumn("RouteResSeatsPrem", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResSeatsPrem)
            Me.columnRouteResSeatsBus = New Global.System.Data.DataColumn("RouteResSeatsBus", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResSeatsBus)
            Me.columnRouteResSeatsFirst = New Global.System.Data.DataColumn("RouteResSeatsFirst", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResSeatsFirst)
            Me.columnRouteResEcon = New Global.System.Data.DataColumn("RouteResEcon", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResEcon)
            Me.columnRouteResPrem = New Global.System.Data.DataColumn("RouteResPrem", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResPrem)
            Me.columnRouteResBus = New Global.System.Data.DataColumn("RouteResBus", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResBus)
            Me.columnRouteResFirst = New Global.System.Data.DataColumn("RouteResFirst", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResFirst)
            Me.columnRouteResTicketsTotal = New Global.System.Data.DataColumn("RouteResTicketsTotal", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResTicketsTotal)
            Me.columnRouteResEconRevenue = New Global.System.Data.DataColumn("RouteResEconRevenue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResEconRevenue)
            Me.columnRouteResBusRevenue = New Global.System.Data.DataColumn("RouteResBusRevenue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResBusRevenue)
            Me.columnRouteResPremRevenue = New Global.System.Data.DataColumn("RouteResPremRevenue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResPremRevenue)
            Me.columnRouteResFirstRevenue = New Global.System.Data.DataColumn("RouteResFirstRevenue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteResFirstRevenue)
            Me.columnRouteLoadFactor = New Global.System.Data.DataColumn("RouteLoadFactor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteLoadFactor)
            Me.columnRouteRevenueTotal = New Global.System.Data.DataColumn("RouteRevenueTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteRevenueTotal)
            Me.columnRouteUtilisation = New Global.System.Data.DataColumn("RouteUtilisation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteUtilisation)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRouteResId}, true))
            Me.columnRouteResId.AllowDBNull = false
            Me.columnRouteResId.Unique = true
            Me.columnRouteResRoute.AllowDBNull = false
            Me.columnRouteResFlightNumber.AllowDBNull = false
            Me.columnRouteResFrom.AllowDBNull = false
            Me.columnRouteResTo.AllowDBNull = false
            Me.columnRouteResAircraft.AllowDBNull = false
            Me.columnRouteResFleet.AllowDBNull = false
            Me.columnRouteResETD.AllowDBNull = false
            Me.columnRouteResSeatsTotal.AllowDBNull = false
            Me.columnRouteResSeatsEcon.AllowDBNull = false
            Me.columnRouteResSeatsPrem.AllowDBNull = false
            Me.columnRouteResSeatsBus.AllowDBNull = false
            Me.columnRouteResSeatsFirst.AllowDBNull = false
            Me.columnRouteResEcon.AllowDBNull = false
            Me.columnRouteResPrem.AllowDBNull = false
            Me.columnRouteResBus.AllowDBNull = false
            Me.columnRouteResFirst.AllowDBNull = false
            Me.columnRouteResTicketsTotal.AllowDBNull = false
            Me.columnRouteResEconRevenue.AllowDBNull = false
            Me.columnRouteResBusRevenue.AllowDBNull = false
            Me.columnRouteResPremRevenue.AllowDBNull = false
            Me.columnRouteResFirstRevenue.AllowDBNull = false
            Me.columnRouteLoadFactor.AllowDBNull = false
            Me.columnRouteRevenueTotal.AllowDBNull = false
            Me.columnRouteUtilisation.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRouteResRow() As RouteResRow
            Return CType(Me.NewRow,RouteResRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RouteResRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RouteResRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RouteResRowChangedEvent) Is Nothing) Then
                RaiseEvent RouteResRowChanged(Me, New RouteResRowChangeEvent(CType(e.Row,RouteResRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RouteResRowChangingEvent) Is Nothing) Then
                RaiseEvent RouteResRowChanging(Me, New RouteResRowChangeEvent(CType(e.Row,RouteResRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RouteResRowDeletedEvent) Is Nothing) Then
                RaiseEvent RouteResRowDeleted(Me, New RouteResRowChangeEvent(CType(e.Row,RouteResRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RouteResRowDeletingEvent) Is Nothing) Then
                RaiseEvent RouteResRowDeleting(Me, New RouteResRowChangeEvent(CType(e.Row,RouteResRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRouteResRow(ByVal row As RouteResRow)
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
            attribute2.FixedValue = "RouteResDataTable"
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
    Partial Public Class RouteSectorDataTable
        Inherits Global.System.Data.TypedTableBase(Of RouteSectorRow)
        
        Private columnRouteSectorId As Global.System.Data.DataColumn
        
        Private columnRouteSectorFlightNumber As Global.System.Data.DataColumn
        
        Private columnRouteSectorRoute As Global.System.Data.DataColumn
        
        Private columnRouteSectorToICAO As Global.System.Data.DataColumn
        
        Private columnRouteSectorFromICAO As Global.System.Data.DataColumn
        
        Private columnRouteSectorFleetId As Global.System.Data.DataColumn
        
        Private columnRouteSectorAircraftId As Global.System.Data.DataColumn
        
        Private columnRouteSectorDay As Global.System.Data.DataColumn
        
        Private columnRouteSectorDeparture As Global.System.Data.DataColumn
        
        Private columnRouteSectorArrival As Global.System.Data.DataColumn
        
        Private columnRouteSectorDistance As Global.System.Data.DataColumn
        
        Private columnRouteSectorDuration As Global.System.Data.DataColumn
        
        Private columnRouteSectorProcess As Global.System.Data.DataColumn
        
        Private columnRouteSectorSlotCost As Global.System.Data.DataColumn
        
        Private columnRouteSectorLastProcess As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RouteSector"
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
        Public ReadOnly Property RouteSectorIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSectorId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSectorFlightNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSectorFlightNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSectorRouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSectorRoute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSectorToICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSectorToICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSectorFromICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSectorFromICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSectorFleetIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSectorFleetId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSectorAircraftIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSectorAircraftId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSectorDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSectorDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSectorDepartureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSectorDeparture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSectorArrivalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSectorArrival
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSectorDistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSectorDistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSectorDurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSectorDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSectorProcessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSectorProcess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSectorSlotCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSectorSlotCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteSectorLastProcessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteSectorLastProcess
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RouteSectorRow
            Get
                Return CType(Me.Rows(index),RouteSectorRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RouteSectorRowChanging As RouteSectorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RouteSectorRowChanged As RouteSectorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RouteSectorRowDeleting As RouteSectorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RouteSectorRowDeleted As RouteSectorRowChangeEventHandler
        
    End Class
    
End Class
