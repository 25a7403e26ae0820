Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MissionPaxDataTable
        Inherits Global.System.Data.TypedTableBase(Of MissionPaxRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MissionPaxRowChanging(Me, New MissionPaxRowChangeEvent(CType(e.Row,MissionPaxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MissionPaxRowDeleted(Me, New MissionPaxRowChangeEvent(CType(e.Row,MissionPaxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MissionPaxRowDeleting(Me, New MissionPaxRowChangeEvent(CType(e.Row,MissionPaxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMissionPaxRow(ByVal row As MissionPaxRow)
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
            attribute2.FixedValue = "MissionPaxDataTable"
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
    Partial Public Class MissionWaypointDataTable
        Inherits Global.System.Data.TypedTableBase(Of MissionWaypointRow)
        
        Private columnMissionWaypointId As Global.System.Data.DataColumn
        
        Private columnMissionWaypointMissionId As Global.System.Data.DataColumn
        
        Private columnMissionWaypointOrder As Global.System.Data.DataColumn
        
        Private columnMissionWaypointLon As Global.System.Data.DataColumn
        
        Private columnMissionWaypointLat As Global.System.Data.DataColumn
        
        Private columnMissionWaypointICAO As Global.System.Data.DataColumn
        
        Private columnMissionWaypointDesc As Global.System.Data.DataColumn
        
        Private columnMissionWaypointWithinNM As Global.System.Data.DataColumn
        
        Private columnMissionWaypointBelowSpeed As Global.System.Data.DataColumn
        
        Private columnMissionWaypointAboveSpeed As Global.System.Data.DataColumn
        
        Private columnMissionWaypointBelowAlt As Global.System.Data.DataColumn
        
        Private columnMissionWaypointAboveAlt As Global.System.Data.DataColumn
        
        Private columnMissionWaypointType As Global.System.Data.DataColumn
        
        Private columnMissionWaypointStatus As Global.System.Data.DataColumn
        
        Private columnMissonWaypointStatusText As Global.System.Data.DataColumn
        
        Private columnMissionWaypointSectorDistance As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MissionWaypoint"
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
        Public ReadOnly Property MissionWaypointIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionWaypointId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionWaypointMissionIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionWaypointMissionId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionWaypointOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionWaypointOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionWaypointLonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionWaypointLon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionWaypointLatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionWaypointLat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionWaypointICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionWaypointICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionWaypointDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionWaypointDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionWaypointWithinNMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionWaypointWithinNM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionWaypointBelowSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionWaypointBelowSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionWaypointAboveSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionWaypointAboveSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionWaypointBelowAltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionWaypointBelowAlt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionWaypointAboveAltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionWaypointAboveAlt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionWaypointTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionWaypointType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionWaypointStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionWaypointStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissonWaypointStatusTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissonWaypointStatusText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MissionWaypointSectorDistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissionWaypointSectorDistance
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MissionWaypointRow
            Get
                Return CType(Me.Rows(index),MissionWaypointRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MissionWaypointRowChanging As MissionWaypointRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MissionWaypointRowChanged As MissionWaypointRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MissionWaypointRowDeleting As MissionWaypointRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MissionWaypointRowDeleted As MissionWaypointRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMissionWaypointRow(ByVal row As MissionWaypointRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMissionWaypointRow( _
                    ByVal MissionWaypointId As Long,  _
                    ByVal MissionWaypointMissionId As Long,  _
                    ByVal MissionWaypointOrder As Long,  _
                    ByVal MissionWaypointLon As Double,  _
                    ByVal MissionWaypointLat As Double,  _
                    ByVal MissionWaypointICAO As String,  _
                    ByVal MissionWaypointDesc As String,  _
                    ByVal MissionWaypointWithinNM As Long,  _
                    ByVal MissionWaypointBelowSpeed As Long,  _
                    ByVal MissionWaypointAboveSpeed As Long,  _
                    ByVal MissionWaypointBelowAlt As Long,  _
                    ByVal MissionWaypointAboveAlt As Long,  _
                    ByVal MissionWaypointType As Long,  _
                    ByVal MissionWaypointStatus As Long,  _
                    ByVal MissonWaypointStatusText As String,  _
                    ByVal MissionWaypointSectorDistance As Double) As MissionWaypointRow
            Dim rowMissionWaypointRow As MissionWaypointRow = CType(Me.NewRow,MissionWaypointRow)
            Dim columnValuesArray() As Object = New Object() {MissionWaypointId, MissionWaypointMissionId, MissionWaypointOrder, MissionWaypointLon, MissionWaypointLat, MissionWaypointICAO, MissionWaypointDesc, MissionWaypointWithinNM, MissionWaypointBelowSpeed, MissionWaypointAboveSpeed, MissionWaypointBelowAlt, MissionWaypointAboveAlt, MissionWaypointType, MissionWaypointStatus, MissonWaypointStatusText, MissionWaypointSectorDistance}
            rowMissionWaypointRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMissionWaypointRow)
            Return rowMissionWaypointRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByMissionWaypointId(ByVal MissionWaypointId As Long) As MissionWaypointRow
            Return CType(Me.Rows.Find(New Object() {MissionWaypointId}),MissionWaypointRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MissionWaypointDataTable = CType(MyBase.Clone,MissionWaypointDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MissionWaypointDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMissionWaypointId = MyBase.Columns("MissionWaypointId")
            Me.columnMissionWaypointMissionId = MyBase.Columns("MissionWaypointMissionId")
            Me.columnMissionWaypointOrder = MyBase.Columns("MissionWaypointOrder")
            Me.columnMissionWaypointLon = MyBase.Columns("MissionWaypointLon")
            Me.columnMissionWaypointLat = MyBase.Columns("MissionWaypointLat")
            Me.columnMissionWaypointICAO = MyBase.Columns("MissionWaypointICAO")
            Me.columnMissionWaypointDesc = MyBase.Columns("MissionWaypointDesc")
            Me.columnMissionWaypointWithinNM = MyBase.Columns("MissionWaypointWithinNM")
            Me.columnMissionWaypointBelowSpeed = MyBase.Columns("MissionWaypointBelowSpeed")
            Me.columnMissionWaypointAboveSpeed = MyBase.Columns("MissionWaypointAboveSpeed")
            Me.columnMissionWaypointBelowAlt = MyBase.Columns("MissionWaypointBelowAlt")
            Me.columnMissionWaypointAboveAlt = MyBase.Columns("MissionWaypointAboveAlt")
            Me.columnMissionWaypointType = MyBase.Columns("MissionWaypointType")
            Me.columnMissionWaypointStatus = MyBase.Columns("MissionWaypointStatus")
            Me.columnMissonWaypointStatusText = MyBase.Columns("MissonWaypointStatusText")
            Me.columnMissionWaypointSectorDistance = MyBase.Columns("MissionWaypointSectorDistance")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMissionWaypointId = New Global.System.Data.DataColumn("MissionWaypointId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionWaypointId)
            Me.columnMissionWaypointMissionId = New Global.System.Data.DataColumn("MissionWaypointMissionId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionWaypointMissionId)
            Me.columnMissionWaypointOrder = New Global.System.Data.DataColumn("MissionWaypointOrder", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionWaypointOrder)
            Me.columnMissionWaypointLon = New Global.System.Data.DataColumn("MissionWaypointLon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionWaypointLon)
            Me.columnMissionWaypointLat = New Global.System.Data.DataColumn("MissionWaypointLat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionWaypointLat)
            Me.columnMissionWaypointICAO = New Global.System.Data.DataColumn("MissionWaypointICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionWaypointICAO)
            Me.columnMissionWaypointDesc = New Global.System.Data.DataColumn("MissionWaypointDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionWaypointDesc)
            Me.columnMissionWaypointWithinNM = New Global.System.Data.DataColumn("MissionWaypointWithinNM", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionWaypointWithinNM)
            Me.columnMissionWaypointBelowSpeed = New Global.System.Data.DataColumn("MissionWaypointBelowSpeed", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionWaypointBelowSpeed)
            Me.columnMissionWaypointAboveSpeed = New Global.System.Data.DataColumn("MissionWaypointAboveSpeed", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionWaypointAboveSpeed)
            Me.columnMissionWaypointBelowAlt = New Global.System.Data.DataColumn("MissionWaypointBelowAlt", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionWaypointBelowAlt)
            Me.columnMissionWaypointAboveAlt = New Global.System.Data.DataColumn("MissionWaypointAboveAlt", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionWaypointAboveAlt)
            Me.columnMissionWaypointType = New Global.System.Data.DataColumn("MissionWaypointType", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionWaypointType)
            Me.columnMissionWaypointStatus = New Global.System.Data.DataColumn("MissionWaypointStatus", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionWaypointStatus)
            Me.columnMissonWaypointStatusText = New Global.System.Data.DataColumn("MissonWaypointStatusText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissonWaypointStatusText)
            Me.columnMissionWaypointSectorDistance = New Global.System.Data.DataColumn("MissionWaypointSectorDistance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissionWaypointSectorDistance)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMissionWaypointId}, true))
            Me.columnMissionWaypointId.AllowDBNull = false
            Me.columnMissionWaypointId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMissionWaypointRow() As MissionWaypointRow
            Return CType(Me.NewRow,MissionWaypointRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MissionWaypointRow(builder)
        End Function
        
    End Class
    
End Class
