Namespace playerDataSetTableAdapters
    
    Partial Public Class RouteTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal RouteID As Long, ByVal RouteFromICAO As String, ByVal RouteToICAO As String, ByVal RouteAircraft As String, ByVal RouteFleetId As Global.System.Nullable(Of Long), ByVal RouteClass As Global.System.Nullable(Of Long), ByVal RouteSchedule As Global.System.Nullable(Of Long), ByVal RouteSectors As Global.System.Nullable(Of Long), ByVal RouteDistance As Global.System.Nullable(Of Long), ByVal RouteDuration As Global.System.Nullable(Of Double), ByVal RouteEstFuel As Global.System.Nullable(Of Double), ByVal RouteCabinService As Global.System.Nullable(Of Long), ByVal RouteCabinCrewReq As Global.System.Nullable(Of Long), ByVal RoutePilots As Global.System.Nullable(Of Long), ByVal RouteMaxSeats As Global.System.Nullable(Of Long), ByVal RouteSeatsEcon As Global.System.Nullable(Of Long), ByVal RouteSeatsPrem As Global.System.Nullable(Of Long), ByVal RouteSeatsBus As Global.System.Nullable(Of Long), ByVal RouteSeatsFirst As Global.System.Nullable(Of Long), ByVal RoutePriceEcon As Global.System.Nullable(Of Long), ByVal RoutePricePrem As Global.System.Nullable(Of Long), ByVal RoutePriceBus As Global.System.Nullable(Of Long), ByVal RoutePriceFirst As Global.System.Nullable(Of Long), ByVal RoutePopFROM As Global.System.Nullable(Of Double), ByVal RoutePopTO As Global.System.Nullable(Of Double), ByVal RouteDeleted As Global.System.Nullable(Of Integer), ByVal RouteStartTime As String, ByVal RouteFlightPlan As String, ByVal RouteSlotTotal As Global.System.Nullable(Of Long), ByVal RouteLandingTotal As Global.System.Nullable(Of Double), ByVal RouteHandlingTotal As Global.System.Nullable(Of Double), ByVal RouteLastProcess As Global.System.Nullable(Of Date), ByVal RouteStartDayOfWeek As Global.System.Nullable(Of Long), ByVal RouteStatus As String, ByVal Original_RouteID As Long, ByVal Original_RouteFromICAO As String, ByVal Original_RouteToICAO As String, ByVal Original_RouteAircraft As String, ByVal Original_RouteFleetId As Global.System.Nullable(Of Long), ByVal Original_RouteClass As Global.System.Nullable(Of Long), ByVal Original_RouteSchedule As Global.System.Nullable(Of Long), ByVal Original_RouteSectors As Global.System.Nullable(Of Long), ByVal Original_RouteDistance As Global.System.Nullable(Of Long), ByVal Original_RouteDuration As Global.System.Nullable(Of Double), ByVal Original_RouteEstFuel As Global.System.Nullable(Of Double), ByVal Original_RouteCabinService As Global.System.Nullable(Of Long), ByVal Original_RouteCabinCrewReq As Global.System.Nullable(Of Long), ByVal Original_RoutePilots As Global.System.Nullable(Of Long), ByVal Original_RouteMaxSeats As Global.System.Nullable(Of Long), ByVal Original_RouteSeatsEcon As Global.System.Nullable(Of Long), ByVal Original_RouteSeatsPrem As Global.System.Nullable(Of Long), ByVal Original_RouteSeatsBus As Global.System.Nullable(Of Long), ByVal Original_RouteSeatsFirst As Global.System.Nullable(Of Long), ByVal Original_RoutePriceEcon As Global.System.Nullable(Of Long), ByVal Original_RoutePricePrem As Global.System.Nullable(Of Long), ByVal Original_RoutePriceBus As Global.System.Nullable(Of Long), ByVal Original_RoutePriceFirst As Global.System.Nullable(Of Long), ByVal Original_RoutePopFROM As Global.System.Nullable(Of Double), ByVal Original_RoutePopTO As Global.System.Nullable(Of Double), ByVal Original_RouteDeleted As Global.System.Nullable(Of Integer), ByVal Original_RouteStartTime As String, ByVal Original_RouteFlightPlan As String, ByVal Original_RouteSlotTotal As Global.System.Nullable(Of Long), ByVal Original_RouteLandingTotal As Global.System.Nullable(Of Double), ByVal Original_RouteHandlingTotal As Global.System.Nullable(Of Double), ByVal Original_RouteLastProcess As Global.System.Nullable(Of Date), ByVal Original_RouteStartDayOfWeek As Global.System.Nullable(Of Long), ByVal Original_RouteStatus As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(RouteID,Long)
            If (RouteFromICAO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(RouteFromICAO,String)
            End If
            If (RouteToICAO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(RouteToICAO,String)
            End If
            If (RouteAircraft Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(RouteAircraft,String)
            End If
            If (RouteFleetId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(RouteFleetId.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (RouteClass.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(RouteClass.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (RouteSchedule.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(RouteSchedule.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (RouteSectors.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(RouteSectors.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (RouteDistance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(RouteDistance.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (RouteDuration.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(RouteDuration.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (RouteEstFuel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(RouteEstFuel.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (RouteCabinService.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(RouteCabinService.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (RouteCabinCrewReq.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(RouteCabinCrewReq.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (RoutePilots.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(RoutePilots.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (RouteMaxSeats.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(RouteMaxSeats.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (RouteSeatsEcon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(RouteSeatsEcon.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (RouteSeatsPrem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(RouteSeatsPrem.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (RouteSeatsBus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(RouteSeatsBus.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (RouteSeatsFirst.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(RouteSeatsFirst.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (RoutePriceEcon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(RoutePriceEcon.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (RoutePricePrem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(RoutePricePrem.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (RoutePriceBus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(RoutePriceBus.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (RoutePriceFirst.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(RoutePriceFirst.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (RoutePopFROM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(RoutePopFROM.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (RoutePopTO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(RoutePopTO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (RouteDeleted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(RouteDeleted.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (RouteStartTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(RouteStartTime,String)
            End If
            If (RouteFlightPlan Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(RouteFlightPlan,String)
            End If
            If (RouteSlotTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(RouteSlotTotal.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (RouteLandingTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(RouteLandingTotal.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (RouteHandlingTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(RouteHandlingTotal.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (RouteLastProcess.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(RouteLastProcess.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (RouteStartDayOfWeek.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(RouteStartDayOfWeek.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (RouteStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(RouteStatus,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_RouteID,Long)
            If (Original_RouteFromICAO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_RouteFromICAO,String)
            End If
            If (Original_RouteToICAO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_RouteToICAO,String)
            End If
            If (Original_RouteAircraft Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_RouteAircraft,String)
            End If
            If (Original_RouteFleetId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_RouteFleetId.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteClass.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_RouteClass.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteSchedule.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_RouteSchedule.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteSectors.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_RouteSectors.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteDistance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_RouteDistance.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteDuration.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_RouteDuration.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteEstFuel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_RouteEstFuel.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteCabinService.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_RouteCabinService.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteCabinCrewReq.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_RouteCabinCrewReq.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_RoutePilots.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_RoutePilots.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteMaxSeats.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_RouteMaxSeats.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteSeatsEcon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_RouteSeatsEcon.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteSeatsPrem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_RouteSeatsPrem.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteSeatsBus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_RouteSeatsBus.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteSeatsFirst.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_RouteSeatsFirst.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_RoutePriceEcon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_RoutePriceEcon.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_RoutePricePrem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_RoutePricePrem.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_RoutePriceBus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_RoutePriceBus.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_RoutePriceFirst.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_RoutePriceFirst.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_RoutePopFROM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_RoutePopFROM.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_RoutePopTO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_RoutePopTO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteDeleted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_RouteDeleted.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteStartTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_RouteStartTime,String)
            End If
            If (Original_RouteFlightPlan Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_RouteFlightPlan,String)
            End If
            If (Original_RouteSlotTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_RouteSlotTotal.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteLandingTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_RouteLandingTotal.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteHandlingTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_RouteHandlingTotal.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteLastProcess.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_RouteLastProcess.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteStartDayOfWeek.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_RouteStartDayOfWeek.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_RouteStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_RouteStatus,String)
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
