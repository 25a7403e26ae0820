Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MissionDataTable
        Inherits Global.System.Data.TypedTableBase(Of MissionRow)
        
        Private columnMissionId As Global.System.Data.DataColumn
        
        Private columnMissionType As Global.System.Data.DataColumn
        
        Private columnMissionStartICAO As Global.System.Data.DataColumn
        
        Private columnMissionEndICAO As Global.System.Data.DataColumn
        
        Private columnMissionDistance As Global.System.Data.DataColumn
        
        Private columnMissionName As Global.System.Data.DataColumn
        
        Private columnMissionDescription As Global.System.Data.DataColumn
        
        Private columnMissionExpiry As Global.System.Data.DataColumn
        
        Private columnMissionTimeLimit As Global.System.Data.DataColumn
        
        Private columnMissionFee As Global.System.Data.DataColumn
        
        Private columnMissionPercentComplete As Global.System.Data.DataColumn
        
        Private columnMissionResult As Global.System.Data.DataColumn
        
        Private columnMissionCommodity As Global.System.Data.DataColumn
        
        Private columnMissionCommodityPrice As Global.System.Data.DataColumn
        
        Private columnMissionCommodityLimit As Global.System.Data.DataColumn
        
        Private columnMissionSuggestedAC As Global.System.Data.DataColumn
        
        Private columnMissionQuantity As Global.System.Data.DataColumn
        
        Private columnMissionMaxAlt As Global.System.Data.DataColumn
        
        Private columnMissionLightsOff As Global.System.Data.DataColumn
        
        Private columnMissionPax As Global.System.Data.DataColumn
        
        Private columnMissionAccepted As Global.System.Data.DataColumn
        
        Private columnMissionAmountDone As Global.System.Data.DataColumn
        
        Private columnMissionAid As Global.System.Data.DataColumn
        
        Private columnMissionAidRef As Global.System.Data.DataColumn
        
        Private columnMissionRepAward As Global.System.Data.DataColumn
        
        Private columnMissionRepPenalty As Global.System.Data.DataColumn
        
        Private columnMissionAccepted1 As Global.System.Data.DataColumn
        
        Private columnMissionNPC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMissionId = MyBase.Columns("MissionId")
            Me.columnMissionType = MyBase.Columns("MissionType")
            Me.columnMissionStartICAO = MyBase.Columns("MissionStartICAO")
            Me.columnMissionEndICAO = MyBase.Columns("MissionEndICAO")
            Me.columnMissionDistance = MyBase.Columns("MissionDistance")
            Me.columnMissionName = MyBase.Columns("MissionName")
            Me.columnMissionDescription = MyBase.Columns("MissionDescription")
            Me.columnMissionExpiry = MyBase.Columns("MissionExpiry")
            Me.columnMissionTimeLimit = MyBase.Columns("MissionTimeLimit")
            Me.columnMissionFee = MyBase.Columns("MissionFee")
            Me.columnMissionPercentComplete = MyBase.Columns("MissionPercentComplete")
            Me.columnMissionResult = MyBase.Columns("MissionResult")
            Me.columnMissionCommodity = MyBase.Columns("MissionCommodity")
            Me.columnMissionCommodityPrice = MyBase.Columns("MissionCommodityPrice")
            Me.columnMissionCommodityLimit = MyBase.Columns("MissionCommodityLimit")
            Me.columnMissionSuggestedAC = MyBase.Columns("MissionSuggestedAC")
            Me.columnMissionQuantity = MyBase.Columns("MissionQuantity")
            Me.columnMissionMaxAlt = MyBase.Columns("MissionMaxAlt")
            Me.columnMissionLightsOff = MyBase.Columns("MissionLightsOff")
            Me.columnMissionPax = MyBase.Columns("MissionPax")
            Me.columnMissionAccepted = MyBase.Columns("MissionAccepted")
            Me.columnMissionAmountDone = MyBase.Columns("MissionAmountDone")
            Me.columnMissionAid = MyBase.Columns("MissionAid")
            Me.columnMissionAidRef = MyBase.Columns("MissionAidRef")
            Me.columnMissionRepAward = MyBase.Columns("MissionRepAward")
            Me.columnMissionRepPenalty = MyBase.Columns("MissionRepPenalty")
            Me.columnMissionAccepted1 = MyBase.Columns("MissionAccepted1")
            Me.columnMissionNPC = MyBase.Columns("MissionNPC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMissionId = New Global.System.Data.DataColumn("MissionId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionId)
            Me.columnMissionType = New Global.System.Data.DataColumn("MissionType", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionType)
            Me.columnMissionStartICAO = New Global.System.Data.DataColumn("MissionStartICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionStartICAO)
            Me.columnMissionEndICAO = New Global.System.Data.DataColumn("MissionEndICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionEndICAO)
            Me.columnMissionDistance = New Global.System.Data.DataColumn("MissionDistance", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionDistance)
            Me.columnMissionName = New Global.System.Data.DataColumn("MissionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionName)
            Me.columnMissionDescription = New Global.System.Data.DataColumn("MissionDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionDescription)
            Me.columnMissionExpiry = New Global.System.Data.DataColumn("MissionExpiry", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionExpiry)
            Me.columnMissionTimeLimit = New Global.System.Data.DataColumn("MissionTimeLimit", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionTimeLimit)
            Me.columnMissionFee = New Global.System.Data.DataColumn("MissionFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionFee)
            Me.columnMissionPercentComplete = New Global.System.Data.DataColumn("MissionPercentComplete", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionPercentComplete)
            Me.columnMissionResult = New Global.System.Data.DataColumn("MissionResult", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionResult)
            Me.columnMissionCommodity = New Global.System.Data.DataColumn("MissionCommodity", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionCommodity)
            Me.columnMissionCommodityPrice = New Global.System.Data.DataColumn("MissionCommodityPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionCommodityPrice)
            Me.columnMissionCommodityLimit = New Global.System.Data.DataColumn("MissionCommodityLimit", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionCommodityLimit)
            Me.columnMissionSuggestedAC = New Global.System.Data.DataColumn("MissionSuggestedAC", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionSuggestedAC)
            Me.columnMissionQuantity = New Global.System.Data.DataColumn("MissionQuantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionQuantity)
            Me.columnMissionMaxAlt = New Global.System.Data.DataColumn("MissionMaxAlt", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionMaxAlt)
            Me.columnMissionLightsOff = New Global.System.Data.DataColumn("MissionLightsOff", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionLightsOff)
            Me.columnMissionPax = New Global.System.Data.DataColumn("MissionPax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionPax)
            Me.columnMissionAccepted = New Global.System.Data.DataColumn("MissionAccepted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionAccepted)
            Me.columnMissionAmountDone = New Global.System.Data.DataColumn("MissionAmountDone", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionAmountDone)
            Me.columnMissionAid = New Global.System.Data.DataColumn("MissionAid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionAid)
            Me.columnMissionAidRef = New Global.System.Data.DataColumn("MissionAidRef", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionAidRef)
            Me.columnMissionRepAward = New Global.System.Data.DataColumn("MissionRepAward", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionRepAward)
            Me.columnMissionRepPenalty = New Global.System.Data.DataColumn("MissionRepPenalty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionRepPenalty)
            Me.columnMissionAccepted1 = New Global.System.Data.DataColumn("MissionAccepted1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionAccepted1)
            Me.columnMissionNPC = New Global.System.Data.DataColumn("MissionNPC", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionNPC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMissionId}, true))
            Me.columnMissionId.AllowDBNull = false
            Me.columnMissionId.Unique = true
            Me.columnMissionAccepted1.Caption = "MissionAccepted"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMissionRow() As MissionRow
            Return CType(Me.NewRow,MissionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MissionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MissionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MissionRowChanged(Me, New MissionRowChangeEvent(CType(e.Row,MissionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MissionRowChanging(Me, New MissionRowChangeEvent(CType(e.Row,MissionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MissionRowDeleted(Me, New MissionRowChangeEvent(CType(e.Row,MissionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MissionRowDeleting(Me, New MissionRowChangeEvent(CType(e.Row,MissionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMissionRow(ByVal row As MissionRow)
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
            attribute2.FixedValue = "MissionDataTable"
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
    Partial Public Class MissionPaxDataTable
        Inherits Global.System.Data.TypedTableBase(Of MissionPaxRow)
        
        Private columnMissionPaxId As Global.System.Data.DataColumn
        
        Private columnMissionPaxMission As Global.System.Data.DataColumn
        
        Private columnMissionPaxName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MissionPax"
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
        Public ReadOnly Property MissionPaxIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionPaxId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionPaxMissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionPaxMission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionPaxNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionPaxName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MissionPaxRow
            Get
                Return CType(Me.Rows(index),MissionPaxRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MissionPaxRowChanging As MissionPaxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MissionPaxRowChanged As MissionPaxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MissionPaxRowDeleting As MissionPaxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MissionPaxRowDeleted As MissionPaxRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMissionPaxRow(ByVal row As MissionPaxRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMissionPaxRow(ByVal MissionPaxId As Long, ByVal MissionPaxMission As Long, ByVal MissionPaxName As String) As MissionPaxRow
            Dim rowMissionPaxRow As MissionPaxRow = CType(Me.NewRow,MissionPaxRow)
            Dim columnValuesArray() As Object = New Object() {MissionPaxId, MissionPaxMission, MissionPaxName}
            rowMissionPaxRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMissionPaxRow)
            Return rowMissionPaxRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByMissionPaxId(ByVal MissionPaxId As Long) As MissionPaxRow
            Return CType(Me.Rows.Find(New Object() {MissionPaxId}),MissionPaxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MissionPaxDataTable = CType(MyBase.Clone,MissionPaxDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MissionPaxDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMissionPaxId = MyBase.Columns("MissionPaxId")
            Me.columnMissionPaxMission = MyBase.Columns("MissionPaxMission")
            Me.columnMissionPaxName = MyBase.Columns("MissionPaxName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMissionPaxId = New Global.System.Data.DataColumn("MissionPaxId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionPaxId)
            Me.columnMissionPaxMission = New Global.System.Data.DataColumn("MissionPaxMission", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionPaxMission)
            Me.columnMissionPaxName = New Global.System.Data.DataColumn("MissionPaxName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionPaxName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMissionPaxId}, true))
            Me.columnMissionPaxId.AllowDBNull = false
            Me.columnMissionPaxId.Unique = true
            Me.columnMissionPaxMission.AllowDBNull = false
            Me.columnMissionPaxName.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMissionPaxRow() As MissionPaxRow
            Return CType(Me.NewRow,MissionPaxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MissionPaxRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MissionPaxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MissionPaxRowChanged(Me, New MissionPaxRowChangeEvent(CType(e.Row,MissionPaxRow), e.Action))
        End Sub
        
    End Class
    
End Class
