Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Mission2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Mission2Row)
        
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
            Me.TableName = "Mission2"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Mission2Row
            Get
                Return CType(Me.Rows(index),Mission2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Mission2RowChanging As Mission2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Mission2RowChanged As Mission2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Mission2RowDeleting As Mission2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Mission2RowDeleted As Mission2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMission2Row(ByVal row As Mission2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMission2Row( _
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
                    ByVal MissionNPC As Long) As Mission2Row
            Dim rowMission2Row As Mission2Row = CType(Me.NewRow,Mission2Row)
            Dim columnValuesArray() As Object = New Object() {MissionId, MissionType, MissionStartICAO, MissionEndICAO, MissionDistance, MissionName, MissionDescription, MissionExpiry, MissionTimeLimit, MissionFee, MissionPercentComplete, MissionResult, MissionCommodity, MissionCommodityPrice, MissionCommodityLimit, MissionSuggestedAC, MissionQuantity, MissionMaxAlt, MissionLightsOff, MissionPax, MissionAccepted, MissionAmountDone, MissionAid, MissionAidRef, MissionRepAward, MissionRepPenalty, MissionNPC}
            rowMission2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowMission2Row)
            Return rowMission2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByMissionId(ByVal MissionId As Long) As Mission2Row
            Return CType(Me.Rows.Find(New Object() {MissionId}),Mission2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Mission2DataTable = CType(MyBase.Clone,Mission2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Mission2DataTable()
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
            Me.columnMissionAccepted = New Global.System.Data.DataColumn("MissionAccepted", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnMissionNPC = New Global.System.Data.DataColumn("MissionNPC", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionNPC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMissionId}, true))
            Me.columnMissionId.AllowDBNull = false
            Me.columnMissionId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMission2Row() As Mission2Row
            Return CType(Me.NewRow,Mission2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Mission2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Mission2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Mission2RowChangedEvent) Is Nothing) Then
                RaiseEvent Mission2RowChanged(Me, New Mission2RowChangeEvent(CType(e.Row,Mission2Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
