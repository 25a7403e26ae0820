Namespace playerDataSetTableAdapters
    
    Partial Public Class Fleet2TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal FleetId As Long,  _
                    ByVal FleetDesc As String,  _
                    ByVal FleetRegistry As String,  _
                    ByVal FleetFlightSimAircraft As String,  _
                    ByVal FleetFlightSimType As String,  _
                    ByVal FleetFlightSimVariation As String,  _
                    ByVal FleetStatus As String,  _
                    ByVal FleetAircraftId As Long?,  _
                    ByVal FleetEndurance As Double?,  _
                    ByVal FleetCruiseSpeed As Long?,  _
                    ByVal FleetRange As Long?,  _
                    ByVal FleetFuelBurnPerHourUSG As Long?,  _
                    ByVal FleetMTOW As Long?,  _
                    ByVal FleetEmptyWeight As Long?,  _
                    ByVal FleetFuelType As Long?,  _
                    ByVal FleetFuelCapacityUSG As Long?,  _
                    ByVal FleetFuelCapacityLBS As Double?,  _
                    ByVal FleetFuelCurrentUSG As Long?,  _
                    ByVal FleetFuelCurrentLBS As Long?,  _
                    ByVal FleetCondition As Long?,  _
                    ByVal FleetLocation As String,  _
                    ByVal FleetTotalPax As Long?,  _
                    ByVal FleetCargoCapacity As Double?,  _
                    ByVal FleetCurrentCargoCapacity As Double?,  _
                    ByVal FleetPilotsRequired As Long?,  _
                    ByVal FleetCurrentRoute As Long?,  _
                    ByVal FleetInactive As Integer?,  _
                    ByVal FleetConfig As Long?,  _
                    ByVal FleetISFLYING As Integer?,  _
                    ByVal FleetCurrentPilot As Integer?,  _
                    ByVal FleetLat As Double?,  _
                    ByVal FleetLon As Double?,  _
                    ByVal FleetElev As Double?,  _
                    ByVal FleetHeading As Double?,  _
                    ByVal FleetSpeed As Double?,  _
                    ByVal FleetImage() As Byte,  _
                    ByVal FleetLeased As Integer?,  _
                    ByVal FleetMonthlyRental As Double?,  _
                    ByVal FleetMonthlyRentalNextDue As Date?,  _
                    ByVal FleetLeaseDeposit As Double?,  _
                    ByVal FleetInsured As Integer?,  _
                    ByVal FleetNumClaims As Long?,  _
                    ByVal FleetPriceNew As Double?,  _
                    ByVal FleetUnavailable As Integer?,  _
                    ByVal FleetUnavailableUntil As Date?,  _
                    ByVal FleetUnavailableReason As String,  _
                    ByVal FleetClassConfig As Long?,  _
                    ByVal FleetClass1 As Long?,  _
                    ByVal FleetClass2 As Long?,  _
                    ByVal FleetClass3 As Long?,  _
                    ByVal FleetClass4 As Long?,  _
                    ByVal FleetPersonal As Integer?,  _
                    ByVal FleetIsVA As Integer?) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(FleetId,Long)
            If (FleetDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(FleetDesc,String)
            End If
            If (FleetRegistry Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(FleetRegistry,String)
            End If
            If (FleetFlightSimAircraft Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(FleetFlightSimAircraft,String)
            End If
            If (FleetFlightSimType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(FleetFlightSimType,String)
            End If
            If (FleetFlightSimVariation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(FleetFlightSimVariation,String)
            End If
            If (FleetStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(FleetStatus,String)
            End If
            If (FleetAircraftId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(FleetAircraftId.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (FleetEndurance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(FleetEndurance.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (FleetCruiseSpeed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(FleetCruiseSpeed.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (FleetRange.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(FleetRange.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (FleetFuelBurnPerHourUSG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(FleetFuelBurnPerHourUSG.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (FleetMTOW.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(FleetMTOW.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (FleetEmptyWeight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(FleetEmptyWeight.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (FleetFuelType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(FleetFuelType.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (FleetFuelCapacityUSG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(FleetFuelCapacityUSG.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (FleetFuelCapacityLBS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(FleetFuelCapacityLBS.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (FleetFuelCurrentUSG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(FleetFuelCurrentUSG.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (FleetFuelCurrentLBS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(FleetFuelCurrentLBS.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (FleetCondition.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(FleetCondition.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (FleetLocation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(FleetLocation,String)
            End If
            If (FleetTotalPax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(FleetTotalPax.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (FleetCargoCapacity.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(FleetCargoCapacity.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (FleetCurrentCargoCapacity.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(FleetCurrentCargoCapacity.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (FleetPilotsRequired.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(FleetPilotsRequired.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (FleetCurrentRoute.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(FleetCurrentRoute.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (FleetInactive.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(FleetInactive.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (FleetConfig.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(FleetConfig.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (FleetISFLYING.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(FleetISFLYING.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (FleetCurrentPilot.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(FleetCurrentPilot.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (FleetLat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(FleetLat.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (FleetLon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(FleetLon.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (FleetElev.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(FleetElev.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (FleetHeading.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(FleetHeading.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (FleetSpeed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(FleetSpeed.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (FleetImage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(FleetImage,Byte())
            End If
            If (FleetLeased.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(FleetLeased.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (FleetMonthlyRental.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(FleetMonthlyRental.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (FleetMonthlyRentalNextDue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(FleetMonthlyRentalNextDue.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (FleetLeaseDeposit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(FleetLeaseDeposit.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (FleetInsured.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(FleetInsured.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (FleetNumClaims.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(FleetNumClaims.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (FleetPriceNew.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(FleetPriceNew.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (FleetUnavailable.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(FleetUnavailable.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (FleetUnavailableUntil.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(FleetUnavailableUntil.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (FleetUnavailableReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(FleetUnavailableReason,String)
            End If
            If (FleetClassConfig.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(FleetClassConfig.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (FleetClass1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(FleetClass1.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (FleetClass2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(FleetClass2.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (FleetClass3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(FleetClass3.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (FleetClass4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(FleetClass4.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (FleetPersonal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(FleetPersonal.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (FleetIsVA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(FleetIsVA.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
