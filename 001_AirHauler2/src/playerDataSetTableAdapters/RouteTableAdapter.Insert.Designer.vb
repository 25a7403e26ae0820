Option Strict Off
Option Explicit On

Namespace playerDataSetTableAdapters
    
    Partial Public Class RouteTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal RouteID As Long, ByVal RouteFromICAO As String, ByVal RouteToICAO As String, ByVal RouteAircraft As String, ByVal RouteFleetId As Global.System.Nullable(Of Long), ByVal RouteClass As Global.System.Nullable(Of Long), ByVal RouteSchedule As Global.System.Nullable(Of Long), ByVal RouteSectors As Global.System.Nullable(Of Long), ByVal RouteDistance As Global.System.Nullable(Of Long), ByVal RouteDuration As Global.System.Nullable(Of Double), ByVal RouteEstFuel As Global.System.Nullable(Of Double), ByVal RouteCabinService As Global.System.Nullable(Of Long), ByVal RouteCabinCrewReq As Global.System.Nullable(Of Long), ByVal RoutePilots As Global.System.Nullable(Of Long), ByVal RouteMaxSeats As Global.System.Nullable(Of Long), ByVal RouteSeatsEcon As Global.System.Nullable(Of Long), ByVal RouteSeatsPrem As Global.System.Nullable(Of Long), ByVal RouteSeatsBus As Global.System.Nullable(Of Long), ByVal RouteSeatsFirst As Global.System.Nullable(Of Long), ByVal RoutePriceEcon As Global.System.Nullable(Of Long), ByVal RoutePricePrem As Global.System.Nullable(Of Long), ByVal RoutePriceBus As Global.System.Nullable(Of Long), ByVal RoutePriceFirst As Global.System.Nullable(Of Long), ByVal RoutePopFROM As Global.System.Nullable(Of Double), ByVal RoutePopTO As Global.System.Nullable(Of Double), ByVal RouteDeleted As Global.System.Nullable(Of Integer), ByVal RouteStartTime As String, ByVal RouteFlightPlan As String, ByVal RouteSlotTotal As Global.System.Nullable(Of Long), ByVal RouteLandingTotal As Global.System.Nullable(Of Double), ByVal RouteHandlingTotal As Global.System.Nullable(Of Double), ByVal RouteLastProcess As Global.System.Nullable(Of Date), ByVal RouteStartDayOfWeek As Global.System.Nullable(Of Long), ByVal RouteStatus As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(RouteID,Long)
            If (RouteFromICAO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(RouteFromICAO,String)
            End If
            If (RouteToICAO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(RouteToICAO,String)
            End If
            If (RouteAircraft Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(RouteAircraft,String)
            End If
            If (RouteFleetId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(RouteFleetId.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (RouteClass.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(RouteClass.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (RouteSchedule.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(RouteSchedule.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (RouteSectors.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(RouteSectors.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (RouteDistance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(RouteDistance.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (RouteDuration.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(RouteDuration.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (RouteEstFuel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(RouteEstFuel.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (RouteCabinService.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(RouteCabinService.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (RouteCabinCrewReq.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(RouteCabinCrewReq.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (RoutePilots.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(RoutePilots.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (RouteMaxSeats.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(RouteMaxSeats.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (RouteSeatsEcon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(RouteSeatsEcon.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (RouteSeatsPrem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(RouteSeatsPrem.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (RouteSeatsBus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(RouteSeatsBus.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (RouteSeatsFirst.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(RouteSeatsFirst.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (RoutePriceEcon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(RoutePriceEcon.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (RoutePricePrem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(RoutePricePrem.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (RoutePriceBus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(RoutePriceBus.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (RoutePriceFirst.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(RoutePriceFirst.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (RoutePopFROM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(RoutePopFROM.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (RoutePopTO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(RoutePopTO.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (RouteDeleted.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(RouteDeleted.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (RouteStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(RouteStartTime,String)
            End If
            If (RouteFlightPlan Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(RouteFlightPlan,String)
            End If
            If (RouteSlotTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(RouteSlotTotal.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (RouteLandingTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(RouteLandingTotal.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (RouteHandlingTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(RouteHandlingTotal.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (RouteLastProcess.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(RouteLastProcess.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (RouteStartDayOfWeek.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(RouteStartDayOfWeek.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (RouteStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(RouteStatus,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.InsertCommand.ExecuteNonQuery,Integer)
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
