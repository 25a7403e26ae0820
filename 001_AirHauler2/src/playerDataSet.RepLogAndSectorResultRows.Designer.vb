Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RepLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableRepLog As RepLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRepLogPaxNull() As Boolean
            Return Me.IsNull(Me.tableRepLog.RepLogPaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRepLogPaxNull()
            Me(Me.tableRepLog.RepLogPaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRepLogMissionNull() As Boolean
            Return Me.IsNull(Me.tableRepLog.RepLogMissionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRepLogMissionNull()
            Me(Me.tableRepLog.RepLogMissionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRepLogDescNull() As Boolean
            Return Me.IsNull(Me.tableRepLog.RepLogDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRepLogDescNull()
            Me(Me.tableRepLog.RepLogDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SectorResultRow
        Inherits Global.System.Data.DataRow
        
        Private tableSectorResult As SectorResultDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSectorResult = CType(Me.Table,SectorResultDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRId() As Long
            Get
                Return CType(Me(Me.tableSectorResult.SRIdColumn),Long)
            End Get
            Set
                Me(Me.tableSectorResult.SRIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRStatus' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRSectorId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRSectorIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRSectorId' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRSectorIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRFrom' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRTo' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRDistance() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRDistanceColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRDistance' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRDepart() As String
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRDepartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRDepart' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRDepartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRArrive() As String
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRArriveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRArrive' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRArriveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRDuration() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRDurationColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRDuration' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRFleetId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRFleetIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRFleetId' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRFleetIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRFleetDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRFleetDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRFleetDesc' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRFleetDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRPilot1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRPilot1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRPilot1' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRPilot1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRPilot2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRPilot2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRPilot2' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRPilot2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRPilot3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRPilot3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRPilot3' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRPilot3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRPilot4() As String
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRPilot4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRPilot4' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRPilot4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRPilotReq() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRPilotReqColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRPilotReq' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRPilotReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRTotalPax() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRTotalPaxColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRTotalPax' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRTotalPaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRTotalIncome() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRTotalIncomeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRTotalIncome' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRTotalIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SREconIncome() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SREconIncomeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SREconIncome' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SREconIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRPremIncome() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRPremIncomeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRPremIncome' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRPremIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRBusIncome() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRBusIncomeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRBusIncome' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRBusIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRFirstIncome() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRFirstIncomeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRFirstIncome' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRFirstIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRBoardingTime() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRBoardingTimeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRBoardingTime' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRBoardingTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRPaxEcon() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRPaxEconColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRPaxEcon' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRPaxEconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRPaxPrem() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRPaxPremColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRPaxPrem' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRPaxPremColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRPaxBus() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRPaxBusColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRPaxBus' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRPaxBusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRPaxFirst() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRPaxFirstColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRPaxFirst' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRPaxFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRHandFly() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRHandFlyColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRHandFly' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRHandFlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRPaxSatisfaction() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSectorResult.SRPaxSatisfactionColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRPaxSatisfaction' in table 'SectorResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSectorResult.SRPaxSatisfactionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSRStatusNull() As Boolean
            Return Me.IsNull(Me.tableSectorResult.SRStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSRStatusNull()
            Me(Me.tableSectorResult.SRStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSRSectorIdNull() As Boolean
            Return Me.IsNull(Me.tableSectorResult.SRSectorIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSRSectorIdNull()
            Me(Me.tableSectorResult.SRSectorIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSRFromNull() As Boolean
            Return Me.IsNull(Me.tableSectorResult.SRFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSRFromNull()
            Me(Me.tableSectorResult.SRFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSRToNull() As Boolean
            Return Me.IsNull(Me.tableSectorResult.SRToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSRToNull()
            Me(Me.tableSectorResult.SRToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSRDistanceNull() As Boolean
            Return Me.IsNull(Me.tableSectorResult.SRDistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSRDistanceNull()
            Me(Me.tableSectorResult.SRDistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSRDepartNull() As Boolean
            Return Me.IsNull(Me.tableSectorResult.SRDepartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSRDepartNull()
            Me(Me.tableSectorResult.SRDepartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSRArriveNull() As Boolean
            Return Me.IsNull(Me.tableSectorResult.SRArriveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSRArriveNull()
            Me(Me.tableSectorResult.SRArriveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSRDurationNull() As Boolean
            Return Me.IsNull(Me.tableSectorResult.SRDurationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSRDurationNull()
            Me(Me.tableSectorResult.SRDurationColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
