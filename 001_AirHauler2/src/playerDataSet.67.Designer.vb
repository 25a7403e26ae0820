Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("playerDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAI_Detail As AI_DetailDataTable
    
    Private tableAI_Job As AI_JobDataTable
    
    Private tableAI_Task As AI_TaskDataTable
    
    Private tableAI_Type As AI_TypeDataTable
    
    Private tableAvailEmp As AvailEmpDataTable
    
    Private tableBase As BaseDataTable
    
    Private tableBaseStock As BaseStockDataTable
    
    Private tableCargoJobs As CargoJobsDataTable
    
    Private tableCargoType As CargoTypeDataTable
    
    Private tableCompany As CompanyDataTable
    
    Private tableCompanyLedger As CompanyLedgerDataTable
    
    Private tableCrew As CrewDataTable
    
    Private tableEmp As EmpDataTable
    
    Private tableFleet As FleetDataTable
    
    Private tableFleetCargo As FleetCargoDataTable
    
    Private tableL_AIAction As L_AIActionDataTable
    
    Private tableL_Nominal As L_NominalDataTable
    
    Private tableL_Rank As L_RankDataTable
    
    Private tableMission As MissionDataTable
    
    Private tableMissionPax As MissionPaxDataTable
    
    Private tableMissionWaypoint As MissionWaypointDataTable
    
    Private tablePilot As PilotDataTable
    
    Private tablePilotAward As PilotAwardDataTable
    
    Private tablePlayer As PlayerDataTable
    
    Private tableRoute As RouteDataTable
    
    Private tableRouteRes As RouteResDataTable
    
    Private tableRouteSector As RouteSectorDataTable
    
    Private tablesqlite_sequence As sqlite_sequenceDataTable
    
    Private tableAILog As AILogDataTable
    
    Private tableRoutePilot As RoutePilotDataTable
    
    Private tablePilotTypeRating As PilotTypeRatingDataTable
    
    Private tableEnv As EnvDataTable
    
    Private tableFactoryQueue As FactoryQueueDataTable
    
    Private tableFactoryStock As FactoryStockDataTable
    
    Private tableCargoPriceRegion As CargoPriceRegionDataTable
    
    Private tableBaseCargo As BaseCargoDataTable
    
    Private tableAccHistory As AccHistoryDataTable
    
    Private tableEmployer As EmployerDataTable
    
    Private tableEmployerType As EmployerTypeDataTable
    
    Private tableRouteLog As RouteLogDataTable
    
    Private tableAirportJobsComplete As AirportJobsCompleteDataTable
    
    Private tableNPC As NPCDataTable
    
    Private tableNPCRepLog As NPCRepLogDataTable
    
    Private tableLoan As LoanDataTable
    
    Private tableFleet1 As Fleet1DataTable
    
    Private tableMission1 As Mission1DataTable
    
    Private tablePaxRoute As PaxRouteDataTable
    
    Private tableStock As StockDataTable
    
    Private tableCompanyLedger1 As CompanyLedger1DataTable
    
    Private tableCrewTR As CrewTRDataTable
    
    Private tableDealer As DealerDataTable
    
    Private tableFactory As FactoryDataTable
    
    Private tableFleet2 As Fleet2DataTable
    
    Private tableMission2 As Mission2DataTable
    
    Private tablePersonalLedger As PersonalLedgerDataTable
    
    Private tablePersonalAccHistory As PersonalAccHistoryDataTable
    
    Private tableRepLog As RepLogDataTable
    
    Private tableSectorResult As SectorResultDataTable
    
    Private tablePilotLog As PilotLogDataTable
    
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AI_Detail")) Is Nothing) Then
                MyBase.Tables.Add(New AI_DetailDataTable(ds.Tables("AI_Detail")))
            End If
            If (Not (ds.Tables("AI_Job")) Is Nothing) Then
                MyBase.Tables.Add(New AI_JobDataTable(ds.Tables("AI_Job")))
            End If
            If (Not (ds.Tables("AI_Task")) Is Nothing) Then
                MyBase.Tables.Add(New AI_TaskDataTable(ds.Tables("AI_Task")))
            End If
            If (Not (ds.Tables("AI_Type")) Is Nothing) Then
                MyBase.Tables.Add(New AI_TypeDataTable(ds.Tables("AI_Type")))
            End If
            If (Not (ds.Tables("AvailEmp")) Is Nothing) Then
                MyBase.Tables.Add(New AvailEmpDataTable(ds.Tables("AvailEmp")))
            End If
            If (Not (ds.Tables("Base")) Is Nothing) Then
                MyBase.Tables.Add(New BaseDataTable(ds.Tables("Base")))
            End If
            If (Not (ds.Tables("BaseStock")) Is Nothing) Then
                MyBase.Tables.Add(New BaseStockDataTable(ds.Tables("BaseStock")))
            End If
            If (Not (ds.Tables("CargoJobs")) Is Nothing) Then
                MyBase.Tables.Add(New CargoJobsDataTable(ds.Tables("CargoJobs")))
            End If
            If (Not (ds.Tables("CargoType")) Is Nothing) Then
                MyBase.Tables.Add(New CargoTypeDataTable(ds.Tables("CargoType")))
            End If
            If (Not (ds.Tables("Company")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDataTable(ds.Tables("Company")))
            End If
            If (Not (ds.Tables("CompanyLedger")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyLedgerDataTable(ds.Tables("CompanyLedger")))
            End If
            If (Not (ds.Tables("Crew")) Is Nothing) Then
                MyBase.Tables.Add(New CrewDataTable(ds.Tables("Crew")))
            End If
            If (Not (ds.Tables("Emp")) Is Nothing) Then
                MyBase.Tables.Add(New EmpDataTable(ds.Tables("Emp")))
            End If
            If (Not (ds.Tables("Fleet")) Is Nothing) Then
                MyBase.Tables.Add(New FleetDataTable(ds.Tables("Fleet")))
            End If
            If (Not (ds.Tables("FleetCargo")) Is Nothing) Then
                MyBase.Tables.Add(New FleetCargoDataTable(ds.Tables("FleetCargo")))
            End If
            If (Not (ds.Tables("L_AIAction")) Is Nothing) Then
                MyBase.Tables.Add(New L_AIActionDataTable(ds.Tables("L_AIAction")))
            End If
            If (Not (ds.Tables("L_Nominal")) Is Nothing) Then
                MyBase.Tables.Add(New L_NominalDataTable(ds.Tables("L_Nominal")))
            End If
            If (Not (ds.Tables("L_Rank")) Is Nothing) Then
                MyBase.Tables.Add(New L_RankDataTable(ds.Tables("L_Rank")))
            End If
            If (Not (ds.Tables("Mission")) Is Nothing) Then
                MyBase.Tables.Add(New MissionDataTable(ds.Tables("Mission")))
            End If
            If (Not (ds.Tables("MissionPax")) Is Nothing) Then
                MyBase.Tables.Add(New MissionPaxDataTable(ds.Tables("MissionPax")))
            End If
            If (Not (ds.Tables("MissionWaypoint")) Is Nothing) Then
                MyBase.Tables.Add(New MissionWaypointDataTable(ds.Tables("MissionWaypoint")))
            End If
            If (Not (ds.Tables("Pilot")) Is Nothing) Then
                MyBase.Tables.Add(New PilotDataTable(ds.Tables("Pilot")))
            End If
            If (Not (ds.Tables("PilotAward")) Is Nothing) Then
                MyBase.Tables.Add(New PilotAwardDataTable(ds.Tables("PilotAward")))
            End If
            If (Not (ds.Tables("Player")) Is Nothing) Then
                MyBase.Tables.Add(New PlayerDataTable(ds.Tables("Player")))
            End If
            If (Not (ds.Tables("Route")) Is Nothing) Then
                MyBase.Tables.Add(New RouteDataTable(ds.Tables("Route")))
            End If
            If (Not (ds.Tables("RouteRes")) Is Nothing) Then
                MyBase.Tables.Add(New RouteResDataTable(ds.Tables("RouteRes")))
            End If
            If (Not (ds.Tables("RouteSector")) Is Nothing) Then
                MyBase.Tables.Add(New RouteSectorDataTable(ds.Tables("RouteSector")))
            End If
            If (Not (ds.Tables("sqlite_sequence")) Is Nothing) Then
                MyBase.Tables.Add(New sqlite_sequenceDataTable(ds.Tables("sqlite_sequence")))
            End If
            If (Not (ds.Tables("AILog")) Is Nothing) Then
                MyBase.Tables.Add(New AILogDataTable(ds.Tables("AILog")))
            End If
            If (Not (ds.Tables("RoutePilot")) Is Nothing) Then
                MyBase.Tables.Add(New RoutePilotDataTable(ds.Tables("RoutePilot")))
            End If
            If (Not (ds.Tables("PilotTypeRating")) Is Nothing) Then
                MyBase.Tables.Add(New PilotTypeRatingDataTable(ds.Tables("PilotTypeRating")))
            End If
            If (Not (ds.Tables("Env")) Is Nothing) Then
                MyBase.Tables.Add(New EnvDataTable(ds.Tables("Env")))
            End If
            If (Not (ds.Tables("FactoryQueue")) Is Nothing) Then
                MyBase.Tables.Add(New FactoryQueueDataTable(ds.Tables("FactoryQueue")))
            End If
            If (Not (ds.Tables("FactoryStock")) Is Nothing) Then
                MyBase.Tables.Add(New FactoryStockDataTable(ds.Tables("FactoryStock")))
            End If
            If (Not (ds.Tables("CargoPriceRegion")) Is Nothing) Then
                MyBase.Tables.Add(New CargoPriceRegionDataTable(ds.Tables("CargoPriceRegion")))
            End If
            If (Not (ds.Tables("BaseCargo")) Is Nothing) Then
                MyBase.Tables.Add(New BaseCargoDataTable(ds.Tables("BaseCargo")))
            End If
            If (Not (ds.Tables("AccHistory")) Is Nothing) Then
                MyBase.Tables.Add(New AccHistoryDataTable(ds.Tables("AccHistory")))
            End If
            If (Not (ds.Tables("Employer")) Is Nothing) Then
                MyBase.Tables.Add(New EmployerDataTable(ds.Tables("Employer")))
            End If
            If (Not (ds.Tables("EmployerType")) Is Nothing) Then
                MyBase.Tables.Add(New EmployerTypeDataTable(ds.Tables("EmployerType")))
            End If
            If (Not (ds.Tables("RouteLog")) Is Nothing) Then
                MyBase.Tables.Add(New RouteLogDataTable(ds.Tables("RouteLog")))
            End If
            If (Not (ds.Tables("AirportJobsComplete")) Is Nothing) Then
                MyBase.Tables.Add(New AirportJobsCompleteDataTable(ds.Tables("AirportJobsComplete")))
            End If
            If (Not (ds.Tables("NPC")) Is Nothing) Then
                MyBase.Tables.Add(New NPCDataTable(ds.Tables("NPC")))
            End If
            If (Not (ds.Tables("NPCRepLog")) Is Nothing) Then
                MyBase.Tables.Add(New NPCRepLogDataTable(ds.Tables("NPCRepLog")))
            End If
            If (Not (ds.Tables("Loan")) Is Nothing) Then
                MyBase.Tables.Add(New LoanDataTable(ds.Tables("Loan")))
            End If
            If (Not (ds.Tables("Fleet1")) Is Nothing) Then
                MyBase.Tables.Add(New Fleet1DataTable(ds.Tables("Fleet1")))
            End If
            If (Not (ds.Tables("Mission1")) Is Nothing) Then
                MyBase.Tables.Add(New Mission1DataTable(ds.Tables("Mission1")))
            End If
            If (Not (ds.Tables("PaxRoute")) Is Nothing) Then
                MyBase.Tables.Add(New PaxRouteDataTable(ds.Tables("PaxRoute")))
            End If
            If (Not (ds.Tables("Stock")) Is Nothing) Then
                MyBase.Tables.Add(New StockDataTable(ds.Tables("Stock")))
            End If
            If (Not (ds.Tables("CompanyLedger1")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyLedger1DataTable(ds.Tables("CompanyLedger1")))
            End If
            If (Not (ds.Tables("CrewTR")) Is Nothing) Then
                MyBase.Tables.Add(New CrewTRDataTable(ds.Tables("CrewTR")))
            End If
            If (Not (ds.Tables("Dealer")) Is Nothing) Then
                MyBase.Tables.Add(New DealerDataTable(ds.Tables("Dealer")))
            End If
            If (Not (ds.Tables("Factory")) Is Nothing) Then
                MyBase.Tables.Add(New FactoryDataTable(ds.Tables("Factory")))
            End If
            If (Not (ds.Tables("Fleet2")) Is Nothing) Then
                MyBase.Tables.Add(New Fleet2DataTable(ds.Tables("Fleet2")))
            End If
            If (Not (ds.Tables("Mission2")) Is Nothing) Then
                MyBase.Tables.Add(New Mission2DataTable(ds.Tables("Mission2")))
            End If
            If (Not (ds.Tables("PersonalLedger")) Is Nothing) Then
                MyBase.Tables.Add(New PersonalLedgerDataTable(ds.Tables("PersonalLedger")))
            End If
            If (Not (ds.Tables("PersonalAccHistory")) Is Nothing) Then
                MyBase.Tables.Add(New PersonalAccHistoryDataTable(ds.Tables("PersonalAccHistory")))
            End If
            If (Not (ds.Tables("RepLog")) Is Nothing) Then
                MyBase.Tables.Add(New RepLogDataTable(ds.Tables("RepLog")))
            End If
            If (Not (ds.Tables("SectorResult")) Is Nothing) Then
                MyBase.Tables.Add(New SectorResultDataTable(ds.Tables("SectorResult")))
            End If
            If (Not (ds.Tables("PilotLog")) Is Nothing) Then
                MyBase.Tables.Add(New PilotLogDataTable(ds.Tables("PilotLog")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AI_Detail() As AI_DetailDataTable
        Get
            Return Me.tableAI_Detail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AI_Job() As AI_JobDataTable
        Get
            Return Me.tableAI_Job
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AI_Task() As AI_TaskDataTable
        Get
            Return Me.tableAI_Task
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AI_Type() As AI_TypeDataTable
        Get
            Return Me.tableAI_Type
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AvailEmp() As AvailEmpDataTable
        Get
            Return Me.tableAvailEmp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Base() As BaseDataTable
        Get
            Return Me.tableBase
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BaseStock() As BaseStockDataTable
        Get
            Return Me.tableBaseStock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CargoJobs() As CargoJobsDataTable
        Get
            Return Me.tableCargoJobs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CargoType() As CargoTypeDataTable
        Get
            Return Me.tableCargoType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Company() As CompanyDataTable
        Get
            Return Me.tableCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompanyLedger() As CompanyLedgerDataTable
        Get
            Return Me.tableCompanyLedger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Crew() As CrewDataTable
        Get
            Return Me.tableCrew
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Emp() As EmpDataTable
        Get
            Return Me.tableEmp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fleet() As FleetDataTable
        Get
            Return Me.tableFleet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FleetCargo() As FleetCargoDataTable
        Get
            Return Me.tableFleetCargo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property L_AIAction() As L_AIActionDataTable
        Get
            Return Me.tableL_AIAction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property L_Nominal() As L_NominalDataTable
        Get
            Return Me.tableL_Nominal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property L_Rank() As L_RankDataTable
        Get
            Return Me.tableL_Rank
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mission() As MissionDataTable
        Get
            Return Me.tableMission
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MissionPax() As MissionPaxDataTable
        Get
            Return Me.tableMissionPax
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MissionWaypoint() As MissionWaypointDataTable
        Get
            Return Me.tableMissionWaypoint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pilot() As PilotDataTable
        Get
            Return Me.tablePilot
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PilotAward() As PilotAwardDataTable
        Get
            Return Me.tablePilotAward
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Player() As PlayerDataTable
        Get
            Return Me.tablePlayer
        End Get
    End Property
    
End Class
