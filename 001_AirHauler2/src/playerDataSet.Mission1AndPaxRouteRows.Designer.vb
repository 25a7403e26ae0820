Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Mission1Row
        Inherits Global.System.Data.DataRow
        
        Private tableMission1 As Mission1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionAidNull()
            Me(Me.tableMission1.MissionAidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionAidRefNull() As Boolean
            Return Me.IsNull(Me.tableMission1.MissionAidRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionAidRefNull()
            Me(Me.tableMission1.MissionAidRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionRepAwardNull() As Boolean
            Return Me.IsNull(Me.tableMission1.MissionRepAwardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionRepAwardNull()
            Me(Me.tableMission1.MissionRepAwardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionRepPenaltyNull() As Boolean
            Return Me.IsNull(Me.tableMission1.MissionRepPenaltyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionRepPenaltyNull()
            Me(Me.tableMission1.MissionRepPenaltyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionNPCNull() As Boolean
            Return Me.IsNull(Me.tableMission1.MissionNPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionNPCNull()
            Me(Me.tableMission1.MissionNPCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PaxRouteRow
        Inherits Global.System.Data.DataRow
        
        Private tablePaxRoute As PaxRouteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePaxRoute = CType(Me.Table,PaxRouteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteID() As Long
            Get
                Return CType(Me(Me.tablePaxRoute.RouteIDColumn),Long)
            End Get
            Set
                Me(Me.tablePaxRoute.RouteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteFromICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteFromICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteFromICAO' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteFromICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteToICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteToICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteToICAO' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteToICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteAircraft() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteAircraftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteAircraft' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteAircraftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteFleetId() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteFleetIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteFleetId' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteFleetIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteClass() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteClassColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteClass' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteSchedule() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteScheduleColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteSchedule' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteScheduleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteSectors() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteSectorsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteSectors' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteSectorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteDistance() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteDistanceColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteDistance' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteDuration() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteDurationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteDuration' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteEstFuel() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteEstFuelColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteEstFuel' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteEstFuelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteCabinService() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteCabinServiceColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteCabinService' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteCabinServiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteCabinCrewReq() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteCabinCrewReqColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteCabinCrewReq' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteCabinCrewReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoutePilots() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RoutePilotsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoutePilots' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RoutePilotsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteMaxSeats() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteMaxSeatsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteMaxSeats' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteMaxSeatsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteSeatsEcon() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteSeatsEconColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteSeatsEcon' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteSeatsEconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteSeatsPrem() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteSeatsPremColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteSeatsPrem' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteSeatsPremColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteSeatsBus() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteSeatsBusColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteSeatsBus' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteSeatsBusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteSeatsFirst() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteSeatsFirstColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteSeatsFirst' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteSeatsFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoutePriceEcon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RoutePriceEconColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoutePriceEcon' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RoutePriceEconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoutePricePrem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RoutePricePremColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoutePricePrem' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RoutePricePremColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoutePriceBus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RoutePriceBusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoutePriceBus' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RoutePriceBusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoutePriceFirst() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RoutePriceFirstColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoutePriceFirst' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RoutePriceFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoutePopFROM() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RoutePopFROMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoutePopFROM' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RoutePopFROMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoutePopTO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RoutePopTOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoutePopTO' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RoutePopTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteDeleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteDeletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteDeleted' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteDeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteStartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteStartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteStartTime' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteEndTime' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteStartTimeLocal() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteStartTimeLocalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteStartTimeLocal' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteStartTimeLocalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteEndTimeLocal() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteEndTimeLocalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteEndTimeLocal' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteEndTimeLocalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteFlightPlan() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteFlightPlanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteFlightPlan' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteFlightPlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteSlotTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteSlotTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteSlotTotal' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteSlotTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLandingTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaxRoute.RouteLandingTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLandingTotal' in table 'PaxRoute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaxRoute.RouteLandingTotalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
