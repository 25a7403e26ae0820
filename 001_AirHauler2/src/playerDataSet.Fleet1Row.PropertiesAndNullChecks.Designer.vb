Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Fleet1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetCurrentPilot() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetCurrentPilotColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCurrentPilot' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetCurrentPilotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetLat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetLatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetLat' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetLatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetLon() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetLonColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetLon' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetLonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetElev() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetElevColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetElev' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetElevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetHeading() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetHeadingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetHeading' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetHeadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetSpeed() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetSpeedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetSpeed' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetImage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetImage' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetLeased() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetLeasedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetLeased' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetLeasedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetMonthlyRental() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetMonthlyRentalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetMonthlyRental' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetMonthlyRentalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetMonthlyRentalNextDue() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetMonthlyRentalNextDueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetMonthlyRentalNextDue' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetMonthlyRentalNextDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetLeaseDeposit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetLeaseDepositColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetLeaseDeposit' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetLeaseDepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetInsured() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetInsuredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetInsured' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetInsuredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetNumClaims() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetNumClaimsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetNumClaims' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetNumClaimsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetPriceNew() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetPriceNewColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetPriceNew' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetPriceNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetUnavailable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetUnavailableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetUnavailable' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetUnavailableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetUnavailableUntil() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetUnavailableUntilColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetUnavailableUntil' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetUnavailableUntilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetUnavailableReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetUnavailableReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetUnavailableReason' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetUnavailableReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetClassConfig() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetClassConfigColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetClassConfig' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetClassConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetClass1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetClass1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetClass1' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetClass1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetClass2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetClass2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetClass2' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetClass2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetClass3() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetClass3Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetClass3' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetClass3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetClass4() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetClass4Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetClass4' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetClass4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetPersonal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetPersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetPersonal' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetPersonalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FleetIsVA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetIsVAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetIsVA' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetIsVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFleetDescNull() As Boolean
            Return Me.IsNull(Me.tableFleet1.FleetDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFleetDescNull()
            Me(Me.tableFleet1.FleetDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFleetRegistryNull() As Boolean
            Return Me.IsNull(Me.tableFleet1.FleetRegistryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFleetRegistryNull()
            Me(Me.tableFleet1.FleetRegistryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFleetFlightSimAircraftNull() As Boolean
            Return Me.IsNull(Me.tableFleet1.FleetFlightSimAircraftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFleetFlightSimAircraftNull()
            Me(Me.tableFleet1.FleetFlightSimAircraftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFleetFlightSimTypeNull() As Boolean
            Return Me.IsNull(Me.tableFleet1.FleetFlightSimTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFleetFlightSimTypeNull()
            Me(Me.tableFleet1.FleetFlightSimTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFleetFlightSimVariationNull() As Boolean
            Return Me.IsNull(Me.tableFleet1.FleetFlightSimVariationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFleetFlightSimVariationNull()
            Me(Me.tableFleet1.FleetFlightSimVariationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFleetStatusNull() As Boolean
            Return Me.IsNull(Me.tableFleet1.FleetStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFleetStatusNull()
            Me(Me.tableFleet1.FleetStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFleetAircraftIdNull() As Boolean
            Return Me.IsNull(Me.tableFleet1.FleetAircraftIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFleetAircraftIdNull()
            Me(Me.tableFleet1.FleetAircraftIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFleetEnduranceNull() As Boolean
            Return Me.IsNull(Me.tableFleet1.FleetEnduranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFleetEnduranceNull()
            Me(Me.tableFleet1.FleetEnduranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFleetCruiseSpeedNull() As Boolean
            Return Me.IsNull(Me.tableFleet1.FleetCruiseSpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFleetCruiseSpeedNull()
            Me(Me.tableFleet1.FleetCruiseSpeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFleetRangeNull() As Boolean
            Return Me.IsNull(Me.tableFleet1.FleetRangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFleetRangeNull()
            Me(Me.tableFleet1.FleetRangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFleetFuelBurnPerHourUSGNull() As Boolean
            Return Me.IsNull(Me.tableFleet1.FleetFuelBurnPerHourUSGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFleetFuelBurnPerHourUSGNull()
            Me(Me.tableFleet1.FleetFuelBurnPerHourUSGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFleetMTOWNull() As Boolean
            Return Me.IsNull(Me.tableFleet1.FleetMTOWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFleetMTOWNull()
            Me(Me.tableFleet1.FleetMTOWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFleetEmptyWeightNull() As Boolean
            Return Me.IsNull(Me.tableFleet1.FleetEmptyWeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFleetEmptyWeightNull()
            Me(Me.tableFleet1.FleetEmptyWeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFleetFuelTypeNull() As Boolean
            Return Me.IsNull(Me.tableFleet1.FleetFuelTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFleetFuelTypeNull()
            Me(Me.tableFleet1.FleetFuelTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFleetFuelCapacityUSGNull() As Boolean
            Return Me.IsNull(Me.tableFleet1.FleetFuelCapacityUSGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFleetFuelCapacityUSGNull()
            Me(Me.tableFleet1.FleetFuelCapacityUSGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFleetFuelCapacityLBSNull() As Boolean
            Return Me.IsNull(Me.tableFleet1.FleetFuelCapacityLBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFleetFuelCapacityLBSNull()
            Me(Me.tableFleet1.FleetFuelCapacityLBSColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
