Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SectorResultDataTable
        Inherits Global.System.Data.TypedTableBase(Of SectorResultRow)
        
        Private columnSRId As Global.System.Data.DataColumn
        
        Private columnSRStatus As Global.System.Data.DataColumn
        
        Private columnSRSectorId As Global.System.Data.DataColumn
        
        Private columnSRFrom As Global.System.Data.DataColumn
        
        Private columnSRTo As Global.System.Data.DataColumn
        
        Private columnSRDistance As Global.System.Data.DataColumn
        
        Private columnSRDepart As Global.System.Data.DataColumn
        
        Private columnSRArrive As Global.System.Data.DataColumn
        
        Private columnSRDuration As Global.System.Data.DataColumn
        
        Private columnSRFleetId As Global.System.Data.DataColumn
        
        Private columnSRFleetDesc As Global.System.Data.DataColumn
        
        Private columnSRPilot1 As Global.System.Data.DataColumn
        
        Private columnSRPilot2 As Global.System.Data.DataColumn
        
        Private columnSRPilot3 As Global.System.Data.DataColumn
        
        Private columnSRPilot4 As Global.System.Data.DataColumn
        
        Private columnSRPilotReq As Global.System.Data.DataColumn
        
        Private columnSRTotalPax As Global.System.Data.DataColumn
        
        Private columnSRTotalIncome As Global.System.Data.DataColumn
        
        Private columnSREconIncome As Global.System.Data.DataColumn
        
        Private columnSRPremIncome As Global.System.Data.DataColumn
        
        Private columnSRBusIncome As Global.System.Data.DataColumn
        
        Private columnSRFirstIncome As Global.System.Data.DataColumn
        
        Private columnSRBoardingTime As Global.System.Data.DataColumn
        
        Private columnSRPaxEcon As Global.System.Data.DataColumn
        
        Private columnSRPaxPrem As Global.System.Data.DataColumn
        
        Private columnSRPaxBus As Global.System.Data.DataColumn
        
        Private columnSRPaxFirst As Global.System.Data.DataColumn
        
        Private columnSRHandFly As Global.System.Data.DataColumn
        
        Private columnSRPaxSatisfaction As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SectorResultRow
            Get
                Return CType(Me.Rows(index),SectorResultRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SectorResultRowChanging As SectorResultRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SectorResultRowChanged As SectorResultRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SectorResultRowDeleting As SectorResultRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SectorResultRowDeleted As SectorResultRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSectorResultRow(ByVal row As SectorResultRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSectorResultRow( _
                    ByVal SRId As Long,  _
                    ByVal SRStatus As String,  _
                    ByVal SRSectorId As Long,  _
                    ByVal SRFrom As String,  _
                    ByVal SRTo As String,  _
                    ByVal SRDistance As Long,  _
                    ByVal SRDepart As String,  _
                    ByVal SRArrive As String,  _
                    ByVal SRDuration As Long,  _
                    ByVal SRFleetId As Long,  _
                    ByVal SRFleetDesc As String,  _
                    ByVal SRPilot1 As String,  _
                    ByVal SRPilot2 As String,  _
                    ByVal SRPilot3 As String,  _
                    ByVal SRPilot4 As String,  _
                    ByVal SRPilotReq As Long,  _
                    ByVal SRTotalPax As Long,  _
                    ByVal SRTotalIncome As Double,  _
                    ByVal SREconIncome As Double,  _
                    ByVal SRPremIncome As Double,  _
                    ByVal SRBusIncome As Double,  _
                    ByVal SRFirstIncome As Double,  _
                    ByVal SRBoardingTime As Long,  _
                    ByVal SRPaxEcon As Long,  _
                    ByVal SRPaxPrem As Long,  _
                    ByVal SRPaxBus As Long,  _
                    ByVal SRPaxFirst As Long,  _
                    ByVal SRHandFly As Long,  _
                    ByVal SRPaxSatisfaction As Long) As SectorResultRow
            Dim rowSectorResultRow As SectorResultRow = CType(Me.NewRow,SectorResultRow)
            Dim columnValuesArray() As Object = New Object() {SRId, SRStatus, SRSectorId, SRFrom, SRTo, SRDistance, SRDepart, SRArrive, SRDuration, SRFleetId, SRFleetDesc, SRPilot1, SRPilot2, SRPilot3, SRPilot4, SRPilotReq, SRTotalPax, SRTotalIncome, SREconIncome, SRPremIncome, SRBusIncome, SRFirstIncome, SRBoardingTime, SRPaxEcon, SRPaxPrem, SRPaxBus, SRPaxFirst, SRHandFly, SRPaxSatisfaction}
            rowSectorResultRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSectorResultRow)
            Return rowSectorResultRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySRId(ByVal SRId As Long) As SectorResultRow
            Return CType(Me.Rows.Find(New Object() {SRId}),SectorResultRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SectorResultDataTable = CType(MyBase.Clone,SectorResultDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SectorResultDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSRId = MyBase.Columns("SRId")
            Me.columnSRStatus = MyBase.Columns("SRStatus")
            Me.columnSRSectorId = MyBase.Columns("SRSectorId")
            Me.columnSRFrom = MyBase.Columns("SRFrom")
            Me.columnSRTo = MyBase.Columns("SRTo")
            Me.columnSRDistance = MyBase.Columns("SRDistance")
            Me.columnSRDepart = MyBase.Columns("SRDepart")
            Me.columnSRArrive = MyBase.Columns("SRArrive")
            Me.columnSRDuration = MyBase.Columns("SRDuration")
            Me.columnSRFleetId = MyBase.Columns("SRFleetId")
            Me.columnSRFleetDesc = MyBase.Columns("SRFleetDesc")
            Me.columnSRPilot1 = MyBase.Columns("SRPilot1")
            Me.columnSRPilot2 = MyBase.Columns("SRPilot2")
            Me.columnSRPilot3 = MyBase.Columns("SRPilot3")
            Me.columnSRPilot4 = MyBase.Columns("SRPilot4")
            Me.columnSRPilotReq = MyBase.Columns("SRPilotReq")
            Me.columnSRTotalPax = MyBase.Columns("SRTotalPax")
            Me.columnSRTotalIncome = MyBase.Columns("SRTotalIncome")
            Me.columnSREconIncome = MyBase.Columns("SREconIncome")
            Me.columnSRPremIncome = MyBase.Columns("SRPremIncome")
            Me.columnSRBusIncome = MyBase.Columns("SRBusIncome")
            Me.columnSRFirstIncome = MyBase.Columns("SRFirstIncome")
            Me.columnSRBoardingTime = MyBase.Columns("SRBoardingTime")
            Me.columnSRPaxEcon = MyBase.Columns("SRPaxEcon")
            Me.columnSRPaxPrem = MyBase.Columns("SRPaxPrem")
            Me.columnSRPaxBus = MyBase.Columns("SRPaxBus")
            Me.columnSRPaxFirst = MyBase.Columns("SRPaxFirst")
            Me.columnSRHandFly = MyBase.Columns("SRHandFly")
            Me.columnSRPaxSatisfaction = MyBase.Columns("SRPaxSatisfaction")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSRId = New Global.System.Data.DataColumn("SRId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRId)
            Me.columnSRStatus = New Global.System.Data.DataColumn("SRStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRStatus)
            Me.columnSRSectorId = New Global.System.Data.DataColumn("SRSectorId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRSectorId)
            Me.columnSRFrom = New Global.System.Data.DataColumn("SRFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRFrom)
            Me.columnSRTo = New Global.System.Data.DataColumn("SRTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRTo)
            Me.columnSRDistance = New Global.System.Data.DataColumn("SRDistance", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRDistance)
            Me.columnSRDepart = New Global.System.Data.DataColumn("SRDepart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRDepart)
            Me.columnSRArrive = New Global.System.Data.DataColumn("SRArrive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRArrive)
            Me.columnSRDuration = New Global.System.Data.DataColumn("SRDuration", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRDuration)
            Me.columnSRFleetId = New Global.System.Data.DataColumn("SRFleetId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRFleetId)
            Me.columnSRFleetDesc = New Global.System.Data.DataColumn("SRFleetDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRFleetDesc)
            Me.columnSRPilot1 = New Global.System.Data.DataColumn("SRPilot1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRPilot1)
            Me.columnSRPilot2 = New Global.System.Data.DataColumn("SRPilot2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRPilot2)
            Me.columnSRPilot3 = New Global.System.Data.DataColumn("SRPilot3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRPilot3)
            Me.columnSRPilot4 = New Global.System.Data.DataColumn("SRPilot4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRPilot4)
            Me.columnSRPilotReq = New Global.System.Data.DataColumn("SRPilotReq", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRPilotReq)
            Me.columnSRTotalPax = New Global.System.Data.DataColumn("SRTotalPax", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRTotalPax)
            Me.columnSRTotalIncome = New Global.System.Data.DataColumn("SRTotalIncome", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRTotalIncome)
            Me.columnSREconIncome = New Global.System.Data.DataColumn("SREconIncome", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSREconIncome)
            Me.columnSRPremIncome = New Global.System.Data.DataColumn("SRPremIncome", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRPremIncome)
            Me.columnSRBusIncome = New Global.System.Data.DataColumn("SRBusIncome", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRBusIncome)
            Me.columnSRFirstIncome = New Global.System.Data.DataColumn("SRFirstIncome", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRFirstIncome)
            Me.columnSRBoardingTime = New Global.System.Data.DataColumn("SRBoardingTime", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRBoardingTime)
            Me.columnSRPaxEcon = New Global.System.Data.DataColumn("SRPaxEcon", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRPaxEcon)
            Me.columnSRPaxPrem = New Global.System.Data.DataColumn("SRPaxPrem", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRPaxPrem)
            Me.columnSRPaxBus = New Global.System.Data.DataColumn("SRPaxBus", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRPaxBus)
            Me.columnSRPaxFirst = New Global.System.Data.DataColumn("SRPaxFirst", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRPaxFirst)
            Me.columnSRHandFly = New Global.System.Data.DataColumn("SRHandFly", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRHandFly)
            Me.columnSRPaxSatisfaction = New Global.System.Data.DataColumn("SRPaxSatisfaction", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRPaxSatisfaction)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSRId}, true))
            Me.columnSRId.AllowDBNull = false
            Me.columnSRId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSectorResultRow() As SectorResultRow
            Return CType(Me.NewRow,SectorResultRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SectorResultRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SectorResultRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SectorResultRowChangedEvent) Is Nothing) Then
                RaiseEvent SectorResultRowChanged(Me, New SectorResultRowChangeEvent(CType(e.Row,SectorResultRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SectorResultRowChangingEvent) Is Nothing) Then
                RaiseEvent SectorResultRowChanging(Me, New SectorResultRowChangeEvent(CType(e.Row,SectorResultRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SectorResultRowDeletedEvent) Is Nothing) Then
                RaiseEvent SectorResultRowDeleted(Me, New SectorResultRowChangeEvent(CType(e.Row,SectorResultRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SectorResultRowDeletingEvent) Is Nothing) Then
                RaiseEvent SectorResultRowDeleting(Me, New SectorResultRowChangeEvent(CType(e.Row,SectorResultRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSectorResultRow(ByVal row As SectorResultRow)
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
            attribute2.FixedValue = "SectorResultDataTable"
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
    Partial Public Class PilotLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of PilotLogRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFromICAO As Global.System.Data.DataColumn
        
        Private columnToICAO As Global.System.Data.DataColumn
        
        Private columnTOTime As Global.System.Data.DataColumn
        
        Private columnTDTime As Global.System.Data.DataColumn
        
        Private columnTOFuel As Global.System.Data.DataColumn
        
        Private columnTDFuel As Global.System.Data.DataColumn
        
        Private columnMaxAlt As Global.System.Data.DataColumn
        
        Private columnMaxPitch As Global.System.Data.DataColumn
        
        Private columnMaxRoll As Global.System.Data.DataColumn
        
        Private columnMaxSpeed As Global.System.Data.DataColumn
        
        Private columnMinG As Global.System.Data.DataColumn
        
        Private columnMinGExceeded As Global.System.Data.DataColumn
        
        Private columnMaxG As Global.System.Data.DataColumn
        
        Private columnMaxGExceeded As Global.System.Data.DataColumn
        
        Private columnStall As Global.System.Data.DataColumn
        
        Private columnOverspeed As Global.System.Data.DataColumn
        
        Private columnLandingDesc As Global.System.Data.DataColumn
        
        Private columnGearDown As Global.System.Data.DataColumn
        
        Private columnSurface As Global.System.Data.DataColumn
        
        Private columnSurfaceDamage As Global.System.Data.DataColumn
        
        Private columnLandingDamage As Global.System.Data.DataColumn
        
        Private columnVSI As Global.System.Data.DataColumn
        
        Private columnSpeed As Global.System.Data.DataColumn
        
        Private columnPitch As Global.System.Data.DataColumn
        
        Private columnRoll As Global.System.Data.DataColumn
        
        Private columnHeading As Global.System.Data.DataColumn
        
        Private columnWindspeed As Global.System.Data.DataColumn
        
        Private columnWindDirection As Global.System.Data.DataColumn
        
        Private columnPaxSat As Global.System.Data.DataColumn
        
        Private columnDepartureDelta As Global.System.Data.DataColumn
        
        Private columnArrivalDelta As Global.System.Data.DataColumn
        
        Private columnNumPax As Global.System.Data.DataColumn
        
        Private columnDuration As Global.System.Data.DataColumn
        
        Private columnIsPax As Global.System.Data.DataColumn
        
        Private columnCargoOnboard As Global.System.Data.DataColumn
        
        Private columnAircraftDesc As Global.System.Data.DataColumn
        
        Private columnAircraftType As Global.System.Data.DataColumn
        
        Private columnAircraftFSType As Global.System.Data.DataColumn
        
        Private columnAircraftManufacturer As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PilotLog"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TDTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOFuelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOFuel
            End Get
        End Property
        
    End Class
    
End Class
