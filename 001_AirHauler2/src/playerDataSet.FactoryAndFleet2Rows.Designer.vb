Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FactoryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryDefaultNull()
            Me(Me.tableFactory.FactoryDefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryInactiveNull() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryInactiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryInactiveNull()
            Me(Me.tableFactory.FactoryInactiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryProd1Null() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryProd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryProd1Null()
            Me(Me.tableFactory.FactoryProd1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryProd2Null() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryProd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryProd2Null()
            Me(Me.tableFactory.FactoryProd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryProd3Null() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryProd3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryProd3Null()
            Me(Me.tableFactory.FactoryProd3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryProd1DescNull() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryProd1DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryProd1DescNull()
            Me(Me.tableFactory.FactoryProd1DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryProd2DescNull() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryProd2DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryProd2DescNull()
            Me(Me.tableFactory.FactoryProd2DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryProd3DescNull() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryProd3DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryProd3DescNull()
            Me(Me.tableFactory.FactoryProd3DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryRequiresNull() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryRequiresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryRequiresNull()
            Me(Me.tableFactory.FactoryRequiresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryProd1PriorityNull() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryProd1PriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryProd1PriorityNull()
            Me(Me.tableFactory.FactoryProd1PriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryProd2PriorityNull() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryProd2PriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryProd2PriorityNull()
            Me(Me.tableFactory.FactoryProd2PriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryProd3PriorityNull() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryProd3PriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryProd3PriorityNull()
            Me(Me.tableFactory.FactoryProd3PriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryLastProcessNull() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryLastProcessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryLastProcessNull()
            Me(Me.tableFactory.FactoryLastProcessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryStatusNull() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryStatusNull()
            Me(Me.tableFactory.FactoryStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryOpeningCostNull() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryOpeningCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryOpeningCostNull()
            Me(Me.tableFactory.FactoryOpeningCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryOpeningDateNull() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryOpeningDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryOpeningDateNull()
            Me(Me.tableFactory.FactoryOpeningDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Fleet2Row
        Inherits Global.System.Data.DataRow
        
        Private tableFleet2 As Fleet2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFleet2 = CType(Me.Table,Fleet2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetId() As Long
            Get
                Return CType(Me(Me.tableFleet2.FleetIdColumn),Long)
            End Get
            Set
                Me(Me.tableFleet2.FleetIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetDesc' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetRegistry() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetRegistryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetRegistry' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetRegistryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFlightSimAircraft() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetFlightSimAircraftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFlightSimAircraft' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetFlightSimAircraftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFlightSimType() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetFlightSimTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFlightSimType' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetFlightSimTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFlightSimVariation() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetFlightSimVariationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFlightSimVariation' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetFlightSimVariationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetStatus' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetAircraftId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetAircraftIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetAircraftId' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetAircraftIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetEndurance() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetEnduranceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetEndurance' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetEnduranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCruiseSpeed() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetCruiseSpeedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCruiseSpeed' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetCruiseSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetRange() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetRangeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetRange' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetRangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelBurnPerHourUSG() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetFuelBurnPerHourUSGColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelBurnPerHourUSG' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetFuelBurnPerHourUSGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetMTOW() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetMTOWColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetMTOW' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetMTOWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetEmptyWeight() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetEmptyWeightColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetEmptyWeight' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetEmptyWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelType() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetFuelTypeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelType' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetFuelTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelCapacityUSG() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetFuelCapacityUSGColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelCapacityUSG' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetFuelCapacityUSGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelCapacityLBS() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetFuelCapacityLBSColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelCapacityLBS' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetFuelCapacityLBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelCurrentUSG() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetFuelCurrentUSGColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelCurrentUSG' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetFuelCurrentUSGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetFuelCurrentLBS() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetFuelCurrentLBSColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetFuelCurrentLBS' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetFuelCurrentLBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCondition() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetConditionColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCondition' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetLocation' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetTotalPax() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetTotalPaxColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetTotalPax' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetTotalPaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCargoCapacity() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetCargoCapacityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCargoCapacity' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetCargoCapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FleetCurrentCargoCapacity() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFleet2.FleetCurrentCargoCapacityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FleetCurrentCargoCapacity' in table 'Fleet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFleet2.FleetCurrentCargoCapacityColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
