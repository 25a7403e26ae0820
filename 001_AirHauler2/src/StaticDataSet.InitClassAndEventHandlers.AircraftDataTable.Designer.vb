Option Strict Off
Option Explicit On

Partial Public Class StaticDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAircraft = CType(MyBase.Tables("Aircraft"),AircraftDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAircraft) Is Nothing) Then
                Me.tableAircraft.InitVars
            End If
        End If
        Me.tableAirport = CType(MyBase.Tables("Airport"),AirportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAirport) Is Nothing) Then
                Me.tableAirport.InitVars
            End If
        End If
        Me.tableAirportPrices = CType(MyBase.Tables("AirportPrices"),AirportPricesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAirportPrices) Is Nothing) Then
                Me.tableAirportPrices.InitVars
            End If
        End If
        Me.tableCargoType = CType(MyBase.Tables("CargoType"),CargoTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCargoType) Is Nothing) Then
                Me.tableCargoType.InitVars
            End If
        End If
        Me.tablecities = CType(MyBase.Tables("cities"),citiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecities) Is Nothing) Then
                Me.tablecities.InitVars
            End If
        End If
        Me.tableDangerCountry = CType(MyBase.Tables("DangerCountry"),DangerCountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDangerCountry) Is Nothing) Then
                Me.tableDangerCountry.InitVars
            End If
        End If
        Me.tableDBVer = CType(MyBase.Tables("DBVer"),DBVerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDBVer) Is Nothing) Then
                Me.tableDBVer.InitVars
            End If
        End If
        Me.tableGate = CType(MyBase.Tables("Gate"),GateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGate) Is Nothing) Then
                Me.tableGate.InitVars
            End If
        End If
        Me.tableNames = CType(MyBase.Tables("Names"),NamesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNames) Is Nothing) Then
                Me.tableNames.InitVars
            End If
        End If
        Me.tableRunway = CType(MyBase.Tables("Runway"),RunwayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRunway) Is Nothing) Then
                Me.tableRunway.InitVars
            End If
        End If
        Me.tablesqlite_sequence = CType(MyBase.Tables("sqlite_sequence"),sqlite_sequenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesqlite_sequence) Is Nothing) Then
                Me.tablesqlite_sequence.InitVars
            End If
        End If
        Me.tablet1 = CType(MyBase.Tables("t1"),t1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet1) Is Nothing) Then
                Me.tablet1.InitVars
            End If
        End If
        Me.tableAircraft_Cargo = CType(MyBase.Tables("Aircraft_Cargo"),Aircraft_CargoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAircraft_Cargo) Is Nothing) Then
                Me.tableAircraft_Cargo.InitVars
            End If
        End If
        Me.tableAircraft_Fuel = CType(MyBase.Tables("Aircraft_Fuel"),Aircraft_FuelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAircraft_Fuel) Is Nothing) Then
                Me.tableAircraft_Fuel.InitVars
            End If
        End If
        Me.tablenavaids = CType(MyBase.Tables("navaids"),navaidsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenavaids) Is Nothing) Then
                Me.tablenavaids.InitVars
            End If
        End If
        Me.tableQuest = CType(MyBase.Tables("Quest"),QuestDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQuest) Is Nothing) Then
                Me.tableQuest.InitVars
            End If
        End If
        Me.tableQuestAdditional = CType(MyBase.Tables("QuestAdditional"),QuestAdditionalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQuestAdditional) Is Nothing) Then
                Me.tableQuestAdditional.InitVars
            End If
        End If
        Me.tablesqlite_stat1 = CType(MyBase.Tables("sqlite_stat1"),sqlite_stat1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesqlite_stat1) Is Nothing) Then
                Me.tablesqlite_stat1.InitVars
            End If
        End If
        Me.tableForSale = CType(MyBase.Tables("ForSale"),ForSaleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableForSale) Is Nothing) Then
                Me.tableForSale.InitVars
            End If
        End If
        Me.tableStockCodes = CType(MyBase.Tables("StockCodes"),StockCodesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockCodes) Is Nothing) Then
                Me.tableStockCodes.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "StaticDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/StaticDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAircraft = New AircraftDataTable()
        MyBase.Tables.Add(Me.tableAircraft)
        Me.tableAirport = New AirportDataTable()
        MyBase.Tables.Add(Me.tableAirport)
        Me.tableAirportPrices = New AirportPricesDataTable()
        MyBase.Tables.Add(Me.tableAirportPrices)
        Me.tableCargoType = New CargoTypeDataTable()
        MyBase.Tables.Add(Me.tableCargoType)
        Me.tablecities = New citiesDataTable()
        MyBase.Tables.Add(Me.tablecities)
        Me.tableDangerCountry = New DangerCountryDataTable()
        MyBase.Tables.Add(Me.tableDangerCountry)
        Me.tableDBVer = New DBVerDataTable()
        MyBase.Tables.Add(Me.tableDBVer)
        Me.tableGate = New GateDataTable()
        MyBase.Tables.Add(Me.tableGate)
        Me.tableNames = New NamesDataTable()
        MyBase.Tables.Add(Me.tableNames)
        Me.tableRunway = New RunwayDataTable()
        MyBase.Tables.Add(Me.tableRunway)
        Me.tablesqlite_sequence = New sqlite_sequenceDataTable()
        MyBase.Tables.Add(Me.tablesqlite_sequence)
        Me.tablet1 = New t1DataTable()
        MyBase.Tables.Add(Me.tablet1)
        Me.tableAircraft_Cargo = New Aircraft_CargoDataTable()
        MyBase.Tables.Add(Me.tableAircraft_Cargo)
        Me.tableAircraft_Fuel = New Aircraft_FuelDataTable()
        MyBase.Tables.Add(Me.tableAircraft_Fuel)
        Me.tablenavaids = New navaidsDataTable()
        MyBase.Tables.Add(Me.tablenavaids)
        Me.tableQuest = New QuestDataTable()
        MyBase.Tables.Add(Me.tableQuest)
        Me.tableQuestAdditional = New QuestAdditionalDataTable()
        MyBase.Tables.Add(Me.tableQuestAdditional)
        Me.tablesqlite_stat1 = New sqlite_stat1DataTable()
        MyBase.Tables.Add(Me.tablesqlite_stat1)
        Me.tableForSale = New ForSaleDataTable()
        MyBase.Tables.Add(Me.tableForSale)
        Me.tableStockCodes = New StockCodesDataTable()
        MyBase.Tables.Add(Me.tableStockCodes)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AircraftRowChangeEventHandler(ByVal sender As Object, ByVal e As AircraftRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AirportRowChangeEventHandler(ByVal sender As Object, ByVal e As AirportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AirportPricesRowChangeEventHandler(ByVal sender As Object, ByVal e As AirportPricesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CargoTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As CargoTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub citiesRowChangeEventHandler(ByVal sender As Object, ByVal e As citiesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DangerCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As DangerCountryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DBVerRowChangeEventHandler(ByVal sender As Object, ByVal e As DBVerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GateRowChangeEventHandler(ByVal sender As Object, ByVal e As GateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub NamesRowChangeEventHandler(ByVal sender As Object, ByVal e As NamesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RunwayRowChangeEventHandler(ByVal sender As Object, ByVal e As RunwayRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub sqlite_sequenceRowChangeEventHandler(ByVal sender As Object, ByVal e As sqlite_sequenceRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub t1RowChangeEventHandler(ByVal sender As Object, ByVal e As t1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Aircraft_CargoRowChangeEventHandler(ByVal sender As Object, ByVal e As Aircraft_CargoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Aircraft_FuelRowChangeEventHandler(ByVal sender As Object, ByVal e As Aircraft_FuelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub navaidsRowChangeEventHandler(ByVal sender As Object, ByVal e As navaidsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub QuestRowChangeEventHandler(ByVal sender As Object, ByVal e As QuestRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub QuestAdditionalRowChangeEventHandler(ByVal sender As Object, ByVal e As QuestAdditionalRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub sqlite_stat1RowChangeEventHandler(ByVal sender As Object, ByVal e As sqlite_stat1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ForSaleRowChangeEventHandler(ByVal sender As Object, ByVal e As ForSaleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub StockCodesRowChangeEventHandler(ByVal sender As Object, ByVal e As StockCodesRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AircraftDataTable
        Inherits Global.System.Data.TypedTableBase(Of AircraftRow)
        
        Private columnAircraftId As Global.System.Data.DataColumn
        
        Private columnAircraftTitle As Global.System.Data.DataColumn
        
        Private columnAircraftManufacturer As Global.System.Data.DataColumn
        
        Private columnAircraftType As Global.System.Data.DataColumn
        
        Private columnAircraftUIVar As Global.System.Data.DataColumn
        
        Private columnAircraftCruiseSpeed As Global.System.Data.DataColumn
        
        Private columnAircraftFlapDamageSpeed As Global.System.Data.DataColumn
        
        Private columnAircraftGearDamageSpeed As Global.System.Data.DataColumn
        
        Private columnAircraftMaxWeight As Global.System.Data.DataColumn
        
        Private columnAircraftEmptyWeight As Global.System.Data.DataColumn
        
        Private columnAircraftCargoPositions As Global.System.Data.DataColumn
        
        Private columnAircraftTotalCargoCapacity As Global.System.Data.DataColumn
        
        Private columnAircraftFuelStations As Global.System.Data.DataColumn
        
        Private columnAircraftMaxFuelGallons As Global.System.Data.DataColumn
        
        Private columnAircraftRange As Global.System.Data.DataColumn
        
        Private columnAircraftFuelBurnPerHour As Global.System.Data.DataColumn
        
        Private columnAircraftFuelType As Global.System.Data.DataColumn
        
        Private columnAircraftCostNew As Global.System.Data.DataColumn
        
        Private columnAircraftIsDefault As Global.System.Data.DataColumn
        
        Private columnAircraftIsDeluxe As Global.System.Data.DataColumn
        
        Private columnAircraftFSVersion As Global.System.Data.DataColumn
        
        Private columnAircraftRetractable As Global.System.Data.DataColumn
        
        Private columnAircraftSize As Global.System.Data.DataColumn
        
        Private columnAircraftImage As Global.System.Data.DataColumn
        
        Private columnAircraftMaxPax As Global.System.Data.DataColumn
        
        Private columnAircraftNumEngines As Global.System.Data.DataColumn
        
        Private columnAircraftIsDefault1 As Global.System.Data.DataColumn
        
        Private columnAircraftIsDeluxe1 As Global.System.Data.DataColumn
        
        Private columnAircraftRetractable1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Aircraft"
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
        Public ReadOnly Property AircraftIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAircraftId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AircraftTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAircraftTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AircraftManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAircraftManufacturer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AircraftTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAircraftType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AircraftUIVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAircraftUIVar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AircraftCruiseSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAircraftCruiseSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AircraftFlapDamageSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAircraftFlapDamageSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AircraftGearDamageSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAircraftGearDamageSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AircraftMaxWeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAircraftMaxWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AircraftEmptyWeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAircraftEmptyWeight
            End Get
        End Property
        
    End Class
    
End Class
