Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CargoTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of CargoTypeRow)
        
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
                    ByVal CargoTypeCategory As Long,  _
                    ByVal CargoTypeCanBuy As Boolean,  _
                    ByVal CargoTypePriority As Boolean,  _
                    ByVal CargoTypeWeightPerUnit As Double,  _
                    ByVal CargoTypeFee As Double,  _
                    ByVal CargoTypeVolatile As String,  _
                    ByVal CargoTypeFragile As String,  _
                    ByVal CargoTypeIllegal As Boolean,  _
                    ByVal CargoTypeTimeCritical As String,  _
                    ByVal CargoTypeMinAmount As Long,  _
                    ByVal CargoTypeMaxAmount As Long,  _
                    ByVal CargoTypeTimeModifier As Double,  _
                    ByVal CargoTypeDamageModifier As Double,  _
                    ByVal CargoTypeReputation As Long,  _
                    ByVal CargoTypeSound As String,  _
                    ByVal CargoTypeMonthMin As Long,  _
                    ByVal CargoTypeMonthMax As Long,  _
                    ByVal CargoTypeLimitType As String,  _
                    ByVal CargoTypeLimitLow As Long,  _
                    ByVal CargoTypeLimitHigh As Long,  _
                    ByVal CargoTypeMinAirport As Long,  _
                    ByVal CargoTypeVerboseDescription As String,  _
                    ByVal CargoTypeTier As Long,  _
                    ByVal CargoTypeRecipe As String,  _
                    ByVal CargoTypeRecipeKnown As Long,  _
                    ByVal CargoTypeImage() As Byte,  _
                    ByVal CargoTypeRecipeTimeMins As Long,  _
                    ByVal CargoTypeNominalCost As Decimal) As CargoTypeRow
            Dim rowCargoTypeRow As CargoTypeRow = CType(Me.NewRow,CargoTypeRow)
            Dim columnValuesArray() As Object = New Object() {CargoTypeId, CargoTypeDesc, CargoTypeCategory, CargoTypeCanBuy, CargoTypePriority, CargoTypeWeightPerUnit, CargoTypeFee, CargoTypeVolatile, CargoTypeFragile, CargoTypeIllegal, CargoTypeTimeCritical, CargoTypeMinAmount, CargoTypeMaxAmount, CargoTypeTimeModifier, CargoTypeDamageModifier, CargoTypeReputation, CargoTypeSound, CargoTypeMonthMin, CargoTypeMonthMax, CargoTypeLimitType, CargoTypeLimitLow, CargoTypeLimitHigh, CargoTypeMinAirport, CargoTypeVerboseDescription, CargoTypeTier, CargoTypeRecipe, CargoTypeRecipeKnown, CargoTypeImage, CargoTypeRecipeTimeMins, CargoTypeNominalCost}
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
            Me.columnCargoTypeCategory = MyBase.Columns("CargoTypeCategory")
            Me.columnCargoTypeCanBuy = MyBase.Columns("CargoTypeCanBuy")
            Me.columnCargoTypePriority = MyBase.Columns("CargoTypePriority")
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
            Me.columnCargoTypeVerboseDescription = MyBase.Columns("CargoTypeVerboseDescription")
            Me.columnCargoTypeTier = MyBase.Columns("CargoTypeTier")
            Me.columnCargoTypeRecipe = MyBase.Columns("CargoTypeRecipe")
            Me.columnCargoTypeRecipeKnown = MyBase.Columns("CargoTypeRecipeKnown")
            Me.columnCargoTypeImage = MyBase.Columns("CargoTypeImage")
            Me.columnCargoTypeRecipeTimeMins = MyBase.Columns("CargoTypeRecipeTimeMins")
            Me.columnCargoTypeNominalCost = MyBase.Columns("CargoTypeNominalCost")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCargoTypeId = New Global.System.Data.DataColumn("CargoTypeId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeId)
            Me.columnCargoTypeDesc = New Global.System.Data.DataColumn("CargoTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeDesc)
            Me.columnCargoTypeCategory = New Global.System.Data.DataColumn("CargoTypeCategory", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeCategory)
            Me.columnCargoTypeCanBuy = New Global.System.Data.DataColumn("CargoTypeCanBuy", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeCanBuy)
            Me.columnCargoTypePriority = New Global.System.Data.DataColumn("CargoTypePriority", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypePriority)
            Me.columnCargoTypeWeightPerUnit = New Global.System.Data.DataColumn("CargoTypeWeightPerUnit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeWeightPerUnit)
            Me.columnCargoTypeFee = New Global.System.Data.DataColumn("CargoTypeFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeFee)
            Me.columnCargoTypeVolatile = New Global.System.Data.DataColumn("CargoTypeVolatile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeVolatile)
            Me.columnCargoTypeFragile = New Global.System.Data.DataColumn("CargoTypeFragile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeFragile)
            Me.columnCargoTypeIllegal = New Global.System.Data.DataColumn("CargoTypeIllegal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeIllegal)
            Me.columnCargoTypeTimeCritical = New Global.System.Data.DataColumn("CargoTypeTimeCritical", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeTimeCritical)
            Me.columnCargoTypeMinAmount = New Global.System.Data.DataColumn("CargoTypeMinAmount", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeMinAmount)
            Me.columnCargoTypeMaxAmount = New Global.System.Data.DataColumn("CargoTypeMaxAmount", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeMaxAmount)
            Me.columnCargoTypeTimeModifier = New Global.System.Data.DataColumn("CargoTypeTimeModifier", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeTimeModifier)
            Me.columnCargoTypeDamageModifier = New Global.System.Data.DataColumn("CargoTypeDamageModifier", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeDamageModifier)
            Me.columnCargoTypeReputation = New Global.System.Data.DataColumn("CargoTypeReputation", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeReputation)
            Me.columnCargoTypeSound = New Global.System.Data.DataColumn("CargoTypeSound", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeSound)
            Me.columnCargoTypeMonthMin = New Global.System.Data.DataColumn("CargoTypeMonthMin", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeMonthMin)
            Me.columnCargoTypeMonthMax = New Global.System.Data.DataColumn("CargoTypeMonthMax", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeMonthMax)
            Me.columnCargoTypeLimitType = New Global.System.Data.DataColumn("CargoTypeLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeLimitType)
            Me.columnCargoTypeLimitLow = New Global.System.Data.DataColumn("CargoTypeLimitLow", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeLimitLow)
            Me.columnCargoTypeLimitHigh = New Global.System.Data.DataColumn("CargoTypeLimitHigh", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeLimitHigh)
            Me.columnCargoTypeMinAirport = New Global.System.Data.DataColumn("CargoTypeMinAirport", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeMinAirport)
            Me.columnCargoTypeVerboseDescription = New Global.System.Data.DataColumn("CargoTypeVerboseDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeVerboseDescription)
            Me.columnCargoTypeTier = New Global.System.Data.DataColumn("CargoTypeTier", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeTier)
            Me.columnCargoTypeRecipe = New Global.System.Data.DataColumn("CargoTypeRecipe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeRecipe)
            Me.columnCargoTypeRecipeKnown = New Global.System.Data.DataColumn("CargoTypeRecipeKnown", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeRecipeKnown)
            Me.columnCargoTypeImage = New Global.System.Data.DataColumn("CargoTypeImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeImage)
            Me.columnCargoTypeRecipeTimeMins = New Global.System.Data.DataColumn("CargoTypeRecipeTimeMins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeRecipeTimeMins)
            Me.columnCargoTypeNominalCost = New Global.System.Data.DataColumn("CargoTypeNominalCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTypeNominalCost)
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
            RaiseEvent CargoTypeRowChanged(Me, New CargoTypeRowChangeEvent(CType(e.Row,CargoTypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CargoTypeRowChanging(Me, New CargoTypeRowChangeEvent(CType(e.Row,CargoTypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CargoTypeRowDeleted(Me, New CargoTypeRowChangeEvent(CType(e.Row,CargoTypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CargoTypeRowDeleting(Me, New CargoTypeRowChangeEvent(CType(e.Row,CargoTypeRow), e.Action))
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
    Partial Public Class CompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompanyRow)
        
        Private columnCompanyId As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnCompanyDesc As Global.System.Data.DataColumn
        
        Private columnCompanyCash As Global.System.Data.DataColumn
        
        Private columnCompanyRep As Global.System.Data.DataColumn
        
        Private columnCompanyMorale As Global.System.Data.DataColumn
        
        Private columnCompanyAirlineID As Global.System.Data.DataColumn
        
        Private columnCompanyImage As Global.System.Data.DataColumn
        
        Private columnCompanyPaxCarried As Global.System.Data.DataColumn
        
        Private columnCompanyPaxMultipleEcon As Global.System.Data.DataColumn
        
        Private columnCompanyPaxMultiplePrem As Global.System.Data.DataColumn
        
        Private columnCompanyPaxMultipleBus As Global.System.Data.DataColumn
        
        Private columnCompanyPaxMultipleFirst As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Company"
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
        
    End Class
    
End Class
