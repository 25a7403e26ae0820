Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PilotDataTable
        Inherits Global.System.Data.TypedTableBase(Of PilotRow)
        
        Private columnPilotId As Global.System.Data.DataColumn
        
        Private columnPilotName As Global.System.Data.DataColumn
        
        Private columnPilotFlightMin As Global.System.Data.DataColumn
        
        Private columnPilotRWMin As Global.System.Data.DataColumn
        
        Private columnPilotRank As Global.System.Data.DataColumn
        
        Private columnPilotLocation As Global.System.Data.DataColumn
        
        Private columnPilotLocationId As Global.System.Data.DataColumn
        
        Private columnPilotJobsCompleted As Global.System.Data.DataColumn
        
        Private columnPilotJobsFailed As Global.System.Data.DataColumn
        
        Private columnPilotMaxJobSize As Global.System.Data.DataColumn
        
        Private columnPilotMaxJobDistance As Global.System.Data.DataColumn
        
        Private columnPilotMaxPayDay As Global.System.Data.DataColumn
        
        Private columnPilotStatus As Global.System.Data.DataColumn
        
        Private columnPilotMonthlySalary As Global.System.Data.DataColumn
        
        Private columnPilotPay As Global.System.Data.DataColumn
        
        Private columnPilotNextPayDay As Global.System.Data.DataColumn
        
        Private columnPilotPayMissed As Global.System.Data.DataColumn
        
        Private columnPilotPTime As Global.System.Data.DataColumn
        
        Private columnPilotPDamage As Global.System.Data.DataColumn
        
        Private columnPilotPPay As Global.System.Data.DataColumn
        
        Private columnPilotPRepair As Global.System.Data.DataColumn
        
        Private columnPilotUD1 As Global.System.Data.DataColumn
        
        Private columnPilotUD2 As Global.System.Data.DataColumn
        
        Private columnPilotUD3 As Global.System.Data.DataColumn
        
        Private columnPilotUD4 As Global.System.Data.DataColumn
        
        Private columnPilotUD5 As Global.System.Data.DataColumn
        
        Private columnPilotDeleted As Global.System.Data.DataColumn
        
        Private columnPilotJoinDate As Global.System.Data.DataColumn
        
        Private columnPilotPaxFlightsCompleted As Global.System.Data.DataColumn
        
        Private columnPilotMissionCompleted As Global.System.Data.DataColumn
        
        Private columnPilotFleetId As Global.System.Data.DataColumn
        
        Private columnPilotCrewId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPilotId = MyBase.Columns("PilotId")
            Me.columnPilotName = MyBase.Columns("PilotName")
            Me.columnPilotFlightMin = MyBase.Columns("PilotFlightMin")
            Me.columnPilotRWMin = MyBase.Columns("PilotRWMin")
            Me.columnPilotRank = MyBase.Columns("PilotRank")
            Me.columnPilotLocation = MyBase.Columns("PilotLocation")
            Me.columnPilotLocationId = MyBase.Columns("PilotLocationId")
            Me.columnPilotJobsCompleted = MyBase.Columns("PilotJobsCompleted")
            Me.columnPilotJobsFailed = MyBase.Columns("PilotJobsFailed")
            Me.columnPilotMaxJobSize = MyBase.Columns("PilotMaxJobSize")
            Me.columnPilotMaxJobDistance = MyBase.Columns("PilotMaxJobDistance")
            Me.columnPilotMaxPayDay = MyBase.Columns("PilotMaxPayDay")
            Me.columnPilotStatus = MyBase.Columns("PilotStatus")
            Me.columnPilotMonthlySalary = MyBase.Columns("PilotMonthlySalary")
            Me.columnPilotPay = MyBase.Columns("PilotPay")
            Me.columnPilotNextPayDay = MyBase.Columns("PilotNextPayDay")
            Me.columnPilotPayMissed = MyBase.Columns("PilotPayMissed")
            Me.columnPilotPTime = MyBase.Columns("PilotPTime")
            Me.columnPilotPDamage = MyBase.Columns("PilotPDamage")
            Me.columnPilotPPay = MyBase.Columns("PilotPPay")
            Me.columnPilotPRepair = MyBase.Columns("PilotPRepair")
            Me.columnPilotUD1 = MyBase.Columns("PilotUD1")
            Me.columnPilotUD2 = MyBase.Columns("PilotUD2")
            Me.columnPilotUD3 = MyBase.Columns("PilotUD3")
            Me.columnPilotUD4 = MyBase.Columns("PilotUD4")
            Me.columnPilotUD5 = MyBase.Columns("PilotUD5")
            Me.columnPilotDeleted = MyBase.Columns("PilotDeleted")
            Me.columnPilotJoinDate = MyBase.Columns("PilotJoinDate")
            Me.columnPilotPaxFlightsCompleted = MyBase.Columns("PilotPaxFlightsCompleted")
            Me.columnPilotMissionCompleted = MyBase.Columns("PilotMissionCompleted")
            Me.columnPilotFleetId = MyBase.Columns("PilotFleetId")
            Me.columnPilotCrewId = MyBase.Columns("PilotCrewId")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPilotId = New Global.System.Data.DataColumn("PilotId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotId)
            Me.columnPilotName = New Global.System.Data.DataColumn("PilotName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotName)
            Me.columnPilotFlightMin = New Global.System.Data.DataColumn("PilotFlightMin", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotFlightMin)
            Me.columnPilotRWMin = New Global.System.Data.DataColumn("PilotRWMin", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotRWMin)
            Me.columnPilotRank = New Global.System.Data.DataColumn("PilotRank", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotRank)
            Me.columnPilotLocation = New Global.System.Data.DataColumn("PilotLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotLocation)
            Me.columnPilotLocationId = New Global.System.Data.DataColumn("PilotLocationId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotLocationId)
            Me.columnPilotJobsCompleted = New Global.System.Data.DataColumn("PilotJobsCompleted", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotJobsCompleted)
            Me.columnPilotJobsFailed = New Global.System.Data.DataColumn("PilotJobsFailed", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotJobsFailed)
            Me.columnPilotMaxJobSize = New Global.System.Data.DataColumn("PilotMaxJobSize", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotMaxJobSize)
            Me.columnPilotMaxJobDistance = New Global.System.Data.DataColumn("PilotMaxJobDistance", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotMaxJobDistance)
            Me.columnPilotMaxPayDay = New Global.System.Data.DataColumn("PilotMaxPayDay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotMaxPayDay)
            Me.columnPilotStatus = New Global.System.Data.DataColumn("PilotStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotStatus)
            Me.columnPilotMonthlySalary = New Global.System.Data.DataColumn("PilotMonthlySalary", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotMonthlySalary)
            Me.columnPilotPay = New Global.System.Data.DataColumn("PilotPay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotPay)
            Me.columnPilotNextPayDay = New Global.System.Data.DataColumn("PilotNextPayDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotNextPayDay)
            Me.columnPilotPayMissed = New Global.System.Data.DataColumn("PilotPayMissed", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotPayMissed)
            Me.columnPilotPTime = New Global.System.Data.DataColumn("PilotPTime", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotPTime)
            Me.columnPilotPDamage = New Global.System.Data.DataColumn("PilotPDamage", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotPDamage)
            Me.columnPilotPPay = New Global.System.Data.DataColumn("PilotPPay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotPPay)
            Me.columnPilotPRepair = New Global.System.Data.DataColumn("PilotPRepair", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotPRepair)
            Me.columnPilotUD1 = New Global.System.Data.DataColumn("PilotUD1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotUD1)
            Me.columnPilotUD2 = New Global.System.Data.DataColumn("PilotUD2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotUD2)
            Me.columnPilotUD3 = New Global.System.Data.DataColumn("PilotUD3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotUD3)
            Me.columnPilotUD4 = New Global.System.Data.DataColumn("PilotUD4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotUD4)
            Me.columnPilotUD5 = New Global.System.Data.DataColumn("PilotUD5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotUD5)
            Me.columnPilotDeleted = New Global.System.Data.DataColumn("PilotDeleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotDeleted)
            Me.columnPilotJoinDate = New Global.System.Data.DataColumn("PilotJoinDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotJoinDate)
            Me.columnPilotPaxFlightsCompleted = New Global.System.Data.DataColumn("PilotPaxFlightsCompleted", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotPaxFlightsCompleted)
            Me.columnPilotMissionCompleted = New Global.System.Data.DataColumn("PilotMissionCompleted", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotMissionCompleted)
            Me.columnPilotFleetId = New Global.System.Data.DataColumn("PilotFleetId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotFleetId)
            Me.columnPilotCrewId = New Global.System.Data.DataColumn("PilotCrewId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPilotCrewId)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPilotId}, true))
            Me.columnPilotId.AllowDBNull = false
            Me.columnPilotId.Unique = true
            Me.columnPilotMaxPayDay.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPilotRow() As PilotRow
            Return CType(Me.NewRow,PilotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PilotRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PilotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PilotRowChangedEvent) Is Nothing) Then
                RaiseEvent PilotRowChanged(Me, New PilotRowChangeEvent(CType(e.Row,PilotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PilotRowChangingEvent) Is Nothing) Then
                RaiseEvent PilotRowChanging(Me, New PilotRowChangeEvent(CType(e.Row,PilotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PilotRowDeletedEvent) Is Nothing) Then
                RaiseEvent PilotRowDeleted(Me, New PilotRowChangeEvent(CType(e.Row,PilotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PilotRowDeletingEvent) Is Nothing) Then
                RaiseEvent PilotRowDeleting(Me, New PilotRowChangeEvent(CType(e.Row,PilotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePilotRow(ByVal row As PilotRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As playerDataSet = New playerDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PilotDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class PilotAwardDataTable
        Inherits Global.System.Data.TypedTableBase(Of PilotAwardRow)
        
        Private columnPilotAwardId As Global.System.Data.DataColumn
        
        Private columnPilotAwardDesc As Global.System.Data.DataColumn
        
        Private columnPilotAwardPilot As Global.System.Data.DataColumn
        
        Private columnPilotAwardTrophy As Global.System.Data.DataColumn
        
        Private columnPilotAwardDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PilotAward"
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
        Public ReadOnly Property PilotAwardIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPilotAwardId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PilotAwardDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPilotAwardDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PilotAwardPilotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPilotAwardPilot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PilotAwardTrophyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPilotAwardTrophy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PilotAwardDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPilotAwardDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PilotAwardRow
            Get
                Return CType(Me.Rows(index),PilotAwardRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PilotAwardRowChanging As PilotAwardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PilotAwardRowChanged As PilotAwardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PilotAwardRowDeleting As PilotAwardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PilotAwardRowDeleted As PilotAwardRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPilotAwardRow(ByVal row As PilotAwardRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPilotAwardRow(ByVal PilotAwardId As Long, ByVal PilotAwardDesc As String, ByVal PilotAwardPilot As Long, ByVal PilotAwardTrophy As Long, ByVal PilotAwardDate As String) As PilotAwardRow
            Dim rowPilotAwardRow As PilotAwardRow = CType(Me.NewRow,PilotAwardRow)
            Dim columnValuesArray() As Object = New Object() {PilotAwardId, PilotAwardDesc, PilotAwardPilot, PilotAwardTrophy, PilotAwardDate}
            rowPilotAwardRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPilotAwardRow)
            Return rowPilotAwardRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPilotAwardId(ByVal PilotAwardId As Long) As PilotAwardRow
            Return CType(Me.Rows.Find(New Object() {PilotAwardId}),PilotAwardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PilotAwardDataTable = CType(MyBase.Clone,PilotAwardDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PilotAwardDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPilotAwardId = MyBase.Columns("PilotAwardId")
            Me.columnPilotAwardDesc = MyBase.Columns("PilotAwardDesc")
            Me.columnPilotAwardPilot = MyBase.Columns("PilotAwardPilot")
            Me.columnPilotAwardTrophy = MyBase.Columns("PilotAwardTrophy")
            Me.columnPilotAwardDate = MyBase.Columns("PilotAwardDate")
        End Sub
        
    End Class
    
End Class
