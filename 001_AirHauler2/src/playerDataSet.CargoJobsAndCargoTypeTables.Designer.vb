Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CargoJobsDataTable
        Inherits Global.System.Data.TypedTableBase(Of CargoJobsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJobId = MyBase.Columns("JobId")
            Me.columnJobToICAO = MyBase.Columns("JobToICAO")
            Me.columnJobToCity = MyBase.Columns("JobToCity")
            Me.columnJobFromICAO = MyBase.Columns("JobFromICAO")
            Me.columnJobFromCity = MyBase.Columns("JobFromCity")
            Me.columnJobDistance = MyBase.Columns("JobDistance")
            Me.columnJobCargo = MyBase.Columns("JobCargo")
            Me.columnJobCargoDesc = MyBase.Columns("JobCargoDesc")
            Me.columnJobTASRequired = MyBase.Columns("JobTASRequired")
            Me.columnJobWeightLBS = MyBase.Columns("JobWeightLBS")
            Me.columnJobFee = MyBase.Columns("JobFee")
            Me.columnJobExpiry = MyBase.Columns("JobExpiry")
            Me.columnJobTime = MyBase.Columns("JobTime")
            Me.columnJobInProgress = MyBase.Columns("JobInProgress")
            Me.columnJobIsAI = MyBase.Columns("JobIsAI")
            Me.columnJobStartLat = MyBase.Columns("JobStartLat")
            Me.columnJobStartLon = MyBase.Columns("JobStartLon")
            Me.columnJobEndLat = MyBase.Columns("JobEndLat")
            Me.columnJobEndLon = MyBase.Columns("JobEndLon")
            Me.columnJobCompleted = MyBase.Columns("JobCompleted")
            Me.columnJobCompletedBy = MyBase.Columns("JobCompletedBy")
            Me.columnJobDelivered = MyBase.Columns("JobDelivered")
            Me.columnJobCondition = MyBase.Columns("JobCondition")
            Me.columnJobFeePaid = MyBase.Columns("JobFeePaid")
            Me.columnJobCompletedAt = MyBase.Columns("JobCompletedAt")
            Me.columnJobSuggestedAC = MyBase.Columns("JobSuggestedAC")
            Me.columnJobStatus = MyBase.Columns("JobStatus")
            Me.columnJobFragile = MyBase.Columns("JobFragile")
            Me.columnJobWrongDelivery = MyBase.Columns("JobWrongDelivery")
            Me.columnJobCurrentPilot = MyBase.Columns("JobCurrentPilot")
            Me.columnJobIsAntiMeridian = MyBase.Columns("JobIsAntiMeridian")
            Me.columnJobOriginalFee = MyBase.Columns("JobOriginalFee")
            Me.columnJobUD1 = MyBase.Columns("JobUD1")
            Me.columnJobUD2 = MyBase.Columns("JobUD2")
            Me.columnJobUD3 = MyBase.Columns("JobUD3")
            Me.columnJobUD4 = MyBase.Columns("JobUD4")
            Me.columnJobUD5 = MyBase.Columns("JobUD5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJobId = New Global.System.Data.DataColumn("JobId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobId)
            Me.columnJobToICAO = New Global.System.Data.DataColumn("JobToICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobToICAO)
            Me.columnJobToCity = New Global.System.Data.DataColumn("JobToCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobToCity)
            Me.columnJobFromICAO = New Global.System.Data.DataColumn("JobFromICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobFromICAO)
            Me.columnJobFromCity = New Global.System.Data.DataColumn("JobFromCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobFromCity)
            Me.columnJobDistance = New Global.System.Data.DataColumn("JobDistance", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobDistance)
            Me.columnJobCargo = New Global.System.Data.DataColumn("JobCargo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobCargo)
            Me.columnJobCargoDesc = New Global.System.Data.DataColumn("JobCargoDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobCargoDesc)
            Me.columnJobTASRequired = New Global.System.Data.DataColumn("JobTASRequired", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTASRequired)
            Me.columnJobWeightLBS = New Global.System.Data.DataColumn("JobWeightLBS", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobWeightLBS)
            Me.columnJobFee = New Global.System.Data.DataColumn("JobFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobFee)
            Me.columnJobExpiry = New Global.System.Data.DataColumn("JobExpiry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobExpiry)
            Me.columnJobTime = New Global.System.Data.DataColumn("JobTime", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTime)
            Me.columnJobInProgress = New Global.System.Data.DataColumn("JobInProgress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobInProgress)
            Me.columnJobIsAI = New Global.System.Data.DataColumn("JobIsAI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobIsAI)
            Me.columnJobStartLat = New Global.System.Data.DataColumn("JobStartLat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobStartLat)
            Me.columnJobStartLon = New Global.System.Data.DataColumn("JobStartLon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobStartLon)
            Me.columnJobEndLat = New Global.System.Data.DataColumn("JobEndLat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobEndLat)
            Me.columnJobEndLon = New Global.System.Data.DataColumn("JobEndLon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobEndLon)
            Me.columnJobCompleted = New Global.System.Data.DataColumn("JobCompleted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobCompleted)
            Me.columnJobCompletedBy = New Global.System.Data.DataColumn("JobCompletedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobCompletedBy)
            Me.columnJobDelivered = New Global.System.Data.DataColumn("JobDelivered", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobDelivered)
            Me.columnJobCondition = New Global.System.Data.DataColumn("JobCondition", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobCondition)
            Me.columnJobFeePaid = New Global.System.Data.DataColumn("JobFeePaid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobFeePaid)
            Me.columnJobCompletedAt = New Global.System.Data.DataColumn("JobCompletedAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobCompletedAt)
            Me.columnJobSuggestedAC = New Global.System.Data.DataColumn("JobSuggestedAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobSuggestedAC)
            Me.columnJobStatus = New Global.System.Data.DataColumn("JobStatus", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobStatus)
            Me.columnJobFragile = New Global.System.Data.DataColumn("JobFragile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobFragile)
            Me.columnJobWrongDelivery = New Global.System.Data.DataColumn("JobWrongDelivery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobWrongDelivery)
            Me.columnJobCurrentPilot = New Global.System.Data.DataColumn("JobCurrentPilot", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobCurrentPilot)
            Me.columnJobIsAntiMeridian = New Global.System.Data.DataColumn("JobIsAntiMeridian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobIsAntiMeridian)
            Me.columnJobOriginalFee = New Global.System.Data.DataColumn("JobOriginalFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobOriginalFee)
            Me.columnJobUD1 = New Global.System.Data.DataColumn("JobUD1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobUD1)
            Me.columnJobUD2 = New Global.System.Data.DataColumn("JobUD2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobUD2)
            Me.columnJobUD3 = New Global.System.Data.DataColumn("JobUD3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobUD3)
            Me.columnJobUD4 = New Global.System.Data.DataColumn("JobUD4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobUD4)
            Me.columnJobUD5 = New Global.System.Data.DataColumn("JobUD5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobUD5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJobId}, true))
            Me.columnJobId.AllowDBNull = false
            Me.columnJobId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCargoJobsRow() As CargoJobsRow
            Return CType(Me.NewRow,CargoJobsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CargoJobsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CargoJobsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CargoJobsRowChangedEvent) Is Nothing) Then
                RaiseEvent CargoJobsRowChanged(Me, New CargoJobsRowChangeEvent(CType(e.Row,CargoJobsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CargoJobsRowChangingEvent) Is Nothing) Then
                RaiseEvent CargoJobsRowChanging(Me, New CargoJobsRowChangeEvent(CType(e.Row,CargoJobsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CargoJobsRowDeletedEvent) Is Nothing) Then
                RaiseEvent CargoJobsRowDeleted(Me, New CargoJobsRowChangeEvent(CType(e.Row,CargoJobsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CargoJobsRowDeletingEvent) Is Nothing) Then
                RaiseEvent CargoJobsRowDeleting(Me, New CargoJobsRowChangeEvent(CType(e.Row,CargoJobsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCargoJobsRow(ByVal row As CargoJobsRow)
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
            attribute2.FixedValue = "CargoJobsDataTable"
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
    Partial Public Class CargoTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of CargoTypeRow)
        
        Private columnCargoTypeId As Global.System.Data.DataColumn
        
        Private columnCargoTypeDesc As Global.System.Data.DataColumn
        
        Private columnCargoTypeCategory As Global.System.Data.DataColumn
        
        Private columnCargoTypeCanBuy As Global.System.Data.DataColumn
        
        Private columnCargoTypePriority As Global.System.Data.DataColumn
        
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
        
        Private columnCargoTypeVerboseDescription As Global.System.Data.DataColumn
        
        Private columnCargoTypeTier As Global.System.Data.DataColumn
        
        Private columnCargoTypeRecipe As Global.System.Data.DataColumn
        
        Private columnCargoTypeRecipeKnown As Global.System.Data.DataColumn
        
        Private columnCargoTypeImage As Global.System.Data.DataColumn
        
        Private columnCargoTypeRecipeTimeMins As Global.System.Data.DataColumn
        
        Private columnCargoTypeNominalCost As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CargoType"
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
        Public ReadOnly Property CargoTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeCanBuyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeCanBuy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypePriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypePriority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeWeightPerUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeWeightPerUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeVolatileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeVolatile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeFragileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeFragile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeIllegalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeIllegal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeTimeCriticalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeTimeCritical
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeMinAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeMinAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeMaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeMaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeTimeModifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeTimeModifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeDamageModifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeDamageModifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeReputationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeReputation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeSoundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeSound
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeMonthMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeMonthMin
            End Get
        End Property
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeVerboseDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeVerboseDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeTierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeTier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeRecipeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeRecipe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeRecipeKnownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeRecipeKnown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeRecipeTimeMinsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeRecipeTimeMins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CargoTypeNominalCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoTypeNominalCost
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
        
    End Class
    
End Class
