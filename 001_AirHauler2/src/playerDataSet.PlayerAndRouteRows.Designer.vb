Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Public Class PlayerRow
        Inherits Global.System.Data.DataRow
        
        Private tablePlayer As PlayerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlayer = CType(Me.Table,PlayerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlayerId As Long
            Get
                Return CType(Me(Me.tablePlayer.PlayerIdColumn),Long)
            End Get
            Set
                Me(Me.tablePlayer.PlayerIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlayerHandle As String
            Get
                Return CType(Me(Me.tablePlayer.PlayerHandleColumn),String)
            End Get
            Set
                Me(Me.tablePlayer.PlayerHandleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlayerName As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayer.PlayerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlayerName' in table 'Player' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayer.PlayerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlayerTwitter As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayer.PlayerTwitterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlayerTwitter' in table 'Player' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayer.PlayerTwitterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlayerCash As Decimal
            Get
                Return CType(Me(Me.tablePlayer.PlayerCashColumn),Decimal)
            End Get
            Set
                Me(Me.tablePlayer.PlayerCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlayerExp As Long
            Get
                Try 
                    Return CType(Me(Me.tablePlayer.PlayerExpColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlayerExp' in table 'Player' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayer.PlayerExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlayerRank As Long
            Get
                Try 
                    Return CType(Me(Me.tablePlayer.PlayerRankColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlayerRank' in table 'Player' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayer.PlayerRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlayerRankText As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayer.PlayerRankTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlayerRankText' in table 'Player' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayer.PlayerRankTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlayerGameType As Long
            Get
                Try 
                    Return CType(Me(Me.tablePlayer.PlayerGameTypeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlayerGameType' in table 'Player' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayer.PlayerGameTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlayerHasCompany As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlayer.PlayerHasCompanyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlayerHasCompany' in table 'Player' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayer.PlayerHasCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlayerNameNull() As Boolean
            Return Me.IsNull(Me.tablePlayer.PlayerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlayerNameNull()
            Me(Me.tablePlayer.PlayerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlayerTwitterNull() As Boolean
            Return Me.IsNull(Me.tablePlayer.PlayerTwitterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlayerTwitterNull()
            Me(Me.tablePlayer.PlayerTwitterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlayerExpNull() As Boolean
            Return Me.IsNull(Me.tablePlayer.PlayerExpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlayerExpNull()
            Me(Me.tablePlayer.PlayerExpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlayerRankNull() As Boolean
            Return Me.IsNull(Me.tablePlayer.PlayerRankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlayerRankNull()
            Me(Me.tablePlayer.PlayerRankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlayerRankTextNull() As Boolean
            Return Me.IsNull(Me.tablePlayer.PlayerRankTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlayerRankTextNull()
            Me(Me.tablePlayer.PlayerRankTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlayerGameTypeNull() As Boolean
            Return Me.IsNull(Me.tablePlayer.PlayerGameTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlayerGameTypeNull()
            Me(Me.tablePlayer.PlayerGameTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlayerHasCompanyNull() As Boolean
            Return Me.IsNull(Me.tablePlayer.PlayerHasCompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlayerHasCompanyNull()
            Me(Me.tablePlayer.PlayerHasCompanyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RouteRow
        Inherits Global.System.Data.DataRow
        
        Private tableRoute As RouteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRoute = CType(Me.Table,RouteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteID As Long
            Get
                Return CType(Me(Me.tableRoute.RouteIDColumn),Long)
            End Get
            Set
                Me(Me.tableRoute.RouteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteFromICAO As String
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteFromICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteFromICAO' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteFromICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteToICAO As String
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteToICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteToICAO' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteToICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteAircraft As String
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteAircraftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteAircraft' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteAircraftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteFleetId As Long
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteFleetIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteFleetId' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteFleetIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteClass As Long
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteClassColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteClass' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteSchedule As Long
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteScheduleColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteSchedule' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteScheduleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteSectors As Long
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteSectorsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteSectors' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteSectorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteDistance As Long
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteDistanceColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteDistance' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteDuration As Double
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteDurationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteDuration' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteEstFuel As Double
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteEstFuelColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteEstFuel' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteEstFuelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteCabinService As Long
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteCabinServiceColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteCabinService' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteCabinServiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteCabinCrewReq As Long
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteCabinCrewReqColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteCabinCrewReq' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteCabinCrewReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoutePilots As Long
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RoutePilotsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoutePilots' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RoutePilotsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteMaxSeats As Long
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteMaxSeatsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteMaxSeats' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteMaxSeatsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteSeatsEcon As Long
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteSeatsEconColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteSeatsEcon' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteSeatsEconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteSeatsPrem As Long
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteSeatsPremColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteSeatsPrem' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteSeatsPremColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteSeatsBus As Long
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteSeatsBusColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteSeatsBus' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteSeatsBusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteSeatsFirst As Long
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RouteSeatsFirstColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteSeatsFirst' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RouteSeatsFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoutePriceEcon As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RoutePriceEconColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoutePriceEcon' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RoutePriceEconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoutePricePrem As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RoutePricePremColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoutePricePrem' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RoutePricePremColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoutePriceBus As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RoutePriceBusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoutePriceBus' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RoutePriceBusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoutePriceFirst As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRoute.RoutePriceFirstColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoutePriceFirst' in table 'Route' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoute.RoutePriceFirstColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
