Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class L_RankRow
        Inherits Global.System.Data.DataRow
        
        Private tableL_Rank As L_RankDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L_RankUpAtJobs() As Long
            Get
                Try 
                    Return CType(Me(Me.tableL_Rank.L_RankUpAtJobsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_RankUpAtJobs' in table 'L_Rank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableL_Rank.L_RankUpAtJobsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsL_RankMTOWLimitNull() As Boolean
            Return Me.IsNull(Me.tableL_Rank.L_RankMTOWLimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetL_RankMTOWLimitNull()
            Me(Me.tableL_Rank.L_RankMTOWLimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsL_RankUpAtJobsNull() As Boolean
            Return Me.IsNull(Me.tableL_Rank.L_RankUpAtJobsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetL_RankUpAtJobsNull()
            Me(Me.tableL_Rank.L_RankUpAtJobsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MissionRow
        Inherits Global.System.Data.DataRow
        
        Private tableMission As MissionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMission = CType(Me.Table,MissionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionId() As Long
            Get
                Return CType(Me(Me.tableMission.MissionIdColumn),Long)
            End Get
            Set
                Me(Me.tableMission.MissionIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionType() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionTypeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionType' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionStartICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionStartICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionStartICAO' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionStartICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionEndICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionEndICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionEndICAO' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionEndICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionDistance() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionDistanceColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionDistance' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionName' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionDescription' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionExpiry() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionExpiryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionExpiry' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionExpiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionTimeLimit() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionTimeLimitColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionTimeLimit' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionTimeLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionFee' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionPercentComplete() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionPercentCompleteColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionPercentComplete' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionPercentCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionResult() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionResultColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionResult' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionCommodity() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionCommodityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionCommodity' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionCommodityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionCommodityPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionCommodityPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionCommodityPrice' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionCommodityPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionCommodityLimit() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionCommodityLimitColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionCommodityLimit' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionCommodityLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionSuggestedAC() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionSuggestedACColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionSuggestedAC' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionSuggestedACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionQuantity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionQuantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionQuantity' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionMaxAlt() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionMaxAltColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionMaxAlt' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionMaxAltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionLightsOff() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionLightsOffColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionLightsOff' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionLightsOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionPax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionPaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionPax' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionPaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionAccepted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionAcceptedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionAccepted' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionAcceptedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionAmountDone() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionAmountDoneColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionAmountDone' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionAmountDoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionAid() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionAidColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionAid' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionAidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionAidRef() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionAidRefColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionAidRef' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionAidRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionRepAward() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionRepAwardColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionRepAward' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionRepAwardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionRepPenalty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionRepPenaltyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionRepPenalty' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionRepPenaltyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionAccepted1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionAccepted1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionAccepted1' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionAccepted1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionNPC() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMission.MissionNPCColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionNPC' in table 'Mission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMission.MissionNPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionTypeNull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionTypeNull()
            Me(Me.tableMission.MissionTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionStartICAONull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionStartICAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionStartICAONull()
            Me(Me.tableMission.MissionStartICAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionEndICAONull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionEndICAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionEndICAONull()
            Me(Me.tableMission.MissionEndICAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionDistanceNull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionDistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionDistanceNull()
            Me(Me.tableMission.MissionDistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionNameNull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionNameNull()
            Me(Me.tableMission.MissionNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionDescriptionNull()
            Me(Me.tableMission.MissionDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionExpiryNull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionExpiryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionExpiryNull()
            Me(Me.tableMission.MissionExpiryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionTimeLimitNull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionTimeLimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionTimeLimitNull()
            Me(Me.tableMission.MissionTimeLimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionFeeNull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionFeeNull()
            Me(Me.tableMission.MissionFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionPercentCompleteNull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionPercentCompleteColumn)
        End Function
        
    End Class
    
End Class
