Option Strict Off
Option Explicit On

Partial Public Class StaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CargoTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of CargoTypeRow)
        
        Private columnCargoTypeId As Global.System.Data.DataColumn
        
        Private columnCargoTypeDesc As Global.System.Data.DataColumn
        
        Private columnCargoTypeWeightPerUnit As Global.System.Data.DataColumn
        
        Private columnCargoTypeFee As Global.System.Data.DataColumn
        
        Private columnCargoTypeVolatile As Global.System.Data.DataColumn
        
        Private columnCargoTypeFragile As Global.System.Data.DataColumn
        
        Private columnCargoTypeIllegal As Global.System.Data.DataColumn
        
        Private columnCargoTypeTimeCritical As Global.System.Data.DataColumn
        
        Private columnCargoTypeMinAmount As Global.System.Data.DataColumn
        
        Private columnCargoTypeMaxAmount As Global.System.Data.DataColumn
        
        Private columnCargoTypeTimeModifier As Global.System.Data.DataColumn
        
        Private columnCargoTypeDamageModifier As Global.System.Data.DataColumn
        
        Private columnCargoTypeReputation As Global.System.Data.DataColumn
        
        Private columnCargoTypeSound As Global.System.Data.DataColumn
        
        Private columnCargoTypeMonthMin As Global.System.Data.DataColumn
        
        Private columnCargoTypeMonthMax As Global.System.Data.DataColumn
        
        Private columnCargoTypeLimitType As Global.System.Data.DataColumn
        
        Private columnCargoTypeLimitLow As Global.System.Data.DataColumn
        
        Private columnCargoTypeLimitHigh As Global.System.Data.DataColumn
        
        Private columnCargoTypeMinAirport As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeMonthMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeMonthMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeMinAirportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeMinAirport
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CargoTypeRow
            Get
                Return CType(Me.Rows(index),CargoTypeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CargoTypeRowChanging As CargoTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CargoTypeRowChanged As CargoTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CargoTypeRowDeleting As CargoTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CargoTypeRowDeleted As CargoTypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCargoTypeRow(ByVal row As CargoTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCargoTypeRow( _
                    ByVal CargoTypeId As Long,  _
                    ByVal CargoTypeDesc As String,  _
                    ByVal CargoTypeWeightPerUnit As Double,  _
                    ByVal CargoTypeFee As Double,  _
                    ByVal CargoTypeVolatile As Integer,  _
                    ByVal CargoTypeFragile As Integer,  _
                    ByVal CargoTypeIllegal As Integer,  _
                    ByVal CargoTypeTimeCritical As Integer,  _
                    ByVal CargoTypeMinAmount As Integer,  _
                    ByVal CargoTypeMaxAmount As Integer,  _
                    ByVal CargoTypeTimeModifier As Double,  _
                    ByVal CargoTypeDamageModifier As Double,  _
                    ByVal CargoTypeReputation As Integer,  _
                    ByVal CargoTypeSound As String,  _
                    ByVal CargoTypeMonthMin As Integer,  _
                    ByVal CargoTypeMonthMax As Integer,  _
                    ByVal CargoTypeLimitType As String,  _
                    ByVal CargoTypeLimitLow As Integer,  _
                    ByVal CargoTypeLimitHigh As Integer,  _
                    ByVal CargoTypeMinAirport As Integer) As CargoTypeRow
            Dim rowCargoTypeRow As CargoTypeRow = CType(Me.NewRow,CargoTypeRow)
            Dim columnValuesArray() As Object = New Object() {CargoTypeId, CargoTypeDesc, CargoTypeWeightPerUnit, CargoTypeFee, CargoTypeVolatile, CargoTypeFragile, CargoTypeIllegal, CargoTypeTimeCritical, CargoTypeMinAmount, CargoTypeMaxAmount, CargoTypeTimeModifier, CargoTypeDamageModifier, CargoTypeReputation, CargoTypeSound, CargoTypeMonthMin, CargoTypeMonthMax, CargoTypeLimitType, CargoTypeLimitLow, CargoTypeLimitHigh, CargoTypeMinAirport}
            rowCargoTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCargoTypeRow)
            Return rowCargoTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCargoTypeId(ByVal CargoTypeId As Long) As CargoTypeRow
            Return CType(Me.Rows.Find(New Object() {CargoTypeId}),CargoTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CargoTypeDataTable = CType(MyBase.Clone,CargoTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CargoTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCargoTypeId = MyBase.Columns("CargoTypeId")
            Me.columnCargoTypeDesc = MyBase.Columns("CargoTypeDesc")
            Me.columnCargoTypeWeightPerUnit = MyBase.Columns("CargoTypeWeightPerUnit")
            Me.columnCargoTypeFee = MyBase.Columns("CargoTypeFee")
            Me.columnCargoTypeVolatile = MyBase.Columns("CargoTypeVolatile")
            Me.columnCargoTypeFragile = MyBase.Columns("CargoTypeFragile")
            Me.columnCargoTypeIllegal = MyBase.Columns("CargoTypeIllegal")
            Me.columnCargoTypeTimeCritical = MyBase.Columns("CargoTypeTimeCritical")
            Me.columnCargoTypeMinAmount = MyBase.Columns("CargoTypeMinAmount")
            Me.columnCargoTypeMaxAmount = MyBase.Columns("CargoTypeMaxAmount")
            Me.columnCargoTypeTimeModifier = MyBase.Columns("CargoTypeTimeModifier")
            Me.columnCargoTypeDamageModifier = MyBase.Columns("CargoTypeDamageModifier")
            Me.columnCargoTypeReputation = MyBase.Columns("CargoTypeReputation")
            Me.columnCargoTypeSound = MyBase.Columns("CargoTypeSound")
            Me.columnCargoTypeMonthMin = MyBase.Columns("CargoTypeMonthMin")
            Me.columnCargoTypeMonthMax = MyBase.Columns("CargoTypeMonthMax")
            Me.columnCargoTypeLimitType = MyBase.Columns("CargoTypeLimitType")
            Me.columnCargoTypeLimitLow = MyBase.Columns("CargoTypeLimitLow")
            Me.columnCargoTypeLimitHigh = MyBase.Columns("CargoTypeLimitHigh")
            Me.columnCargoTypeMinAirport = MyBase.Columns("CargoTypeMinAirport")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCargoTypeId = New Global.System.Data.DataColumn("CargoTypeId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeId)
            Me.columnCargoTypeDesc = New Global.System.Data.DataColumn("CargoTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeDesc)
            Me.columnCargoTypeWeightPerUnit = New Global.System.Data.DataColumn("CargoTypeWeightPerUnit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeWeightPerUnit)
            Me.columnCargoTypeFee = New Global.System.Data.DataColumn("CargoTypeFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeFee)
            Me.columnCargoTypeVolatile = New Global.System.Data.DataColumn("CargoTypeVolatile", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeVolatile)
            Me.columnCargoTypeFragile = New Global.System.Data.DataColumn("CargoTypeFragile", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeFragile)
            Me.columnCargoTypeIllegal = New Global.System.Data.DataColumn("CargoTypeIllegal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeIllegal)
            Me.columnCargoTypeTimeCritical = New Global.System.Data.DataColumn("CargoTypeTimeCritical", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeTimeCritical)
            Me.columnCargoTypeMinAmount = New Global.System.Data.DataColumn("CargoTypeMinAmount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeMinAmount)
            Me.columnCargoTypeMaxAmount = New Global.System.Data.DataColumn("CargoTypeMaxAmount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeMaxAmount)
            Me.columnCargoTypeTimeModifier = New Global.System.Data.DataColumn("CargoTypeTimeModifier", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeTimeModifier)
            Me.columnCargoTypeDamageModifier = New Global.System.Data.DataColumn("CargoTypeDamageModifier", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeDamageModifier)
            Me.columnCargoTypeReputation = New Global.System.Data.DataColumn("CargoTypeReputation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeReputation)
            Me.columnCargoTypeSound = New Global.System.Data.DataColumn("CargoTypeSound", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeSound)
            Me.columnCargoTypeMonthMin = New Global.System.Data.DataColumn("CargoTypeMonthMin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeMonthMin)
            Me.columnCargoTypeMonthMax = New Global.System.Data.DataColumn("CargoTypeMonthMax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeMonthMax)
            Me.columnCargoTypeLimitType = New Global.System.Data.DataColumn("CargoTypeLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeLimitType)
            Me.columnCargoTypeLimitLow = New Global.System.Data.DataColumn("CargoTypeLimitLow", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeLimitLow)
            Me.columnCargoTypeLimitHigh = New Global.System.Data.DataColumn("CargoTypeLimitHigh", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeLimitHigh)
            Me.columnCargoTypeMinAirport = New Global.System.Data.DataColumn("CargoTypeMinAirport", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeMinAirport)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCargoTypeId}, true))
            Me.columnCargoTypeId.AllowDBNull = false
            Me.columnCargoTypeId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCargoTypeRow() As CargoTypeRow
            Return CType(Me.NewRow,CargoTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CargoTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CargoTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CargoTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent CargoTypeRowChanged(Me, New CargoTypeRowChangeEvent(CType(e.Row,CargoTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CargoTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent CargoTypeRowChanging(Me, New CargoTypeRowChangeEvent(CType(e.Row,CargoTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CargoTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent CargoTypeRowDeleted(Me, New CargoTypeRowChangeEvent(CType(e.Row,CargoTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CargoTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent CargoTypeRowDeleting(Me, New CargoTypeRowChangeEvent(CType(e.Row,CargoTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCargoTypeRow(ByVal row As CargoTypeRow)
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
            attribute2.FixedValue = "CargoTypeDataTable"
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
    Partial Public Class citiesDataTable
        Inherits Global.System.Data.TypedTableBase(Of citiesRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnAccentCity As Global.System.Data.DataColumn
        
        Private columnRegion As Global.System.Data.DataColumn
        
        Private columnPopulation As Global.System.Data.DataColumn
        
        Private columnLatitude As Global.System.Data.DataColumn
        
        Private columnLongitude As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cities"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccentCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccentCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PopulationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPopulation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LatitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LongitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongitude
            End Get
        End Property
        
    End Class
    
End Class
