Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DealerDataTable
        Inherits Global.System.Data.TypedTableBase(Of DealerRow)
        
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
            attribute2.FixedValue = "DealerDataTable"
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
    Partial Public Class FactoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of FactoryRow)
        
        Private columnFactoryId As Global.System.Data.DataColumn
        
        Private columnFactoryICAO As Global.System.Data.DataColumn
        
        Private columnFactoryName As Global.System.Data.DataColumn
        
        Private columnFactoryDefault As Global.System.Data.DataColumn
        
        Private columnFactoryInactive As Global.System.Data.DataColumn
        
        Private columnFactoryProd1 As Global.System.Data.DataColumn
        
        Private columnFactoryProd2 As Global.System.Data.DataColumn
        
        Private columnFactoryProd3 As Global.System.Data.DataColumn
        
        Private columnFactoryProd1Desc As Global.System.Data.DataColumn
        
        Private columnFactoryProd2Desc As Global.System.Data.DataColumn
        
        Private columnFactoryProd3Desc As Global.System.Data.DataColumn
        
        Private columnFactoryRequires As Global.System.Data.DataColumn
        
        Private columnFactoryProd1Priority As Global.System.Data.DataColumn
        
        Private columnFactoryProd2Priority As Global.System.Data.DataColumn
        
        Private columnFactoryProd3Priority As Global.System.Data.DataColumn
        
        Private columnFactoryLastProcess As Global.System.Data.DataColumn
        
        Private columnFactoryStatus As Global.System.Data.DataColumn
        
        Private columnFactoryOpeningCost As Global.System.Data.DataColumn
        
        Private columnFactoryOpeningDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Factory"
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
        Public ReadOnly Property FactoryIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryDefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryDefault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryInactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryInactive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryProd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryProd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryProd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryProd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryProd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryProd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryProd1DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryProd1Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryProd2DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryProd2Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryProd3DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryProd3Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryRequiresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryRequires
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryProd1PriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryProd1Priority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryProd2PriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryProd2Priority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryProd3PriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryProd3Priority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryLastProcessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryLastProcess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryOpeningCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryOpeningCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactoryOpeningDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactoryOpeningDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FactoryRow
            Get
                Return CType(Me.Rows(index),FactoryRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FactoryRowChanging As FactoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FactoryRowChanged As FactoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FactoryRowDeleting As FactoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FactoryRowDeleted As FactoryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFactoryRow(ByVal row As FactoryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFactoryRow( _
                    ByVal FactoryId As Long,  _
                    ByVal FactoryICAO As String,  _
                    ByVal FactoryName As String,  _
                    ByVal FactoryDefault As Long,  _
                    ByVal FactoryInactive As Long,  _
                    ByVal FactoryProd1 As Long,  _
                    ByVal FactoryProd2 As Long,  _
                    ByVal FactoryProd3 As Long,  _
                    ByVal FactoryProd1Desc As String,  _
                    ByVal FactoryProd2Desc As String,  _
                    ByVal FactoryProd3Desc As String,  _
                    ByVal FactoryRequires As String,  _
                    ByVal FactoryProd1Priority As Long,  _
                    ByVal FactoryProd2Priority As Long,  _
                    ByVal FactoryProd3Priority As Long,  _
                    ByVal FactoryLastProcess As Date,  _
                    ByVal FactoryStatus As String,  _
                    ByVal FactoryOpeningCost As Double,  _
                    ByVal FactoryOpeningDate As Date) As FactoryRow
            Dim rowFactoryRow As FactoryRow = CType(Me.NewRow,FactoryRow)
            Dim columnValuesArray() As Object = New Object() {FactoryId, FactoryICAO, FactoryName, FactoryDefault, FactoryInactive, FactoryProd1, FactoryProd2, FactoryProd3, FactoryProd1Desc, FactoryProd2Desc, FactoryProd3Desc, FactoryRequires, FactoryProd1Priority, FactoryProd2Priority, FactoryProd3Priority, FactoryLastProcess, FactoryStatus, FactoryOpeningCost, FactoryOpeningDate}
            rowFactoryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFactoryRow)
            Return rowFactoryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByFactoryId(ByVal FactoryId As Long) As FactoryRow
            Return CType(Me.Rows.Find(New Object() {FactoryId}),FactoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FactoryDataTable = CType(MyBase.Clone,FactoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FactoryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFactoryId = MyBase.Columns("FactoryId")
            Me.columnFactoryICAO = MyBase.Columns("FactoryICAO")
            Me.columnFactoryName = MyBase.Columns("FactoryName")
            Me.columnFactoryDefault = MyBase.Columns("FactoryDefault")
            Me.columnFactoryInactive = MyBase.Columns("FactoryInactive")
            Me.columnFactoryProd1 = MyBase.Columns("FactoryProd1")
            Me.columnFactoryProd2 = MyBase.Columns("FactoryProd2")
            Me.columnFactoryProd3 = MyBase.Columns("FactoryProd3")
            Me.columnFactoryProd1Desc = MyBase.Columns("FactoryProd1Desc")
            Me.columnFactoryProd2Desc = MyBase.Columns("FactoryProd2Desc")
            Me.columnFactoryProd3Desc = MyBase.Columns("FactoryProd3Desc")
            Me.columnFactoryRequires = MyBase.Columns("FactoryRequires")
            Me.columnFactoryProd1Priority = MyBase.Columns("FactoryProd1Priority")
            Me.columnFactoryProd2Priority = MyBase.Columns("FactoryProd2Priority")
            Me.columnFactoryProd3Priority = MyBase.Columns("FactoryProd3Priority")
            Me.columnFactoryLastProcess = MyBase.Columns("FactoryLastProcess")
            Me.columnFactoryStatus = MyBase.Columns("FactoryStatus")
            Me.columnFactoryOpeningCost = MyBase.Columns("FactoryOpeningCost")
            Me.columnFactoryOpeningDate = MyBase.Columns("FactoryOpeningDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFactoryId = New Global.System.Data.DataColumn("FactoryId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryId)
            Me.columnFactoryICAO = New Global.System.Data.DataColumn("FactoryICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryICAO)
            Me.columnFactoryName = New Global.System.Data.DataColumn("FactoryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryName)
            Me.columnFactoryDefault = New Global.System.Data.DataColumn("FactoryDefault", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryDefault)
            Me.columnFactoryInactive = New Global.System.Data.DataColumn("FactoryInactive", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryInactive)
            Me.columnFactoryProd1 = New Global.System.Data.DataColumn("FactoryProd1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryProd1)
            Me.columnFactoryProd2 = New Global.System.Data.DataColumn("FactoryProd2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryProd2)
            Me.columnFactoryProd3 = New Global.System.Data.DataColumn("FactoryProd3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryProd3)
            Me.columnFactoryProd1Desc = New Global.System.Data.DataColumn("FactoryProd1Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryProd1Desc)
            Me.columnFactoryProd2Desc = New Global.System.Data.DataColumn("FactoryProd2Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryProd2Desc)
            Me.columnFactoryProd3Desc = New Global.System.Data.DataColumn("FactoryProd3Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryProd3Desc)
            Me.columnFactoryRequires = New Global.System.Data.DataColumn("FactoryRequires", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryRequires)
            Me.columnFactoryProd1Priority = New Global.System.Data.DataColumn("FactoryProd1Priority", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryProd1Priority)
            Me.columnFactoryProd2Priority = New Global.System.Data.DataColumn("FactoryProd2Priority", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryProd2Priority)
            Me.columnFactoryProd3Priority = New Global.System.Data.DataColumn("FactoryProd3Priority", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryProd3Priority)
            Me.columnFactoryLastProcess = New Global.System.Data.DataColumn("FactoryLastProcess", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryLastProcess)
            Me.columnFactoryStatus = New Global.System.Data.DataColumn("FactoryStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryStatus)
            Me.columnFactoryOpeningCost = New Global.System.Data.DataColumn("FactoryOpeningCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryOpeningCost)
            Me.columnFactoryOpeningDate = New Global.System.Data.DataColumn("FactoryOpeningDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactoryOpeningDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFactoryId}, true))
            Me.columnFactoryId.AllowDBNull = false
            Me.columnFactoryId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFactoryRow() As FactoryRow
            Return CType(Me.NewRow,FactoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FactoryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FactoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FactoryRowChangedEvent) Is Nothing) Then
                RaiseEvent FactoryRowChanged(Me, New FactoryRowChangeEvent(CType(e.Row,FactoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FactoryRowChangingEvent) Is Nothing) Then
                RaiseEvent FactoryRowChanging(Me, New FactoryRowChangeEvent(CType(e.Row,FactoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FactoryRowDeletedEvent) Is Nothing) Then
                RaiseEvent FactoryRowDeleted(Me, New FactoryRowChangeEvent(CType(e.Row,FactoryRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
