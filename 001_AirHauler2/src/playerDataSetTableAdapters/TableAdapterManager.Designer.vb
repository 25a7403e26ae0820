Option Strict Off
Option Explicit On

Namespace playerDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _aI_DetailTableAdapter As AI_DetailTableAdapter
        
        Private _aI_JobTableAdapter As AI_JobTableAdapter
        
        Private _aI_TaskTableAdapter As AI_TaskTableAdapter
        
        Private _aI_TypeTableAdapter As AI_TypeTableAdapter
        
        Private _availEmpTableAdapter As AvailEmpTableAdapter
        
        Private _baseTableAdapter As BaseTableAdapter
        
        Private _baseStockTableAdapter As BaseStockTableAdapter
        
        Private _cargoJobsTableAdapter As CargoJobsTableAdapter
        
        Private _cargoTypeTableAdapter As CargoTypeTableAdapter
        
        Private _companyTableAdapter As CompanyTableAdapter
        
        Private _crewTableAdapter As CrewTableAdapter
        
        Private _empTableAdapter As EmpTableAdapter
        
        Private _fleetTableAdapter As FleetTableAdapter
        
        Private _fleetCargoTableAdapter As FleetCargoTableAdapter
        
        Private _l_AIActionTableAdapter As L_AIActionTableAdapter
        
        Private _l_NominalTableAdapter As L_NominalTableAdapter
        
        Private _l_RankTableAdapter As L_RankTableAdapter
        
        Private _missionPaxTableAdapter As MissionPaxTableAdapter
        
        Private _missionWaypointTableAdapter As MissionWaypointTableAdapter
        
        Private _pilotTableAdapter As PilotTableAdapter
        
        Private _pilotAwardTableAdapter As PilotAwardTableAdapter
        
        Private _playerTableAdapter As PlayerTableAdapter
        
        Private _routeTableAdapter As RouteTableAdapter
        
        Private _routeResTableAdapter As RouteResTableAdapter
        
        Private _routeSectorTableAdapter As RouteSectorTableAdapter
        
        Private _sqlite_sequenceTableAdapter As sqlite_sequenceTableAdapter
        
        Private _aILogTableAdapter As AILogTableAdapter
        
        Private _routePilotTableAdapter As RoutePilotTableAdapter
        
        Private _pilotTypeRatingTableAdapter As PilotTypeRatingTableAdapter
        
        Private _envTableAdapter As EnvTableAdapter
        
        Private _factoryQueueTableAdapter As FactoryQueueTableAdapter
        
        Private _factoryStockTableAdapter As FactoryStockTableAdapter
        
        Private _cargoPriceRegionTableAdapter As CargoPriceRegionTableAdapter
        
        Private _baseCargoTableAdapter As BaseCargoTableAdapter
        
        Private _accHistoryTableAdapter As AccHistoryTableAdapter
        
        Private _employerTableAdapter As EmployerTableAdapter
        
        Private _employerTypeTableAdapter As EmployerTypeTableAdapter
        
        Private _routeLogTableAdapter As RouteLogTableAdapter
        
        Private _airportJobsCompleteTableAdapter As AirportJobsCompleteTableAdapter
        
        Private _nPCTableAdapter As NPCTableAdapter
        
        Private _nPCRepLogTableAdapter As NPCRepLogTableAdapter
        
        Private _loanTableAdapter As LoanTableAdapter
        
        Private _fleet1TableAdapter As Fleet1TableAdapter
        
        Private _mission1TableAdapter As Mission1TableAdapter
        
        Private _paxRouteTableAdapter As PaxRouteTableAdapter
        
        Private _stockTableAdapter As StockTableAdapter
        
        Private _companyLedger1TableAdapter As CompanyLedger1TableAdapter
        
        Private _crewTRTableAdapter As CrewTRTableAdapter
        
        Private _dealerTableAdapter As DealerTableAdapter
        
        Private _factoryTableAdapter As FactoryTableAdapter
        
        Private _fleet2TableAdapter As Fleet2TableAdapter
        
        Private _mission2TableAdapter As Mission2TableAdapter
        
        Private _personalLedgerTableAdapter As PersonalLedgerTableAdapter
        
        Private _personalAccHistoryTableAdapter As PersonalAccHistoryTableAdapter
        
        Private _repLogTableAdapter As RepLogTableAdapter
        
        Private _sectorResultTableAdapter As SectorResultTableAdapter
        
        Private _pilotLogTableAdapter As PilotLogTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NPCTableAdapter() As NPCTableAdapter
            Get
                Return Me._nPCTableAdapter
            End Get
            Set
                Me._nPCTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NPCRepLogTableAdapter() As NPCRepLogTableAdapter
            Get
                Return Me._nPCRepLogTableAdapter
            End Get
            Set
                Me._nPCRepLogTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property LoanTableAdapter() As LoanTableAdapter
            Get
                Return Me._loanTableAdapter
            End Get
            Set
                Me._loanTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Fleet1TableAdapter() As Fleet1TableAdapter
            Get
                Return Me._fleet1TableAdapter
            End Get
            Set
                Me._fleet1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Mission1TableAdapter() As Mission1TableAdapter
            Get
                Return Me._mission1TableAdapter
            End Get
            Set
                Me._mission1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PaxRouteTableAdapter() As PaxRouteTableAdapter
            Get
                Return Me._paxRouteTableAdapter
            End Get
            Set
                Me._paxRouteTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property StockTableAdapter() As StockTableAdapter
            Get
                Return Me._stockTableAdapter
            End Get
            Set
                Me._stockTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CompanyLedger1TableAdapter() As CompanyLedger1TableAdapter
            Get
                Return Me._companyLedger1TableAdapter
            End Get
            Set
                Me._companyLedger1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CrewTRTableAdapter() As CrewTRTableAdapter
            Get
                Return Me._crewTRTableAdapter
            End Get
            Set
                Me._crewTRTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DealerTableAdapter() As DealerTableAdapter
            Get
                Return Me._dealerTableAdapter
            End Get
            Set
                Me._dealerTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property FactoryTableAdapter() As FactoryTableAdapter
            Get
                Return Me._factoryTableAdapter
            End Get
            Set
                Me._factoryTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Fleet2TableAdapter() As Fleet2TableAdapter
            Get
                Return Me._fleet2TableAdapter
            End Get
            Set
                Me._fleet2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Mission2TableAdapter() As Mission2TableAdapter
            Get
                Return Me._mission2TableAdapter
            End Get
            Set
                Me._mission2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PersonalLedgerTableAdapter() As PersonalLedgerTableAdapter
            Get
                Return Me._personalLedgerTableAdapter
            End Get
            Set
                Me._personalLedgerTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PersonalAccHistoryTableAdapter() As PersonalAccHistoryTableAdapter
            Get
                Return Me._personalAccHistoryTableAdapter
            End Get
            Set
                Me._personalAccHistoryTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property RepLogTableAdapter() As RepLogTableAdapter
            Get
                Return Me._repLogTableAdapter
            End Get
            Set
                Me._repLogTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SectorResultTableAdapter() As SectorResultTableAdapter
            Get
                Return Me._sectorResultTableAdapter
            End Get
            Set
                Me._sectorResultTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEdit"& _ 
            "or, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03"& _ 
            "f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PilotLogTableAdapter() As PilotLogTableAdapter
            Get
                Return Me._pilotLogTableAdapter
            End Get
            Set
                Me._pilotLogTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._aI_DetailTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._aI_DetailTableAdapter.Connection) Is Nothing)) Then
                    Return Me._aI_DetailTableAdapter.Connection
                End If
                If ((Not (Me._aI_JobTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._aI_JobTableAdapter.Connection) Is Nothing)) Then
                    Return Me._aI_JobTableAdapter.Connection
                End If
                If ((Not (Me._aI_TaskTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._aI_TaskTableAdapter.Connection) Is Nothing)) Then
                    Return Me._aI_TaskTableAdapter.Connection
                End If
                If ((Not (Me._aI_TypeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._aI_TypeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._aI_TypeTableAdapter.Connection
                End If
                If ((Not (Me._availEmpTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._availEmpTableAdapter.Connection) Is Nothing)) Then
                    Return Me._availEmpTableAdapter.Connection
                End If
                If ((Not (Me._baseTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._baseTableAdapter.Connection) Is Nothing)) Then
                    Return Me._baseTableAdapter.Connection
                End If
                If ((Not (Me._baseStockTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._baseStockTableAdapter.Connection) Is Nothing)) Then
                    Return Me._baseStockTableAdapter.Connection
                End If
                If ((Not (Me._cargoJobsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cargoJobsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cargoJobsTableAdapter.Connection
                End If
                If ((Not (Me._cargoTypeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cargoTypeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cargoTypeTableAdapter.Connection
                End If
                If ((Not (Me._companyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._companyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._companyTableAdapter.Connection
                End If
                If ((Not (Me._crewTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._crewTableAdapter.Connection) Is Nothing)) Then
                    Return Me._crewTableAdapter.Connection
                End If
                If ((Not (Me._empTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._empTableAdapter.Connection) Is Nothing)) Then
                    Return Me._empTableAdapter.Connection
                End If
                If ((Not (Me._fleetTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fleetTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fleetTableAdapter.Connection
                End If
                If ((Not (Me._fleetCargoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fleetCargoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fleetCargoTableAdapter.Connection
                End If
                If ((Not (Me._l_AIActionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._l_AIActionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._l_AIActionTableAdapter.Connection
                End If
                If ((Not (Me._l_NominalTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._l_NominalTableAdapter.Connection) Is Nothing)) Then
                    Return Me._l_NominalTableAdapter.Connection
                End If
                If ((Not (Me._l_RankTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._l_RankTableAdapter.Connection) Is Nothing)) Then
                    Return Me._l_RankTableAdapter.Connection
                End If
                If ((Not (Me._missionPaxTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._missionPaxTableAdapter.Connection) Is Nothing)) Then
                    Return Me._missionPaxTableAdapter.Connection
                End If
                If ((Not (Me._missionWaypointTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._missionWaypointTableAdapter.Connection) Is Nothing)) Then
                    Return Me._missionWaypointTableAdapter.Connection
                End If
                If ((Not (Me._pilotTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pilotTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pilotTableAdapter.Connection
                End If
                If ((Not (Me._pilotAwardTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pilotAwardTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pilotAwardTableAdapter.Connection
                End If
                If ((Not (Me._playerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._playerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._playerTableAdapter.Connection
                End If
                If ((Not (Me._routeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._routeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._routeTableAdapter.Connection
                End If
                If ((Not (Me._routeResTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._routeResTableAdapter.Connection) Is Nothing)) Then
                    Return Me._routeResTableAdapter.Connection
                End If
                If ((Not (Me._routeSectorTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._routeSectorTableAdapter.Connection) Is Nothing)) Then
                    Return Me._routeSectorTableAdapter.Connection
                End If
                If ((Not (Me._sqlite_sequenceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sqlite_sequenceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sqlite_sequenceTableAdapter.Connection
                End If
                If ((Not (Me._aILogTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._aILogTableAdapter.Connection) Is Nothing)) Then
                    Return Me._aILogTableAdapter.Connection
                End If
                If ((Not (Me._routePilotTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._routePilotTableAdapter.Connection) Is Nothing)) Then
                    Return Me._routePilotTableAdapter.Connection
                End If
                If ((Not (Me._pilotTypeRatingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pilotTypeRatingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pilotTypeRatingTableAdapter.Connection
                End If
                If ((Not (Me._envTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._envTableAdapter.Connection) Is Nothing)) Then
                    Return Me._envTableAdapter.Connection
                End If
                If ((Not (Me._factoryQueueTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._factoryQueueTableAdapter.Connection) Is Nothing)) Then
                    Return Me._factoryQueueTableAdapter.Connection
                End If
                If ((Not (Me._factoryStockTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._factoryStockTableAdapter.Connection) Is Nothing)) Then
                    Return Me._factoryStockTableAdapter.Connection
                End If
                If ((Not (Me._cargoPriceRegionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cargoPriceRegionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cargoPriceRegionTableAdapter.Connection
                End If
                If ((Not (Me._baseCargoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._baseCargoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._baseCargoTableAdapter.Connection
                End If
                If ((Not (Me._accHistoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._accHistoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._accHistoryTableAdapter.Connection
                End If
                If ((Not (Me._employerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._employerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._employerTableAdapter.Connection
                End If
                If ((Not (Me._employerTypeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._employerTypeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._employerTypeTableAdapter.Connection
                End If
                If ((Not (Me._routeLogTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._routeLogTableAdapter.Connection) Is Nothing)) Then
                    Return Me._routeLogTableAdapter.Connection
                End If
                If ((Not (Me._airportJobsCompleteTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._airportJobsCompleteTableAdapter.Connection) Is Nothing)) Then
                    Return Me._airportJobsCompleteTableAdapter.Connection
                End If
                If ((Not (Me._nPCTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nPCTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nPCTableAdapter.Connection
                End If
                If ((Not (Me._nPCRepLogTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nPCRepLogTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nPCRepLogTableAdapter.Connection
                End If
                If ((Not (Me._loanTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._loanTableAdapter.Connection) Is Nothing)) Then
                    Return Me._loanTableAdapter.Connection
                End If
                If ((Not (Me._fleet1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fleet1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._fleet1TableAdapter.Connection
                End If
                If ((Not (Me._mission1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mission1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._mission1TableAdapter.Connection
                End If
                If ((Not (Me._paxRouteTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._paxRouteTableAdapter.Connection) Is Nothing)) Then
                    Return Me._paxRouteTableAdapter.Connection
                End If
                If ((Not (Me._stockTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stockTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stockTableAdapter.Connection
                End If
                If ((Not (Me._companyLedger1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._companyLedger1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._companyLedger1TableAdapter.Connection
                End If
                If ((Not (Me._crewTRTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._crewTRTableAdapter.Connection) Is Nothing)) Then
                    Return Me._crewTRTableAdapter.Connection
                End If
                If ((Not (Me._dealerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dealerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dealerTableAdapter.Connection
                End If
                If ((Not (Me._factoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._factoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._factoryTableAdapter.Connection
                End If
                If ((Not (Me._fleet2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fleet2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._fleet2TableAdapter.Connection
                End If
                If ((Not (Me._mission2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mission2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._mission2TableAdapter.Connection
                End If
                If ((Not (Me._personalLedgerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._personalLedgerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._personalLedgerTableAdapter.Connection
                End If
                If ((Not (Me._personalAccHistoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._personalAccHistoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._personalAccHistoryTableAdapter.Connection
                End If
                If ((Not (Me._repLogTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._repLogTableAdapter.Connection) Is Nothing)) Then
                    Return Me._repLogTableAdapter.Connection
                End If
                If ((Not (Me._sectorResultTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sectorResultTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sectorResultTableAdapter.Connection
                End If
                If ((Not (Me._pilotLogTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pilotLogTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pilotLogTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._aI_DetailTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._aI_JobTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._aI_TaskTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._aI_TypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._availEmpTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._baseTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._baseStockTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cargoJobsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cargoTypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._companyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._crewTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._empTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fleetTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fleetCargoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._l_AIActionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._l_NominalTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._l_RankTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._missionPaxTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._missionWaypointTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pilotTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pilotAwardTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._playerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._routeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._routeResTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._routeSectorTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sqlite_sequenceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._aILogTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._routePilotTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pilotTypeRatingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._envTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._factoryQueueTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._factoryStockTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cargoPriceRegionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._baseCargoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._accHistoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._employerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._employerTypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._routeLogTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._airportJobsCompleteTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nPCTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nPCRepLogTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._loanTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fleet1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mission1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._paxRouteTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stockTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._companyLedger1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._crewTRTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dealerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._factoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fleet2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mission2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._personalLedgerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._personalAccHistoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._repLogTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sectorResultTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pilotLogTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
