Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AI_DetailRowChangeEventHandler(ByVal sender As Object, ByVal e As AI_DetailRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AI_JobRowChangeEventHandler(ByVal sender As Object, ByVal e As AI_JobRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AI_TaskRowChangeEventHandler(ByVal sender As Object, ByVal e As AI_TaskRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AI_TypeRowChangeEventHandler(ByVal sender As Object, ByVal e As AI_TypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AvailEmpRowChangeEventHandler(ByVal sender As Object, ByVal e As AvailEmpRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub BaseRowChangeEventHandler(ByVal sender As Object, ByVal e As BaseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub BaseStockRowChangeEventHandler(ByVal sender As Object, ByVal e As BaseStockRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CargoJobsRowChangeEventHandler(ByVal sender As Object, ByVal e As CargoJobsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CargoTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As CargoTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As CompanyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CompanyLedgerRowChangeEventHandler(ByVal sender As Object, ByVal e As CompanyLedgerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CrewRowChangeEventHandler(ByVal sender As Object, ByVal e As CrewRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EmpRowChangeEventHandler(ByVal sender As Object, ByVal e As EmpRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FleetRowChangeEventHandler(ByVal sender As Object, ByVal e As FleetRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FleetCargoRowChangeEventHandler(ByVal sender As Object, ByVal e As FleetCargoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub L_AIActionRowChangeEventHandler(ByVal sender As Object, ByVal e As L_AIActionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub L_NominalRowChangeEventHandler(ByVal sender As Object, ByVal e As L_NominalRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub L_RankRowChangeEventHandler(ByVal sender As Object, ByVal e As L_RankRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MissionRowChangeEventHandler(ByVal sender As Object, ByVal e As MissionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MissionPaxRowChangeEventHandler(ByVal sender As Object, ByVal e As MissionPaxRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MissionWaypointRowChangeEventHandler(ByVal sender As Object, ByVal e As MissionWaypointRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PilotRowChangeEventHandler(ByVal sender As Object, ByVal e As PilotRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PilotAwardRowChangeEventHandler(ByVal sender As Object, ByVal e As PilotAwardRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PlayerRowChangeEventHandler(ByVal sender As Object, ByVal e As PlayerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RouteRowChangeEventHandler(ByVal sender As Object, ByVal e As RouteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RouteResRowChangeEventHandler(ByVal sender As Object, ByVal e As RouteResRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RouteSectorRowChangeEventHandler(ByVal sender As Object, ByVal e As RouteSectorRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub sqlite_sequenceRowChangeEventHandler(ByVal sender As Object, ByVal e As sqlite_sequenceRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AILogRowChangeEventHandler(ByVal sender As Object, ByVal e As AILogRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RoutePilotRowChangeEventHandler(ByVal sender As Object, ByVal e As RoutePilotRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PilotTypeRatingRowChangeEventHandler(ByVal sender As Object, ByVal e As PilotTypeRatingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EnvRowChangeEventHandler(ByVal sender As Object, ByVal e As EnvRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FactoryQueueRowChangeEventHandler(ByVal sender As Object, ByVal e As FactoryQueueRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FactoryStockRowChangeEventHandler(ByVal sender As Object, ByVal e As FactoryStockRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CargoPriceRegionRowChangeEventHandler(ByVal sender As Object, ByVal e As CargoPriceRegionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub BaseCargoRowChangeEventHandler(ByVal sender As Object, ByVal e As BaseCargoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As AccHistoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EmployerRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EmployerTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployerTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RouteLogRowChangeEventHandler(ByVal sender As Object, ByVal e As RouteLogRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AirportJobsCompleteRowChangeEventHandler(ByVal sender As Object, ByVal e As AirportJobsCompleteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub NPCRowChangeEventHandler(ByVal sender As Object, ByVal e As NPCRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub NPCRepLogRowChangeEventHandler(ByVal sender As Object, ByVal e As NPCRepLogRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LoanRowChangeEventHandler(ByVal sender As Object, ByVal e As LoanRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Fleet1RowChangeEventHandler(ByVal sender As Object, ByVal e As Fleet1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Mission1RowChangeEventHandler(ByVal sender As Object, ByVal e As Mission1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PaxRouteRowChangeEventHandler(ByVal sender As Object, ByVal e As PaxRouteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub StockRowChangeEventHandler(ByVal sender As Object, ByVal e As StockRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CompanyLedger1RowChangeEventHandler(ByVal sender As Object, ByVal e As CompanyLedger1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CrewTRRowChangeEventHandler(ByVal sender As Object, ByVal e As CrewTRRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DealerRowChangeEventHandler(ByVal sender As Object, ByVal e As DealerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FactoryRowChangeEventHandler(ByVal sender As Object, ByVal e As FactoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Fleet2RowChangeEventHandler(ByVal sender As Object, ByVal e As Fleet2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Mission2RowChangeEventHandler(ByVal sender As Object, ByVal e As Mission2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PersonalLedgerRowChangeEventHandler(ByVal sender As Object, ByVal e As PersonalLedgerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PersonalAccHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As PersonalAccHistoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RepLogRowChangeEventHandler(ByVal sender As Object, ByVal e As RepLogRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SectorResultRowChangeEventHandler(ByVal sender As Object, ByVal e As SectorResultRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PilotLogRowChangeEventHandler(ByVal sender As Object, ByVal e As PilotLogRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AI_DetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of AI_DetailRow)
        
        Private columnAI_id As Global.System.Data.DataColumn
        
        Private columnAI_Pilot As Global.System.Data.DataColumn
        
        Private columnAI_Fleet As Global.System.Data.DataColumn
        
        Private columnAI_From As Global.System.Data.DataColumn
        
        Private columnAI_To As Global.System.Data.DataColumn
        
        Private columnAI_Type As Global.System.Data.DataColumn
        
        Private columnAI_Value As Global.System.Data.DataColumn
        
        Private columnAI_JobId As Global.System.Data.DataColumn
        
        Private columnAI_Desc As Global.System.Data.DataColumn
        
        Private columnAI_ETD As Global.System.Data.DataColumn
        
        Private columnAI_ETA As Global.System.Data.DataColumn
        
        Private columnAI_LandingFee As Global.System.Data.DataColumn
        
        Private columnAI_FuelCost As Global.System.Data.DataColumn
        
        Private columnAI_OtherFee As Global.System.Data.DataColumn
        
        Private columnAI_Completed As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AI_Detail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
