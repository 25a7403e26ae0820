Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LoanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLoanCapitalAmountNull() As Boolean
            Return Me.IsNull(Me.tableLoan.LoanCapitalAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLoanCapitalAmountNull()
            Me(Me.tableLoan.LoanCapitalAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLoanInterestRateNull() As Boolean
            Return Me.IsNull(Me.tableLoan.LoanInterestRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLoanInterestRateNull()
            Me(Me.tableLoan.LoanInterestRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLoanMonthlyRepaymentNull() As Boolean
            Return Me.IsNull(Me.tableLoan.LoanMonthlyRepaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLoanMonthlyRepaymentNull()
            Me(Me.tableLoan.LoanMonthlyRepaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLoanStartDateNull() As Boolean
            Return Me.IsNull(Me.tableLoan.LoanStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLoanStartDateNull()
            Me(Me.tableLoan.LoanStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLoanDateNextDueNull() As Boolean
            Return Me.IsNull(Me.tableLoan.LoanDateNextDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLoanDateNextDueNull()
            Me(Me.tableLoan.LoanDateNextDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLoanSettlementFeeNull() As Boolean
            Return Me.IsNull(Me.tableLoan.LoanSettlementFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLoanSettlementFeeNull()
            Me(Me.tableLoan.LoanSettlementFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLoanMonthlyCapitalNull() As Boolean
            Return Me.IsNull(Me.tableLoan.LoanMonthlyCapitalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLoanMonthlyCapitalNull()
            Me(Me.tableLoan.LoanMonthlyCapitalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLoanTypeNull() As Boolean
            Return Me.IsNull(Me.tableLoan.LoanTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLoanTypeNull()
            Me(Me.tableLoan.LoanTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLoanBankNull() As Boolean
            Return Me.IsNull(Me.tableLoan.LoanBankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLoanBankNull()
            Me(Me.tableLoan.LoanBankColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Fleet1Row
        Inherits Global.System.Data.DataRow
        
        Private tableFleet1 As Fleet1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFleet1 = CType(Me.Table,Fleet1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetId() As Long
            Get
                Return CType(Me(Me.tableFleet1.FleetIdColumn),Long)
            End Get
            Set
                Me(Me.tableFleet1.FleetIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetDesc' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetRegistry() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetRegistryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetRegistry' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetRegistryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFlightSimAircraft() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetFlightSimAircraftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFlightSimAircraft' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetFlightSimAircraftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFlightSimType() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetFlightSimTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFlightSimType' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetFlightSimTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFlightSimVariation() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetFlightSimVariationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFlightSimVariation' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetFlightSimVariationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetStatus' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetAircraftId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetAircraftIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetAircraftId' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetAircraftIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetEndurance() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetEnduranceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetEndurance' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetEnduranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCruiseSpeed() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetCruiseSpeedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCruiseSpeed' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetCruiseSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetRange() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetRangeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetRange' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetRangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelBurnPerHourUSG() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetFuelBurnPerHourUSGColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelBurnPerHourUSG' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetFuelBurnPerHourUSGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetMTOW() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetMTOWColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetMTOW' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetMTOWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetEmptyWeight() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetEmptyWeightColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetEmptyWeight' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetEmptyWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelType() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetFuelTypeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelType' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetFuelTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelCapacityUSG() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetFuelCapacityUSGColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelCapacityUSG' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetFuelCapacityUSGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelCapacityLBS() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetFuelCapacityLBSColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelCapacityLBS' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetFuelCapacityLBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelCurrentUSG() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetFuelCurrentUSGColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelCurrentUSG' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetFuelCurrentUSGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelCurrentLBS() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetFuelCurrentLBSColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelCurrentLBS' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetFuelCurrentLBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCondition() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetConditionColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCondition' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetLocation' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetTotalPax() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetTotalPaxColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetTotalPax' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetTotalPaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCargoCapacity() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetCargoCapacityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCargoCapacity' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetCargoCapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCurrentCargoCapacity() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetCurrentCargoCapacityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCurrentCargoCapacity' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetCurrentCargoCapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetPilotsRequired() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetPilotsRequiredColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetPilotsRequired' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetPilotsRequiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCurrentRoute() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetCurrentRouteColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCurrentRoute' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetCurrentRouteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetInactive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetInactiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetInactive' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetInactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetConfig() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetConfigColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetConfig' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetISFLYING() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFleet1.FleetISFLYINGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetISFLYING' in table 'Fleet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet1.FleetISFLYINGColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
