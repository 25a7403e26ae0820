Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AccHistoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccHistory As AccHistoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccHistoryCash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAccHistory.AccHistoryCashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccHistoryCash' in table 'AccHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccHistory.AccHistoryCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccHistoryRep() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAccHistory.AccHistoryRepColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccHistoryRep' in table 'AccHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccHistory.AccHistoryRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccHistoryAircraft() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccHistory.AccHistoryAircraftColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccHistoryAircraft' in table 'AccHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccHistory.AccHistoryAircraftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccHistoryBases() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccHistory.AccHistoryBasesColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccHistoryBases' in table 'AccHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccHistory.AccHistoryBasesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccHistoryFactories() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccHistory.AccHistoryFactoriesColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccHistoryFactories' in table 'AccHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccHistory.AccHistoryFactoriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccHistoryPilots() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccHistory.AccHistoryPilotsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccHistoryPilots' in table 'AccHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccHistory.AccHistoryPilotsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccHistoryTimestampNull() As Boolean
            Return Me.IsNull(Me.tableAccHistory.AccHistoryTimestampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccHistoryTimestampNull()
            Me(Me.tableAccHistory.AccHistoryTimestampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccHistoryOverheadNull() As Boolean
            Return Me.IsNull(Me.tableAccHistory.AccHistoryOverheadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccHistoryOverheadNull()
            Me(Me.tableAccHistory.AccHistoryOverheadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccHistoryCashNull() As Boolean
            Return Me.IsNull(Me.tableAccHistory.AccHistoryCashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccHistoryCashNull()
            Me(Me.tableAccHistory.AccHistoryCashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccHistoryRepNull() As Boolean
            Return Me.IsNull(Me.tableAccHistory.AccHistoryRepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccHistoryRepNull()
            Me(Me.tableAccHistory.AccHistoryRepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccHistoryAircraftNull() As Boolean
            Return Me.IsNull(Me.tableAccHistory.AccHistoryAircraftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccHistoryAircraftNull()
            Me(Me.tableAccHistory.AccHistoryAircraftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccHistoryBasesNull() As Boolean
            Return Me.IsNull(Me.tableAccHistory.AccHistoryBasesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccHistoryBasesNull()
            Me(Me.tableAccHistory.AccHistoryBasesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccHistoryFactoriesNull() As Boolean
            Return Me.IsNull(Me.tableAccHistory.AccHistoryFactoriesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccHistoryFactoriesNull()
            Me(Me.tableAccHistory.AccHistoryFactoriesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccHistoryPilotsNull() As Boolean
            Return Me.IsNull(Me.tableAccHistory.AccHistoryPilotsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccHistoryPilotsNull()
            Me(Me.tableAccHistory.AccHistoryPilotsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EmployerRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmployer As EmployerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmployer = CType(Me.Table,EmployerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployerId() As Long
            Get
                Return CType(Me(Me.tableEmployer.EmployerIdColumn),Long)
            End Get
            Set
                Me(Me.tableEmployer.EmployerIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.EmployerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerName' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.EmployerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployerLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.EmployerLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerLocation' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.EmployerLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployerSize() As Long
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.EmployerSizeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerSize' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.EmployerSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployerNameNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.EmployerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployerNameNull()
            Me(Me.tableEmployer.EmployerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployerLocationNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.EmployerLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployerLocationNull()
            Me(Me.tableEmployer.EmployerLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployerSizeNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.EmployerSizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployerSizeNull()
            Me(Me.tableEmployer.EmployerSizeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EmployerTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmployerType As EmployerTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmployerType = CType(Me.Table,EmployerTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployerTypeId() As Long
            Get
                Return CType(Me(Me.tableEmployerType.EmployerTypeIdColumn),Long)
            End Get
            Set
                Me(Me.tableEmployerType.EmployerTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployerTypeEmployer() As Long
            Get
                Try 
                    Return CType(Me(Me.tableEmployerType.EmployerTypeEmployerColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerTypeEmployer' in table 'EmployerType' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployerType.EmployerTypeEmployerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployerTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployerType.EmployerTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerTypeDesc' in table 'EmployerType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployerType.EmployerTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployerTypeFlightSimType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployerType.EmployerTypeFlightSimTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerTypeFlightSimType' in table 'EmployerType' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployerType.EmployerTypeFlightSimTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployerTypeEmployerNull() As Boolean
            Return Me.IsNull(Me.tableEmployerType.EmployerTypeEmployerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployerTypeEmployerNull()
            Me(Me.tableEmployerType.EmployerTypeEmployerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployerTypeDescNull() As Boolean
            Return Me.IsNull(Me.tableEmployerType.EmployerTypeDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployerTypeDescNull()
            Me(Me.tableEmployerType.EmployerTypeDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployerTypeFlightSimTypeNull() As Boolean
            Return Me.IsNull(Me.tableEmployerType.EmployerTypeFlightSimTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployerTypeFlightSimTypeNull()
            Me(Me.tableEmployerType.EmployerTypeFlightSimTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RouteLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableRouteLog As RouteLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRouteLog = CType(Me.Table,RouteLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogId() As Long
            Get
                Return CType(Me(Me.tableRouteLog.RouteLogIdColumn),Long)
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogRouteId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogRouteIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogRouteId' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogRouteIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogFromICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogFromICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogFromICAO' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogFromICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogToICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogToICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogToICAO' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogToICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogAircraft() As String
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogAircraftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogAircraft' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogAircraftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogDayOfWeek() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogDayOfWeekColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogDayOfWeek' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogDayOfWeekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogProcessTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogProcessTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogProcessTime' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogProcessTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogStartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogStartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogStartTime' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogActualStartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogActualStartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogActualStartTime' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogActualStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogPaxEcon() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogPaxEconColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogPaxEcon' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogPaxEconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogPaxPrem() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogPaxPremColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogPaxPrem' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogPaxPremColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
