Namespace playerDataSetTableAdapters
    
    Partial Public Class FleetTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal FleetId As Long,  _
                    ByVal FleetDesc As String,  _
                    ByVal FleetRegistry As String,  _
                    ByVal FleetFlightSimAircraft As String,  _
                    ByVal FleetFlightSimType As String,  _
                    ByVal FleetFlightSimVariation As String,  _
                    ByVal FleetStatus As String,  _
                    ByVal FleetAircraftId As Global.System.Nullable(Of Long),  _
                    ByVal FleetEndurance As Global.System.Nullable(Of Double),  _
                    ByVal FleetCruiseSpeed As Global.System.Nullable(Of Long),  _
                    ByVal FleetRange As Global.System.Nullable(Of Long),  _
                    ByVal FleetFuelBurnPerHourUSG As Global.System.Nullable(Of Long),  _
                    ByVal FleetMTOW As Global.System.Nullable(Of Long),  _
                    ByVal FleetEmptyWeight As Global.System.Nullable(Of Long),  _
                    ByVal FleetFuelType As Global.System.Nullable(Of Long),  _
                    ByVal FleetFuelCapacityUSG As Global.System.Nullable(Of Long),  _
                    ByVal FleetFuelCapacityLBS As Global.System.Nullable(Of Double),  _
                    ByVal FleetFuelCurrentUSG As Global.System.Nullable(Of Long),  _
                    ByVal FleetFuelCurrentLBS As Global.System.Nullable(Of Long),  _
                    ByVal FleetCondition As Global.System.Nullable(Of Long),  _
                    ByVal FleetLocation As String,  _
                    ByVal FleetTotalPax As Global.System.Nullable(Of Long),  _
                    ByVal FleetCargoCapacity As Global.System.Nullable(Of Double),  _
                    ByVal FleetCurrentCargoCapacity As Global.System.Nullable(Of Double),  _
                    ByVal FleetPilotsRequired As Global.System.Nullable(Of Long),  _
                    ByVal FleetCurrentRoute As Global.System.Nullable(Of Long),  _
                    ByVal FleetInactive As Global.System.Nullable(Of Integer),  _
                    ByVal FleetConfig As Global.System.Nullable(Of Long),  _
                    ByVal FleetISFLYING As Global.System.Nullable(Of Integer),  _
                    ByVal FleetCurrentPilot As Global.System.Nullable(Of Integer),  _
                    ByVal FleetLat As Global.System.Nullable(Of Double),  _
                    ByVal FleetLon As Global.System.Nullable(Of Double),  _
                    ByVal FleetElev As Global.System.Nullable(Of Double),  _
                    ByVal FleetHeading As Global.System.Nullable(Of Double),  _
                    ByVal FleetSpeed As Global.System.Nullable(Of Double),  _
                    ByVal FleetImage() As Byte,  _
                    ByVal FleetLeased As Global.System.Nullable(Of Integer),  _
                    ByVal FleetMonthlyRental As Global.System.Nullable(Of Double),  _
                    ByVal FleetMonthlyRentalNextDue As Global.System.Nullable(Of Date),  _
                    ByVal FleetLeaseDeposit As Global.System.Nullable(Of Double),  _
                    ByVal FleetInsured As Global.System.Nullable(Of Integer),  _
                    ByVal FleetNumClaims As Global.System.Nullable(Of Long),  _
                    ByVal FleetPriceNew As Global.System.Nullable(Of Double),  _
                    ByVal FleetUnavailable As Global.System.Nullable(Of Integer),  _
                    ByVal FleetUnavailableUntil As Global.System.Nullable(Of Date),  _
                    ByVal FleetUnavailableReason As String,  _
                    ByVal FleetClassConfig As Global.System.Nullable(Of Long),  _
                    ByVal FleetClass1 As Global.System.Nullable(Of Long),  _
                    ByVal FleetClass2 As Global.System.Nullable(Of Long),  _
                    ByVal FleetClass3 As Global.System.Nullable(Of Long),  _
                    ByVal FleetClass4 As Global.System.Nullable(Of Long),  _
                    ByVal FleetPersonal As Global.System.Nullable(Of Integer),  _
                    ByVal FleetIsVA As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FleetId As Long,  _
                    ByVal Original_FleetDesc As String,  _
                    ByVal Original_FleetRegistry As String,  _
                    ByVal Original_FleetFlightSimAircraft As String,  _
                    ByVal Original_FleetFlightSimType As String,  _
                    ByVal Original_FleetFlightSimVariation As String,  _
                    ByVal Original_FleetStatus As String,  _
                    ByVal Original_FleetAircraftId As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetEndurance As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetCruiseSpeed As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetRange As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetFuelBurnPerHourUSG As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetMTOW As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetEmptyWeight As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetFuelType As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetFuelCapacityUSG As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetFuelCapacityLBS As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetFuelCurrentUSG As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetFuelCurrentLBS As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetCondition As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetLocation As String,  _
                    ByVal Original_FleetTotalPax As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetCargoCapacity As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetCurrentCargoCapacity As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetPilotsRequired As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetCurrentRoute As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetInactive As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FleetConfig As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetISFLYING As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FleetCurrentPilot As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FleetLat As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetLon As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetElev As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetHeading As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetSpeed As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetLeased As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FleetMonthlyRental As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetMonthlyRentalNextDue As Global.System.Nullable(Of Date),  _
                    ByVal Original_FleetLeaseDeposit As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetInsured As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FleetNumClaims As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetPriceNew As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetUnavailable As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FleetUnavailableUntil As Global.System.Nullable(Of Date),  _
                    ByVal Original_FleetUnavailableReason As String,  _
                    ByVal Original_FleetClassConfig As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetClass1 As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetClass2 As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetClass3 As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetClass4 As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetPersonal As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FleetIsVA As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(FleetId,Long)
            If (FleetDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(FleetDesc,String)
            End If
            If (FleetRegistry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(FleetRegistry,String)
            End If
            If (FleetFlightSimAircraft Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(FleetFlightSimAircraft,String)
            End If
            If (FleetFlightSimType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(FleetFlightSimType,String)
            End If
            If (FleetFlightSimVariation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(FleetFlightSimVariation,String)
            End If
            If (FleetStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(FleetStatus,String)
            End If
            If (FleetAircraftId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(FleetAircraftId.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (FleetEndurance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(FleetEndurance.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (FleetCruiseSpeed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(FleetCruiseSpeed.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (FleetRange.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(FleetRange.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (FleetFuelBurnPerHourUSG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(FleetFuelBurnPerHourUSG.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (FleetMTOW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(FleetMTOW.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (FleetEmptyWeight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(FleetEmptyWeight.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (FleetFuelType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(FleetFuelType.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (FleetFuelCapacityUSG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(FleetFuelCapacityUSG.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (FleetFuelCapacityLBS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(FleetFuelCapacityLBS.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (FleetFuelCurrentUSG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(FleetFuelCurrentUSG.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (FleetFuelCurrentLBS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(FleetFuelCurrentLBS.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (FleetCondition.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(FleetCondition.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (FleetLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(FleetLocation,String)
            End If
            If (FleetTotalPax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(FleetTotalPax.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (FleetCargoCapacity.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(FleetCargoCapacity.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (FleetCurrentCargoCapacity.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(FleetCurrentCargoCapacity.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (FleetPilotsRequired.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(FleetPilotsRequired.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (FleetCurrentRoute.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(FleetCurrentRoute.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (FleetInactive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(FleetInactive.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (FleetConfig.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(FleetConfig.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (FleetISFLYING.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(FleetISFLYING.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (FleetCurrentPilot.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(FleetCurrentPilot.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (FleetLat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(FleetLat.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (FleetLon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(FleetLon.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (FleetElev.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(FleetElev.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (FleetHeading.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(FleetHeading.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (FleetSpeed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(FleetSpeed.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (FleetImage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(FleetImage,Byte())
            End If
            If (FleetLeased.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(FleetLeased.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (FleetMonthlyRental.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(FleetMonthlyRental.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (FleetMonthlyRentalNextDue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(FleetMonthlyRentalNextDue.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (FleetLeaseDeposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(FleetLeaseDeposit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (FleetInsured.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(FleetInsured.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (FleetNumClaims.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(FleetNumClaims.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (FleetPriceNew.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(FleetPriceNew.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (FleetUnavailable.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(FleetUnavailable.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (FleetUnavailableUntil.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(FleetUnavailableUntil.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (FleetUnavailableReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(FleetUnavailableReason,String)
            End If
            If (FleetClassConfig.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(FleetClassConfig.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (FleetClass1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(FleetClass1.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (FleetClass2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(FleetClass2.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (FleetClass3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(FleetClass3.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (FleetClass4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(FleetClass4.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (FleetPersonal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(FleetPersonal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (FleetIsVA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(FleetIsVA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_FleetId,Long)
            If (Original_FleetDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_FleetDesc,String)
            End If
            If (Original_FleetRegistry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_FleetRegistry,String)
            End If
            If (Original_FleetFlightSimAircraft Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_FleetFlightSimAircraft,String)
            End If
            If (Original_FleetFlightSimType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_FleetFlightSimType,String)
            End If
            If (Original_FleetFlightSimVariation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_FleetFlightSimVariation,String)
            End If
            If (Original_FleetStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_FleetStatus,String)
            End If
            If (Original_FleetAircraftId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_FleetAircraftId.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetEndurance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_FleetEndurance.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetCruiseSpeed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_FleetCruiseSpeed.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetRange.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_FleetRange.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetFuelBurnPerHourUSG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_FleetFuelBurnPerHourUSG.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetMTOW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_FleetMTOW.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetEmptyWeight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_FleetEmptyWeight.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetFuelType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_FleetFuelType.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetFuelCapacityUSG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_FleetFuelCapacityUSG.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetFuelCapacityLBS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_FleetFuelCapacityLBS.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetFuelCurrentUSG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_FleetFuelCurrentUSG.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetFuelCurrentLBS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_FleetFuelCurrentLBS.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetCondition.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_FleetCondition.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_FleetLocation,String)
            End If
            If (Original_FleetTotalPax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_FleetTotalPax.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetCargoCapacity.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_FleetCargoCapacity.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetCurrentCargoCapacity.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_FleetCurrentCargoCapacity.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetPilotsRequired.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_FleetPilotsRequired.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetCurrentRoute.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_FleetCurrentRoute.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetInactive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_FleetInactive.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetConfig.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_FleetConfig.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetISFLYING.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_FleetISFLYING.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetCurrentPilot.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_FleetCurrentPilot.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetLat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_FleetLat.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetLon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_FleetLon.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetElev.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_FleetElev.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetHeading.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_FleetHeading.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetSpeed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_FleetSpeed.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetLeased.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_FleetLeased.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetMonthlyRental.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_FleetMonthlyRental.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetMonthlyRentalNextDue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_FleetMonthlyRentalNextDue.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetLeaseDeposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_FleetLeaseDeposit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetInsured.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_FleetInsured.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetNumClaims.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_FleetNumClaims.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetPriceNew.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_FleetPriceNew.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetUnavailable.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_FleetUnavailable.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetUnavailableUntil.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_FleetUnavailableUntil.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetUnavailableReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_FleetUnavailableReason,String)
            End If
            If (Original_FleetClassConfig.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_FleetClassConfig.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetClass1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_FleetClass1.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetClass2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_FleetClass2.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetClass3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_FleetClass3.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetClass4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_FleetClass4.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetPersonal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_FleetPersonal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetIsVA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_FleetIsVA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
