Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAI_Detail = CType(MyBase.Tables("AI_Detail"),AI_DetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAI_Detail) Is Nothing) Then
                Me.tableAI_Detail.InitVars
            End If
        End If
        Me.tableAI_Job = CType(MyBase.Tables("AI_Job"),AI_JobDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAI_Job) Is Nothing) Then
                Me.tableAI_Job.InitVars
            End If
        End If
        Me.tableAI_Task = CType(MyBase.Tables("AI_Task"),AI_TaskDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAI_Task) Is Nothing) Then
                Me.tableAI_Task.InitVars
            End If
        End If
        Me.tableAI_Type = CType(MyBase.Tables("AI_Type"),AI_TypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAI_Type) Is Nothing) Then
                Me.tableAI_Type.InitVars
            End If
        End If
        Me.tableAvailEmp = CType(MyBase.Tables("AvailEmp"),AvailEmpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAvailEmp) Is Nothing) Then
                Me.tableAvailEmp.InitVars
            End If
        End If
        Me.tableBase = CType(MyBase.Tables("Base"),BaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBase) Is Nothing) Then
                Me.tableBase.InitVars
            End If
        End If
        Me.tableBaseStock = CType(MyBase.Tables("BaseStock"),BaseStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBaseStock) Is Nothing) Then
                Me.tableBaseStock.InitVars
            End If
        End If
        Me.tableCargoJobs = CType(MyBase.Tables("CargoJobs"),CargoJobsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCargoJobs) Is Nothing) Then
                Me.tableCargoJobs.InitVars
            End If
        End If
        Me.tableCargoType = CType(MyBase.Tables("CargoType"),CargoTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCargoType) Is Nothing) Then
                Me.tableCargoType.InitVars
            End If
        End If
        Me.tableCompany = CType(MyBase.Tables("Company"),CompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompany) Is Nothing) Then
                Me.tableCompany.InitVars
            End If
        End If
        Me.tableCompanyLedger = CType(MyBase.Tables("CompanyLedger"),CompanyLedgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompanyLedger) Is Nothing) Then
                Me.tableCompanyLedger.InitVars
            End If
        End If
        Me.tableCrew = CType(MyBase.Tables("Crew"),CrewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCrew) Is Nothing) Then
                Me.tableCrew.InitVars
            End If
        End If
        Me.tableEmp = CType(MyBase.Tables("Emp"),EmpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmp) Is Nothing) Then
                Me.tableEmp.InitVars
            End If
        End If
        Me.tableFleet = CType(MyBase.Tables("Fleet"),FleetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFleet) Is Nothing) Then
                Me.tableFleet.InitVars
            End If
        End If
        Me.tableFleetCargo = CType(MyBase.Tables("FleetCargo"),FleetCargoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFleetCargo) Is Nothing) Then
                Me.tableFleetCargo.InitVars
            End If
        End If
        Me.tableL_AIAction = CType(MyBase.Tables("L_AIAction"),L_AIActionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableL_AIAction) Is Nothing) Then
                Me.tableL_AIAction.InitVars
            End If
        End If
        Me.tableL_Nominal = CType(MyBase.Tables("L_Nominal"),L_NominalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableL_Nominal) Is Nothing) Then
                Me.tableL_Nominal.InitVars
            End If
        End If
        Me.tableL_Rank = CType(MyBase.Tables("L_Rank"),L_RankDataTable)
        If (initTable = true) Then
            If (Not (Me.tableL_Rank) Is Nothing) Then
                Me.tableL_Rank.InitVars
            End If
        End If
        Me.tableMission = CType(MyBase.Tables("Mission"),MissionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMission) Is Nothing) Then
                Me.tableMission.InitVars
            End If
        End If
        Me.tableMissionPax = CType(MyBase.Tables("MissionPax"),MissionPaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMissionPax) Is Nothing) Then
                Me.tableMissionPax.InitVars
            End If
        End If
        Me.tableMissionWaypoint = CType(MyBase.Tables("MissionWaypoint"),MissionWaypointDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMissionWaypoint) Is Nothing) Then
                Me.tableMissionWaypoint.InitVars
            End If
        End If
        Me.tablePilot = CType(MyBase.Tables("Pilot"),PilotDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePilot) Is Nothing) Then
                Me.tablePilot.InitVars
            End If
        End If
        Me.tablePilotAward = CType(MyBase.Tables("PilotAward"),PilotAwardDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePilotAward) Is Nothing) Then
                Me.tablePilotAward.InitVars
            End If
        End If
        Me.tablePlayer = CType(MyBase.Tables("Player"),PlayerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlayer) Is Nothing) Then
                Me.tablePlayer.InitVars
            End If
        End If
        Me.tableRoute = CType(MyBase.Tables("Route"),RouteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRoute) Is Nothing) Then
                Me.tableRoute.InitVars
            End If
        End If
        Me.tableRouteRes = CType(MyBase.Tables("RouteRes"),RouteResDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRouteRes) Is Nothing) Then
                Me.tableRouteRes.InitVars
            End If
        End If
        Me.tableRouteSector = CType(MyBase.Tables("RouteSector"),RouteSectorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRouteSector) Is Nothing) Then
                Me.tableRouteSector.InitVars
            End If
        End If
        Me.tablesqlite_sequence = CType(MyBase.Tables("sqlite_sequence"),sqlite_sequenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesqlite_sequence) Is Nothing) Then
                Me.tablesqlite_sequence.InitVars
            End If
        End If
        Me.tableAILog = CType(MyBase.Tables("AILog"),AILogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAILog) Is Nothing) Then
                Me.tableAILog.InitVars
            End If
        End If
        Me.tableRoutePilot = CType(MyBase.Tables("RoutePilot"),RoutePilotDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRoutePilot) Is Nothing) Then
                Me.tableRoutePilot.InitVars
            End If
        End If
        Me.tablePilotTypeRating = CType(MyBase.Tables("PilotTypeRating"),PilotTypeRatingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePilotTypeRating) Is Nothing) Then
                Me.tablePilotTypeRating.InitVars
            End If
        End If
        Me.tableEnv = CType(MyBase.Tables("Env"),EnvDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEnv) Is Nothing) Then
                Me.tableEnv.InitVars
            End If
        End If
        Me.tableFactoryQueue = CType(MyBase.Tables("FactoryQueue"),FactoryQueueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFactoryQueue) Is Nothing) Then
                Me.tableFactoryQueue.InitVars
            End If
        End If
        Me.tableFactoryStock = CType(MyBase.Tables("FactoryStock"),FactoryStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFactoryStock) Is Nothing) Then
                Me.tableFactoryStock.InitVars
            End If
        End If
        Me.tableCargoPriceRegion = CType(MyBase.Tables("CargoPriceRegion"),CargoPriceRegionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCargoPriceRegion) Is Nothing) Then
                Me.tableCargoPriceRegion.InitVars
            End If
        End If
        Me.tableBaseCargo = CType(MyBase.Tables("BaseCargo"),BaseCargoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBaseCargo) Is Nothing) Then
                Me.tableBaseCargo.InitVars
            End If
        End If
        Me.tableAccHistory = CType(MyBase.Tables("AccHistory"),AccHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccHistory) Is Nothing) Then
                Me.tableAccHistory.InitVars
            End If
        End If
        Me.tableEmployer = CType(MyBase.Tables("Employer"),EmployerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployer) Is Nothing) Then
                Me.tableEmployer.InitVars
            End If
        End If
        Me.tableEmployerType = CType(MyBase.Tables("EmployerType"),EmployerTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployerType) Is Nothing) Then
                Me.tableEmployerType.InitVars
            End If
        End If
        Me.tableRouteLog = CType(MyBase.Tables("RouteLog"),RouteLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRouteLog) Is Nothing) Then
                Me.tableRouteLog.InitVars
            End If
        End If
        Me.tableAirportJobsComplete = CType(MyBase.Tables("AirportJobsComplete"),AirportJobsCompleteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAirportJobsComplete) Is Nothing) Then
                Me.tableAirportJobsComplete.InitVars
            End If
        End If
        Me.tableNPC = CType(MyBase.Tables("NPC"),NPCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNPC) Is Nothing) Then
                Me.tableNPC.InitVars
            End If
        End If
        Me.tableNPCRepLog = CType(MyBase.Tables("NPCRepLog"),NPCRepLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNPCRepLog) Is Nothing) Then
                Me.tableNPCRepLog.InitVars
            End If
        End If
        Me.tableLoan = CType(MyBase.Tables("Loan"),LoanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLoan) Is Nothing) Then
                Me.tableLoan.InitVars
            End If
        End If
        Me.tableFleet1 = CType(MyBase.Tables("Fleet1"),Fleet1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableFleet1) Is Nothing) Then
                Me.tableFleet1.InitVars
            End If
        End If
        Me.tableMission1 = CType(MyBase.Tables("Mission1"),Mission1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMission1) Is Nothing) Then
                Me.tableMission1.InitVars
            End If
        End If
        Me.tablePaxRoute = CType(MyBase.Tables("PaxRoute"),PaxRouteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePaxRoute) Is Nothing) Then
                Me.tablePaxRoute.InitVars
            End If
        End If
        Me.tableStock = CType(MyBase.Tables("Stock"),StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStock) Is Nothing) Then
                Me.tableStock.InitVars
            End If
        End If
        Me.tableCompanyLedger1 = CType(MyBase.Tables("CompanyLedger1"),CompanyLedger1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompanyLedger1) Is Nothing) Then
                Me.tableCompanyLedger1.InitVars
            End If
        End If
        Me.tableCrewTR = CType(MyBase.Tables("CrewTR"),CrewTRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCrewTR) Is Nothing) Then
                Me.tableCrewTR.InitVars
            End If
        End If
        Me.tableDealer = CType(MyBase.Tables("Dealer"),DealerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDealer) Is Nothing) Then
                Me.tableDealer.InitVars
            End If
        End If
        Me.tableFactory = CType(MyBase.Tables("Factory"),FactoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFactory) Is Nothing) Then
                Me.tableFactory.InitVars
            End If
        End If
        Me.tableFleet2 = CType(MyBase.Tables("Fleet2"),Fleet2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableFleet2) Is Nothing) Then
                Me.tableFleet2.InitVars
            End If
        End If
        Me.tableMission2 = CType(MyBase.Tables("Mission2"),Mission2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMission2) Is Nothing) Then
                Me.tableMission2.InitVars
            End If
        End If
        Me.tablePersonalLedger = CType(MyBase.Tables("PersonalLedger"),PersonalLedgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePersonalLedger) Is Nothing) Then
                Me.tablePersonalLedger.InitVars
            End If
        End If
        Me.tablePersonalAccHistory = CType(MyBase.Tables("PersonalAccHistory"),PersonalAccHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePersonalAccHistory) Is Nothing) Then
                Me.tablePersonalAccHistory.InitVars
            End If
        End If
        Me.tableRepLog = CType(MyBase.Tables("RepLog"),RepLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepLog) Is Nothing) Then
                Me.tableRepLog.InitVars
            End If
        End If
        Me.tableSectorResult = CType(MyBase.Tables("SectorResult"),SectorResultDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSectorResult) Is Nothing) Then
                Me.tableSectorResult.InitVars
            End If
        End If
        Me.tablePilotLog = CType(MyBase.Tables("PilotLog"),PilotLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePilotLog) Is Nothing) Then
                Me.tablePilotLog.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "playerDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/playerDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAI_Detail = New AI_DetailDataTable()
        MyBase.Tables.Add(Me.tableAI_Detail)
        Me.tableAI_Job = New AI_JobDataTable()
        MyBase.Tables.Add(Me.tableAI_Job)
        Me.tableAI_Task = New AI_TaskDataTable()
        MyBase.Tables.Add(Me.tableAI_Task)
        Me.tableAI_Type = New AI_TypeDataTable()
        MyBase.Tables.Add(Me.tableAI_Type)
        Me.tableAvailEmp = New AvailEmpDataTable()
        MyBase.Tables.Add(Me.tableAvailEmp)
        Me.tableBase = New BaseDataTable()
        MyBase.Tables.Add(Me.tableBase)
        Me.tableBaseStock = New BaseStockDataTable()
        MyBase.Tables.Add(Me.tableBaseStock)
        Me.tableCargoJobs = New CargoJobsDataTable()
        MyBase.Tables.Add(Me.tableCargoJobs)
        Me.tableCargoType = New CargoTypeDataTable()
        MyBase.Tables.Add(Me.tableCargoType)
        Me.tableCompany = New CompanyDataTable()
        MyBase.Tables.Add(Me.tableCompany)
        Me.tableCompanyLedger = New CompanyLedgerDataTable()
        MyBase.Tables.Add(Me.tableCompanyLedger)
        Me.tableCrew = New CrewDataTable()
        MyBase.Tables.Add(Me.tableCrew)
        Me.tableEmp = New EmpDataTable()
        MyBase.Tables.Add(Me.tableEmp)
        Me.tableFleet = New FleetDataTable()
        MyBase.Tables.Add(Me.tableFleet)
        Me.tableFleetCargo = New FleetCargoDataTable()
        MyBase.Tables.Add(Me.tableFleetCargo)
        Me.tableL_AIAction = New L_AIActionDataTable()
        MyBase.Tables.Add(Me.tableL_AIAction)
        Me.tableL_Nominal = New L_NominalDataTable()
        MyBase.Tables.Add(Me.tableL_Nominal)
        Me.tableL_Rank = New L_RankDataTable()
        MyBase.Tables.Add(Me.tableL_Rank)
        Me.tableMission = New MissionDataTable()
        MyBase.Tables.Add(Me.tableMission)
        Me.tableMissionPax = New MissionPaxDataTable()
        MyBase.Tables.Add(Me.tableMissionPax)
        Me.tableMissionWaypoint = New MissionWaypointDataTable()
        MyBase.Tables.Add(Me.tableMissionWaypoint)
        Me.tablePilot = New PilotDataTable()
        MyBase.Tables.Add(Me.tablePilot)
        Me.tablePilotAward = New PilotAwardDataTable()
        MyBase.Tables.Add(Me.tablePilotAward)
        Me.tablePlayer = New PlayerDataTable()
        MyBase.Tables.Add(Me.tablePlayer)
        Me.tableRoute = New RouteDataTable()
        MyBase.Tables.Add(Me.tableRoute)
        Me.tableRouteRes = New RouteResDataTable()
        MyBase.Tables.Add(Me.tableRouteRes)
        Me.tableRouteSector = New RouteSectorDataTable()
        MyBase.Tables.Add(Me.tableRouteSector)
        Me.tablesqlite_sequence = New sqlite_sequenceDataTable()
        MyBase.Tables.Add(Me.tablesqlite_sequence)
        Me.tableAILog = New AILogDataTable()
        MyBase.Tables.Add(Me.tableAILog)
        Me.tableRoutePilot = New RoutePilotDataTable()
        MyBase.Tables.Add(Me.tableRoutePilot)
        Me.tablePilotTypeRating = New PilotTypeRatingDataTable()
        MyBase.Tables.Add(Me.tablePilotTypeRating)
        Me.tableEnv = New EnvDataTable()
        MyBase.Tables.Add(Me.tableEnv)
        Me.tableFactoryQueue = New FactoryQueueDataTable()
        MyBase.Tables.Add(Me.tableFactoryQueue)
        Me.tableFactoryStock = New FactoryStockDataTable()
        MyBase.Tables.Add(Me.tableFactoryStock)
        Me.tableCargoPriceRegion = New CargoPriceRegionDataTable()
        MyBase.Tables.Add(Me.tableCargoPriceRegion)
        Me.tableBaseCargo = New BaseCargoDataTable()
        MyBase.Tables.Add(Me.tableBaseCargo)
        Me.tableAccHistory = New AccHistoryDataTable()
        MyBase.Tables.Add(Me.tableAccHistory)
        Me.tableEmployer = New EmployerDataTable()
        MyBase.Tables.Add(Me.tableEmployer)
        Me.tableEmployerType = New EmployerTypeDataTable()
        MyBase.Tables.Add(Me.tableEmployerType)
        Me.tableRouteLog = New RouteLogDataTable()
        MyBase.Tables.Add(Me.tableRouteLog)
        Me.tableAirportJobsComplete = New AirportJobsCompleteDataTable()
        MyBase.Tables.Add(Me.tableAirportJobsComplete)
        Me.tableNPC = New NPCDataTable()
        MyBase.Tables.Add(Me.tableNPC)
        Me.tableNPCRepLog = New NPCRepLogDataTable()
        MyBase.Tables.Add(Me.tableNPCRepLog)
        Me.tableLoan = New LoanDataTable()
        MyBase.Tables.Add(Me.tableLoan)
        Me.tableFleet1 = New Fleet1DataTable()
        MyBase.Tables.Add(Me.tableFleet1)
        Me.tableMission1 = New Mission1DataTable()
        MyBase.Tables.Add(Me.tableMission1)
        Me.tablePaxRoute = New PaxRouteDataTable()
        MyBase.Tables.Add(Me.tablePaxRoute)
        Me.tableStock = New StockDataTable()
        MyBase.Tables.Add(Me.tableStock)
        Me.tableCompanyLedger1 = New CompanyLedger1DataTable()
        MyBase.Tables.Add(Me.tableCompanyLedger1)
        Me.tableCrewTR = New CrewTRDataTable()
        MyBase.Tables.Add(Me.tableCrewTR)
        Me.tableDealer = New DealerDataTable()
        MyBase.Tables.Add(Me.tableDealer)
        Me.tableFactory = New FactoryDataTable()
        MyBase.Tables.Add(Me.tableFactory)
        Me.tableFleet2 = New Fleet2DataTable()
        MyBase.Tables.Add(Me.tableFleet2)
        Me.tableMission2 = New Mission2DataTable()
        MyBase.Tables.Add(Me.tableMission2)
        Me.tablePersonalLedger = New PersonalLedgerDataTable()
        MyBase.Tables.Add(Me.tablePersonalLedger)
        Me.tablePersonalAccHistory = New PersonalAccHistoryDataTable()
        MyBase.Tables.Add(Me.tablePersonalAccHistory)
        Me.tableRepLog = New RepLogDataTable()
        MyBase.Tables.Add(Me.tableRepLog)
        Me.tableSectorResult = New SectorResultDataTable()
        MyBase.Tables.Add(Me.tableSectorResult)
        Me.tablePilotLog = New PilotLogDataTable()
        MyBase.Tables.Add(Me.tablePilotLog)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAI_Detail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAI_Job() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAI_Task() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAI_Type() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAvailEmp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBase() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBaseStock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCargoJobs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCargoType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCompanyLedger() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCrew() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFleet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFleetCargo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeL_AIAction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeL_Nominal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeL_Rank() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMission() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMissionPax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMissionWaypoint() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePilot() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePilotAward() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePlayer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRoute() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRouteRes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRouteSector() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesqlite_sequence() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAILog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRoutePilot() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePilotTypeRating() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEnv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFactoryQueue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFactoryStock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCargoPriceRegion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBaseCargo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAccHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmployer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmployerType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRouteLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAirportJobsComplete() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNPC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNPCRepLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLoan() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFleet1() As Boolean
        Return false
    End Function
    
End Class
