Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LoanDataTable
        Inherits Global.System.Data.TypedTableBase(Of LoanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLoanId = New Global.System.Data.DataColumn("LoanId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanId)
            Me.columnLoanCapitalAmount = New Global.System.Data.DataColumn("LoanCapitalAmount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanCapitalAmount)
            Me.columnLoanInterestRate = New Global.System.Data.DataColumn("LoanInterestRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanInterestRate)
            Me.columnLoanMonthlyRepayment = New Global.System.Data.DataColumn("LoanMonthlyRepayment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanMonthlyRepayment)
            Me.columnLoanStartDate = New Global.System.Data.DataColumn("LoanStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanStartDate)
            Me.columnLoanDateNextDue = New Global.System.Data.DataColumn("LoanDateNextDue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanDateNextDue)
            Me.columnLoanSettlementFee = New Global.System.Data.DataColumn("LoanSettlementFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanSettlementFee)
            Me.columnLoanMonthlyCapital = New Global.System.Data.DataColumn("LoanMonthlyCapital", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanMonthlyCapital)
            Me.columnLoanType = New Global.System.Data.DataColumn("LoanType", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanType)
            Me.columnLoanBank = New Global.System.Data.DataColumn("LoanBank", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanBank)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLoanId}, true))
            Me.columnLoanId.AllowDBNull = false
            Me.columnLoanId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LoanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LoanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LoanRowChangedEvent) Is Nothing) Then
                RaiseEvent LoanRowChanged(Me, New LoanRowChangeEvent(CType(e.Row,LoanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LoanRowChangingEvent) Is Nothing) Then
                RaiseEvent LoanRowChanging(Me, New LoanRowChangeEvent(CType(e.Row,LoanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LoanRowDeletedEvent) Is Nothing) Then
                RaiseEvent LoanRowDeleted(Me, New LoanRowChangeEvent(CType(e.Row,LoanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LoanRowDeletingEvent) Is Nothing) Then
                RaiseEvent LoanRowDeleting(Me, New LoanRowChangeEvent(CType(e.Row,LoanRow), e.Action))
            End If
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
            attribute2.FixedValue = "LoanDataTable"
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
    Partial Public Class Fleet1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Fleet1Row)
        
        Private columnFleetId As Global.System.Data.DataColumn
        
        Private columnFleetDesc As Global.System.Data.DataColumn
        
        Private columnFleetRegistry As Global.System.Data.DataColumn
        
        Private columnFleetFlightSimAircraft As Global.System.Data.DataColumn
        
        Private columnFleetFlightSimType As Global.System.Data.DataColumn
        
        Private columnFleetFlightSimVariation As Global.System.Data.DataColumn
        
        Private columnFleetStatus As Global.System.Data.DataColumn
        
        Private columnFleetAircraftId As Global.System.Data.DataColumn
        
        Private columnFleetEndurance As Global.System.Data.DataColumn
        
        Private columnFleetCruiseSpeed As Global.System.Data.DataColumn
        
        Private columnFleetRange As Global.System.Data.DataColumn
        
        Private columnFleetFuelBurnPerHourUSG As Global.System.Data.DataColumn
        
        Private columnFleetMTOW As Global.System.Data.DataColumn
        
        Private columnFleetEmptyWeight As Global.System.Data.DataColumn
        
        Private columnFleetFuelType As Global.System.Data.DataColumn
        
        Private columnFleetFuelCapacityUSG As Global.System.Data.DataColumn
        
        Private columnFleetFuelCapacityLBS As Global.System.Data.DataColumn
        
        Private columnFleetFuelCurrentUSG As Global.System.Data.DataColumn
        
        Private columnFleetFuelCurrentLBS As Global.System.Data.DataColumn
        
        Private columnFleetCondition As Global.System.Data.DataColumn
        
        Private columnFleetLocation As Global.System.Data.DataColumn
        
        Private columnFleetTotalPax As Global.System.Data.DataColumn
        
        Private columnFleetCargoCapacity As Global.System.Data.DataColumn
        
        Private columnFleetCurrentCargoCapacity As Global.System.Data.DataColumn
        
        Private columnFleetPilotsRequired As Global.System.Data.DataColumn
        
        Private columnFleetCurrentRoute As Global.System.Data.DataColumn
        
        Private columnFleetInactive As Global.System.Data.DataColumn
        
        Private columnFleetConfig As Global.System.Data.DataColumn
        
        Private columnFleetISFLYING As Global.System.Data.DataColumn
        
        Private columnFleetCurrentPilot As Global.System.Data.DataColumn
        
        Private columnFleetLat As Global.System.Data.DataColumn
        
        Private columnFleetLon As Global.System.Data.DataColumn
        
        Private columnFleetElev As Global.System.Data.DataColumn
        
        Private columnFleetHeading As Global.System.Data.DataColumn
        
        Private columnFleetSpeed As Global.System.Data.DataColumn
        
        Private columnFleetImage As Global.System.Data.DataColumn
        
        Private columnFleetLeased As Global.System.Data.DataColumn
        
        Private columnFleetMonthlyRental As Global.System.Data.DataColumn
        
        Private columnFleetMonthlyRentalNextDue As Global.System.Data.DataColumn
        
        Private columnFleetLeaseDeposit As Global.System.Data.DataColumn
        
        Private columnFleetInsured As Global.System.Data.DataColumn
        
        Private columnFleetNumClaims As Global.System.Data.DataColumn
        
        Private columnFleetPriceNew As Global.System.Data.DataColumn
        
        Private columnFleetUnavailable As Global.System.Data.DataColumn
        
        Private columnFleetUnavailableUntil As Global.System.Data.DataColumn
        
        Private columnFleetUnavailableReason As Global.System.Data.DataColumn
        
        Private columnFleetClassConfig As Global.System.Data.DataColumn
        
        Private columnFleetClass1 As Global.System.Data.DataColumn
        
        Private columnFleetClass2 As Global.System.Data.DataColumn
        
        Private columnFleetClass3 As Global.System.Data.DataColumn
        
        Private columnFleetClass4 As Global.System.Data.DataColumn
        
        Private columnFleetPersonal As Global.System.Data.DataColumn
        
        Private columnFleetIsVA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Fleet1"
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
        Public ReadOnly Property FleetIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetRegistryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetRegistry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetFlightSimAircraftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetFlightSimAircraft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetFlightSimTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetFlightSimType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetFlightSimVariationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetFlightSimVariation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetAircraftIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetAircraftId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetEnduranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetEndurance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetCruiseSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCruiseSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetRange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetFuelBurnPerHourUSGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetFuelBurnPerHourUSG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetMTOWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetMTOW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetEmptyWeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetEmptyWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetFuelTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetFuelType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetFuelCapacityUSGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetFuelCapacityUSG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetFuelCapacityLBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetFuelCapacityLBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetFuelCurrentUSGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetFuelCurrentUSG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetFuelCurrentLBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetFuelCurrentLBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetConditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCondition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetTotalPaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetTotalPax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetCargoCapacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCargoCapacity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FleetCurrentCargoCapacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFleetCurrentCargoCapacity
            End Get
        End Property
        
    End Class
    
End Class
