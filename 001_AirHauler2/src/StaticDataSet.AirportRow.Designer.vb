Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class StaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AirportRow
        Inherits Global.System.Data.DataRow
        
        Private tableAirport As AirportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportICAO' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportName' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportCity' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportRegion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportRegionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportRegion' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportRegionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportCountry' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportState() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportState' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportLat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportLatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportLat' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportLatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportLon() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportLonColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportLon' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportLonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportRawLat() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportRawLatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportRawLat' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportRawLatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportRawLon() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportRawLonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportRawLon' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportRawLonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportAlt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportAltColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportAlt' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportAltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportRunways() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportRunwaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportRunways' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportRunwaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportLongestRunway() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportLongestRunwayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportLongestRunway' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportLongestRunwayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportGates() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportGatesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportGates' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportGatesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportGatesGA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportGatesGAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportGatesGA' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportGatesGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportHasILS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportHasILSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportHasILS' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportHasILSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportHasLights() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportHasLightsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportHasLights' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportHasLightsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportBaseOpeningCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportBaseOpeningCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportBaseOpeningCost' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportBaseOpeningCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportBaseMonthlyRental() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportBaseMonthlyRentalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportBaseMonthlyRental' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportBaseMonthlyRentalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportLandingFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportLandingFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportLandingFee' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportLandingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportGallon100LL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportGallon100LLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportGallon100LL' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportGallon100LLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportGallonJetA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportGallonJetAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportGallonJetA' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportGallonJetAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportFSDefault() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportFSDefaultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportFSDefault' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportFSDefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportScenery() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportSceneryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportScenery' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportSceneryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportFound() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportFoundColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportFound' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportFoundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportPopulation() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportPopulationColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportPopulation' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportPopulationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportSize() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportSizeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportSize' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportHasMarket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportHasMarketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportHasMarket' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportHasMarketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirportCustom() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAirport.AirportCustomColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportCustom' in table 'Airport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.AirportCustomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportICAONull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportICAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportICAONull()
            Me(Me.tableAirport.AirportICAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportNameNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportNameNull()
            Me(Me.tableAirport.AirportNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportCityNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportCityNull()
            Me(Me.tableAirport.AirportCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportRegionNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportRegionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportRegionNull()
            Me(Me.tableAirport.AirportRegionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportCountryNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportCountryNull()
            Me(Me.tableAirport.AirportCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportStateNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportStateNull()
            Me(Me.tableAirport.AirportStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportLatNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportLatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportLatNull()
            Me(Me.tableAirport.AirportLatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportLonNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportLonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportLonNull()
            Me(Me.tableAirport.AirportLonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportRawLatNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportRawLatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportRawLatNull()
            Me(Me.tableAirport.AirportRawLatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportRawLonNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportRawLonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportRawLonNull()
            Me(Me.tableAirport.AirportRawLonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportAltNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportAltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAirportAltNull()
            Me(Me.tableAirport.AirportAltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAirportRunwaysNull() As Boolean
            Return Me.IsNull(Me.tableAirport.AirportRunwaysColumn)
        End Function
        
    End Class
    
End Class
