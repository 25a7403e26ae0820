Namespace playerDataSetTableAdapters
    
    Partial Public Class PaxRouteTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal RouteFromICAO As String,  _
                    ByVal RouteToICAO As String,  _
                    ByVal RouteAircraft As String,  _
                    ByVal RouteFleetId As Global.System.Nullable(Of Long),  _
                    ByVal RouteClass As Global.System.Nullable(Of Long),  _
                    ByVal RouteSchedule As Global.System.Nullable(Of Long),  _
                    ByVal RouteSectors As Global.System.Nullable(Of Long),  _
                    ByVal RouteDistance As Global.System.Nullable(Of Long),  _
                    ByVal RouteDuration As Global.System.Nullable(Of Double),  _
                    ByVal RouteEstFuel As Global.System.Nullable(Of Double),  _
                    ByVal RouteCabinService As Global.System.Nullable(Of Long),  _
                    ByVal RouteCabinCrewReq As Global.System.Nullable(Of Long),  _
                    ByVal RoutePilots As Global.System.Nullable(Of Long),  _
                    ByVal RouteMaxSeats As Global.System.Nullable(Of Long),  _
                    ByVal RouteSeatsEcon As Global.System.Nullable(Of Long),  _
                    ByVal RouteSeatsPrem As Global.System.Nullable(Of Long),  _
                    ByVal RouteSeatsBus As Global.System.Nullable(Of Long),  _
                    ByVal RouteSeatsFirst As Global.System.Nullable(Of Long),  _
                    ByVal RoutePriceEcon As Global.System.Nullable(Of Double),  _
                    ByVal RoutePricePrem As Global.System.Nullable(Of Double),  _
                    ByVal RoutePriceBus As Global.System.Nullable(Of Double),  _
                    ByVal RoutePriceFirst As Global.System.Nullable(Of Double),  _
                    ByVal RoutePopFROM As Global.System.Nullable(Of Double),  _
                    ByVal RoutePopTO As Global.System.Nullable(Of Double),  _
                    ByVal RouteDeleted As Global.System.Nullable(Of Integer),  _
                    ByVal RouteStartTime As Global.System.Nullable(Of Date),  _
                    ByVal RouteEndTime As Global.System.Nullable(Of Date),  _
                    ByVal RouteStartTimeLocal As Global.System.Nullable(Of Date),  _
                    ByVal RouteEndTimeLocal As Global.System.Nullable(Of Date),  _
                    ByVal RouteFlightPlan As String,  _
                    ByVal RouteSlotTotal As Global.System.Nullable(Of Long),  _
                    ByVal RouteLandingTotal As Global.System.Nullable(Of Double),  _
                    ByVal RouteHandlingTotal As Global.System.Nullable(Of Double),  _
                    ByVal RouteLastProcess As Global.System.Nullable(Of Date),  _
                    ByVal RouteStartDayOfWeek As Global.System.Nullable(Of Long),  _
                    ByVal RouteStatus As String,  _
                    ByVal RouteActiveFrom As Global.System.Nullable(Of Date),  _
                    ByVal Original_RouteID As Long,  _
                    ByVal Original_RouteFromICAO As String,  _
                    ByVal Original_RouteToICAO As String,  _
                    ByVal Original_RouteAircraft As String,  _
                    ByVal Original_RouteFleetId As Global.System.Nullable(Of Long),  _
                    ByVal Original_RouteClass As Global.System.Nullable(Of Long),  _
                    ByVal Original_RouteSchedule As Global.System.Nullable(Of Long),  _
                    ByVal Original_RouteSectors As Global.System.Nullable(Of Long),  _
                    ByVal Original_RouteDistance As Global.System.Nullable(Of Long),  _
                    ByVal Original_RouteDuration As Global.System.Nullable(Of Double),  _
                    ByVal Original_RouteEstFuel As Global.System.Nullable(Of Double),  _
                    ByVal Original_RouteCabinService As Global.System.Nullable(Of Long),  _
                    ByVal Original_RouteCabinCrewReq As Global.System.Nullable(Of Long),  _
                    ByVal Original_RoutePilots As Global.System.Nullable(Of Long),  _
                    ByVal Original_RouteMaxSeats As Global.System.Nullable(Of Long),  _
                    ByVal Original_RouteSeatsEcon As Global.System.Nullable(Of Long),  _
                    ByVal Original_RouteSeatsPrem As Global.System.Nullable(Of Long),  _
                    ByVal Original_RouteSeatsBus As Global.System.Nullable(Of Long),  _
                    ByVal Original_RouteSeatsFirst As Global.System.Nullable(Of Long),  _
                    ByVal Original_RoutePriceEcon As Global.System.Nullable(Of Double),  _
                    ByVal Original_RoutePricePrem As Global.System.Nullable(Of Double),  _
                    ByVal Original_RoutePriceBus As Global.System.Nullable(Of Double),  _
                    ByVal Original_RoutePriceFirst As Global.System.Nullable(Of Double),  _
                    ByVal Original_RoutePopFROM As Global.System.Nullable(Of Double),  _
                    ByVal Original_RoutePopTO As Global.System.Nullable(Of Double),  _
                    ByVal Original_RouteDeleted As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RouteStartTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_RouteEndTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_RouteStartTimeLocal As Global.System.Nullable(Of Date),  _
                    ByVal Original_RouteEndTimeLocal As Global.System.Nullable(Of Date),  _
                    ByVal Original_RouteFlightPlan As String,  _
                    ByVal Original_RouteSlotTotal As Global.System.Nullable(Of Long),  _
                    ByVal Original_RouteLandingTotal As Global.System.Nullable(Of Double),  _
                    ByVal Original_RouteHandlingTotal As Global.System.Nullable(Of Double),  _
                    ByVal Original_RouteLastProcess As Global.System.Nullable(Of Date),  _
                    ByVal Original_RouteStartDayOfWeek As Global.System.Nullable(Of Long),  _
                    ByVal Original_RouteStatus As String,  _
                    ByVal Original_RouteActiveFrom As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(Original_RouteID, RouteFromICAO, RouteToICAO, RouteAircraft, RouteFleetId, RouteClass, RouteSchedule, RouteSectors, RouteDistance, RouteDuration, RouteEstFuel, RouteCabinService, RouteCabinCrewReq, RoutePilots, RouteMaxSeats, RouteSeatsEcon, RouteSeatsPrem, RouteSeatsBus, RouteSeatsFirst, RoutePriceEcon, RoutePricePrem, RoutePriceBus, RoutePriceFirst, RoutePopFROM, RoutePopTO, RouteDeleted, RouteStartTime, RouteEndTime, RouteStartTimeLocal, RouteEndTimeLocal, RouteFlightPlan, RouteSlotTotal, RouteLandingTotal, RouteHandlingTotal, RouteLastProcess, RouteStartDayOfWeek, RouteStatus, RouteActiveFrom, Original_RouteID, Original_RouteFromICAO, Original_RouteToICAO, Original_RouteAircraft, Original_RouteFleetId, Original_RouteClass, Original_RouteSchedule, Original_RouteSectors, Original_RouteDistance, Original_RouteDuration, Original_RouteEstFuel, Original_RouteCabinService, Original_RouteCabinCrewReq, Original_RoutePilots, Original_RouteMaxSeats, Original_RouteSeatsEcon, Original_RouteSeatsPrem, Original_RouteSeatsBus, Original_RouteSeatsFirst, Original_RoutePriceEcon, Original_RoutePricePrem, Original_RoutePriceBus, Original_RoutePriceFirst, Original_RoutePopFROM, Original_RoutePopTO, Original_RouteDeleted, Original_RouteStartTime, Original_RouteEndTime, Original_RouteStartTimeLocal, Original_RouteEndTimeLocal, Original_RouteFlightPlan, Original_RouteSlotTotal, Original_RouteLandingTotal, Original_RouteHandlingTotal, Original_RouteLastProcess, Original_RouteStartDayOfWeek, Original_RouteStatus, Original_RouteActiveFrom)
        End Function
    End Class
    
End Namespace
