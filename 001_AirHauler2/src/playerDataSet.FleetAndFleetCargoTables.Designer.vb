Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FleetDataTable
        Inherits Global.System.Data.TypedTableBase(Of FleetRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FleetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FleetRowChangedEvent) Is Nothing) Then
                RaiseEvent FleetRowChanged(Me, New FleetRowChangeEvent(CType(e.Row,FleetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FleetRowChangingEvent) Is Nothing) Then
                RaiseEvent FleetRowChanging(Me, New FleetRowChangeEvent(CType(e.Row,FleetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FleetRowDeletedEvent) Is Nothing) Then
                RaiseEvent FleetRowDeleted(Me, New FleetRowChangeEvent(CType(e.Row,FleetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FleetRowDeletingEvent) Is Nothing) Then
                RaiseEvent FleetRowDeleting(Me, New FleetRowChangeEvent(CType(e.Row,FleetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFleetRow(ByVal row As FleetRow)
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
            attribute2.FixedValue = "FleetDataTable"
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
    Partial Public Class FleetCargoDataTable
        Inherits Global.System.Data.TypedTableBase(Of FleetCargoRow)
        
        Private columnFleetCargoId As Global.System.Data.DataColumn
        
        Private columnFleetCargoFleetId As Global.System.Data.DataColumn
        
        Private columnFleetCargoFromICAO As Global.System.Data.DataColumn
        
        Private columnFleetCargoToICAO As Global.System.Data.DataColumn
        
        Private columnFleetCargoOtherId As Global.System.Data.DataColumn
        
        Private columnFleetCargoCommodId As Global.System.Data.DataColumn
        
        Private columnFleetCargoCommodDesc As Global.System.Data.DataColumn
        
        Private columnFleetCargoQuantity As Global.System.Data.DataColumn
        
        Private columnFleetCargoLoadedBy As Global.System.Data.DataColumn
        
        Private columnFleetCargoLoadPrice As Global.System.Data.DataColumn
        
        Private columnFleetCargoCondition As Global.System.Data.DataColumn
        
        Private columnFleetCargoJobId As Global.System.Data.DataColumn
        
        Private columnFleetCargoMissionId As Global.System.Data.DataColumn
        
        Private columnFleetCargoVAJobId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FleetCargo"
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
        Public ReadOnly Property FleetCargoIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCargoId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetCargoFleetIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCargoFleetId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetCargoFromICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCargoFromICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetCargoToICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCargoToICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetCargoOtherIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCargoOtherId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetCargoCommodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCargoCommodId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetCargoCommodDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCargoCommodDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetCargoQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCargoQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetCargoLoadedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCargoLoadedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetCargoLoadPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCargoLoadPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetCargoConditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCargoCondition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetCargoJobIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCargoJobId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetCargoMissionIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCargoMissionId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetCargoVAJobIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCargoVAJobId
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FleetCargoRow
            Get
                Return CType(Me.Rows(index),FleetCargoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FleetCargoRowChanging As FleetCargoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FleetCargoRowChanged As FleetCargoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FleetCargoRowDeleting As FleetCargoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FleetCargoRowDeleted As FleetCargoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFleetCargoRow(ByVal row As FleetCargoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFleetCargoRow(ByVal FleetCargoId As Long, ByVal FleetCargoFleetId As Long, ByVal FleetCargoFromICAO As String, ByVal FleetCargoToICAO As String, ByVal FleetCargoOtherId As Long, ByVal FleetCargoCommodId As Long, ByVal FleetCargoCommodDesc As String, ByVal FleetCargoQuantity As Long, ByVal FleetCargoLoadedBy As Long, ByVal FleetCargoLoadPrice As Decimal, ByVal FleetCargoCondition As Long, ByVal FleetCargoJobId As Integer, ByVal FleetCargoMissionId As Long, ByVal FleetCargoVAJobId As Long) As FleetCargoRow
            Dim rowFleetCargoRow As FleetCargoRow = CType(Me.NewRow,FleetCargoRow)
            Dim columnValuesArray() As Object = New Object() {FleetCargoId, FleetCargoFleetId, FleetCargoFromICAO, FleetCargoToICAO, FleetCargoOtherId, FleetCargoCommodId, FleetCargoCommodDesc, FleetCargoQuantity, FleetCargoLoadedBy, FleetCargoLoadPrice, FleetCargoCondition, FleetCargoJobId, FleetCargoMissionId, FleetCargoVAJobId}
            rowFleetCargoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFleetCargoRow)
            Return rowFleetCargoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByFleetCargoId(ByVal FleetCargoId As Long) As FleetCargoRow
            Return CType(Me.Rows.Find(New Object() {FleetCargoId}),FleetCargoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FleetCargoDataTable = CType(MyBase.Clone,FleetCargoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FleetCargoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFleetCargoId = MyBase.Columns("FleetCargoId")
            Me.columnFleetCargoFleetId = MyBase.Columns("FleetCargoFleetId")
            Me.columnFleetCargoFromICAO = MyBase.Columns("FleetCargoFromICAO")
            Me.columnFleetCargoToICAO = MyBase.Columns("FleetCargoToICAO")
            Me.columnFleetCargoOtherId = MyBase.Columns("FleetCargoOtherId")
            Me.columnFleetCargoCommodId = MyBase.Columns("FleetCargoCommodId")
            Me.columnFleetCargoCommodDesc = MyBase.Columns("FleetCargoCommodDesc")
            Me.columnFleetCargoQuantity = MyBase.Columns("FleetCargoQuantity")
            Me.columnFleetCargoLoadedBy = MyBase.Columns("FleetCargoLoadedBy")
            Me.columnFleetCargoLoadPrice = MyBase.Columns("FleetCargoLoadPrice")
            Me.columnFleetCargoCondition = MyBase.Columns("FleetCargoCondition")
            Me.columnFleetCargoJobId = MyBase.Columns("FleetCargoJobId")
            Me.columnFleetCargoMissionId = MyBase.Columns("FleetCargoMissionId")
            Me.columnFleetCargoVAJobId = MyBase.Columns("FleetCargoVAJobId")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFleetCargoId = New Global.System.Data.DataColumn("FleetCargoId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCargoId)
            Me.columnFleetCargoFleetId = New Global.System.Data.DataColumn("FleetCargoFleetId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCargoFleetId)
            Me.columnFleetCargoFromICAO = New Global.System.Data.DataColumn("FleetCargoFromICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCargoFromICAO)
            Me.columnFleetCargoToICAO = New Global.System.Data.DataColumn("FleetCargoToICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCargoToICAO)
            Me.columnFleetCargoOtherId = New Global.System.Data.DataColumn("FleetCargoOtherId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCargoOtherId)
            Me.columnFleetCargoCommodId = New Global.System.Data.DataColumn("FleetCargoCommodId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCargoCommodId)
            Me.columnFleetCargoCommodDesc = New Global.System.Data.DataColumn("FleetCargoCommodDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCargoCommodDesc)
            Me.columnFleetCargoQuantity = New Global.System.Data.DataColumn("FleetCargoQuantity", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCargoQuantity)
            Me.columnFleetCargoLoadedBy = New Global.System.Data.DataColumn("FleetCargoLoadedBy", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCargoLoadedBy)
            Me.columnFleetCargoLoadPrice = New Global.System.Data.DataColumn("FleetCargoLoadPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCargoLoadPrice)
            Me.columnFleetCargoCondition = New Global.System.Data.DataColumn("FleetCargoCondition", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCargoCondition)
            Me.columnFleetCargoJobId = New Global.System.Data.DataColumn("FleetCargoJobId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCargoJobId)
            Me.columnFleetCargoMissionId = New Global.System.Data.DataColumn("FleetCargoMissionId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCargoMissionId)
            Me.columnFleetCargoVAJobId = New Global.System.Data.DataColumn("FleetCargoVAJobId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFleetCargoVAJobId)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFleetCargoId}, true))
            Me.columnFleetCargoId.AllowDBNull = false
            Me.columnFleetCargoId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFleetCargoRow() As FleetCargoRow
            Return CType(Me.NewRow,FleetCargoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FleetCargoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FleetCargoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FleetCargoRowChangedEvent) Is Nothing) Then
                RaiseEvent FleetCargoRowChanged(Me, New FleetCargoRowChangeEvent(CType(e.Row,FleetCargoRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
