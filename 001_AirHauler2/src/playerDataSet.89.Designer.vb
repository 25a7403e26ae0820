Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RoutePilotRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoutePilotRouteId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRoutePilot.RoutePilotRouteIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoutePilotRouteId' in table 'RoutePilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoutePilot.RoutePilotRouteIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRoutePilotPilotIdNull() As Boolean
            Return Me.IsNull(Me.tableRoutePilot.RoutePilotPilotIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRoutePilotPilotIdNull()
            Me(Me.tableRoutePilot.RoutePilotPilotIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRoutePilotRouteIdNull() As Boolean
            Return Me.IsNull(Me.tableRoutePilot.RoutePilotRouteIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRoutePilotRouteIdNull()
            Me(Me.tableRoutePilot.RoutePilotRouteIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PilotTypeRatingRow
        Inherits Global.System.Data.DataRow
        
        Private tablePilotTypeRating As PilotTypeRatingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePilotTypeRating = CType(Me.Table,PilotTypeRatingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotTypeRatingId() As Long
            Get
                Return CType(Me(Me.tablePilotTypeRating.PilotTypeRatingIdColumn),Long)
            End Get
            Set
                Me(Me.tablePilotTypeRating.PilotTypeRatingIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotTypeRatingPilot() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePilotTypeRating.PilotTypeRatingPilotColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotTypeRatingPilot' in table 'PilotTypeRating' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilotTypeRating.PilotTypeRatingPilotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotTypeRatingType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePilotTypeRating.PilotTypeRatingTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotTypeRatingType' in table 'PilotTypeRating' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilotTypeRating.PilotTypeRatingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotTypeRatingAwarded() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePilotTypeRating.PilotTypeRatingAwardedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotTypeRatingAwarded' in table 'PilotTypeRating' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilotTypeRating.PilotTypeRatingAwardedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPilotTypeRatingPilotNull() As Boolean
            Return Me.IsNull(Me.tablePilotTypeRating.PilotTypeRatingPilotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPilotTypeRatingPilotNull()
            Me(Me.tablePilotTypeRating.PilotTypeRatingPilotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPilotTypeRatingTypeNull() As Boolean
            Return Me.IsNull(Me.tablePilotTypeRating.PilotTypeRatingTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPilotTypeRatingTypeNull()
            Me(Me.tablePilotTypeRating.PilotTypeRatingTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPilotTypeRatingAwardedNull() As Boolean
            Return Me.IsNull(Me.tablePilotTypeRating.PilotTypeRatingAwardedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPilotTypeRatingAwardedNull()
            Me(Me.tablePilotTypeRating.PilotTypeRatingAwardedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EnvRow
        Inherits Global.System.Data.DataRow
        
        Private tableEnv As EnvDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEnv = CType(Me.Table,EnvDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnvId() As Long
            Get
                Return CType(Me(Me.tableEnv.EnvIdColumn),Long)
            End Get
            Set
                Me(Me.tableEnv.EnvIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnvItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnv.EnvItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnvItem' in table 'Env' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnv.EnvItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnvStr() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnv.EnvStrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnvStr' in table 'Env' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnv.EnvStrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnvValue() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnv.EnvValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnvValue' in table 'Env' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnv.EnvValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnvBool() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEnv.EnvBoolColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnvBool' in table 'Env' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnv.EnvBoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEnvItemNull() As Boolean
            Return Me.IsNull(Me.tableEnv.EnvItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEnvItemNull()
            Me(Me.tableEnv.EnvItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEnvStrNull() As Boolean
            Return Me.IsNull(Me.tableEnv.EnvStrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEnvStrNull()
            Me(Me.tableEnv.EnvStrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEnvValueNull() As Boolean
            Return Me.IsNull(Me.tableEnv.EnvValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEnvValueNull()
            Me(Me.tableEnv.EnvValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEnvBoolNull() As Boolean
            Return Me.IsNull(Me.tableEnv.EnvBoolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEnvBoolNull()
            Me(Me.tableEnv.EnvBoolColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FactoryQueueRow
        Inherits Global.System.Data.DataRow
        
        Private tableFactoryQueue As FactoryQueueDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFactoryQueue = CType(Me.Table,FactoryQueueDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryQueueId() As Long
            Get
                Return CType(Me(Me.tableFactoryQueue.FactoryQueueIdColumn),Long)
            End Get
            Set
                Me(Me.tableFactoryQueue.FactoryQueueIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryQueueFactoryId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFactoryQueue.FactoryQueueFactoryIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryQueueFactoryId' in table 'FactoryQueue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactoryQueue.FactoryQueueFactoryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryQueueItemId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFactoryQueue.FactoryQueueItemIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryQueueItemId' in table 'FactoryQueue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactoryQueue.FactoryQueueItemIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryQueueQuantity() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFactoryQueue.FactoryQueueQuantityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryQueueQuantity' in table 'FactoryQueue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactoryQueue.FactoryQueueQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryQueueStartedAt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFactoryQueue.FactoryQueueStartedAtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryQueueStartedAt' in table 'FactoryQueue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactoryQueue.FactoryQueueStartedAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryQueueFinishedAt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFactoryQueue.FactoryQueueFinishedAtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryQueueFinishedAt' in table 'FactoryQueue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactoryQueue.FactoryQueueFinishedAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryQueueFactoryIdNull() As Boolean
            Return Me.IsNull(Me.tableFactoryQueue.FactoryQueueFactoryIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryQueueFactoryIdNull()
            Me(Me.tableFactoryQueue.FactoryQueueFactoryIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryQueueItemIdNull() As Boolean
            Return Me.IsNull(Me.tableFactoryQueue.FactoryQueueItemIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryQueueItemIdNull()
            Me(Me.tableFactoryQueue.FactoryQueueItemIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryQueueQuantityNull() As Boolean
            Return Me.IsNull(Me.tableFactoryQueue.FactoryQueueQuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryQueueQuantityNull()
            Me(Me.tableFactoryQueue.FactoryQueueQuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryQueueStartedAtNull() As Boolean
            Return Me.IsNull(Me.tableFactoryQueue.FactoryQueueStartedAtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryQueueStartedAtNull()
            Me(Me.tableFactoryQueue.FactoryQueueStartedAtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryQueueFinishedAtNull() As Boolean
            Return Me.IsNull(Me.tableFactoryQueue.FactoryQueueFinishedAtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryQueueFinishedAtNull()
            Me(Me.tableFactoryQueue.FactoryQueueFinishedAtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FactoryStockRow
        Inherits Global.System.Data.DataRow
        
        Private tableFactoryStock As FactoryStockDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFactoryStock = CType(Me.Table,FactoryStockDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryStockId() As Long
            Get
                Return CType(Me(Me.tableFactoryStock.FactoryStockIdColumn),Long)
            End Get
            Set
                Me(Me.tableFactoryStock.FactoryStockIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryStockFactoryId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFactoryStock.FactoryStockFactoryIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryStockFactoryId' in table 'FactoryStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactoryStock.FactoryStockFactoryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryStockCargoItem() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFactoryStock.FactoryStockCargoItemColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryStockCargoItem' in table 'FactoryStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactoryStock.FactoryStockCargoItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryStockQuantity() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFactoryStock.FactoryStockQuantityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryStockQuantity' in table 'FactoryStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactoryStock.FactoryStockQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryStockFactoryICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableFactoryStock.FactoryStockFactoryICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryStockFactoryICAO' in table 'FactoryStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactoryStock.FactoryStockFactoryICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryStockCargoDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableFactoryStock.FactoryStockCargoDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryStockCargoDesc' in table 'FactoryStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactoryStock.FactoryStockCargoDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryStockFactoryIdNull() As Boolean
            Return Me.IsNull(Me.tableFactoryStock.FactoryStockFactoryIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryStockFactoryIdNull()
            Me(Me.tableFactoryStock.FactoryStockFactoryIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryStockCargoItemNull() As Boolean
            Return Me.IsNull(Me.tableFactoryStock.FactoryStockCargoItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryStockCargoItemNull()
            Me(Me.tableFactoryStock.FactoryStockCargoItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryStockQuantityNull() As Boolean
            Return Me.IsNull(Me.tableFactoryStock.FactoryStockQuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryStockQuantityNull()
            Me(Me.tableFactoryStock.FactoryStockQuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryStockFactoryICAONull() As Boolean
            Return Me.IsNull(Me.tableFactoryStock.FactoryStockFactoryICAOColumn)
        End Function
        
    End Class
    
End Class
