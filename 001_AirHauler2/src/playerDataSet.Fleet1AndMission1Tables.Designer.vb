Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Fleet1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Fleet1Row)
        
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
            attribute2.FixedValue = "Fleet1DataTable"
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
    Partial Public Class Mission1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Mission1Row)
        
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
        
        Private columnMissionNPC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Mission1"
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
        Public ReadOnly Property MissionIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionStartICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionStartICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionEndICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionEndICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionDistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionDistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionExpiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionExpiry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionTimeLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionTimeLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionPercentCompleteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionPercentComplete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionResult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionCommodityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionCommodity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionCommodityPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionCommodityPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionCommodityLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionCommodityLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionSuggestedACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionSuggestedAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionMaxAltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionMaxAlt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionLightsOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionLightsOff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionPaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionPax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionAcceptedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionAccepted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionAmountDoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionAmountDone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionAidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionAid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionAidRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionAidRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionRepAwardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionRepAward
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionRepPenaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionRepPenalty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionNPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionNPC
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Mission1Row
            Get
                Return CType(Me.Rows(index),Mission1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Mission1RowChanging As Mission1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Mission1RowChanged As Mission1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Mission1RowDeleting As Mission1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Mission1RowDeleted As Mission1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMission1Row(ByVal row As Mission1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMission1Row( _
                    ByVal MissionId As Long,  _
                    ByVal MissionType As Long,  _
                    ByVal MissionStartICAO As String,  _
                    ByVal MissionEndICAO As String,  _
                    ByVal MissionDistance As Long,  _
                    ByVal MissionName As String,  _
                    ByVal MissionDescription As String,  _
                    ByVal MissionExpiry As Date,  _
                    ByVal MissionTimeLimit As Long,  _
                    ByVal MissionFee As Decimal,  _
                    ByVal MissionPercentComplete As Long,  _
                    ByVal MissionResult As Long,  _
                    ByVal MissionCommodity As Long,  _
                    ByVal MissionCommodityPrice As Decimal,  _
                    ByVal MissionCommodityLimit As Long,  _
                    ByVal MissionSuggestedAC As Long,  _
                    ByVal MissionQuantity As Integer,  _
                    ByVal MissionMaxAlt As Long,  _
                    ByVal MissionLightsOff As Boolean,  _
                    ByVal MissionPax As Integer,  _
                    ByVal MissionAccepted As Long,  _
                    ByVal MissionAmountDone As Long,  _
                    ByVal MissionAid As Boolean,  _
                    ByVal MissionAidRef As Long,  _
                    ByVal MissionRepAward As Double,  _
                    ByVal MissionRepPenalty As Double,  _
                    ByVal MissionNPC As Long) As Mission1Row
            Dim rowMission1Row As Mission1Row = CType(Me.NewRow,Mission1Row)
            Dim columnValuesArray() As Object = New Object() {MissionId, MissionType, MissionStartICAO, MissionEndICAO, MissionDistance, MissionName, MissionDescription, MissionExpiry, MissionTimeLimit, MissionFee, MissionPercentComplete, MissionResult, MissionCommodity, MissionCommodityPrice, MissionCommodityLimit, MissionSuggestedAC, MissionQuantity, MissionMaxAlt, MissionLightsOff, MissionPax, MissionAccepted, MissionAmountDone, MissionAid, MissionAidRef, MissionRepAward, MissionRepPenalty, MissionNPC}
            rowMission1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowMission1Row)
            Return rowMission1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByMissionId(ByVal MissionId As Long) As Mission1Row
            Return CType(Me.Rows.Find(New Object() {MissionId}),Mission1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Mission1DataTable = CType(MyBase.Clone,Mission1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Mission1DataTable()
        End Function
        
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
            Me.columnMissionNPC = MyBase.Columns("MissionNPC")
        End Sub
        
    End Class
    
End Class
