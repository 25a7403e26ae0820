Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("StaticDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class StaticDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAircraft As AircraftDataTable
    
    Private tableAirport As AirportDataTable
    
    Private tableAirportPrices As AirportPricesDataTable
    
    Private tableCargoType As CargoTypeDataTable
    
    Private tablecities As citiesDataTable
    
    Private tableDangerCountry As DangerCountryDataTable
    
    Private tableDBVer As DBVerDataTable
    
    Private tableGate As GateDataTable
    
    Private tableNames As NamesDataTable
    
    Private tableRunway As RunwayDataTable
    
    Private tablesqlite_sequence As sqlite_sequenceDataTable
    
    Private tablet1 As t1DataTable
    
    Private tableAircraft_Cargo As Aircraft_CargoDataTable
    
    Private tableAircraft_Fuel As Aircraft_FuelDataTable
    
    Private tablenavaids As navaidsDataTable
    
    Private tableQuest As QuestDataTable
    
    Private tableQuestAdditional As QuestAdditionalDataTable
    
    Private tablesqlite_stat1 As sqlite_stat1DataTable
    
    Private tableForSale As ForSaleDataTable
    
    Private tableStockCodes As StockCodesDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Aircraft() As AircraftDataTable
        Get
            Return Me.tableAircraft
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Airport() As AirportDataTable
        Get
            Return Me.tableAirport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As StaticDataSet = CType(MyBase.Clone,StaticDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Aircraft")) Is Nothing) Then
                MyBase.Tables.Add(New AircraftDataTable(ds.Tables("Aircraft")))
            End If
            If (Not (ds.Tables("Airport")) Is Nothing) Then
                MyBase.Tables.Add(New AirportDataTable(ds.Tables("Airport")))
            End If
            If (Not (ds.Tables("AirportPrices")) Is Nothing) Then
                MyBase.Tables.Add(New AirportPricesDataTable(ds.Tables("AirportPrices")))
            End If
            If (Not (ds.Tables("CargoType")) Is Nothing) Then
                MyBase.Tables.Add(New CargoTypeDataTable(ds.Tables("CargoType")))
            End If
            If (Not (ds.Tables("cities")) Is Nothing) Then
                MyBase.Tables.Add(New citiesDataTable(ds.Tables("cities")))
            End If
            If (Not (ds.Tables("DangerCountry")) Is Nothing) Then
                MyBase.Tables.Add(New DangerCountryDataTable(ds.Tables("DangerCountry")))
            End If
            If (Not (ds.Tables("DBVer")) Is Nothing) Then
                MyBase.Tables.Add(New DBVerDataTable(ds.Tables("DBVer")))
            End If
            If (Not (ds.Tables("Gate")) Is Nothing) Then
                MyBase.Tables.Add(New GateDataTable(ds.Tables("Gate")))
            End If
            If (Not (ds.Tables("Names")) Is Nothing) Then
                MyBase.Tables.Add(New NamesDataTable(ds.Tables("Names")))
            End If
            If (Not (ds.Tables("Runway")) Is Nothing) Then
                MyBase.Tables.Add(New RunwayDataTable(ds.Tables("Runway")))
            End If
            If (Not (ds.Tables("sqlite_sequence")) Is Nothing) Then
                MyBase.Tables.Add(New sqlite_sequenceDataTable(ds.Tables("sqlite_sequence")))
            End If
            If (Not (ds.Tables("t1")) Is Nothing) Then
                MyBase.Tables.Add(New t1DataTable(ds.Tables("t1")))
            End If
            If (Not (ds.Tables("Aircraft_Cargo")) Is Nothing) Then
                MyBase.Tables.Add(New Aircraft_CargoDataTable(ds.Tables("Aircraft_Cargo")))
            End If
            If (Not (ds.Tables("Aircraft_Fuel")) Is Nothing) Then
                MyBase.Tables.Add(New Aircraft_FuelDataTable(ds.Tables("Aircraft_Fuel")))
            End If
            If (Not (ds.Tables("navaids")) Is Nothing) Then
                MyBase.Tables.Add(New navaidsDataTable(ds.Tables("navaids")))
            End If
            If (Not (ds.Tables("Quest")) Is Nothing) Then
                MyBase.Tables.Add(New QuestDataTable(ds.Tables("Quest")))
            End If
            If (Not (ds.Tables("QuestAdditional")) Is Nothing) Then
                MyBase.Tables.Add(New QuestAdditionalDataTable(ds.Tables("QuestAdditional")))
            End If
            If (Not (ds.Tables("sqlite_stat1")) Is Nothing) Then
                MyBase.Tables.Add(New sqlite_stat1DataTable(ds.Tables("sqlite_stat1")))
            End If
            If (Not (ds.Tables("ForSale")) Is Nothing) Then
                MyBase.Tables.Add(New ForSaleDataTable(ds.Tables("ForSale")))
            End If
            If (Not (ds.Tables("StockCodes")) Is Nothing) Then
                MyBase.Tables.Add(New StockCodesDataTable(ds.Tables("StockCodes")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
