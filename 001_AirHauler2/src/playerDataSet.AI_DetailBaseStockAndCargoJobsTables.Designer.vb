Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AI_DetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of AI_DetailRow)
        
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
        Public ReadOnly Property AI_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAI_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AI_PilotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAI_Pilot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AI_FleetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAI_Fleet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AI_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAI_From
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AI_ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAI_To
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AI_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAI_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AI_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAI_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AI_JobIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAI_JobId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AI_DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAI_Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AI_ETDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAI_ETD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AI_ETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAI_ETA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AI_LandingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAI_LandingFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AI_FuelCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAI_FuelCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AI_OtherFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAI_OtherFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AI_CompletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAI_Completed
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AI_DetailRowChanging As AI_DetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AI_DetailRowChanged As AI_DetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AI_DetailRowDeleting As AI_DetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AI_DetailRowDeleted As AI_DetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AI_DetailDataTable = CType(MyBase.Clone,AI_DetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AI_DetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAI_id = MyBase.Columns("AI_id")
            Me.columnAI_Pilot = MyBase.Columns("AI_Pilot")
            Me.columnAI_Fleet = MyBase.Columns("AI_Fleet")
            Me.columnAI_From = MyBase.Columns("AI_From")
            Me.columnAI_To = MyBase.Columns("AI_To")
            Me.columnAI_Type = MyBase.Columns("AI_Type")
            Me.columnAI_Value = MyBase.Columns("AI_Value")
            Me.columnAI_JobId = MyBase.Columns("AI_JobId")
            Me.columnAI_Desc = MyBase.Columns("AI_Desc")
            Me.columnAI_ETD = MyBase.Columns("AI_ETD")
            Me.columnAI_ETA = MyBase.Columns("AI_ETA")
            Me.columnAI_LandingFee = MyBase.Columns("AI_LandingFee")
            Me.columnAI_FuelCost = MyBase.Columns("AI_FuelCost")
            Me.columnAI_OtherFee = MyBase.Columns("AI_OtherFee")
            Me.columnAI_Completed = MyBase.Columns("AI_Completed")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAI_id = New Global.System.Data.DataColumn("AI_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAI_id)
            Me.columnAI_Pilot = New Global.System.Data.DataColumn("AI_Pilot", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAI_Pilot)
            Me.columnAI_Fleet = New Global.System.Data.DataColumn("AI_Fleet", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAI_Fleet)
            Me.columnAI_From = New Global.System.Data.DataColumn("AI_From", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAI_From)
            Me.columnAI_To = New Global.System.Data.DataColumn("AI_To", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAI_To)
            Me.columnAI_Type = New Global.System.Data.DataColumn("AI_Type", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAI_Type)
            Me.columnAI_Value = New Global.System.Data.DataColumn("AI_Value", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAI_Value)
            Me.columnAI_JobId = New Global.System.Data.DataColumn("AI_JobId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAI_JobId)
            Me.columnAI_Desc = New Global.System.Data.DataColumn("AI_Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAI_Desc)
            Me.columnAI_ETD = New Global.System.Data.DataColumn("AI_ETD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAI_ETD)
            Me.columnAI_ETA = New Global.System.Data.DataColumn("AI_ETA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAI_ETA)
            Me.columnAI_LandingFee = New Global.System.Data.DataColumn("AI_LandingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAI_LandingFee)
            Me.columnAI_FuelCost = New Global.System.Data.DataColumn("AI_FuelCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAI_FuelCost)
            Me.columnAI_OtherFee = New Global.System.Data.DataColumn("AI_OtherFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAI_OtherFee)
            Me.columnAI_Completed = New Global.System.Data.DataColumn("AI_Completed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAI_Completed)
            Me.columnAI_id.AllowDBNull = false
            Me.columnAI_Pilot.AllowDBNull = false
            Me.columnAI_Fleet.AllowDBNull = false
            Me.columnAI_From.AllowDBNull = false
            Me.columnAI_To.AllowDBNull = false
            Me.columnAI_Type.AllowDBNull = false
            Me.columnAI_Value.AllowDBNull = false
            Me.columnAI_JobId.AllowDBNull = false
            Me.columnAI_Desc.AllowDBNull = false
            Me.columnAI_ETD.AllowDBNull = false
            Me.columnAI_ETA.AllowDBNull = false
            Me.columnAI_LandingFee.AllowDBNull = false
            Me.columnAI_FuelCost.AllowDBNull = false
            Me.columnAI_OtherFee.AllowDBNull = false
            Me.columnAI_Completed.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AI_DetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AI_DetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AI_DetailRowChangedEvent) Is Nothing) Then
                RaiseEvent AI_DetailRowChanged(Me, New AI_DetailRowChangeEvent(CType(e.Row,AI_DetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AI_DetailRowChangingEvent) Is Nothing) Then
                RaiseEvent AI_DetailRowChanging(Me, New AI_DetailRowChangeEvent(CType(e.Row,AI_DetailRow), e.Action))
            End If
        End Sub
    End Class
    
    Partial Public Class BaseStockDataTable
        Inherits Global.System.Data.TypedTableBase(Of BaseStockRow)
        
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
            attribute2.FixedValue = "BaseStockDataTable"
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
    Partial Public Class CargoJobsDataTable
        Inherits Global.System.Data.TypedTableBase(Of CargoJobsRow)
        
        Private columnJobId As Global.System.Data.DataColumn
        
        Private columnJobToICAO As Global.System.Data.DataColumn
        
        Private columnJobToCity As Global.System.Data.DataColumn
        
        Private columnJobFromICAO As Global.System.Data.DataColumn
        
        Private columnJobFromCity As Global.System.Data.DataColumn
        
        Private columnJobDistance As Global.System.Data.DataColumn
        
        Private columnJobCargo As Global.System.Data.DataColumn
        
        Private columnJobCargoDesc As Global.System.Data.DataColumn
        
        Private columnJobTASRequired As Global.System.Data.DataColumn
        
        Private columnJobWeightLBS As Global.System.Data.DataColumn
        
        Private columnJobFee As Global.System.Data.DataColumn
        
        Private columnJobExpiry As Global.System.Data.DataColumn
        
        Private columnJobTime As Global.System.Data.DataColumn
        
        Private columnJobInProgress As Global.System.Data.DataColumn
        
        Private columnJobIsAI As Global.System.Data.DataColumn
        
        Private columnJobStartLat As Global.System.Data.DataColumn
        
        Private columnJobStartLon As Global.System.Data.DataColumn
        
        Private columnJobEndLat As Global.System.Data.DataColumn
        
        Private columnJobEndLon As Global.System.Data.DataColumn
        
        Private columnJobCompleted As Global.System.Data.DataColumn
        
        Private columnJobCompletedBy As Global.System.Data.DataColumn
        
        Private columnJobDelivered As Global.System.Data.DataColumn
        
        Private columnJobCondition As Global.System.Data.DataColumn
        
        Private columnJobFeePaid As Global.System.Data.DataColumn
        
        Private columnJobCompletedAt As Global.System.Data.DataColumn
        
        Private columnJobSuggestedAC As Global.System.Data.DataColumn
        
        Private columnJobStatus As Global.System.Data.DataColumn
        
        Private columnJobFragile As Global.System.Data.DataColumn
        
        Private columnJobWrongDelivery As Global.System.Data.DataColumn
        
        Private columnJobCurrentPilot As Global.System.Data.DataColumn
        
        Private columnJobIsAntiMeridian As Global.System.Data.DataColumn
        
        Private columnJobOriginalFee As Global.System.Data.DataColumn
        
        Private columnJobUD1 As Global.System.Data.DataColumn
        
        Private columnJobUD2 As Global.System.Data.DataColumn
        
        Private columnJobUD3 As Global.System.Data.DataColumn
        
        Private columnJobUD4 As Global.System.Data.DataColumn
        
        Private columnJobUD5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CargoJobs"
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
        Public ReadOnly Property JobIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobToICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobToICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobToCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobToCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobFromICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobFromICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobFromCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobFromCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobDistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobDistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobCargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobCargo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobCargoDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobCargoDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobTASRequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobTASRequired
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobWeightLBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobWeightLBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobFee
            End Get
        End Property
        
    End Class
    
End Class
