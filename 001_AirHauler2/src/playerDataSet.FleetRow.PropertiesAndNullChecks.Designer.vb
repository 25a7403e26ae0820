Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FleetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetTotalPax() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetTotalPaxColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetTotalPax' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetTotalPaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCargoCapacity() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetCargoCapacityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCargoCapacity' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetCargoCapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCurrentCargoCapacity() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetCurrentCargoCapacityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCurrentCargoCapacity' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetCurrentCargoCapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetPilotsRequired() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetPilotsRequiredColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetPilotsRequired' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetPilotsRequiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCurrentRoute() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetCurrentRouteColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCurrentRoute' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetCurrentRouteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetInactive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetInactiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetInactive' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetInactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetConfig() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetConfigColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetConfig' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetISFLYING() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetISFLYINGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetISFLYING' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetISFLYINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCurrentPilot() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetCurrentPilotColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCurrentPilot' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetCurrentPilotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFlightSimType() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetFlightSimTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFlightSimType' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetFlightSimTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetImage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetImage' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetLat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetLatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetLat' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetLatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetLon() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetLonColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetLon' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetLonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetElev() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetElevColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetElev' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetElevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetHeading() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetHeadingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetHeading' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetHeadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetSpeed() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetSpeedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetSpeed' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetLeased() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetLeasedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetLeased' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetLeasedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetMonthlyRental() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetMonthlyRentalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetMonthlyRental' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetMonthlyRentalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetMonthlyRentalNextDue() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetMonthlyRentalNextDueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetMonthlyRentalNextDue' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetMonthlyRentalNextDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetLeaseDeposit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetLeaseDepositColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetLeaseDeposit' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetLeaseDepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetInsured() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetInsuredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetInsured' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetInsuredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetNumClaims() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetNumClaimsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetNumClaims' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetNumClaimsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetPriceNew() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetPriceNewColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetPriceNew' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetPriceNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetUnavailable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetUnavailableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetUnavailable' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetUnavailableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetUnavailableUntil() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetUnavailableUntilColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetUnavailableUntil' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetUnavailableUntilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetUnavailableReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetUnavailableReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetUnavailableReason' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetUnavailableReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelBurnPerHourUSG() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetFuelBurnPerHourUSGColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelBurnPerHourUSG' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetFuelBurnPerHourUSGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelCapacityUSG() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetFuelCapacityUSGColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelCapacityUSG' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetFuelCapacityUSGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelCurrentUSG() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetFuelCurrentUSGColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelCurrentUSG' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetFuelCurrentUSGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetClassConfig() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetClassConfigColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetClassConfig' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetClassConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetClass1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetClass1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetClass1' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetClass1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetClass2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetClass2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetClass2' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetClass2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetClass3() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetClass3Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetClass3' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetClass3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetClass4() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetClass4Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetClass4' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetClass4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetPersonal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetPersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetPersonal' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetPersonalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetIsVA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetIsVAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetIsVA' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetIsVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFleetDescNull() As Boolean
            Return Me.IsNull(Me.tableFleet.FleetDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFleetDescNull()
            Me(Me.tableFleet.FleetDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFleetRegistryNull() As Boolean
            Return Me.IsNull(Me.tableFleet.FleetRegistryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFleetRegistryNull()
            Me(Me.tableFleet.FleetRegistryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFleetFlightSimAircraftNull() As Boolean
            Return Me.IsNull(Me.tableFleet.FleetFlightSimAircraftColumn)
        End Function
        
    End Class
    
End Class
