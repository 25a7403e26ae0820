Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Fleet2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetPilotsRequired() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetPilotsRequiredColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetPilotsRequired' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetPilotsRequiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCurrentRoute() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetCurrentRouteColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCurrentRoute' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetCurrentRouteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetInactive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetInactiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetInactive' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetInactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetConfig() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetConfigColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetConfig' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetISFLYING() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetISFLYINGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetISFLYING' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetISFLYINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCurrentPilot() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetCurrentPilotColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCurrentPilot' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetCurrentPilotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetLat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetLatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetLat' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetLatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetLon() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetLonColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetLon' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetLonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetElev() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetElevColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetElev' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetElevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetHeading() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetHeadingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetHeading' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetHeadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetSpeed() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetSpeedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetSpeed' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetImage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetImage' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetLeased() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetLeasedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetLeased' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetLeasedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetMonthlyRental() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetMonthlyRentalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetMonthlyRental' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetMonthlyRentalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetMonthlyRentalNextDue() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetMonthlyRentalNextDueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetMonthlyRentalNextDue' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetMonthlyRentalNextDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetLeaseDeposit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetLeaseDepositColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetLeaseDeposit' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetLeaseDepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetInsured() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetInsuredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetInsured' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetInsuredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetNumClaims() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetNumClaimsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetNumClaims' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetNumClaimsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetPriceNew() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetPriceNewColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetPriceNew' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetPriceNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetUnavailable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetUnavailableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetUnavailable' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetUnavailableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetUnavailableUntil() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetUnavailableUntilColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetUnavailableUntil' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetUnavailableUntilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetUnavailableReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetUnavailableReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetUnavailableReason' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetUnavailableReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetClassConfig() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetClassConfigColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetClassConfig' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetClassConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetClass1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetClass1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetClass1' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetClass1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetClass2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetClass2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetClass2' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetClass2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetClass3() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetClass3Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetClass3' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetClass3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetClass4() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetClass4Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetClass4' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetClass4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetPersonal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetPersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetPersonal' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetPersonalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetIsVA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetIsVAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetIsVA' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetIsVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFleetDescNull() As Boolean
            Return Me.IsNull(Me.tableFleet2.FleetDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFleetDescNull()
            Me(Me.tableFleet2.FleetDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFleetRegistryNull() As Boolean
            Return Me.IsNull(Me.tableFleet2.FleetRegistryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFleetRegistryNull()
            Me(Me.tableFleet2.FleetRegistryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFleetFlightSimAircraftNull() As Boolean
            Return Me.IsNull(Me.tableFleet2.FleetFlightSimAircraftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFleetFlightSimAircraftNull()
            Me(Me.tableFleet2.FleetFlightSimAircraftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFleetFlightSimTypeNull() As Boolean
            Return Me.IsNull(Me.tableFleet2.FleetFlightSimTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFleetFlightSimTypeNull()
            Me(Me.tableFleet2.FleetFlightSimTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFleetFlightSimVariationNull() As Boolean
            Return Me.IsNull(Me.tableFleet2.FleetFlightSimVariationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFleetFlightSimVariationNull()
            Me(Me.tableFleet2.FleetFlightSimVariationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFleetStatusNull() As Boolean
            Return Me.IsNull(Me.tableFleet2.FleetStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFleetStatusNull()
            Me(Me.tableFleet2.FleetStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFleetAircraftIdNull() As Boolean
            Return Me.IsNull(Me.tableFleet2.FleetAircraftIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFleetAircraftIdNull()
            Me(Me.tableFleet2.FleetAircraftIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFleetEnduranceNull() As Boolean
            Return Me.IsNull(Me.tableFleet2.FleetEnduranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFleetEnduranceNull()
            Me(Me.tableFleet2.FleetEnduranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFleetCruiseSpeedNull() As Boolean
            Return Me.IsNull(Me.tableFleet2.FleetCruiseSpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFleetCruiseSpeedNull()
            Me(Me.tableFleet2.FleetCruiseSpeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFleetRangeNull() As Boolean
            Return Me.IsNull(Me.tableFleet2.FleetRangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFleetRangeNull()
            Me(Me.tableFleet2.FleetRangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFleetFuelBurnPerHourUSGNull() As Boolean
            Return Me.IsNull(Me.tableFleet2.FleetFuelBurnPerHourUSGColumn)
        End Function
        
    End Class
    
End Class
