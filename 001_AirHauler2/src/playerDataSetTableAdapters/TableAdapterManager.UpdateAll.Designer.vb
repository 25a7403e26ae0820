Option Strict Off
Option Explicit On

Namespace playerDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As playerDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._aI_DetailTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._aI_DetailTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._aI_JobTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._aI_JobTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._aI_TaskTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._aI_TaskTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._aI_TypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._aI_TypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._availEmpTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._availEmpTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._baseTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._baseTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._baseStockTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._baseStockTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._cargoJobsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cargoJobsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._cargoTypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cargoTypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._companyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._companyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._crewTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._crewTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._empTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._empTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._fleetTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fleetTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._fleetCargoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fleetCargoTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._l_AIActionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._l_AIActionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._l_NominalTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._l_NominalTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._l_RankTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._l_RankTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._missionPaxTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._missionPaxTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._missionWaypointTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._missionWaypointTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._pilotTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pilotTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._pilotAwardTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pilotAwardTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._playerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._playerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._routeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._routeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._routeResTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._routeResTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._routeSectorTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._routeSectorTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._sqlite_sequenceTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sqlite_sequenceTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._aILogTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._aILogTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._routePilotTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._routePilotTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._pilotTypeRatingTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pilotTypeRatingTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._envTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._envTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._factoryQueueTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._factoryQueueTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._factoryStockTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._factoryStockTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._cargoPriceRegionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cargoPriceRegionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._baseCargoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._baseCargoTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._accHistoryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._accHistoryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._employerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._employerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._employerTypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._employerTypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._routeLogTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._routeLogTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._airportJobsCompleteTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._airportJobsCompleteTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._nPCTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._nPCTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._nPCRepLogTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._nPCRepLogTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._loanTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._loanTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._fleet1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fleet1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._mission1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mission1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._paxRouteTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._paxRouteTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._stockTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._stockTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._companyLedger1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._companyLedger1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._crewTRTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._crewTRTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._dealerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dealerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._factoryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._factoryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._fleet2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fleet2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._mission2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mission2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._personalLedgerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._personalLedgerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._personalAccHistoryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._personalAccHistoryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._repLogTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._repLogTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._sectorResultTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sectorResultTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            If ((Not (Me._pilotLogTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pilotLogTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection st"& _ 
                        "ring.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._aI_DetailTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._aI_DetailTableAdapter, Me._aI_DetailTableAdapter.Connection)
                    Me._aI_DetailTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._aI_DetailTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._aI_DetailTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._aI_DetailTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._aI_DetailTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._aI_JobTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._aI_JobTableAdapter, Me._aI_JobTableAdapter.Connection)
                    Me._aI_JobTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._aI_JobTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._aI_JobTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._aI_JobTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._aI_JobTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._aI_TaskTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._aI_TaskTableAdapter, Me._aI_TaskTableAdapter.Connection)
                    Me._aI_TaskTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._aI_TaskTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._aI_TaskTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._aI_TaskTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._aI_TaskTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._aI_TypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._aI_TypeTableAdapter, Me._aI_TypeTableAdapter.Connection)
                    Me._aI_TypeTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._aI_TypeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._aI_TypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._aI_TypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._aI_TypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._availEmpTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._availEmpTableAdapter, Me._availEmpTableAdapter.Connection)
                    Me._availEmpTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._availEmpTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._availEmpTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._availEmpTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._availEmpTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._baseTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._baseTableAdapter, Me._baseTableAdapter.Connection)
                    Me._baseTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._baseTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._baseTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._baseTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._baseTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._baseStockTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._baseStockTableAdapter, Me._baseStockTableAdapter.Connection)
                    Me._baseStockTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._baseStockTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._baseStockTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._baseStockTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._baseStockTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cargoJobsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cargoJobsTableAdapter, Me._cargoJobsTableAdapter.Connection)
                    Me._cargoJobsTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._cargoJobsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._cargoJobsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cargoJobsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cargoJobsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cargoTypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cargoTypeTableAdapter, Me._cargoTypeTableAdapter.Connection)
                    Me._cargoTypeTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._cargoTypeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._cargoTypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cargoTypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cargoTypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._companyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._companyTableAdapter, Me._companyTableAdapter.Connection)
                    Me._companyTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._companyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._companyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._companyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._companyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._crewTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._crewTableAdapter, Me._crewTableAdapter.Connection)
                    Me._crewTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._crewTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._crewTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._crewTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._crewTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._empTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._empTableAdapter, Me._empTableAdapter.Connection)
                    Me._empTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._empTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._empTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._empTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._empTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fleetTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fleetTableAdapter, Me._fleetTableAdapter.Connection)
                    Me._fleetTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._fleetTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._fleetTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fleetTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fleetTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fleetCargoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fleetCargoTableAdapter, Me._fleetCargoTableAdapter.Connection)
                    Me._fleetCargoTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._fleetCargoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._fleetCargoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fleetCargoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fleetCargoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._l_AIActionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._l_AIActionTableAdapter, Me._l_AIActionTableAdapter.Connection)
                    Me._l_AIActionTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._l_AIActionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._l_AIActionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._l_AIActionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._l_AIActionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._l_NominalTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._l_NominalTableAdapter, Me._l_NominalTableAdapter.Connection)
                    Me._l_NominalTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._l_NominalTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._l_NominalTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._l_NominalTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._l_NominalTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._l_RankTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._l_RankTableAdapter, Me._l_RankTableAdapter.Connection)
                    Me._l_RankTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._l_RankTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._l_RankTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._l_RankTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._l_RankTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._missionPaxTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._missionPaxTableAdapter, Me._missionPaxTableAdapter.Connection)
                    Me._missionPaxTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._missionPaxTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._missionPaxTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._missionPaxTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._missionPaxTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._missionWaypointTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._missionWaypointTableAdapter, Me._missionWaypointTableAdapter.Connection)
                    Me._missionWaypointTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._missionWaypointTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._missionWaypointTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._missionWaypointTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._missionWaypointTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pilotTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pilotTableAdapter, Me._pilotTableAdapter.Connection)
                    Me._pilotTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._pilotTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._pilotTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pilotTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pilotTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pilotAwardTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pilotAwardTableAdapter, Me._pilotAwardTableAdapter.Connection)
                    Me._pilotAwardTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._pilotAwardTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._pilotAwardTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pilotAwardTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pilotAwardTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._playerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._playerTableAdapter, Me._playerTableAdapter.Connection)
                    Me._playerTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._playerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._playerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._playerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._playerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._routeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._routeTableAdapter, Me._routeTableAdapter.Connection)
                    Me._routeTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._routeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._routeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._routeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._routeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._routeResTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._routeResTableAdapter, Me._routeResTableAdapter.Connection)
                    Me._routeResTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._routeResTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._routeResTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._routeResTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._routeResTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._routeSectorTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._routeSectorTableAdapter, Me._routeSectorTableAdapter.Connection)
                    Me._routeSectorTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._routeSectorTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._routeSectorTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._routeSectorTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._routeSectorTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sqlite_sequenceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sqlite_sequenceTableAdapter, Me._sqlite_sequenceTableAdapter.Connection)
                    Me._sqlite_sequenceTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._sqlite_sequenceTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._sqlite_sequenceTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sqlite_sequenceTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sqlite_sequenceTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._aILogTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._aILogTableAdapter, Me._aILogTableAdapter.Connection)
                    Me._aILogTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._aILogTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._aILogTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._aILogTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._aILogTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._routePilotTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._routePilotTableAdapter, Me._routePilotTableAdapter.Connection)
                    Me._routePilotTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._routePilotTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._routePilotTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._routePilotTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._routePilotTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pilotTypeRatingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pilotTypeRatingTableAdapter, Me._pilotTypeRatingTableAdapter.Connection)
                    Me._pilotTypeRatingTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._pilotTypeRatingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._pilotTypeRatingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pilotTypeRatingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pilotTypeRatingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._envTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._envTableAdapter, Me._envTableAdapter.Connection)
                    Me._envTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._envTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._envTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._envTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._envTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._factoryQueueTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._factoryQueueTableAdapter, Me._factoryQueueTableAdapter.Connection)
                    Me._factoryQueueTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._factoryQueueTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._factoryQueueTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._factoryQueueTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._factoryQueueTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._factoryStockTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._factoryStockTableAdapter, Me._factoryStockTableAdapter.Connection)
                    Me._factoryStockTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._factoryStockTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._factoryStockTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._factoryStockTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._factoryStockTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cargoPriceRegionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cargoPriceRegionTableAdapter, Me._cargoPriceRegionTableAdapter.Connection)
                    Me._cargoPriceRegionTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._cargoPriceRegionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._cargoPriceRegionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cargoPriceRegionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cargoPriceRegionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._baseCargoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._baseCargoTableAdapter, Me._baseCargoTableAdapter.Connection)
                    Me._baseCargoTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._baseCargoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._baseCargoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._baseCargoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._baseCargoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._accHistoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._accHistoryTableAdapter, Me._accHistoryTableAdapter.Connection)
                    Me._accHistoryTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._accHistoryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._accHistoryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._accHistoryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._accHistoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._employerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._employerTableAdapter, Me._employerTableAdapter.Connection)
                    Me._employerTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._employerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._employerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._employerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._employerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._employerTypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._employerTypeTableAdapter, Me._employerTypeTableAdapter.Connection)
                    Me._employerTypeTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._employerTypeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._employerTypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._employerTypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._employerTypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._routeLogTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._routeLogTableAdapter, Me._routeLogTableAdapter.Connection)
                    Me._routeLogTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._routeLogTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._routeLogTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._routeLogTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._routeLogTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._airportJobsCompleteTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._airportJobsCompleteTableAdapter, Me._airportJobsCompleteTableAdapter.Connection)
                    Me._airportJobsCompleteTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._airportJobsCompleteTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._airportJobsCompleteTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._airportJobsCompleteTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._airportJobsCompleteTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nPCTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nPCTableAdapter, Me._nPCTableAdapter.Connection)
                    Me._nPCTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._nPCTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._nPCTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._nPCTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nPCTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nPCRepLogTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nPCRepLogTableAdapter, Me._nPCRepLogTableAdapter.Connection)
                    Me._nPCRepLogTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._nPCRepLogTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._nPCRepLogTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._nPCRepLogTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nPCRepLogTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._loanTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._loanTableAdapter, Me._loanTableAdapter.Connection)
                    Me._loanTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._loanTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._loanTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._loanTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._loanTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fleet1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fleet1TableAdapter, Me._fleet1TableAdapter.Connection)
                    Me._fleet1TableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._fleet1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._fleet1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fleet1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fleet1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mission1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mission1TableAdapter, Me._mission1TableAdapter.Connection)
                    Me._mission1TableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._mission1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._mission1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mission1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mission1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._paxRouteTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._paxRouteTableAdapter, Me._paxRouteTableAdapter.Connection)
                    Me._paxRouteTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._paxRouteTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._paxRouteTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._paxRouteTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._paxRouteTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stockTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stockTableAdapter, Me._stockTableAdapter.Connection)
                    Me._stockTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._stockTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._stockTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stockTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stockTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._companyLedger1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._companyLedger1TableAdapter, Me._companyLedger1TableAdapter.Connection)
                    Me._companyLedger1TableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._companyLedger1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._companyLedger1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._companyLedger1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._companyLedger1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._crewTRTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._crewTRTableAdapter, Me._crewTRTableAdapter.Connection)
                    Me._crewTRTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._crewTRTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._crewTRTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._crewTRTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._crewTRTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dealerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dealerTableAdapter, Me._dealerTableAdapter.Connection)
                    Me._dealerTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._dealerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._dealerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dealerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dealerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._factoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._factoryTableAdapter, Me._factoryTableAdapter.Connection)
                    Me._factoryTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._factoryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._factoryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._factoryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._factoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fleet2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fleet2TableAdapter, Me._fleet2TableAdapter.Connection)
                    Me._fleet2TableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._fleet2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._fleet2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fleet2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fleet2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mission2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mission2TableAdapter, Me._mission2TableAdapter.Connection)
                    Me._mission2TableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._mission2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._mission2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mission2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mission2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._personalLedgerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._personalLedgerTableAdapter, Me._personalLedgerTableAdapter.Connection)
                    Me._personalLedgerTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._personalLedgerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._personalLedgerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._personalLedgerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._personalLedgerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._personalAccHistoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._personalAccHistoryTableAdapter, Me._personalAccHistoryTableAdapter.Connection)
                    Me._personalAccHistoryTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._personalAccHistoryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._personalAccHistoryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._personalAccHistoryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._personalAccHistoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._repLogTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._repLogTableAdapter, Me._repLogTableAdapter.Connection)
                    Me._repLogTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._repLogTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._repLogTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._repLogTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._repLogTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sectorResultTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sectorResultTableAdapter, Me._sectorResultTableAdapter.Connection)
                    Me._sectorResultTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._sectorResultTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._sectorResultTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sectorResultTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sectorResultTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pilotLogTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pilotLogTableAdapter, Me._pilotLogTableAdapter.Connection)
                    Me._pilotLogTableAdapter.Connection = CType(workConnection,Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._pilotLogTableAdapter.Transaction = CType(workTransaction,Global.System.Data.Common.DbTransaction)
                    If Me._pilotLogTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pilotLogTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pilotLogTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._aI_DetailTableAdapter) Is Nothing) Then
                    Me._aI_DetailTableAdapter.Connection = CType(revertConnections(Me._aI_DetailTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._aI_DetailTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._aI_JobTableAdapter) Is Nothing) Then
                    Me._aI_JobTableAdapter.Connection = CType(revertConnections(Me._aI_JobTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._aI_JobTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._aI_TaskTableAdapter) Is Nothing) Then
                    Me._aI_TaskTableAdapter.Connection = CType(revertConnections(Me._aI_TaskTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._aI_TaskTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._aI_TypeTableAdapter) Is Nothing) Then
                    Me._aI_TypeTableAdapter.Connection = CType(revertConnections(Me._aI_TypeTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._aI_TypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._availEmpTableAdapter) Is Nothing) Then
                    Me._availEmpTableAdapter.Connection = CType(revertConnections(Me._availEmpTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._availEmpTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._baseTableAdapter) Is Nothing) Then
                    Me._baseTableAdapter.Connection = CType(revertConnections(Me._baseTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._baseTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._baseStockTableAdapter) Is Nothing) Then
                    Me._baseStockTableAdapter.Connection = CType(revertConnections(Me._baseStockTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._baseStockTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cargoJobsTableAdapter) Is Nothing) Then
                    Me._cargoJobsTableAdapter.Connection = CType(revertConnections(Me._cargoJobsTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._cargoJobsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cargoTypeTableAdapter) Is Nothing) Then
                    Me._cargoTypeTableAdapter.Connection = CType(revertConnections(Me._cargoTypeTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._cargoTypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._companyTableAdapter) Is Nothing) Then
                    Me._companyTableAdapter.Connection = CType(revertConnections(Me._companyTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._companyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._crewTableAdapter) Is Nothing) Then
                    Me._crewTableAdapter.Connection = CType(revertConnections(Me._crewTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._crewTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._empTableAdapter) Is Nothing) Then
                    Me._empTableAdapter.Connection = CType(revertConnections(Me._empTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._empTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fleetTableAdapter) Is Nothing) Then
                    Me._fleetTableAdapter.Connection = CType(revertConnections(Me._fleetTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._fleetTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fleetCargoTableAdapter) Is Nothing) Then
                    Me._fleetCargoTableAdapter.Connection = CType(revertConnections(Me._fleetCargoTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._fleetCargoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._l_AIActionTableAdapter) Is Nothing) Then
                    Me._l_AIActionTableAdapter.Connection = CType(revertConnections(Me._l_AIActionTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._l_AIActionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._l_NominalTableAdapter) Is Nothing) Then
                    Me._l_NominalTableAdapter.Connection = CType(revertConnections(Me._l_NominalTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._l_NominalTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._l_RankTableAdapter) Is Nothing) Then
                    Me._l_RankTableAdapter.Connection = CType(revertConnections(Me._l_RankTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._l_RankTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._missionPaxTableAdapter) Is Nothing) Then
                    Me._missionPaxTableAdapter.Connection = CType(revertConnections(Me._missionPaxTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._missionPaxTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._missionWaypointTableAdapter) Is Nothing) Then
                    Me._missionWaypointTableAdapter.Connection = CType(revertConnections(Me._missionWaypointTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._missionWaypointTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pilotTableAdapter) Is Nothing) Then
                    Me._pilotTableAdapter.Connection = CType(revertConnections(Me._pilotTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._pilotTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pilotAwardTableAdapter) Is Nothing) Then
                    Me._pilotAwardTableAdapter.Connection = CType(revertConnections(Me._pilotAwardTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._pilotAwardTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._playerTableAdapter) Is Nothing) Then
                    Me._playerTableAdapter.Connection = CType(revertConnections(Me._playerTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._playerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._routeTableAdapter) Is Nothing) Then
                    Me._routeTableAdapter.Connection = CType(revertConnections(Me._routeTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._routeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._routeResTableAdapter) Is Nothing) Then
                    Me._routeResTableAdapter.Connection = CType(revertConnections(Me._routeResTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._routeResTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._routeSectorTableAdapter) Is Nothing) Then
                    Me._routeSectorTableAdapter.Connection = CType(revertConnections(Me._routeSectorTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._routeSectorTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sqlite_sequenceTableAdapter) Is Nothing) Then
                    Me._sqlite_sequenceTableAdapter.Connection = CType(revertConnections(Me._sqlite_sequenceTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._sqlite_sequenceTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._aILogTableAdapter) Is Nothing) Then
                    Me._aILogTableAdapter.Connection = CType(revertConnections(Me._aILogTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._aILogTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._routePilotTableAdapter) Is Nothing) Then
                    Me._routePilotTableAdapter.Connection = CType(revertConnections(Me._routePilotTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._routePilotTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pilotTypeRatingTableAdapter) Is Nothing) Then
                    Me._pilotTypeRatingTableAdapter.Connection = CType(revertConnections(Me._pilotTypeRatingTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._pilotTypeRatingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._envTableAdapter) Is Nothing) Then
                    Me._envTableAdapter.Connection = CType(revertConnections(Me._envTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._envTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._factoryQueueTableAdapter) Is Nothing) Then
                    Me._factoryQueueTableAdapter.Connection = CType(revertConnections(Me._factoryQueueTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._factoryQueueTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._factoryStockTableAdapter) Is Nothing) Then
                    Me._factoryStockTableAdapter.Connection = CType(revertConnections(Me._factoryStockTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._factoryStockTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cargoPriceRegionTableAdapter) Is Nothing) Then
                    Me._cargoPriceRegionTableAdapter.Connection = CType(revertConnections(Me._cargoPriceRegionTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._cargoPriceRegionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._baseCargoTableAdapter) Is Nothing) Then
                    Me._baseCargoTableAdapter.Connection = CType(revertConnections(Me._baseCargoTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._baseCargoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._accHistoryTableAdapter) Is Nothing) Then
                    Me._accHistoryTableAdapter.Connection = CType(revertConnections(Me._accHistoryTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._accHistoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._employerTableAdapter) Is Nothing) Then
                    Me._employerTableAdapter.Connection = CType(revertConnections(Me._employerTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._employerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._employerTypeTableAdapter) Is Nothing) Then
                    Me._employerTypeTableAdapter.Connection = CType(revertConnections(Me._employerTypeTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._employerTypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._routeLogTableAdapter) Is Nothing) Then
                    Me._routeLogTableAdapter.Connection = CType(revertConnections(Me._routeLogTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._routeLogTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._airportJobsCompleteTableAdapter) Is Nothing) Then
                    Me._airportJobsCompleteTableAdapter.Connection = CType(revertConnections(Me._airportJobsCompleteTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._airportJobsCompleteTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nPCTableAdapter) Is Nothing) Then
                    Me._nPCTableAdapter.Connection = CType(revertConnections(Me._nPCTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._nPCTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nPCRepLogTableAdapter) Is Nothing) Then
                    Me._nPCRepLogTableAdapter.Connection = CType(revertConnections(Me._nPCRepLogTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._nPCRepLogTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._loanTableAdapter) Is Nothing) Then
                    Me._loanTableAdapter.Connection = CType(revertConnections(Me._loanTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._loanTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fleet1TableAdapter) Is Nothing) Then
                    Me._fleet1TableAdapter.Connection = CType(revertConnections(Me._fleet1TableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._fleet1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mission1TableAdapter) Is Nothing) Then
                    Me._mission1TableAdapter.Connection = CType(revertConnections(Me._mission1TableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._mission1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._paxRouteTableAdapter) Is Nothing) Then
                    Me._paxRouteTableAdapter.Connection = CType(revertConnections(Me._paxRouteTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._paxRouteTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stockTableAdapter) Is Nothing) Then
                    Me._stockTableAdapter.Connection = CType(revertConnections(Me._stockTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._stockTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._companyLedger1TableAdapter) Is Nothing) Then
                    Me._companyLedger1TableAdapter.Connection = CType(revertConnections(Me._companyLedger1TableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._companyLedger1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._crewTRTableAdapter) Is Nothing) Then
                    Me._crewTRTableAdapter.Connection = CType(revertConnections(Me._crewTRTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._crewTRTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dealerTableAdapter) Is Nothing) Then
                    Me._dealerTableAdapter.Connection = CType(revertConnections(Me._dealerTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._dealerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._factoryTableAdapter) Is Nothing) Then
                    Me._factoryTableAdapter.Connection = CType(revertConnections(Me._factoryTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._factoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fleet2TableAdapter) Is Nothing) Then
                    Me._fleet2TableAdapter.Connection = CType(revertConnections(Me._fleet2TableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._fleet2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mission2TableAdapter) Is Nothing) Then
                    Me._mission2TableAdapter.Connection = CType(revertConnections(Me._mission2TableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._mission2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._personalLedgerTableAdapter) Is Nothing) Then
                    Me._personalLedgerTableAdapter.Connection = CType(revertConnections(Me._personalLedgerTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._personalLedgerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._personalAccHistoryTableAdapter) Is Nothing) Then
                    Me._personalAccHistoryTableAdapter.Connection = CType(revertConnections(Me._personalAccHistoryTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._personalAccHistoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._repLogTableAdapter) Is Nothing) Then
                    Me._repLogTableAdapter.Connection = CType(revertConnections(Me._repLogTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._repLogTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sectorResultTableAdapter) Is Nothing) Then
                    Me._sectorResultTableAdapter.Connection = CType(revertConnections(Me._sectorResultTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._sectorResultTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pilotLogTableAdapter) Is Nothing) Then
                    Me._pilotLogTableAdapter.Connection = CType(revertConnections(Me._pilotLogTableAdapter),Global.Devart.Data.SQLite.SQLiteConnection)
                    Me._pilotLogTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
    End Class
End Namespace
