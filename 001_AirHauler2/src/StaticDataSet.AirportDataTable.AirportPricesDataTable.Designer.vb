Option Strict Off
Option Explicit On

Partial Public Class StaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AirportDataTable
        Inherits Global.System.Data.TypedTableBase(Of AirportRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportSceneryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportScenery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportFoundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportFound
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportPopulationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportPopulation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportHasMarketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportHasMarket
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportCustom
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AirportRow
            Get
                Return CType(Me.Rows(index),AirportRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAirportRow(ByVal row As AirportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAirportRow( _
                    ByVal AirportId As Long,  _
                    ByVal AirportICAO As String,  _
                    ByVal AirportName As String,  _
                    ByVal AirportCity As String,  _
                    ByVal AirportRegion As String,  _
                    ByVal AirportCountry As String,  _
                    ByVal AirportState As String,  _
                    ByVal AirportLat As Double,  _
                    ByVal AirportLon As Double,  _
                    ByVal AirportRawLat As String,  _
                    ByVal AirportRawLon As String,  _
                    ByVal AirportAlt As Double,  _
                    ByVal AirportRunways As Integer,  _
                    ByVal AirportLongestRunway As Double,  _
                    ByVal AirportGates As Integer,  _
                    ByVal AirportGatesGA As Integer,  _
                    ByVal AirportHasILS As Integer,  _
                    ByVal AirportHasLights As Integer,  _
                    ByVal AirportBaseOpeningCost As Decimal,  _
                    ByVal AirportBaseMonthlyRental As Decimal,  _
                    ByVal AirportLandingFee As Decimal,  _
                    ByVal AirportGallon100LL As Decimal,  _
                    ByVal AirportGallonJetA As Decimal,  _
                    ByVal AirportFSDefault As Integer,  _
                    ByVal AirportScenery As String,  _
                    ByVal AirportFound As Integer,  _
                    ByVal AirportPopulation As Long,  _
                    ByVal AirportSize As Long,  _
                    ByVal AirportHasMarket As Boolean,  _
                    ByVal AirportCustom As Boolean) As AirportRow
            Dim rowAirportRow As AirportRow = CType(Me.NewRow,AirportRow)
            Dim columnValuesArray() As Object = New Object() {AirportId, AirportICAO, AirportName, AirportCity, AirportRegion, AirportCountry, AirportState, AirportLat, AirportLon, AirportRawLat, AirportRawLon, AirportAlt, AirportRunways, AirportLongestRunway, AirportGates, AirportGatesGA, AirportHasILS, AirportHasLights, AirportBaseOpeningCost, AirportBaseMonthlyRental, AirportLandingFee, AirportGallon100LL, AirportGallonJetA, AirportFSDefault, AirportScenery, AirportFound, AirportPopulation, AirportSize, AirportHasMarket, AirportCustom}
            rowAirportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAirportRow)
            Return rowAirportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAirportId(ByVal AirportId As Long) As AirportRow
            Return CType(Me.Rows.Find(New Object() {AirportId}),AirportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AirportDataTable = CType(MyBase.Clone,AirportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AirportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAirportId = MyBase.Columns("AirportId")
            Me.columnAirportICAO = MyBase.Columns("AirportICAO")
            Me.columnAirportName = MyBase.Columns("AirportName")
            Me.columnAirportCity = MyBase.Columns("AirportCity")
            Me.columnAirportRegion = MyBase.Columns("AirportRegion")
            Me.columnAirportCountry = MyBase.Columns("AirportCountry")
            Me.columnAirportState = MyBase.Columns("AirportState")
            Me.columnAirportLat = MyBase.Columns("AirportLat")
            Me.columnAirportLon = MyBase.Columns("AirportLon")
            Me.columnAirportRawLat = MyBase.Columns("AirportRawLat")
            Me.columnAirportRawLon = MyBase.Columns("AirportRawLon")
            Me.columnAirportAlt = MyBase.Columns("AirportAlt")
            Me.columnAirportRunways = MyBase.Columns("AirportRunways")
            Me.columnAirportLongestRunway = MyBase.Columns("AirportLongestRunway")
            Me.columnAirportGates = MyBase.Columns("AirportGates")
            Me.columnAirportGatesGA = MyBase.Columns("AirportGatesGA")
            Me.columnAirportHasILS = MyBase.Columns("AirportHasILS")
            Me.columnAirportHasLights = MyBase.Columns("AirportHasLights")
            Me.columnAirportBaseOpeningCost = MyBase.Columns("AirportBaseOpeningCost")
            Me.columnAirportBaseMonthlyRental = MyBase.Columns("AirportBaseMonthlyRental")
            Me.columnAirportLandingFee = MyBase.Columns("AirportLandingFee")
            Me.columnAirportGallon100LL = MyBase.Columns("AirportGallon100LL")
            Me.columnAirportGallonJetA = MyBase.Columns("AirportGallonJetA")
            Me.columnAirportFSDefault = MyBase.Columns("AirportFSDefault")
            Me.columnAirportScenery = MyBase.Columns("AirportScenery")
            Me.columnAirportFound = MyBase.Columns("AirportFound")
            Me.columnAirportPopulation = MyBase.Columns("AirportPopulation")
            Me.columnAirportSize = MyBase.Columns("AirportSize")
            Me.columnAirportHasMarket = MyBase.Columns("AirportHasMarket")
            Me.columnAirportCustom = MyBase.Columns("AirportCustom")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAirportId = New Global.System.Data.DataColumn("AirportId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportId)
            Me.columnAirportICAO = New Global.System.Data.DataColumn("AirportICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportICAO)
            Me.columnAirportName = New Global.System.Data.DataColumn("AirportName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportName)
            Me.columnAirportCity = New Global.System.Data.DataColumn("AirportCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportCity)
            Me.columnAirportRegion = New Global.System.Data.DataColumn("AirportRegion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportRegion)
            Me.columnAirportCountry = New Global.System.Data.DataColumn("AirportCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportCountry)
            Me.columnAirportState = New Global.System.Data.DataColumn("AirportState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportState)
            Me.columnAirportLat = New Global.System.Data.DataColumn("AirportLat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportLat)
            Me.columnAirportLon = New Global.System.Data.DataColumn("AirportLon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportLon)
            Me.columnAirportRawLat = New Global.System.Data.DataColumn("AirportRawLat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportRawLat)
            Me.columnAirportRawLon = New Global.System.Data.DataColumn("AirportRawLon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportRawLon)
            Me.columnAirportAlt = New Global.System.Data.DataColumn("AirportAlt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportAlt)
            Me.columnAirportRunways = New Global.System.Data.DataColumn("AirportRunways", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportRunways)
            Me.columnAirportLongestRunway = New Global.System.Data.DataColumn("AirportLongestRunway", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportLongestRunway)
            Me.columnAirportGates = New Global.System.Data.DataColumn("AirportGates", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportGates)
            Me.columnAirportGatesGA = New Global.System.Data.DataColumn("AirportGatesGA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportGatesGA)
            Me.columnAirportHasILS = New Global.System.Data.DataColumn("AirportHasILS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportHasILS)
            Me.columnAirportHasLights = New Global.System.Data.DataColumn("AirportHasLights", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportHasLights)
            Me.columnAirportBaseOpeningCost = New Global.System.Data.DataColumn("AirportBaseOpeningCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportBaseOpeningCost)
            Me.columnAirportBaseMonthlyRental = New Global.System.Data.DataColumn("AirportBaseMonthlyRental", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportBaseMonthlyRental)
            Me.columnAirportLandingFee = New Global.System.Data.DataColumn("AirportLandingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportLandingFee)
            Me.columnAirportGallon100LL = New Global.System.Data.DataColumn("AirportGallon100LL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportGallon100LL)
            Me.columnAirportGallonJetA = New Global.System.Data.DataColumn("AirportGallonJetA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportGallonJetA)
            Me.columnAirportFSDefault = New Global.System.Data.DataColumn("AirportFSDefault", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportFSDefault)
            Me.columnAirportScenery = New Global.System.Data.DataColumn("AirportScenery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportScenery)
            Me.columnAirportFound = New Global.System.Data.DataColumn("AirportFound", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportFound)
            Me.columnAirportPopulation = New Global.System.Data.DataColumn("AirportPopulation", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportPopulation)
            Me.columnAirportSize = New Global.System.Data.DataColumn("AirportSize", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportSize)
            Me.columnAirportHasMarket = New Global.System.Data.DataColumn("AirportHasMarket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportHasMarket)
            Me.columnAirportCustom = New Global.System.Data.DataColumn("AirportCustom", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportCustom)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAirportId}, true))
            Me.columnAirportId.AllowDBNull = false
            Me.columnAirportId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAirportRow() As AirportRow
            Return CType(Me.NewRow,AirportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AirportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AirportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AirportRowChangedEvent) Is Nothing) Then
                RaiseEvent AirportRowChanged(Me, New AirportRowChangeEvent(CType(e.Row,AirportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AirportRowChangingEvent) Is Nothing) Then
                RaiseEvent AirportRowChanging(Me, New AirportRowChangeEvent(CType(e.Row,AirportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AirportRowDeletedEvent) Is Nothing) Then
                RaiseEvent AirportRowDeleted(Me, New AirportRowChangeEvent(CType(e.Row,AirportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AirportRowDeletingEvent) Is Nothing) Then
                RaiseEvent AirportRowDeleting(Me, New AirportRowChangeEvent(CType(e.Row,AirportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAirportRow(ByVal row As AirportRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StaticDataSet = New StaticDataSet()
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
            attribute2.FixedValue = "AirportDataTable"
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
    Partial Public Class AirportPricesDataTable
        Inherits Global.System.Data.TypedTableBase(Of AirportPricesRow)
        
        Private columnAirportPricesId As Global.System.Data.DataColumn
        
        Private columnAirportPricesCargoId As Global.System.Data.DataColumn
        
        Private columnAirportPricesPrice As Global.System.Data.DataColumn
        
        Private columnAirportPricesICAO As Global.System.Data.DataColumn
        
        Private columnAirportPricesAirport As Global.System.Data.DataColumn
        
        Private columnAirportPricesStockHigh As Global.System.Data.DataColumn
        
        Private columnAirportPricesStockLow As Global.System.Data.DataColumn
        
        Private columnAirportPricesStockCurrent As Global.System.Data.DataColumn
        
        Private columnAirportPricesLastCheck As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AirportPrices"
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
        Public ReadOnly Property AirportPricesIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportPricesId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportPricesCargoIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportPricesCargoId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportPricesPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportPricesPrice
            End Get
        End Property
        
    End Class
    
End Class
