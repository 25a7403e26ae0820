Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AvailEmpDataTable
        Inherits Global.System.Data.TypedTableBase(Of AvailEmpRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAvailEmpRow(ByVal AvailEmpId As Long, ByVal AvailEmpEmployerName As String, ByVal AvailEmpAircraftId As Long, ByVal AvailEmpType As String, ByVal AvailEmpPosition As String, ByVal AvailEmpReq As Long, ByVal AvailEmpMonthly As Decimal, ByVal AvailEmpSector As Decimal, ByVal AvailEmpICAO As String, ByVal AvailEmpExpiry As Date, ByVal AvailEmpRankUp As Long, ByVal AvailEmpRankRequired As Long) As AvailEmpRow
            Dim rowAvailEmpRow As AvailEmpRow = CType(Me.NewRow,AvailEmpRow)
            Dim columnValuesArray() As Object = New Object() {AvailEmpId, AvailEmpEmployerName, AvailEmpAircraftId, AvailEmpType, AvailEmpPosition, AvailEmpReq, AvailEmpMonthly, AvailEmpSector, AvailEmpICAO, AvailEmpExpiry, AvailEmpRankUp, AvailEmpRankRequired}
            rowAvailEmpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAvailEmpRow)
            Return rowAvailEmpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAvailEmpId(ByVal AvailEmpId As Long) As AvailEmpRow
            Return CType(Me.Rows.Find(New Object() {AvailEmpId}),AvailEmpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AvailEmpDataTable = CType(MyBase.Clone,AvailEmpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AvailEmpDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAvailEmpId = MyBase.Columns("AvailEmpId")
            Me.columnAvailEmpEmployerName = MyBase.Columns("AvailEmpEmployerName")
            Me.columnAvailEmpAircraftId = MyBase.Columns("AvailEmpAircraftId")
            Me.columnAvailEmpType = MyBase.Columns("AvailEmpType")
            Me.columnAvailEmpPosition = MyBase.Columns("AvailEmpPosition")
            Me.columnAvailEmpReq = MyBase.Columns("AvailEmpReq")
            Me.columnAvailEmpMonthly = MyBase.Columns("AvailEmpMonthly")
            Me.columnAvailEmpSector = MyBase.Columns("AvailEmpSector")
            Me.columnAvailEmpICAO = MyBase.Columns("AvailEmpICAO")
            Me.columnAvailEmpExpiry = MyBase.Columns("AvailEmpExpiry")
            Me.columnAvailEmpRankUp = MyBase.Columns("AvailEmpRankUp")
            Me.columnAvailEmpRankRequired = MyBase.Columns("AvailEmpRankRequired")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAvailEmpId = New Global.System.Data.DataColumn("AvailEmpId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailEmpId)
            Me.columnAvailEmpEmployerName = New Global.System.Data.DataColumn("AvailEmpEmployerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailEmpEmployerName)
            Me.columnAvailEmpAircraftId = New Global.System.Data.DataColumn("AvailEmpAircraftId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailEmpAircraftId)
            Me.columnAvailEmpType = New Global.System.Data.DataColumn("AvailEmpType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailEmpType)
            Me.columnAvailEmpPosition = New Global.System.Data.DataColumn("AvailEmpPosition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailEmpPosition)
            Me.columnAvailEmpReq = New Global.System.Data.DataColumn("AvailEmpReq", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailEmpReq)
            Me.columnAvailEmpMonthly = New Global.System.Data.DataColumn("AvailEmpMonthly", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailEmpMonthly)
            Me.columnAvailEmpSector = New Global.System.Data.DataColumn("AvailEmpSector", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailEmpSector)
            Me.columnAvailEmpICAO = New Global.System.Data.DataColumn("AvailEmpICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailEmpICAO)
            Me.columnAvailEmpExpiry = New Global.System.Data.DataColumn("AvailEmpExpiry", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailEmpExpiry)
            Me.columnAvailEmpRankUp = New Global.System.Data.DataColumn("AvailEmpRankUp", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailEmpRankUp)
            Me.columnAvailEmpRankRequired = New Global.System.Data.DataColumn("AvailEmpRankRequired", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailEmpRankRequired)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAvailEmpId}, true))
            Me.columnAvailEmpId.AllowDBNull = false
            Me.columnAvailEmpId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAvailEmpRow() As AvailEmpRow
            Return CType(Me.NewRow,AvailEmpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AvailEmpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AvailEmpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AvailEmpRowChanged(Me, New AvailEmpRowChangeEvent(CType(e.Row,AvailEmpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AvailEmpRowChanging(Me, New AvailEmpRowChangeEvent(CType(e.Row,AvailEmpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AvailEmpRowDeleted(Me, New AvailEmpRowChangeEvent(CType(e.Row,AvailEmpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AvailEmpRowDeleting(Me, New AvailEmpRowChangeEvent(CType(e.Row,AvailEmpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAvailEmpRow(ByVal row As AvailEmpRow)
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
            attribute2.FixedValue = "AvailEmpDataTable"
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
    Partial Public Class BaseDataTable
        Inherits Global.System.Data.TypedTableBase(Of BaseRow)
        
        Private columnBaseId As Global.System.Data.DataColumn
        
        Private columnBaseICAO As Global.System.Data.DataColumn
        
        Private columnBaseName As Global.System.Data.DataColumn
        
        Private columnBaseCity As Global.System.Data.DataColumn
        
        Private columnBaseState As Global.System.Data.DataColumn
        
        Private columnBaseCountry As Global.System.Data.DataColumn
        
        Private columnBaseOpeningDate As Global.System.Data.DataColumn
        
        Private columnBaseOpeningCost As Global.System.Data.DataColumn
        
        Private columnBaseMonthlyRental As Global.System.Data.DataColumn
        
        Private columnBaseNextRentDue As Global.System.Data.DataColumn
        
        Private columnBaseInactive As Global.System.Data.DataColumn
        
        Private columnBaseFuelStorage As Global.System.Data.DataColumn
        
        Private columnBaseCommodStorage As Global.System.Data.DataColumn
        
        Private columnBaseFuelCurrent_JetA1 As Global.System.Data.DataColumn
        
        Private columnBaseFuelCurrent_100LL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Base"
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
        Public ReadOnly Property BaseIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseOpeningDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseOpeningDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseOpeningCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseOpeningCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseMonthlyRentalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseMonthlyRental
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseNextRentDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseNextRentDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseInactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseInactive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseFuelStorageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseFuelStorage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseCommodStorageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCommodStorage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseFuelCurrent_JetA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseFuelCurrent_JetA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseFuelCurrent_100LLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseFuelCurrent_100LL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BaseRow
            Get
                Return CType(Me.Rows(index),BaseRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BaseRowChanging As BaseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BaseRowChanged As BaseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BaseRowDeleting As BaseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BaseRowDeleted As BaseRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddBaseRow(ByVal row As BaseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddBaseRow(ByVal BaseId As Long, ByVal BaseICAO As String, ByVal BaseName As String, ByVal BaseCity As String, ByVal BaseState As String, ByVal BaseCountry As String, ByVal BaseOpeningDate As Date, ByVal BaseOpeningCost As Decimal, ByVal BaseMonthlyRental As Decimal, ByVal BaseNextRentDue As Date, ByVal BaseInactive As Boolean, ByVal BaseFuelStorage As Long, ByVal BaseCommodStorage As Long, ByVal BaseFuelCurrent_JetA1 As Long, ByVal BaseFuelCurrent_100LL As Long) As BaseRow
            Dim rowBaseRow As BaseRow = CType(Me.NewRow,BaseRow)
            Dim columnValuesArray() As Object = New Object() {BaseId, BaseICAO, BaseName, BaseCity, BaseState, BaseCountry, BaseOpeningDate, BaseOpeningCost, BaseMonthlyRental, BaseNextRentDue, BaseInactive, BaseFuelStorage, BaseCommodStorage, BaseFuelCurrent_JetA1, BaseFuelCurrent_100LL}
            rowBaseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBaseRow)
            Return rowBaseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByBaseId(ByVal BaseId As Long) As BaseRow
            Return CType(Me.Rows.Find(New Object() {BaseId}),BaseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BaseDataTable = CType(MyBase.Clone,BaseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BaseDataTable()
        End Function
        
    End Class
    
End Class
