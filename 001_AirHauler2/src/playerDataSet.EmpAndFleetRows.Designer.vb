Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmpRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmp As EmpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmpEmployerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmp.EmpEmployerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpEmployerName' in table 'Emp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmp.EmpEmployerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmpHomeBaseICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmp.EmpHomeBaseICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpHomeBaseICAO' in table 'Emp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmp.EmpHomeBaseICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmpMonthlyPay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEmp.EmpMonthlyPayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpMonthlyPay' in table 'Emp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmp.EmpMonthlyPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmpSectorPay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEmp.EmpSectorPayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpSectorPay' in table 'Emp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmp.EmpSectorPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmpCurrent() As Boolean
            Get
                Return CType(Me(Me.tableEmp.EmpCurrentColumn),Boolean)
            End Get
            Set
                Me(Me.tableEmp.EmpCurrentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmpStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmp.EmpStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpStartDate' in table 'Emp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmp.EmpStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmpEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmp.EmpEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpEndDate' in table 'Emp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmp.EmpEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmpJobsStarted() As Long
            Get
                Try 
                    Return CType(Me(Me.tableEmp.EmpJobsStartedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpJobsStarted' in table 'Emp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmp.EmpJobsStartedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmpJobsPassed() As Long
            Get
                Try 
                    Return CType(Me(Me.tableEmp.EmpJobsPassedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpJobsPassed' in table 'Emp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmp.EmpJobsPassedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmpJobsFailed() As Long
            Get
                Try 
                    Return CType(Me(Me.tableEmp.EmpJobsFailedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpJobsFailed' in table 'Emp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmp.EmpJobsFailedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmpTotalPay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEmp.EmpTotalPayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpTotalPay' in table 'Emp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmp.EmpTotalPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmpCurrentType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmp.EmpCurrentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpCurrentType' in table 'Emp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmp.EmpCurrentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmpEmployerNameNull() As Boolean
            Return Me.IsNull(Me.tableEmp.EmpEmployerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmpEmployerNameNull()
            Me(Me.tableEmp.EmpEmployerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmpHomeBaseICAONull() As Boolean
            Return Me.IsNull(Me.tableEmp.EmpHomeBaseICAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmpHomeBaseICAONull()
            Me(Me.tableEmp.EmpHomeBaseICAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmpMonthlyPayNull() As Boolean
            Return Me.IsNull(Me.tableEmp.EmpMonthlyPayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmpMonthlyPayNull()
            Me(Me.tableEmp.EmpMonthlyPayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmpSectorPayNull() As Boolean
            Return Me.IsNull(Me.tableEmp.EmpSectorPayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmpSectorPayNull()
            Me(Me.tableEmp.EmpSectorPayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmpStartDateNull() As Boolean
            Return Me.IsNull(Me.tableEmp.EmpStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmpStartDateNull()
            Me(Me.tableEmp.EmpStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmpEndDateNull() As Boolean
            Return Me.IsNull(Me.tableEmp.EmpEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmpEndDateNull()
            Me(Me.tableEmp.EmpEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmpJobsStartedNull() As Boolean
            Return Me.IsNull(Me.tableEmp.EmpJobsStartedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmpJobsStartedNull()
            Me(Me.tableEmp.EmpJobsStartedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmpJobsPassedNull() As Boolean
            Return Me.IsNull(Me.tableEmp.EmpJobsPassedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmpJobsPassedNull()
            Me(Me.tableEmp.EmpJobsPassedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmpJobsFailedNull() As Boolean
            Return Me.IsNull(Me.tableEmp.EmpJobsFailedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmpJobsFailedNull()
            Me(Me.tableEmp.EmpJobsFailedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmpTotalPayNull() As Boolean
            Return Me.IsNull(Me.tableEmp.EmpTotalPayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmpTotalPayNull()
            Me(Me.tableEmp.EmpTotalPayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmpCurrentTypeNull() As Boolean
            Return Me.IsNull(Me.tableEmp.EmpCurrentTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmpCurrentTypeNull()
            Me(Me.tableEmp.EmpCurrentTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FleetRow
        Inherits Global.System.Data.DataRow
        
        Private tableFleet As FleetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFleet = CType(Me.Table,FleetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetId() As Long
            Get
                Return CType(Me(Me.tableFleet.FleetIdColumn),Long)
            End Get
            Set
                Me(Me.tableFleet.FleetIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetDesc' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetRegistry() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetRegistryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetRegistry' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetRegistryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFlightSimAircraft() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetFlightSimAircraftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFlightSimAircraft' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetFlightSimAircraftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFlightSimVariation() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetFlightSimVariationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFlightSimVariation' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetFlightSimVariationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetStatus' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetAircraftId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetAircraftIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetAircraftId' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetAircraftIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetEndurance() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetEnduranceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetEndurance' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetEnduranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCruiseSpeed() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetCruiseSpeedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCruiseSpeed' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetCruiseSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetRange() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetRangeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetRange' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetRangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetMTOW() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetMTOWColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetMTOW' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetMTOWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetEmptyWeight() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetEmptyWeightColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetEmptyWeight' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetEmptyWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelType() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetFuelTypeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelType' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetFuelTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelCapacityLBS() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetFuelCapacityLBSColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelCapacityLBS' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetFuelCapacityLBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelCurrentLBS() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetFuelCurrentLBSColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelCurrentLBS' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetFuelCurrentLBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCondition() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetConditionColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCondition' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet.FleetLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetLocation' in table 'Fleet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet.FleetLocationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
