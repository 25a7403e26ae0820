Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PilotLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of PilotLogRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PilotLogRowChangedEvent) Is Nothing) Then
                RaiseEvent PilotLogRowChanged(Me, New PilotLogRowChangeEvent(CType(e.Row,PilotLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PilotLogRowChangingEvent) Is Nothing) Then
                RaiseEvent PilotLogRowChanging(Me, New PilotLogRowChangeEvent(CType(e.Row,PilotLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PilotLogRowDeletedEvent) Is Nothing) Then
                RaiseEvent PilotLogRowDeleted(Me, New PilotLogRowChangeEvent(CType(e.Row,PilotLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PilotLogRowDeletingEvent) Is Nothing) Then
                RaiseEvent PilotLogRowDeleting(Me, New PilotLogRowChangeEvent(CType(e.Row,PilotLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePilotLogRow(ByVal row As PilotLogRow)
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
            attribute2.FixedValue = "PilotLogDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AI_DetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableAI_Detail As AI_DetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAI_Detail = CType(Me.Table,AI_DetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_id() As Long
            Get
                Return CType(Me(Me.tableAI_Detail.AI_idColumn),Long)
            End Get
            Set
                Me(Me.tableAI_Detail.AI_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_Pilot() As Long
            Get
                Return CType(Me(Me.tableAI_Detail.AI_PilotColumn),Long)
            End Get
            Set
                Me(Me.tableAI_Detail.AI_PilotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_Fleet() As Long
            Get
                Return CType(Me(Me.tableAI_Detail.AI_FleetColumn),Long)
            End Get
            Set
                Me(Me.tableAI_Detail.AI_FleetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_From() As String
            Get
                Return CType(Me(Me.tableAI_Detail.AI_FromColumn),String)
            End Get
            Set
                Me(Me.tableAI_Detail.AI_FromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_To() As String
            Get
                Return CType(Me(Me.tableAI_Detail.AI_ToColumn),String)
            End Get
            Set
                Me(Me.tableAI_Detail.AI_ToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_Type() As Long
            Get
                Return CType(Me(Me.tableAI_Detail.AI_TypeColumn),Long)
            End Get
            Set
                Me(Me.tableAI_Detail.AI_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_Value() As Double
            Get
                Return CType(Me(Me.tableAI_Detail.AI_ValueColumn),Double)
            End Get
            Set
                Me(Me.tableAI_Detail.AI_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_JobId() As Long
            Get
                Return CType(Me(Me.tableAI_Detail.AI_JobIdColumn),Long)
            End Get
            Set
                Me(Me.tableAI_Detail.AI_JobIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_Desc() As String
            Get
                Return CType(Me(Me.tableAI_Detail.AI_DescColumn),String)
            End Get
            Set
                Me(Me.tableAI_Detail.AI_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_ETD() As Date
            Get
                Return CType(Me(Me.tableAI_Detail.AI_ETDColumn),Date)
            End Get
            Set
                Me(Me.tableAI_Detail.AI_ETDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_ETA() As Double
            Get
                Return CType(Me(Me.tableAI_Detail.AI_ETAColumn),Double)
            End Get
            Set
                Me(Me.tableAI_Detail.AI_ETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_LandingFee() As Decimal
            Get
                Return CType(Me(Me.tableAI_Detail.AI_LandingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAI_Detail.AI_LandingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_FuelCost() As Decimal
            Get
                Return CType(Me(Me.tableAI_Detail.AI_FuelCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableAI_Detail.AI_FuelCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_OtherFee() As Decimal
            Get
                Return CType(Me(Me.tableAI_Detail.AI_OtherFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAI_Detail.AI_OtherFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_Completed() As Boolean
            Get
                Return CType(Me(Me.tableAI_Detail.AI_CompletedColumn),Boolean)
            End Get
            Set
                Me(Me.tableAI_Detail.AI_CompletedColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AI_JobRow
        Inherits Global.System.Data.DataRow
        
        Private tableAI_Job As AI_JobDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAI_Job = CType(Me.Table,AI_JobDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_JobId() As Long
            Get
                Return CType(Me(Me.tableAI_Job.AI_JobIdColumn),Long)
            End Get
            Set
                Me(Me.tableAI_Job.AI_JobIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_Job_JobId() As Long
            Get
                Return CType(Me(Me.tableAI_Job.AI_Job_JobIdColumn),Long)
            End Get
            Set
                Me(Me.tableAI_Job.AI_Job_JobIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_Job_FleetId() As Long
            Get
                Return CType(Me(Me.tableAI_Job.AI_Job_FleetIdColumn),Long)
            End Get
            Set
                Me(Me.tableAI_Job.AI_Job_FleetIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_Job_PilotId() As Long
            Get
                Return CType(Me(Me.tableAI_Job.AI_Job_PilotIdColumn),Long)
            End Get
            Set
                Me(Me.tableAI_Job.AI_Job_PilotIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_Job_Priority() As Long
            Get
                Return CType(Me(Me.tableAI_Job.AI_Job_PriorityColumn),Long)
            End Get
            Set
                Me(Me.tableAI_Job.AI_Job_PriorityColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AI_TaskRow
        Inherits Global.System.Data.DataRow
        
        Private tableAI_Task As AI_TaskDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAI_Task = CType(Me.Table,AI_TaskDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_TaskId() As Long
            Get
                Return CType(Me(Me.tableAI_Task.AI_TaskIdColumn),Long)
            End Get
            Set
                Me(Me.tableAI_Task.AI_TaskIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_TaskPilot() As Long
            Get
                Return CType(Me(Me.tableAI_Task.AI_TaskPilotColumn),Long)
            End Get
            Set
                Me(Me.tableAI_Task.AI_TaskPilotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_TaskType() As Long
            Get
                Return CType(Me(Me.tableAI_Task.AI_TaskTypeColumn),Long)
            End Get
            Set
                Me(Me.tableAI_Task.AI_TaskTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_TaskETD() As Date
            Get
                Return CType(Me(Me.tableAI_Task.AI_TaskETDColumn),Date)
            End Get
            Set
                Me(Me.tableAI_Task.AI_TaskETDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_TaskETA() As Date
            Get
                Return CType(Me(Me.tableAI_Task.AI_TaskETAColumn),Date)
            End Get
            Set
                Me(Me.tableAI_Task.AI_TaskETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_TaskFrom() As String
            Get
                Return CType(Me(Me.tableAI_Task.AI_TaskFromColumn),String)
            End Get
            Set
                Me(Me.tableAI_Task.AI_TaskFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_TaskTo() As String
            Get
                Return CType(Me(Me.tableAI_Task.AI_TaskToColumn),String)
            End Get
            Set
                Me(Me.tableAI_Task.AI_TaskToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_TaskFleet() As Long
            Get
                Return CType(Me(Me.tableAI_Task.AI_TaskFleetColumn),Long)
            End Get
            Set
                Me(Me.tableAI_Task.AI_TaskFleetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_TaskJobId() As Long
            Get
                Return CType(Me(Me.tableAI_Task.AI_TaskJobIdColumn),Long)
            End Get
            Set
                Me(Me.tableAI_Task.AI_TaskJobIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_TaskDesc() As String
            Get
                Return CType(Me(Me.tableAI_Task.AI_TaskDescColumn),String)
            End Get
            Set
                Me(Me.tableAI_Task.AI_TaskDescColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AI_TypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableAI_Type As AI_TypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAI_Type = CType(Me.Table,AI_TypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_TypeId() As Long
            Get
                Return CType(Me(Me.tableAI_Type.AI_TypeIdColumn),Long)
            End Get
            Set
                Me(Me.tableAI_Type.AI_TypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AI_TypeDesc() As String
            Get
                Return CType(Me(Me.tableAI_Type.AI_TypeDescColumn),String)
            End Get
            Set
                Me(Me.tableAI_Type.AI_TypeDescColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AvailEmpRow
        Inherits Global.System.Data.DataRow
        
        Private tableAvailEmp As AvailEmpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAvailEmp = CType(Me.Table,AvailEmpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AvailEmpId() As Long
            Get
                Return CType(Me(Me.tableAvailEmp.AvailEmpIdColumn),Long)
            End Get
            Set
                Me(Me.tableAvailEmp.AvailEmpIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AvailEmpEmployerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAvailEmp.AvailEmpEmployerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvailEmpEmployerName' in table 'AvailEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAvailEmp.AvailEmpEmployerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AvailEmpAircraftId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAvailEmp.AvailEmpAircraftIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvailEmpAircraftId' in table 'AvailEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAvailEmp.AvailEmpAircraftIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AvailEmpType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAvailEmp.AvailEmpTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvailEmpType' in table 'AvailEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAvailEmp.AvailEmpTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AvailEmpPosition() As String
            Get
                Try 
                    Return CType(Me(Me.tableAvailEmp.AvailEmpPositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvailEmpPosition' in table 'AvailEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAvailEmp.AvailEmpPositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AvailEmpReq() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAvailEmp.AvailEmpReqColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvailEmpReq' in table 'AvailEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAvailEmp.AvailEmpReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AvailEmpMonthly() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAvailEmp.AvailEmpMonthlyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvailEmpMonthly' in table 'AvailEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAvailEmp.AvailEmpMonthlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AvailEmpSector() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAvailEmp.AvailEmpSectorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvailEmpSector' in table 'AvailEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAvailEmp.AvailEmpSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AvailEmpICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAvailEmp.AvailEmpICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvailEmpICAO' in table 'AvailEmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAvailEmp.AvailEmpICAOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
