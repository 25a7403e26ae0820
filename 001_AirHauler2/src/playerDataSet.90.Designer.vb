Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FactoryStockRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryStockFactoryICAONull()
            Me(Me.tableFactoryStock.FactoryStockFactoryICAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryStockCargoDescNull() As Boolean
            Return Me.IsNull(Me.tableFactoryStock.FactoryStockCargoDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryStockCargoDescNull()
            Me(Me.tableFactoryStock.FactoryStockCargoDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CargoPriceRegionRow
        Inherits Global.System.Data.DataRow
        
        Private tableCargoPriceRegion As CargoPriceRegionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCargoPriceRegion = CType(Me.Table,CargoPriceRegionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoPriceRegionId() As Long
            Get
                Return CType(Me(Me.tableCargoPriceRegion.CargoPriceRegionIdColumn),Long)
            End Get
            Set
                Me(Me.tableCargoPriceRegion.CargoPriceRegionIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoPriceRegionCommodity() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoPriceRegion.CargoPriceRegionCommodityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoPriceRegionCommodity' in table 'CargoPriceRegion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoPriceRegion.CargoPriceRegionCommodityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoPriceRegionLat1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoPriceRegion.CargoPriceRegionLat1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoPriceRegionLat1' in table 'CargoPriceRegion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoPriceRegion.CargoPriceRegionLat1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoPriceRegionLon1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoPriceRegion.CargoPriceRegionLon1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoPriceRegionLon1' in table 'CargoPriceRegion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoPriceRegion.CargoPriceRegionLon1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoPriceRegionLat2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoPriceRegion.CargoPriceRegionLat2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoPriceRegionLat2' in table 'CargoPriceRegion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoPriceRegion.CargoPriceRegionLat2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoPriceRegionLon2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoPriceRegion.CargoPriceRegionLon2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoPriceRegionLon2' in table 'CargoPriceRegion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoPriceRegion.CargoPriceRegionLon2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoPriceRegionVariance() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoPriceRegion.CargoPriceRegionVarianceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoPriceRegionVariance' in table 'CargoPriceRegion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoPriceRegion.CargoPriceRegionVarianceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCargoPriceRegionCommodityNull() As Boolean
            Return Me.IsNull(Me.tableCargoPriceRegion.CargoPriceRegionCommodityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCargoPriceRegionCommodityNull()
            Me(Me.tableCargoPriceRegion.CargoPriceRegionCommodityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCargoPriceRegionLat1Null() As Boolean
            Return Me.IsNull(Me.tableCargoPriceRegion.CargoPriceRegionLat1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCargoPriceRegionLat1Null()
            Me(Me.tableCargoPriceRegion.CargoPriceRegionLat1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCargoPriceRegionLon1Null() As Boolean
            Return Me.IsNull(Me.tableCargoPriceRegion.CargoPriceRegionLon1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCargoPriceRegionLon1Null()
            Me(Me.tableCargoPriceRegion.CargoPriceRegionLon1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCargoPriceRegionLat2Null() As Boolean
            Return Me.IsNull(Me.tableCargoPriceRegion.CargoPriceRegionLat2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCargoPriceRegionLat2Null()
            Me(Me.tableCargoPriceRegion.CargoPriceRegionLat2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCargoPriceRegionLon2Null() As Boolean
            Return Me.IsNull(Me.tableCargoPriceRegion.CargoPriceRegionLon2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCargoPriceRegionLon2Null()
            Me(Me.tableCargoPriceRegion.CargoPriceRegionLon2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCargoPriceRegionVarianceNull() As Boolean
            Return Me.IsNull(Me.tableCargoPriceRegion.CargoPriceRegionVarianceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCargoPriceRegionVarianceNull()
            Me(Me.tableCargoPriceRegion.CargoPriceRegionVarianceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BaseCargoRow
        Inherits Global.System.Data.DataRow
        
        Private tableBaseCargo As BaseCargoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBaseCargo = CType(Me.Table,BaseCargoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseCargoId() As Long
            Get
                Return CType(Me(Me.tableBaseCargo.BaseCargoIdColumn),Long)
            End Get
            Set
                Me(Me.tableBaseCargo.BaseCargoIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseCargoICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaseCargo.BaseCargoICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCargoICAO' in table 'BaseCargo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaseCargo.BaseCargoICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseCargoToICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaseCargo.BaseCargoToICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCargoToICAO' in table 'BaseCargo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaseCargo.BaseCargoToICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseCargoQuantity() As Long
            Get
                Return CType(Me(Me.tableBaseCargo.BaseCargoQuantityColumn),Long)
            End Get
            Set
                Me(Me.tableBaseCargo.BaseCargoQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseCargoCondition() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBaseCargo.BaseCargoConditionColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCargoCondition' in table 'BaseCargo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaseCargo.BaseCargoConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseCargoType() As Long
            Get
                Return CType(Me(Me.tableBaseCargo.BaseCargoTypeColumn),Long)
            End Get
            Set
                Me(Me.tableBaseCargo.BaseCargoTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseCargoTypeDesc() As String
            Get
                Return CType(Me(Me.tableBaseCargo.BaseCargoTypeDescColumn),String)
            End Get
            Set
                Me(Me.tableBaseCargo.BaseCargoTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseCargoJobId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBaseCargo.BaseCargoJobIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCargoJobId' in table 'BaseCargo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaseCargo.BaseCargoJobIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseCargoMissionId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBaseCargo.BaseCargoMissionIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCargoMissionId' in table 'BaseCargo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaseCargo.BaseCargoMissionIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaseCargoICAONull() As Boolean
            Return Me.IsNull(Me.tableBaseCargo.BaseCargoICAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaseCargoICAONull()
            Me(Me.tableBaseCargo.BaseCargoICAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaseCargoToICAONull() As Boolean
            Return Me.IsNull(Me.tableBaseCargo.BaseCargoToICAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaseCargoToICAONull()
            Me(Me.tableBaseCargo.BaseCargoToICAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaseCargoConditionNull() As Boolean
            Return Me.IsNull(Me.tableBaseCargo.BaseCargoConditionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaseCargoConditionNull()
            Me(Me.tableBaseCargo.BaseCargoConditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaseCargoJobIdNull() As Boolean
            Return Me.IsNull(Me.tableBaseCargo.BaseCargoJobIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaseCargoJobIdNull()
            Me(Me.tableBaseCargo.BaseCargoJobIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaseCargoMissionIdNull() As Boolean
            Return Me.IsNull(Me.tableBaseCargo.BaseCargoMissionIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaseCargoMissionIdNull()
            Me(Me.tableBaseCargo.BaseCargoMissionIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class AccHistoryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccHistory = CType(Me.Table,AccHistoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccHistoryId() As Long
            Get
                Return CType(Me(Me.tableAccHistory.AccHistoryIdColumn),Long)
            End Get
            Set
                Me(Me.tableAccHistory.AccHistoryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccHistoryTimestamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAccHistory.AccHistoryTimestampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccHistoryTimestamp' in table 'AccHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccHistory.AccHistoryTimestampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccHistoryOverhead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAccHistory.AccHistoryOverheadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccHistoryOverhead' in table 'AccHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccHistory.AccHistoryOverheadColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class RouteLogRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogPaxBus() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogPaxBusColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogPaxBus' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogPaxBusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogPaxFirst() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogPaxFirstColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogPaxFirst' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogPaxFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogIncomeEcon() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogIncomeEconColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogIncomeEcon' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogIncomeEconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogIncomePrem() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogIncomePremColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogIncomePrem' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogIncomePremColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogIncomeBus() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogIncomeBusColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogIncomeBus' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogIncomeBusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogIncomeFirst() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogIncomeFirstColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogIncomeFirst' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogIncomeFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogSeatsEcon() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogSeatsEconColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogSeatsEcon' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogSeatsEconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteLogSeatsPrem() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRouteLog.RouteLogSeatsPremColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteLogSeatsPrem' in table 'RouteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteLog.RouteLogSeatsPremColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
