Option Strict Off
Option Explicit On

Partial Public Class StaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AirportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportBaseMonthlyRentalNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportBaseMonthlyRentalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportBaseMonthlyRentalNull()
            Me(Me.tableAirport.AirportBaseMonthlyRentalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportLandingFeeNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportLandingFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportLandingFeeNull()
            Me(Me.tableAirport.AirportLandingFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportGallon100LLNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportGallon100LLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportGallon100LLNull()
            Me(Me.tableAirport.AirportGallon100LLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportGallonJetANull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportGallonJetAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportGallonJetANull()
            Me(Me.tableAirport.AirportGallonJetAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportFSDefaultNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportFSDefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportFSDefaultNull()
            Me(Me.tableAirport.AirportFSDefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportSceneryNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportSceneryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportSceneryNull()
            Me(Me.tableAirport.AirportSceneryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportFoundNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportFoundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportFoundNull()
            Me(Me.tableAirport.AirportFoundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportPopulationNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportPopulationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportPopulationNull()
            Me(Me.tableAirport.AirportPopulationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportSizeNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportSizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportSizeNull()
            Me(Me.tableAirport.AirportSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportHasMarketNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportHasMarketColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportHasMarketNull()
            Me(Me.tableAirport.AirportHasMarketColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportCustomNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportCustomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportCustomNull()
            Me(Me.tableAirport.AirportCustomColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AirportPricesRow
        Inherits Global.System.Data.DataRow
        
        Private tableAirportPrices As AirportPricesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAirportPrices = CType(Me.Table,AirportPricesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportPricesId() As Long
            Get
                Return CType(Me(Me.tableAirportPrices.AirportPricesIdColumn),Long)
            End Get
            Set
                Me(Me.tableAirportPrices.AirportPricesIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportPricesCargoId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAirportPrices.AirportPricesCargoIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportPricesCargoId' in table 'AirportPrices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirportPrices.AirportPricesCargoIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportPricesPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAirportPrices.AirportPricesPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportPricesPrice' in table 'AirportPrices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirportPrices.AirportPricesPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportPricesICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirportPrices.AirportPricesICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportPricesICAO' in table 'AirportPrices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirportPrices.AirportPricesICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportPricesAirport() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAirportPrices.AirportPricesAirportColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportPricesAirport' in table 'AirportPrices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirportPrices.AirportPricesAirportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportPricesStockHigh() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAirportPrices.AirportPricesStockHighColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportPricesStockHigh' in table 'AirportPrices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirportPrices.AirportPricesStockHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportPricesStockLow() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAirportPrices.AirportPricesStockLowColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportPricesStockLow' in table 'AirportPrices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirportPrices.AirportPricesStockLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportPricesStockCurrent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAirportPrices.AirportPricesStockCurrentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportPricesStockCurrent' in table 'AirportPrices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirportPrices.AirportPricesStockCurrentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportPricesLastCheck() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirportPrices.AirportPricesLastCheckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportPricesLastCheck' in table 'AirportPrices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirportPrices.AirportPricesLastCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportPricesCargoIdNull() As Boolean
            Return Me.IsNull(Me.tableAirportPrices.AirportPricesCargoIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportPricesCargoIdNull()
            Me(Me.tableAirportPrices.AirportPricesCargoIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportPricesPriceNull() As Boolean
            Return Me.IsNull(Me.tableAirportPrices.AirportPricesPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportPricesPriceNull()
            Me(Me.tableAirportPrices.AirportPricesPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportPricesICAONull() As Boolean
            Return Me.IsNull(Me.tableAirportPrices.AirportPricesICAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportPricesICAONull()
            Me(Me.tableAirportPrices.AirportPricesICAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportPricesAirportNull() As Boolean
            Return Me.IsNull(Me.tableAirportPrices.AirportPricesAirportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportPricesAirportNull()
            Me(Me.tableAirportPrices.AirportPricesAirportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportPricesStockHighNull() As Boolean
            Return Me.IsNull(Me.tableAirportPrices.AirportPricesStockHighColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportPricesStockHighNull()
            Me(Me.tableAirportPrices.AirportPricesStockHighColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportPricesStockLowNull() As Boolean
            Return Me.IsNull(Me.tableAirportPrices.AirportPricesStockLowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportPricesStockLowNull()
            Me(Me.tableAirportPrices.AirportPricesStockLowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportPricesStockCurrentNull() As Boolean
            Return Me.IsNull(Me.tableAirportPrices.AirportPricesStockCurrentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportPricesStockCurrentNull()
            Me(Me.tableAirportPrices.AirportPricesStockCurrentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportPricesLastCheckNull() As Boolean
            Return Me.IsNull(Me.tableAirportPrices.AirportPricesLastCheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportPricesLastCheckNull()
            Me(Me.tableAirportPrices.AirportPricesLastCheckColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CargoTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableCargoType As CargoTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCargoType = CType(Me.Table,CargoTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeId() As Long
            Get
                Return CType(Me(Me.tableCargoType.CargoTypeIdColumn),Long)
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeDesc' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeWeightPerUnit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeWeightPerUnitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeWeightPerUnit' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeWeightPerUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeFee() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeFeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeFee' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeVolatile() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeVolatileColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeVolatile' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeVolatileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeFragile() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeFragileColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeFragile' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeFragileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeIllegal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeIllegalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeIllegal' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeIllegalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeTimeCritical() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeTimeCriticalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeTimeCritical' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeTimeCriticalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeMinAmount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeMinAmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeMinAmount' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeMinAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeMaxAmount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeMaxAmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeMaxAmount' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeMaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeTimeModifier() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeTimeModifierColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeTimeModifier' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeTimeModifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeDamageModifier() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeDamageModifierColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeDamageModifier' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeDamageModifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeReputation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeReputationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeReputation' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeReputationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
