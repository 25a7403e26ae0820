Partial Public Class StaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AircraftDataTable
        Inherits Global.System.Data.TypedTableBase(Of AircraftRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAircraftRow(ByVal row As AircraftRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAircraftRow( _
                    ByVal AircraftId As Long,  _
                    ByVal AircraftTitle As String,  _
                    ByVal AircraftManufacturer As String,  _
                    ByVal AircraftType As String,  _
                    ByVal AircraftUIVar As String,  _
                    ByVal AircraftCruiseSpeed As Double,  _
                    ByVal AircraftFlapDamageSpeed As Double,  _
                    ByVal AircraftGearDamageSpeed As Double,  _
                    ByVal AircraftMaxWeight As Double,  _
                    ByVal AircraftEmptyWeight As Double,  _
                    ByVal AircraftCargoPositions As Long,  _
                    ByVal AircraftTotalCargoCapacity As Double,  _
                    ByVal AircraftFuelStations As Long,  _
                    ByVal AircraftMaxFuelGallons As Double,  _
                    ByVal AircraftRange As Double,  _
                    ByVal AircraftFuelBurnPerHour As Double,  _
                    ByVal AircraftFuelType As Long,  _
                    ByVal AircraftCostNew As Double,  _
                    ByVal AircraftIsDefault As String,  _
                    ByVal AircraftIsDeluxe As String,  _
                    ByVal AircraftFSVersion As String,  _
                    ByVal AircraftRetractable As String,  _
                    ByVal AircraftSize As Long,  _
                    ByVal AircraftImage() As Byte,  _
                    ByVal AircraftMaxPax As Long,  _
                    ByVal AircraftNumEngines As Long,  _
                    ByVal AircraftIsDefault1 As Long,  _
                    ByVal AircraftIsDeluxe1 As Long,  _
                    ByVal AircraftRetractable1 As Long) As AircraftRow
            Dim rowAircraftRow As AircraftRow = CType(Me.NewRow,AircraftRow)
            Dim columnValuesArray() As Object = New Object() {AircraftId, AircraftTitle, AircraftManufacturer, AircraftType, AircraftUIVar, AircraftCruiseSpeed, AircraftFlapDamageSpeed, AircraftGearDamageSpeed, AircraftMaxWeight, AircraftEmptyWeight, AircraftCargoPositions, AircraftTotalCargoCapacity, AircraftFuelStations, AircraftMaxFuelGallons, AircraftRange, AircraftFuelBurnPerHour, AircraftFuelType, AircraftCostNew, AircraftIsDefault, AircraftIsDeluxe, AircraftFSVersion, AircraftRetractable, AircraftSize, AircraftImage, AircraftMaxPax, AircraftNumEngines, AircraftIsDefault1, AircraftIsDeluxe1, AircraftRetractable1}
            rowAircraftRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAircraftRow)
            Return rowAircraftRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAircraftId(ByVal AircraftId As Long) As AircraftRow
            Return CType(Me.Rows.Find(New Object() {AircraftId}),AircraftRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AircraftDataTable = CType(MyBase.Clone,AircraftDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AircraftDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAircraftId = MyBase.Columns("AircraftId")
            Me.columnAircraftTitle = MyBase.Columns("AircraftTitle")
            Me.columnAircraftManufacturer = MyBase.Columns("AircraftManufacturer")
            Me.columnAircraftType = MyBase.Columns("AircraftType")
            Me.columnAircraftUIVar = MyBase.Columns("AircraftUIVar")
            Me.columnAircraftCruiseSpeed = MyBase.Columns("AircraftCruiseSpeed")
            Me.columnAircraftFlapDamageSpeed = MyBase.Columns("AircraftFlapDamageSpeed")
            Me.columnAircraftGearDamageSpeed = MyBase.Columns("AircraftGearDamageSpeed")
            Me.columnAircraftMaxWeight = MyBase.Columns("AircraftMaxWeight")
            Me.columnAircraftEmptyWeight = MyBase.Columns("AircraftEmptyWeight")
            Me.columnAircraftCargoPositions = MyBase.Columns("AircraftCargoPositions")
            Me.columnAircraftTotalCargoCapacity = MyBase.Columns("AircraftTotalCargoCapacity")
            Me.columnAircraftFuelStations = MyBase.Columns("AircraftFuelStations")
            Me.columnAircraftMaxFuelGallons = MyBase.Columns("AircraftMaxFuelGallons")
            Me.columnAircraftRange = MyBase.Columns("AircraftRange")
            Me.columnAircraftFuelBurnPerHour = MyBase.Columns("AircraftFuelBurnPerHour")
            Me.columnAircraftFuelType = MyBase.Columns("AircraftFuelType")
            Me.columnAircraftCostNew = MyBase.Columns("AircraftCostNew")
            Me.columnAircraftIsDefault = MyBase.Columns("AircraftIsDefault")
            Me.columnAircraftIsDeluxe = MyBase.Columns("AircraftIsDeluxe")
            Me.columnAircraftFSVersion = MyBase.Columns("AircraftFSVersion")
            Me.columnAircraftRetractable = MyBase.Columns("AircraftRetractable")
            Me.columnAircraftSize = MyBase.Columns("AircraftSize")
            Me.columnAircraftImage = MyBase.Columns("AircraftImage")
            Me.columnAircraftMaxPax = MyBase.Columns("AircraftMaxPax")
            Me.columnAircraftNumEngines = MyBase.Columns("AircraftNumEngines")
            Me.columnAircraftIsDefault1 = MyBase.Columns("AircraftIsDefault1")
            Me.columnAircraftIsDeluxe1 = MyBase.Columns("AircraftIsDeluxe1")
            Me.columnAircraftRetractable1 = MyBase.Columns("AircraftRetractable1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAircraftId = New Global.System.Data.DataColumn("AircraftId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftId)
            Me.columnAircraftTitle = New Global.System.Data.DataColumn("AircraftTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftTitle)
            Me.columnAircraftManufacturer = New Global.System.Data.DataColumn("AircraftManufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftManufacturer)
            Me.columnAircraftType = New Global.System.Data.DataColumn("AircraftType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftType)
            Me.columnAircraftUIVar = New Global.System.Data.DataColumn("AircraftUIVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftUIVar)
            Me.columnAircraftCruiseSpeed = New Global.System.Data.DataColumn("AircraftCruiseSpeed", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftCruiseSpeed)
            Me.columnAircraftFlapDamageSpeed = New Global.System.Data.DataColumn("AircraftFlapDamageSpeed", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftFlapDamageSpeed)
            Me.columnAircraftGearDamageSpeed = New Global.System.Data.DataColumn("AircraftGearDamageSpeed", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftGearDamageSpeed)
            Me.columnAircraftMaxWeight = New Global.System.Data.DataColumn("AircraftMaxWeight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftMaxWeight)
            Me.columnAircraftEmptyWeight = New Global.System.Data.DataColumn("AircraftEmptyWeight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftEmptyWeight)
            Me.columnAircraftCargoPositions = New Global.System.Data.DataColumn("AircraftCargoPositions", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftCargoPositions)
            Me.columnAircraftTotalCargoCapacity = New Global.System.Data.DataColumn("AircraftTotalCargoCapacity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftTotalCargoCapacity)
            Me.columnAircraftFuelStations = New Global.System.Data.DataColumn("AircraftFuelStations", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftFuelStations)
            Me.columnAircraftMaxFuelGallons = New Global.System.Data.DataColumn("AircraftMaxFuelGallons", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftMaxFuelGallons)
            Me.columnAircraftRange = New Global.System.Data.DataColumn("AircraftRange", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftRange)
            Me.columnAircraftFuelBurnPerHour = New Global.System.Data.DataColumn("AircraftFuelBurnPerHour", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftFuelBurnPerHour)
            Me.columnAircraftFuelType = New Global.System.Data.DataColumn("AircraftFuelType", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftFuelType)
            Me.columnAircraftCostNew = New Global.System.Data.DataColumn("AircraftCostNew", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftCostNew)
            Me.columnAircraftIsDefault = New Global.System.Data.DataColumn("AircraftIsDefault", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftIsDefault)
            Me.columnAircraftIsDeluxe = New Global.System.Data.DataColumn("AircraftIsDeluxe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftIsDeluxe)
            Me.columnAircraftFSVersion = New Global.System.Data.DataColumn("AircraftFSVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftFSVersion)
            Me.columnAircraftRetractable = New Global.System.Data.DataColumn("AircraftRetractable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftRetractable)
            Me.columnAircraftSize = New Global.System.Data.DataColumn("AircraftSize", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftSize)
            Me.columnAircraftImage = New Global.System.Data.DataColumn("AircraftImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftImage)
            Me.columnAircraftMaxPax = New Global.System.Data.DataColumn("AircraftMaxPax", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftMaxPax)
            Me.columnAircraftNumEngines = New Global.System.Data.DataColumn("AircraftNumEngines", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftNumEngines)
            Me.columnAircraftIsDefault1 = New Global.System.Data.DataColumn("AircraftIsDefault1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftIsDefault1)
            Me.columnAircraftIsDeluxe1 = New Global.System.Data.DataColumn("AircraftIsDeluxe1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftIsDeluxe1)
            Me.columnAircraftRetractable1 = New Global.System.Data.DataColumn("AircraftRetractable1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAircraftRetractable1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAircraftId}, true))
            Me.columnAircraftId.AllowDBNull = false
            Me.columnAircraftId.Unique = true
            Me.columnAircraftRange.AllowDBNull = false
            Me.columnAircraftIsDefault1.Caption = "AircraftIsDefault"
            Me.columnAircraftIsDeluxe1.Caption = "AircraftIsDeluxe"
            Me.columnAircraftRetractable1.Caption = "AircraftRetractable"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAircraftRow() As AircraftRow
            Return CType(Me.NewRow,AircraftRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AircraftRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AircraftRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AircraftRowChanged(Me, New AircraftRowChangeEvent(CType(e.Row,AircraftRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AircraftRowChanging(Me, New AircraftRowChangeEvent(CType(e.Row,AircraftRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AircraftRowDeleted(Me, New AircraftRowChangeEvent(CType(e.Row,AircraftRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AircraftRowDeleting(Me, New AircraftRowChangeEvent(CType(e.Row,AircraftRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAircraftRow(ByVal row As AircraftRow)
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
            attribute2.FixedValue = "AircraftDataTable"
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
    Partial Public Class AirportDataTable
        Inherits Global.System.Data.TypedTableBase(Of AirportRow)
        
        Private columnAirportId As Global.System.Data.DataColumn
        
        Private columnAirportICAO As Global.System.Data.DataColumn
        
        Private columnAirportName As Global.System.Data.DataColumn
        
        Private columnAirportCity As Global.System.Data.DataColumn
        
        Private columnAirportRegion As Global.System.Data.DataColumn
        
        Private columnAirportCountry As Global.System.Data.DataColumn
        
        Private columnAirportState As Global.System.Data.DataColumn
        
        Private columnAirportLat As Global.System.Data.DataColumn
        
        Private columnAirportLon As Global.System.Data.DataColumn
        
        Private columnAirportRawLat As Global.System.Data.DataColumn
        
        Private columnAirportRawLon As Global.System.Data.DataColumn
        
        Private columnAirportAlt As Global.System.Data.DataColumn
        
        Private columnAirportRunways As Global.System.Data.DataColumn
        
        Private columnAirportLongestRunway As Global.System.Data.DataColumn
        
        Private columnAirportGates As Global.System.Data.DataColumn
        
        Private columnAirportGatesGA As Global.System.Data.DataColumn
        
        Private columnAirportHasILS As Global.System.Data.DataColumn
        
        Private columnAirportHasLights As Global.System.Data.DataColumn
        
        Private columnAirportBaseOpeningCost As Global.System.Data.DataColumn
        
        Private columnAirportBaseMonthlyRental As Global.System.Data.DataColumn
        
        Private columnAirportLandingFee As Global.System.Data.DataColumn
        
        Private columnAirportGallon100LL As Global.System.Data.DataColumn
        
        Private columnAirportGallonJetA As Global.System.Data.DataColumn
        
        Private columnAirportFSDefault As Global.System.Data.DataColumn
        
        Private columnAirportScenery As Global.System.Data.DataColumn
        
        Private columnAirportFound As Global.System.Data.DataColumn
        
        Private columnAirportPopulation As Global.System.Data.DataColumn
        
        Private columnAirportSize As Global.System.Data.DataColumn
        
        Private columnAirportHasMarket As Global.System.Data.DataColumn
        
        Private columnAirportCustom As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Airport"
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
        Public ReadOnly Property AirportIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportRegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportRegion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportLatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportLat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportLonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportLon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportRawLatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportRawLat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportRawLonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportRawLon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportAltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportAlt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportRunwaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportRunways
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportLongestRunwayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportLongestRunway
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportGatesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportGates
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportGatesGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportGatesGA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportHasILSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportHasILS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportHasLightsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportHasLights
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportBaseOpeningCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportBaseOpeningCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportBaseMonthlyRentalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportBaseMonthlyRental
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportLandingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportLandingFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportGallon100LLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportGallon100LL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportGallonJetAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportGallonJetA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AirportFSDefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportFSDefault
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AirportRowChanging As AirportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AirportRowChanged As AirportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AirportRowDeleting As AirportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AirportRowDeleted As AirportRowChangeEventHandler
        
    End Class
    
End Class
