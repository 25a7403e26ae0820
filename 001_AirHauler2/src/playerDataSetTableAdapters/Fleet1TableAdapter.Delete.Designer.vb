Namespace playerDataSetTableAdapters
    
    Partial Public Class Fleet1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Overloads Function Delete(ByVal Original_FleetId As Long, ByVal Original_FleetDesc As String, ByVal Original_FleetRegistry As String, ByVal Original_FleetFlightSimAircraft As String, ByVal Original_FleetFlightSimType As String, ByVal Original_FleetFlightSimVariation As String, ByVal Original_FleetStatus As String, ByVal Original_FleetAircraftId As Global.System.Nullable(Of Long), ByVal Original_FleetEndurance As Global.System.Nullable(Of Double), ByVal Original_FleetCruiseSpeed As Global.System.Nullable(Of Long), ByVal Original_FleetRange As Global.System.Nullable(Of Long), ByVal Original_FleetFuelBurnPerHourUSG As Global.System.Nullable(Of Long), ByVal Original_FleetMTOW As Global.System.Nullable(Of Long), ByVal Original_FleetEmptyWeight As Global.System.Nullable(Of Long), ByVal Original_FleetFuelType As Global.System.Nullable(Of Long), ByVal Original_FleetFuelCapacityUSG As Global.System.Nullable(Of Long), ByVal Original_FleetFuelCapacityLBS As Global.System.Nullable(Of Double), ByVal Original_FleetFuelCurrentUSG As Global.System.Nullable(Of Long), ByVal Original_FleetFuelCurrentLBS As Global.System.Nullable(Of Long), ByVal Original_FleetCondition As Global.System.Nullable(Of Long), ByVal Original_FleetLocation As String, ByVal Original_FleetTotalPax As Global.System.Nullable(Of Long), ByVal Original_FleetCargoCapacity As Global.System.Nullable(Of Double), ByVal Original_FleetCurrentCargoCapacity As Global.System.Nullable(Of Double), ByVal Original_FleetPilotsRequired As Global.System.Nullable(Of Long), ByVal Original_FleetCurrentRoute As Global.System.Nullable(Of Long), ByVal Original_FleetInactive As Global.System.Nullable(Of Integer), ByVal Original_FleetConfig As Global.System.Nullable(Of Long), ByVal Original_FleetISFLYING As Global.System.Nullable(Of Integer), ByVal Original_FleetCurrentPilot As Global.System.Nullable(Of Integer), ByVal Original_FleetLat As Global.System.Nullable(Of Double), ByVal Original_FleetLon As Global.System.Nullable(Of Double), ByVal Original_FleetElev As Global.System.Nullable(Of Double), ByVal Original_FleetHeading As Global.System.Nullable(Of Double), ByVal Original_FleetSpeed As Global.System.Nullable(Of Double), ByVal Original_FleetLeased As Global.System.Nullable(Of Integer), ByVal Original_FleetMonthlyRental As Global.System.Nullable(Of Double), ByVal Original_FleetMonthlyRentalNextDue As Global.System.Nullable(Of Date), ByVal Original_FleetLeaseDeposit As Global.System.Nullable(Of Double), ByVal Original_FleetInsured As Global.System.Nullable(Of Integer), ByVal Original_FleetNumClaims As Global.System.Nullable(Of Long), ByVal Original_FleetPriceNew As Global.System.Nullable(Of Double), ByVal Original_FleetUnavailable As Global.System.Nullable(Of Integer), ByVal Original_FleetUnavailableUntil As Global.System.Nullable(Of Date), ByVal Original_FleetUnavailableReason As String, ByVal Original_FleetClassConfig As Global.System.Nullable(Of Long), ByVal Original_FleetClass1 As Global.System.Nullable(Of Long), ByVal Original_FleetClass2 As Global.System.Nullable(Of Long), ByVal Original_FleetClass3 As Global.System.Nullable(Of Long), ByVal Original_FleetClass4 As Global.System.Nullable(Of Long), ByVal Original_FleetPersonal As Global.System.Nullable(Of Integer), ByVal Original_FleetIsVA As Global.System.Nullable(Of Integer)) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetId, Long)
            If (Original_FleetDesc Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetDesc, String)
            End If
            If (Original_FleetRegistry Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(3), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetRegistry, String)
            End If
            If (Original_FleetFlightSimAircraft Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(5), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(5), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetFlightSimAircraft, String)
            End If
            If (Original_FleetFlightSimType Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(7), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(7), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetFlightSimType, String)
            End If
            If (Original_FleetFlightSimVariation Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(9), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(9), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetFlightSimVariation, String)
            End If
            If (Original_FleetStatus Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(11), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(11), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetStatus, String)
            End If
            If (Original_FleetAircraftId.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(13), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetAircraftId.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(13), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetEndurance.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(15), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetEndurance.Value, Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(15), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetCruiseSpeed.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(17), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetCruiseSpeed.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(17), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetRange.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(19), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetRange.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(19), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetFuelBurnPerHourUSG.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(21), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(22), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetFuelBurnPerHourUSG.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(21), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(22), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetMTOW.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(23), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(24), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetMTOW.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(23), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(24), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetEmptyWeight.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(25), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(26), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetEmptyWeight.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(25), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(26), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetFuelType.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(27), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(28), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetFuelType.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(27), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(28), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetFuelCapacityUSG.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(29), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(30), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetFuelCapacityUSG.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(29), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(30), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetFuelCapacityLBS.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(31), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(32), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetFuelCapacityLBS.Value, Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(31), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(32), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetFuelCurrentUSG.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(33), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(34), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetFuelCurrentUSG.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(33), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(34), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetFuelCurrentLBS.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(35), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(36), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetFuelCurrentLBS.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(35), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(36), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetCondition.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(37), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(38), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetCondition.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(37), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(38), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetLocation Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(39), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(40), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(39), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(40), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetLocation, String)
            End If
            If (Original_FleetTotalPax.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(41), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(42), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetTotalPax.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(41), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(42), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetCargoCapacity.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(43), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(44), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetCargoCapacity.Value, Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(43), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(44), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetCurrentCargoCapacity.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(45), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(46), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetCurrentCargoCapacity.Value, Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(45), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(46), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetPilotsRequired.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(47), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(48), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetPilotsRequired.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(47), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(48), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetCurrentRoute.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(49), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(50), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetCurrentRoute.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(49), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(50), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetInactive.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(51), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(52), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetInactive.Value, Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(51), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(52), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetConfig.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(53), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(54), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetConfig.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(53), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(54), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetISFLYING.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(55), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(56), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetISFLYING.Value, Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(55), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(56), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetCurrentPilot.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(57), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(58), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetCurrentPilot.Value, Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(57), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(58), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetLat.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(59), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(60), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetLat.Value, Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(59), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(60), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetLon.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(61), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(62), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetLon.Value, Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(61), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(62), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetElev.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(63), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(64), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetElev.Value, Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(63), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(64), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetHeading.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(65), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(66), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetHeading.Value, Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(65), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(66), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetSpeed.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(67), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(68), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetSpeed.Value, Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(67), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(68), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetLeased.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(69), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(70), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetLeased.Value, Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(69), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(70), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetMonthlyRental.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(71), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(72), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetMonthlyRental.Value, Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(71), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(72), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetMonthlyRentalNextDue.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(73), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(74), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetMonthlyRentalNextDue.Value, Date)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(73), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(74), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetLeaseDeposit.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(75), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(76), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetLeaseDeposit.Value, Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(75), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(76), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetInsured.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(77), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(78), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetInsured.Value, Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(77), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(78), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetNumClaims.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(79), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(80), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetNumClaims.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(79), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(80), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetPriceNew.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(81), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(82), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetPriceNew.Value, Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(81), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(82), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetUnavailable.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(83), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(84), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetUnavailable.Value, Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(83), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(84), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetUnavailableUntil.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(85), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(86), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetUnavailableUntil.Value, Date)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(85), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(86), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetUnavailableReason Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(87), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(88), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(87), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(88), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetUnavailableReason, String)
            End If
            If (Original_FleetClassConfig.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(89), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(90), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetClassConfig.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(89), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(90), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetClass1.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(91), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(92), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetClass1.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(91), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(92), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetClass2.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(93), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(94), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetClass2.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(93), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(94), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetClass3.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(95), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(96), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetClass3.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(95), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(96), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetClass4.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(97), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(98), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetClass4.Value, Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(97), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(98), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetPersonal.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(99), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(100), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetPersonal.Value, Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(99), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(100), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_FleetIsVA.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(101), Global.Devart.Common.DbParameterBase).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(102), Global.Devart.Common.DbParameterBase).Value = CType(Original_FleetIsVA.Value, Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(101), Global.Devart.Common.DbParameterBase).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(102), Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.DeleteCommand, Global.Devart.Common.DbCommandBase).ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
