Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RouteLogRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRouteLogLandingFeesNull() As Boolean
            Return Me.IsNull(Me.tableRouteLog.RouteLogLandingFeesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRouteLogLandingFeesNull()
            Me(Me.tableRouteLog.RouteLogLandingFeesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRouteLogCrewWagesNull() As Boolean
            Return Me.IsNull(Me.tableRouteLog.RouteLogCrewWagesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRouteLogCrewWagesNull()
            Me(Me.tableRouteLog.RouteLogCrewWagesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AirportJobsCompleteRow
        Inherits Global.System.Data.DataRow
        
        Private tableAirportJobsComplete As AirportJobsCompleteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAirportJobsComplete = CType(Me.Table,AirportJobsCompleteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportJobsCompleteId() As Long
            Get
                Return CType(Me(Me.tableAirportJobsComplete.AirportJobsCompleteIdColumn),Long)
            End Get
            Set
                Me(Me.tableAirportJobsComplete.AirportJobsCompleteIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportJobsCompleteICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirportJobsComplete.AirportJobsCompleteICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportJobsCompleteICAO' in table 'AirportJobsComplete' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirportJobsComplete.AirportJobsCompleteICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportJobsCompleteValue() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAirportJobsComplete.AirportJobsCompleteValueColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportJobsCompleteValue' in table 'AirportJobsComplete' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirportJobsComplete.AirportJobsCompleteValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportJobsCompleteICAONull() As Boolean
            Return Me.IsNull(Me.tableAirportJobsComplete.AirportJobsCompleteICAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportJobsCompleteICAONull()
            Me(Me.tableAirportJobsComplete.AirportJobsCompleteICAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportJobsCompleteValueNull() As Boolean
            Return Me.IsNull(Me.tableAirportJobsComplete.AirportJobsCompleteValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportJobsCompleteValueNull()
            Me(Me.tableAirportJobsComplete.AirportJobsCompleteValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class NPCRow
        Inherits Global.System.Data.DataRow
        
        Private tableNPC As NPCDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNPC = CType(Me.Table,NPCDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPCId() As Long
            Get
                Return CType(Me(Me.tableNPC.NPCIdColumn),Long)
            End Get
            Set
                Me(Me.tableNPC.NPCIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPCName() As String
            Get
                Try 
                    Return CType(Me(Me.tableNPC.NPCNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NPCName' in table 'NPC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNPC.NPCNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPCGender() As String
            Get
                Try 
                    Return CType(Me(Me.tableNPC.NPCGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NPCGender' in table 'NPC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNPC.NPCGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPCDefaultICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableNPC.NPCDefaultICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NPCDefaultICAO' in table 'NPC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNPC.NPCDefaultICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPCRep() As Long
            Get
                Try 
                    Return CType(Me(Me.tableNPC.NPCRepColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NPCRep' in table 'NPC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNPC.NPCRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPCPreferredCommodTypeList() As String
            Get
                Try 
                    Return CType(Me(Me.tableNPC.NPCPreferredCommodTypeListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NPCPreferredCommodTypeList' in table 'NPC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNPC.NPCPreferredCommodTypeListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPCPreferredCommodBonusList() As String
            Get
                Try 
                    Return CType(Me(Me.tableNPC.NPCPreferredCommodBonusListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NPCPreferredCommodBonusList' in table 'NPC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNPC.NPCPreferredCommodBonusListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPCDeleted() As Long
            Get
                Try 
                    Return CType(Me(Me.tableNPC.NPCDeletedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NPCDeleted' in table 'NPC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNPC.NPCDeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNPCNameNull() As Boolean
            Return Me.IsNull(Me.tableNPC.NPCNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNPCNameNull()
            Me(Me.tableNPC.NPCNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNPCGenderNull() As Boolean
            Return Me.IsNull(Me.tableNPC.NPCGenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNPCGenderNull()
            Me(Me.tableNPC.NPCGenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNPCDefaultICAONull() As Boolean
            Return Me.IsNull(Me.tableNPC.NPCDefaultICAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNPCDefaultICAONull()
            Me(Me.tableNPC.NPCDefaultICAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNPCRepNull() As Boolean
            Return Me.IsNull(Me.tableNPC.NPCRepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNPCRepNull()
            Me(Me.tableNPC.NPCRepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNPCPreferredCommodTypeListNull() As Boolean
            Return Me.IsNull(Me.tableNPC.NPCPreferredCommodTypeListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNPCPreferredCommodTypeListNull()
            Me(Me.tableNPC.NPCPreferredCommodTypeListColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNPCPreferredCommodBonusListNull() As Boolean
            Return Me.IsNull(Me.tableNPC.NPCPreferredCommodBonusListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNPCPreferredCommodBonusListNull()
            Me(Me.tableNPC.NPCPreferredCommodBonusListColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNPCDeletedNull() As Boolean
            Return Me.IsNull(Me.tableNPC.NPCDeletedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNPCDeletedNull()
            Me(Me.tableNPC.NPCDeletedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class NPCRepLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableNPCRepLog As NPCRepLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNPCRepLog = CType(Me.Table,NPCRepLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPCRepLogId() As Long
            Get
                Return CType(Me(Me.tableNPCRepLog.NPCRepLogIdColumn),Long)
            End Get
            Set
                Me(Me.tableNPCRepLog.NPCRepLogIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPCId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableNPCRepLog.NPCIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NPCId' in table 'NPCRepLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNPCRepLog.NPCIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPCTimestamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNPCRepLog.NPCTimestampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NPCTimestamp' in table 'NPCRepLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNPCRepLog.NPCTimestampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPCRep() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNPCRepLog.NPCRepColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NPCRep' in table 'NPCRepLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNPCRepLog.NPCRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNPCIdNull() As Boolean
            Return Me.IsNull(Me.tableNPCRepLog.NPCIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNPCIdNull()
            Me(Me.tableNPCRepLog.NPCIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNPCTimestampNull() As Boolean
            Return Me.IsNull(Me.tableNPCRepLog.NPCTimestampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNPCTimestampNull()
            Me(Me.tableNPCRepLog.NPCTimestampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNPCRepNull() As Boolean
            Return Me.IsNull(Me.tableNPCRepLog.NPCRepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNPCRepNull()
            Me(Me.tableNPCRepLog.NPCRepColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LoanRow
        Inherits Global.System.Data.DataRow
        
        Private tableLoan As LoanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLoan = CType(Me.Table,LoanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LoanId() As Long
            Get
                Return CType(Me(Me.tableLoan.LoanIdColumn),Long)
            End Get
            Set
                Me(Me.tableLoan.LoanIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LoanCapitalAmount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoan.LoanCapitalAmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoanCapitalAmount' in table 'Loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoan.LoanCapitalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LoanInterestRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoan.LoanInterestRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoanInterestRate' in table 'Loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoan.LoanInterestRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LoanMonthlyRepayment() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoan.LoanMonthlyRepaymentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoanMonthlyRepayment' in table 'Loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoan.LoanMonthlyRepaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LoanStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLoan.LoanStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoanStartDate' in table 'Loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoan.LoanStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LoanDateNextDue() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLoan.LoanDateNextDueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoanDateNextDue' in table 'Loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoan.LoanDateNextDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LoanSettlementFee() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoan.LoanSettlementFeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoanSettlementFee' in table 'Loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoan.LoanSettlementFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LoanMonthlyCapital() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoan.LoanMonthlyCapitalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoanMonthlyCapital' in table 'Loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoan.LoanMonthlyCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LoanType() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoan.LoanTypeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoanType' in table 'Loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoan.LoanTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LoanBank() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoan.LoanBankColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoanBank' in table 'Loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoan.LoanBankColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
