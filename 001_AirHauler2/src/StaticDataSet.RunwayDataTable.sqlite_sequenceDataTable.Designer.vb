Option Strict Off
Option Explicit On

Partial Public Class StaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RunwayDataTable
        Inherits Global.System.Data.TypedTableBase(Of RunwayRow)
        
        Private columnRunwayId As Global.System.Data.DataColumn
        
        Private columnRunwayAirportId As Global.System.Data.DataColumn
        
        Private columnRunwayNumber As Global.System.Data.DataColumn
        
        Private columnRunwayRecip As Global.System.Data.DataColumn
        
        Private columnRunwayDesignator As Global.System.Data.DataColumn
        
        Private columnRunwayLength As Global.System.Data.DataColumn
        
        Private columnRunwayWidth As Global.System.Data.DataColumn
        
        Private columnRunwayHeading As Global.System.Data.DataColumn
        
        Private columnRunwayRawLat As Global.System.Data.DataColumn
        
        Private columnRunwayRawLon As Global.System.Data.DataColumn
        
        Private columnRunwayLat As Global.System.Data.DataColumn
        
        Private columnRunwayLon As Global.System.Data.DataColumn
        
        Private columnRunwaySurface As Global.System.Data.DataColumn
        
        Private columnRunwayLights As Global.System.Data.DataColumn
        
        Private columnRunwayVASI As Global.System.Data.DataColumn
        
        Private columnRunwayILS As Global.System.Data.DataColumn
        
        Private columnRunwayILSFreq As Global.System.Data.DataColumn
        
        Private columnRunwayRecipILSFreq As Global.System.Data.DataColumn
        
        Private columnRunwayAlt As Global.System.Data.DataColumn
        
        Private columnRunwayAirportICAO As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RunwayRowChanged As RunwayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RunwayRowDeleting As RunwayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RunwayRowDeleted As RunwayRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRunwayRow(ByVal row As RunwayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRunwayRow( _
                    ByVal RunwayId As Long,  _
                    ByVal RunwayAirportId As Integer,  _
                    ByVal RunwayNumber As String,  _
                    ByVal RunwayRecip As String,  _
                    ByVal RunwayDesignator As String,  _
                    ByVal RunwayLength As Double,  _
                    ByVal RunwayWidth As Double,  _
                    ByVal RunwayHeading As Double,  _
                    ByVal RunwayRawLat As String,  _
                    ByVal RunwayRawLon As String,  _
                    ByVal RunwayLat As Double,  _
                    ByVal RunwayLon As Double,  _
                    ByVal RunwaySurface As String,  _
                    ByVal RunwayLights As Integer,  _
                    ByVal RunwayVASI As Integer,  _
                    ByVal RunwayILS As Integer,  _
                    ByVal RunwayILSFreq As String,  _
                    ByVal RunwayRecipILSFreq As String,  _
                    ByVal RunwayAlt As Integer,  _
                    ByVal RunwayAirportICAO As String) As RunwayRow
            Dim rowRunwayRow As RunwayRow = CType(Me.NewRow,RunwayRow)
            Dim columnValuesArray() As Object = New Object() {RunwayId, RunwayAirportId, RunwayNumber, RunwayRecip, RunwayDesignator, RunwayLength, RunwayWidth, RunwayHeading, RunwayRawLat, RunwayRawLon, RunwayLat, RunwayLon, RunwaySurface, RunwayLights, RunwayVASI, RunwayILS, RunwayILSFreq, RunwayRecipILSFreq, RunwayAlt, RunwayAirportICAO}
            rowRunwayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRunwayRow)
            Return rowRunwayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRunwayId(ByVal RunwayId As Long) As RunwayRow
            Return CType(Me.Rows.Find(New Object() {RunwayId}),RunwayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RunwayDataTable = CType(MyBase.Clone,RunwayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RunwayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRunwayId = MyBase.Columns("RunwayId")
            Me.columnRunwayAirportId = MyBase.Columns("RunwayAirportId")
            Me.columnRunwayNumber = MyBase.Columns("RunwayNumber")
            Me.columnRunwayRecip = MyBase.Columns("RunwayRecip")
            Me.columnRunwayDesignator = MyBase.Columns("RunwayDesignator")
            Me.columnRunwayLength = MyBase.Columns("RunwayLength")
            Me.columnRunwayWidth = MyBase.Columns("RunwayWidth")
            Me.columnRunwayHeading = MyBase.Columns("RunwayHeading")
            Me.columnRunwayRawLat = MyBase.Columns("RunwayRawLat")
            Me.columnRunwayRawLon = MyBase.Columns("RunwayRawLon")
            Me.columnRunwayLat = MyBase.Columns("RunwayLat")
            Me.columnRunwayLon = MyBase.Columns("RunwayLon")
            Me.columnRunwaySurface = MyBase.Columns("RunwaySurface")
            Me.columnRunwayLights = MyBase.Columns("RunwayLights")
            Me.columnRunwayVASI = MyBase.Columns("RunwayVASI")
            Me.columnRunwayILS = MyBase.Columns("RunwayILS")
            Me.columnRunwayILSFreq = MyBase.Columns("RunwayILSFreq")
            Me.columnRunwayRecipILSFreq = MyBase.Columns("RunwayRecipILSFreq")
            Me.columnRunwayAlt = MyBase.Columns("RunwayAlt")
            Me.columnRunwayAirportICAO = MyBase.Columns("RunwayAirportICAO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRunwayId = New Global.System.Data.DataColumn("RunwayId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayId)
            Me.columnRunwayAirportId = New Global.System.Data.DataColumn("RunwayAirportId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayAirportId)
            Me.columnRunwayNumber = New Global.System.Data.DataColumn("RunwayNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayNumber)
            Me.columnRunwayRecip = New Global.System.Data.DataColumn("RunwayRecip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayRecip)
            Me.columnRunwayDesignator = New Global.System.Data.DataColumn("RunwayDesignator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayDesignator)
            Me.columnRunwayLength = New Global.System.Data.DataColumn("RunwayLength", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayLength)
            Me.columnRunwayWidth = New Global.System.Data.DataColumn("RunwayWidth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayWidth)
            Me.columnRunwayHeading = New Global.System.Data.DataColumn("RunwayHeading", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayHeading)
            Me.columnRunwayRawLat = New Global.System.Data.DataColumn("RunwayRawLat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayRawLat)
            Me.columnRunwayRawLon = New Global.System.Data.DataColumn("RunwayRawLon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayRawLon)
            Me.columnRunwayLat = New Global.System.Data.DataColumn("RunwayLat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayLat)
            Me.columnRunwayLon = New Global.System.Data.DataColumn("RunwayLon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayLon)
            Me.columnRunwaySurface = New Global.System.Data.DataColumn("RunwaySurface", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwaySurface)
            Me.columnRunwayLights = New Global.System.Data.DataColumn("RunwayLights", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayLights)
            Me.columnRunwayVASI = New Global.System.Data.DataColumn("RunwayVASI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayVASI)
            Me.columnRunwayILS = New Global.System.Data.DataColumn("RunwayILS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayILS)
            Me.columnRunwayILSFreq = New Global.System.Data.DataColumn("RunwayILSFreq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayILSFreq)
            Me.columnRunwayRecipILSFreq = New Global.System.Data.DataColumn("RunwayRecipILSFreq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayRecipILSFreq)
            Me.columnRunwayAlt = New Global.System.Data.DataColumn("RunwayAlt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayAlt)
            Me.columnRunwayAirportICAO = New Global.System.Data.DataColumn("RunwayAirportICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunwayAirportICAO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRunwayId}, true))
            Me.columnRunwayId.AllowDBNull = false
            Me.columnRunwayId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRunwayRow() As RunwayRow
            Return CType(Me.NewRow,RunwayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RunwayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RunwayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RunwayRowChangedEvent) Is Nothing) Then
                RaiseEvent RunwayRowChanged(Me, New RunwayRowChangeEvent(CType(e.Row,RunwayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RunwayRowChangingEvent) Is Nothing) Then
                RaiseEvent RunwayRowChanging(Me, New RunwayRowChangeEvent(CType(e.Row,RunwayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RunwayRowDeletedEvent) Is Nothing) Then
                RaiseEvent RunwayRowDeleted(Me, New RunwayRowChangeEvent(CType(e.Row,RunwayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RunwayRowDeletingEvent) Is Nothing) Then
                RaiseEvent RunwayRowDeleting(Me, New RunwayRowChangeEvent(CType(e.Row,RunwayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRunwayRow(ByVal row As RunwayRow)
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
            attribute2.FixedValue = "RunwayDataTable"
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
    Partial Public Class sqlite_sequenceDataTable
        Inherits Global.System.Data.TypedTableBase(Of sqlite_sequenceRow)
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnseq As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sqlite_sequence"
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
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property seqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseq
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As sqlite_sequenceRow
            Get
                Return CType(Me.Rows(index),sqlite_sequenceRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sqlite_sequenceRowChanging As sqlite_sequenceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sqlite_sequenceRowChanged As sqlite_sequenceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sqlite_sequenceRowDeleting As sqlite_sequenceRowChangeEventHandler
        
    End Class
    
End Class
