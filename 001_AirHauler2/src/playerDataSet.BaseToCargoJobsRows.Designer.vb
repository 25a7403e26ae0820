Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BaseRow
        Inherits Global.System.Data.DataRow
        
        Private tableBase As BaseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaseFuelCurrent_100LLNull()
            Me(Me.tableBase.BaseFuelCurrent_100LLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BaseStockRow
        Inherits Global.System.Data.DataRow
        
        Private tableBaseStock As BaseStockDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBaseStock = CType(Me.Table,BaseStockDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseStockId() As Long
            Get
                Return CType(Me(Me.tableBaseStock.BaseStockIdColumn),Long)
            End Get
            Set
                Me(Me.tableBaseStock.BaseStockIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseStockCommodId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBaseStock.BaseStockCommodIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseStockCommodId' in table 'BaseStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaseStock.BaseStockCommodIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseStockLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaseStock.BaseStockLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseStockLocation' in table 'BaseStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaseStock.BaseStockLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseStockQuantity() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBaseStock.BaseStockQuantityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseStockQuantity' in table 'BaseStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaseStock.BaseStockQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaseStockCommodIdNull() As Boolean
            Return Me.IsNull(Me.tableBaseStock.BaseStockCommodIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaseStockCommodIdNull()
            Me(Me.tableBaseStock.BaseStockCommodIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaseStockLocationNull() As Boolean
            Return Me.IsNull(Me.tableBaseStock.BaseStockLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaseStockLocationNull()
            Me(Me.tableBaseStock.BaseStockLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaseStockQuantityNull() As Boolean
            Return Me.IsNull(Me.tableBaseStock.BaseStockQuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaseStockQuantityNull()
            Me(Me.tableBaseStock.BaseStockQuantityColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CargoJobsRow
        Inherits Global.System.Data.DataRow
        
        Private tableCargoJobs As CargoJobsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCargoJobs = CType(Me.Table,CargoJobsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobId() As Long
            Get
                Return CType(Me(Me.tableCargoJobs.JobIdColumn),Long)
            End Get
            Set
                Me(Me.tableCargoJobs.JobIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobToICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobToICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobToICAO' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobToICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobToCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobToCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobToCity' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobToCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobFromICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobFromICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobFromICAO' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobFromICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobFromCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobFromCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobFromCity' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobFromCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobDistance() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobDistanceColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobDistance' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobCargo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobCargoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobCargo' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobCargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobCargoDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobCargoDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobCargoDesc' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobCargoDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobTASRequired() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobTASRequiredColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobTASRequired' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobTASRequiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobWeightLBS() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobWeightLBSColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobWeightLBS' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobWeightLBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobFee() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobFeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobFee' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobExpiry() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobExpiryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobExpiry' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobExpiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobTime() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobTimeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobTime' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobInProgress() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobInProgressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobInProgress' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobInProgressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobIsAI() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobIsAIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobIsAI' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobIsAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobStartLat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobStartLatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobStartLat' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobStartLatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobStartLon() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobStartLonColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobStartLon' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobStartLonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobEndLat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobEndLatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobEndLat' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobEndLatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobEndLon() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobEndLonColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobEndLon' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobEndLonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobCompleted() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobCompletedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobCompleted' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobCompletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobCompletedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobCompletedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobCompletedBy' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobCompletedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobDelivered() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobDeliveredColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobDelivered' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobDeliveredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobCondition() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobConditionColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobCondition' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobFeePaid() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobFeePaidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobFeePaid' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobFeePaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobCompletedAt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobCompletedAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobCompletedAt' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobCompletedAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobSuggestedAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobSuggestedACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobSuggestedAC' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobSuggestedACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobStatus() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobStatusColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobStatus' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobFragile() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobFragileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobFragile' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobFragileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobWrongDelivery() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobWrongDeliveryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobWrongDelivery' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobWrongDeliveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobCurrentPilot() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoJobs.JobCurrentPilotColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobCurrentPilot' in table 'CargoJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoJobs.JobCurrentPilotColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
