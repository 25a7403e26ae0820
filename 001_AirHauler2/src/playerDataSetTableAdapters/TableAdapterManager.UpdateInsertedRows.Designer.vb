Namespace playerDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As playerDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._aI_DetailTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.AI_Detail.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 <affectedRows.Length)) Then
                    result = (result + Me._aI_DetailTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._envTableAdapter) Is Nothing) Then
                Dim affectedRows_1() As Global.System.Data.DataRow = dataSet.Env.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_1) Is Nothing)  _
                            AndAlso (0 <affectedRows_1.Length)) Then
                    result = (result + Me._envTableAdapter.Update(affectedRows_1))
                    allAddedRows.AddRange(affectedRows_1)
                End If
            End If
            If (Not (Me._factoryQueueTableAdapter) Is Nothing) Then
                Dim affectedRows_2() As Global.System.Data.DataRow = dataSet.FactoryQueue.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_2) Is Nothing)  _
                            AndAlso (0 <affectedRows_2.Length)) Then
                    result = (result + Me._factoryQueueTableAdapter.Update(affectedRows_2))
                    allAddedRows.AddRange(affectedRows_2)
                End If
            End If
            If (Not (Me._factoryStockTableAdapter) Is Nothing) Then
                Dim affectedRows_3() As Global.System.Data.DataRow = dataSet.FactoryStock.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_3) Is Nothing)  _
                            AndAlso (0 <affectedRows_3.Length)) Then
                    result = (result + Me._factoryStockTableAdapter.Update(affectedRows_3))
                    allAddedRows.AddRange(affectedRows_3)
                End If
            End If
            If (Not (Me._cargoPriceRegionTableAdapter) Is Nothing) Then
                Dim affectedRows_4() As Global.System.Data.DataRow = dataSet.CargoPriceRegion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_4) Is Nothing)  _
                            AndAlso (0 <affectedRows_4.Length)) Then
                    result = (result + Me._cargoPriceRegionTableAdapter.Update(affectedRows_4))
                    allAddedRows.AddRange(affectedRows_4)
                End If
            End If
            If (Not (Me._baseCargoTableAdapter) Is Nothing) Then
                Dim affectedRows_5() As Global.System.Data.DataRow = dataSet.BaseCargo.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_5) Is Nothing)  _
                            AndAlso (0 <affectedRows_5.Length)) Then
                    result = (result + Me._baseCargoTableAdapter.Update(affectedRows_5))
                    allAddedRows.AddRange(affectedRows_5)
                End If
            End If
            If (Not (Me._accHistoryTableAdapter) Is Nothing) Then
                Dim affectedRows_6() As Global.System.Data.DataRow = dataSet.AccHistory.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_6) Is Nothing)  _
                            AndAlso (0 <affectedRows_6.Length)) Then
                    result = (result + Me._accHistoryTableAdapter.Update(affectedRows_6))
                    allAddedRows.AddRange(affectedRows_6)
                End If
            End If
            If (Not (Me._employerTableAdapter) Is Nothing) Then
                Dim affectedRows_7() As Global.System.Data.DataRow = dataSet.Employer.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_7) Is Nothing)  _
                            AndAlso (0 <affectedRows_7.Length)) Then
                    result = (result + Me._employerTableAdapter.Update(affectedRows_7))
                    allAddedRows.AddRange(affectedRows_7)
                End If
            End If
            If (Not (Me._employerTypeTableAdapter) Is Nothing) Then
                Dim affectedRows_8() As Global.System.Data.DataRow = dataSet.EmployerType.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_8) Is Nothing)  _
                            AndAlso (0 <affectedRows_8.Length)) Then
                    result = (result + Me._employerTypeTableAdapter.Update(affectedRows_8))
                    allAddedRows.AddRange(affectedRows_8)
                End If
            End If
            If (Not (Me._routeLogTableAdapter) Is Nothing) Then
                Dim affectedRows_9() As Global.System.Data.DataRow = dataSet.RouteLog.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_9) Is Nothing)  _
                            AndAlso (0 <affectedRows_9.Length)) Then
                    result = (result + Me._routeLogTableAdapter.Update(affectedRows_9))
                    allAddedRows.AddRange(affectedRows_9)
                End If
            End If
            If (Not (Me._airportJobsCompleteTableAdapter) Is Nothing) Then
                Dim affectedRows_10() As Global.System.Data.DataRow = dataSet.AirportJobsComplete.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_10) Is Nothing)  _
                            AndAlso (0 <affectedRows_10.Length)) Then
                    result = (result + Me._airportJobsCompleteTableAdapter.Update(affectedRows_10))
                    allAddedRows.AddRange(affectedRows_10)
                End If
            End If
            If (Not (Me._nPCTableAdapter) Is Nothing) Then
                Dim affectedRows_11() As Global.System.Data.DataRow = dataSet.NPC.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_11) Is Nothing)  _
                            AndAlso (0 <affectedRows_11.Length)) Then
                    result = (result + Me._nPCTableAdapter.Update(affectedRows_11))
                    allAddedRows.AddRange(affectedRows_11)
                End If
            End If
            If (Not (Me._nPCRepLogTableAdapter) Is Nothing) Then
                Dim affectedRows_12() As Global.System.Data.DataRow = dataSet.NPCRepLog.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_12) Is Nothing)  _
                            AndAlso (0 <affectedRows_12.Length)) Then
                    result = (result + Me._nPCRepLogTableAdapter.Update(affectedRows_12))
                    allAddedRows.AddRange(affectedRows_12)
                End If
            End If
            If (Not (Me._pilotTypeRatingTableAdapter) Is Nothing) Then
                Dim affectedRows_13() As Global.System.Data.DataRow = dataSet.PilotTypeRating.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_13) Is Nothing)  _
                            AndAlso (0 <affectedRows_13.Length)) Then
                    result = (result + Me._pilotTypeRatingTableAdapter.Update(affectedRows_13))
                    allAddedRows.AddRange(affectedRows_13)
                End If
            End If
            If (Not (Me._loanTableAdapter) Is Nothing) Then
                Dim affectedRows_14() As Global.System.Data.DataRow = dataSet.Loan.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_14) Is Nothing)  _
                            AndAlso (0 <affectedRows_14.Length)) Then
                    result = (result + Me._loanTableAdapter.Update(affectedRows_14))
                    allAddedRows.AddRange(affectedRows_14)
                End If
            End If
            If (Not (Me._mission1TableAdapter) Is Nothing) Then
                Dim affectedRows_15() As Global.System.Data.DataRow = dataSet.Mission1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_15) Is Nothing)  _
                            AndAlso (0 <affectedRows_15.Length)) Then
                    result = (result + Me._mission1TableAdapter.Update(affectedRows_15))
                    allAddedRows.AddRange(affectedRows_15)
                End If
            End If
            If (Not (Me._paxRouteTableAdapter) Is Nothing) Then
                Dim affectedRows_16() As Global.System.Data.DataRow = dataSet.PaxRoute.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_16) Is Nothing)  _
                            AndAlso (0 <affectedRows_16.Length)) Then
                    result = (result + Me._paxRouteTableAdapter.Update(affectedRows_16))
                    allAddedRows.AddRange(affectedRows_16)
                End If
            End If
            If (Not (Me._stockTableAdapter) Is Nothing) Then
                Dim affectedRows_17() As Global.System.Data.DataRow = dataSet.Stock.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_17) Is Nothing)  _
                            AndAlso (0 <affectedRows_17.Length)) Then
                    result = (result + Me._stockTableAdapter.Update(affectedRows_17))
                    allAddedRows.AddRange(affectedRows_17)
                End If
            End If
            If (Not (Me._companyLedger1TableAdapter) Is Nothing) Then
                Dim affectedRows_18() As Global.System.Data.DataRow = dataSet.CompanyLedger1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_18) Is Nothing)  _
                            AndAlso (0 <affectedRows_18.Length)) Then
                    result = (result + Me._companyLedger1TableAdapter.Update(affectedRows_18))
                    allAddedRows.AddRange(affectedRows_18)
                End If
            End If
            If (Not (Me._crewTRTableAdapter) Is Nothing) Then
                Dim affectedRows_19() As Global.System.Data.DataRow = dataSet.CrewTR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_19) Is Nothing)  _
                            AndAlso (0 <affectedRows_19.Length)) Then
                    result = (result + Me._crewTRTableAdapter.Update(affectedRows_19))
                    allAddedRows.AddRange(affectedRows_19)
                End If
            End If
            If (Not (Me._dealerTableAdapter) Is Nothing) Then
                Dim affectedRows_20() As Global.System.Data.DataRow = dataSet.Dealer.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_20) Is Nothing)  _
                            AndAlso (0 <affectedRows_20.Length)) Then
                    result = (result + Me._dealerTableAdapter.Update(affectedRows_20))
                    allAddedRows.AddRange(affectedRows_20)
                End If
            End If
            If (Not (Me._factoryTableAdapter) Is Nothing) Then
                Dim affectedRows_21() As Global.System.Data.DataRow = dataSet.Factory.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_21) Is Nothing)  _
                            AndAlso (0 <affectedRows_21.Length)) Then
                    result = (result + Me._factoryTableAdapter.Update(affectedRows_21))
                    allAddedRows.AddRange(affectedRows_21)
                End If
            End If
            If (Not (Me._fleet2TableAdapter) Is Nothing) Then
                Dim affectedRows_22() As Global.System.Data.DataRow = dataSet.Fleet2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_22) Is Nothing)  _
                            AndAlso (0 <affectedRows_22.Length)) Then
                    result = (result + Me._fleet2TableAdapter.Update(affectedRows_22))
                    allAddedRows.AddRange(affectedRows_22)
                End If
            End If
            If (Not (Me._mission2TableAdapter) Is Nothing) Then
                Dim affectedRows_23() As Global.System.Data.DataRow = dataSet.Mission2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_23) Is Nothing)  _
                            AndAlso (0 <affectedRows_23.Length)) Then
                    result = (result + Me._mission2TableAdapter.Update(affectedRows_23))
                    allAddedRows.AddRange(affectedRows_23)
                End If
            End If
            If (Not (Me._personalLedgerTableAdapter) Is Nothing) Then
                Dim affectedRows_24() As Global.System.Data.DataRow = dataSet.PersonalLedger.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_24) Is Nothing)  _
                            AndAlso (0 <affectedRows_24.Length)) Then
                    result = (result + Me._personalLedgerTableAdapter.Update(affectedRows_24))
                    allAddedRows.AddRange(affectedRows_24)
                End If
            End If
            If (Not (Me._personalAccHistoryTableAdapter) Is Nothing) Then
                Dim affectedRows_25() As Global.System.Data.DataRow = dataSet.PersonalAccHistory.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_25) Is Nothing)  _
                            AndAlso (0 <affectedRows_25.Length)) Then
                    result = (result + Me._personalAccHistoryTableAdapter.Update(affectedRows_25))
                    allAddedRows.AddRange(affectedRows_25)
                End If
            End If
            If (Not (Me._repLogTableAdapter) Is Nothing) Then
                Dim affectedRows_26() As Global.System.Data.DataRow = dataSet.RepLog.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_26) Is Nothing)  _
                            AndAlso (0 <affectedRows_26.Length)) Then
                    result = (result + Me._repLogTableAdapter.Update(affectedRows_26))
                    allAddedRows.AddRange(affectedRows_26)
                End If
            End If
            If (Not (Me._fleet1TableAdapter) Is Nothing) Then
                Dim affectedRows_27() As Global.System.Data.DataRow = dataSet.Fleet1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_27) Is Nothing)  _
                            AndAlso (0 <affectedRows_27.Length)) Then
                    result = (result + Me._fleet1TableAdapter.Update(affectedRows_27))
                    allAddedRows.AddRange(affectedRows_27)
                End If
            End If
            If (Not (Me._sectorResultTableAdapter) Is Nothing) Then
                Dim affectedRows_28() As Global.System.Data.DataRow = dataSet.SectorResult.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_28) Is Nothing)  _
                            AndAlso (0 <affectedRows_28.Length)) Then
                    result = (result + Me._sectorResultTableAdapter.Update(affectedRows_28))
                    allAddedRows.AddRange(affectedRows_28)
                End If
            End If
            If (Not (Me._routePilotTableAdapter) Is Nothing) Then
                Dim affectedRows_29() As Global.System.Data.DataRow = dataSet.RoutePilot.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_29) Is Nothing)  _
                            AndAlso (0 <affectedRows_29.Length)) Then
                    result = (result + Me._routePilotTableAdapter.Update(affectedRows_29))
                    allAddedRows.AddRange(affectedRows_29)
                End If
            End If
            If (Not (Me._sqlite_sequenceTableAdapter) Is Nothing) Then
                Dim affectedRows_30() As Global.System.Data.DataRow = dataSet.sqlite_sequence.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_30) Is Nothing)  _
                            AndAlso (0 <affectedRows_30.Length)) Then
                    result = (result + Me._sqlite_sequenceTableAdapter.Update(affectedRows_30))
                    allAddedRows.AddRange(affectedRows_30)
                End If
            End If
            If (Not (Me._aI_JobTableAdapter) Is Nothing) Then
                Dim affectedRows_31() As Global.System.Data.DataRow = dataSet.AI_Job.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_31) Is Nothing)  _
                            AndAlso (0 <affectedRows_31.Length)) Then
                    result = (result + Me._aI_JobTableAdapter.Update(affectedRows_31))
                    allAddedRows.AddRange(affectedRows_31)
                End If
            End If
            If (Not (Me._aI_TaskTableAdapter) Is Nothing) Then
                Dim affectedRows_32() As Global.System.Data.DataRow = dataSet.AI_Task.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_32) Is Nothing)  _
                            AndAlso (0 <affectedRows_32.Length)) Then
                    result = (result + Me._aI_TaskTableAdapter.Update(affectedRows_32))
                    allAddedRows.AddRange(affectedRows_32)
                End If
            End If
            If (Not (Me._aI_TypeTableAdapter) Is Nothing) Then
                Dim affectedRows_33() As Global.System.Data.DataRow = dataSet.AI_Type.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_33) Is Nothing)  _
                            AndAlso (0 <affectedRows_33.Length)) Then
                    result = (result + Me._aI_TypeTableAdapter.Update(affectedRows_33))
                    allAddedRows.AddRange(affectedRows_33)
                End If
            End If
            If (Not (Me._availEmpTableAdapter) Is Nothing) Then
                Dim affectedRows_34() As Global.System.Data.DataRow = dataSet.AvailEmp.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_34) Is Nothing)  _
                            AndAlso (0 <affectedRows_34.Length)) Then
                    result = (result + Me._availEmpTableAdapter.Update(affectedRows_34))
                    allAddedRows.AddRange(affectedRows_34)
                End If
            End If
            If (Not (Me._baseTableAdapter) Is Nothing) Then
                Dim affectedRows_35() As Global.System.Data.DataRow = dataSet.Base.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_35) Is Nothing)  _
                            AndAlso (0 <affectedRows_35.Length)) Then
                    result = (result + Me._baseTableAdapter.Update(affectedRows_35))
                    allAddedRows.AddRange(affectedRows_35)
                End If
            End If
            If (Not (Me._baseStockTableAdapter) Is Nothing) Then
                Dim affectedRows_36() As Global.System.Data.DataRow = dataSet.BaseStock.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_36) Is Nothing)  _
                            AndAlso (0 <affectedRows_36.Length)) Then
                    result = (result + Me._baseStockTableAdapter.Update(affectedRows_36))
                    allAddedRows.AddRange(affectedRows_36)
                End If
            End If
            If (Not (Me._cargoJobsTableAdapter) Is Nothing) Then
                Dim affectedRows_37() As Global.System.Data.DataRow = dataSet.CargoJobs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_37) Is Nothing)  _
                            AndAlso (0 <affectedRows_37.Length)) Then
                    result = (result + Me._cargoJobsTableAdapter.Update(affectedRows_37))
                    allAddedRows.AddRange(affectedRows_37)
                End If
            End If
            If (Not (Me._cargoTypeTableAdapter) Is Nothing) Then
                Dim affectedRows_38() As Global.System.Data.DataRow = dataSet.CargoType.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_38) Is Nothing)  _
                            AndAlso (0 <affectedRows_38.Length)) Then
                    result = (result + Me._cargoTypeTableAdapter.Update(affectedRows_38))
                    allAddedRows.AddRange(affectedRows_38)
                End If
            End If
            If (Not (Me._companyTableAdapter) Is Nothing) Then
                Dim affectedRows_39() As Global.System.Data.DataRow = dataSet.Company.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_39) Is Nothing)  _
                            AndAlso (0 <affectedRows_39.Length)) Then
                    result = (result + Me._companyTableAdapter.Update(affectedRows_39))
                    allAddedRows.AddRange(affectedRows_39)
                End If
            End If
            If (Not (Me._crewTableAdapter) Is Nothing) Then
                Dim affectedRows_40() As Global.System.Data.DataRow = dataSet.Crew.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_40) Is Nothing)  _
                            AndAlso (0 <affectedRows_40.Length)) Then
                    result = (result + Me._crewTableAdapter.Update(affectedRows_40))
                    allAddedRows.AddRange(affectedRows_40)
                End If
            End If
            If (Not (Me._empTableAdapter) Is Nothing) Then
                Dim affectedRows_41() As Global.System.Data.DataRow = dataSet.Emp.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_41) Is Nothing)  _
                            AndAlso (0 <affectedRows_41.Length)) Then
                    result = (result + Me._empTableAdapter.Update(affectedRows_41))
                    allAddedRows.AddRange(affectedRows_41)
                End If
            End If
            If (Not (Me._aILogTableAdapter) Is Nothing) Then
                Dim affectedRows_42() As Global.System.Data.DataRow = dataSet.AILog.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_42) Is Nothing)  _
                            AndAlso (0 <affectedRows_42.Length)) Then
                    result = (result + Me._aILogTableAdapter.Update(affectedRows_42))
                    allAddedRows.AddRange(affectedRows_42)
                End If
            End If
            If (Not (Me._fleetTableAdapter) Is Nothing) Then
                Dim affectedRows_43() As Global.System.Data.DataRow = dataSet.Fleet.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_43) Is Nothing)  _
                            AndAlso (0 <affectedRows_43.Length)) Then
                    result = (result + Me._fleetTableAdapter.Update(affectedRows_43))
                    allAddedRows.AddRange(affectedRows_43)
                End If
            End If
            If (Not (Me._l_AIActionTableAdapter) Is Nothing) Then
                Dim affectedRows_44() As Global.System.Data.DataRow = dataSet.L_AIAction.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_44) Is Nothing)  _
                            AndAlso (0 <affectedRows_44.Length)) Then
                    result = (result + Me._l_AIActionTableAdapter.Update(affectedRows_44))
                    allAddedRows.AddRange(affectedRows_44)
                End If
            End If
            If (Not (Me._l_NominalTableAdapter) Is Nothing) Then
                Dim affectedRows_45() As Global.System.Data.DataRow = dataSet.L_Nominal.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_45) Is Nothing)  _
                            AndAlso (0 <affectedRows_45.Length)) Then
                    result = (result + Me._l_NominalTableAdapter.Update(affectedRows_45))
                    allAddedRows.AddRange(affectedRows_45)
                End If
            End If
            If (Not (Me._l_RankTableAdapter) Is Nothing) Then
                Dim affectedRows_46() As Global.System.Data.DataRow = dataSet.L_Rank.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_46) Is Nothing)  _
                            AndAlso (0 <affectedRows_46.Length)) Then
                    result = (result + Me._l_RankTableAdapter.Update(affectedRows_46))
                    allAddedRows.AddRange(affectedRows_46)
                End If
            End If
            If (Not (Me._missionPaxTableAdapter) Is Nothing) Then
                Dim affectedRows_47() As Global.System.Data.DataRow = dataSet.MissionPax.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_47) Is Nothing)  _
                            AndAlso (0 <affectedRows_47.Length)) Then
                    result = (result + Me._missionPaxTableAdapter.Update(affectedRows_47))
                    allAddedRows.AddRange(affectedRows_47)
                End If
            End If
            If (Not (Me._missionWaypointTableAdapter) Is Nothing) Then
                Dim affectedRows_48() As Global.System.Data.DataRow = dataSet.MissionWaypoint.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_48) Is Nothing)  _
                            AndAlso (0 <affectedRows_48.Length)) Then
                    result = (result + Me._missionWaypointTableAdapter.Update(affectedRows_48))
                    allAddedRows.AddRange(affectedRows_48)
                End If
            End If
            If (Not (Me._pilotTableAdapter) Is Nothing) Then
                Dim affectedRows_49() As Global.System.Data.DataRow = dataSet.Pilot.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_49) Is Nothing)  _
                            AndAlso (0 <affectedRows_49.Length)) Then
                    result = (result + Me._pilotTableAdapter.Update(affectedRows_49))
                    allAddedRows.AddRange(affectedRows_49)
                End If
            End If
            If (Not (Me._pilotAwardTableAdapter) Is Nothing) Then
                Dim affectedRows_50() As Global.System.Data.DataRow = dataSet.PilotAward.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_50) Is Nothing)  _
                            AndAlso (0 <affectedRows_50.Length)) Then
                    result = (result + Me._pilotAwardTableAdapter.Update(affectedRows_50))
                    allAddedRows.AddRange(affectedRows_50)
                End If
            End If
            If (Not (Me._playerTableAdapter) Is Nothing) Then
                Dim affectedRows_51() As Global.System.Data.DataRow = dataSet.Player.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_51) Is Nothing)  _
                            AndAlso (0 <affectedRows_51.Length)) Then
                    result = (result + Me._playerTableAdapter.Update(affectedRows_51))
                    allAddedRows.AddRange(affectedRows_51)
                End If
            End If
            If (Not (Me._routeTableAdapter) Is Nothing) Then
                Dim affectedRows_52() As Global.System.Data.DataRow = dataSet.Route.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_52) Is Nothing)  _
                            AndAlso (0 <affectedRows_52.Length)) Then
                    result = (result + Me._routeTableAdapter.Update(affectedRows_52))
                    allAddedRows.AddRange(affectedRows_52)
                End If
            End If
            If (Not (Me._routeResTableAdapter) Is Nothing) Then
                Dim affectedRows_53() As Global.System.Data.DataRow = dataSet.RouteRes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_53) Is Nothing)  _
                            AndAlso (0 <affectedRows_53.Length)) Then
                    result = (result + Me._routeResTableAdapter.Update(affectedRows_53))
                    allAddedRows.AddRange(affectedRows_53)
                End If
            End If
            If (Not (Me._routeSectorTableAdapter) Is Nothing) Then
                Dim affectedRows_54() As Global.System.Data.DataRow = dataSet.RouteSector.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_54) Is Nothing)  _
                            AndAlso (0 <affectedRows_54.Length)) Then
                    result = (result + Me._routeSectorTableAdapter.Update(affectedRows_54))
                    allAddedRows.AddRange(affectedRows_54)
                End If
            End If
            If (Not (Me._fleetCargoTableAdapter) Is Nothing) Then
                Dim affectedRows_55() As Global.System.Data.DataRow = dataSet.FleetCargo.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_55) Is Nothing)  _
                            AndAlso (0 <affectedRows_55.Length)) Then
                    result = (result + Me._fleetCargoTableAdapter.Update(affectedRows_55))
                    allAddedRows.AddRange(affectedRows_55)
                End If
            End If
            If (Not (Me._pilotLogTableAdapter) Is Nothing) Then
                Dim affectedRows_56() As Global.System.Data.DataRow = dataSet.PilotLog.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows_56) Is Nothing)  _
                            AndAlso (0 <affectedRows_56.Length)) Then
                    result = (result + Me._pilotLogTableAdapter.Update(affectedRows_56))
                    allAddedRows.AddRange(affectedRows_56)
                End If
            End If
            Return result
        End Function
        
    End Class
    
End Namespace
