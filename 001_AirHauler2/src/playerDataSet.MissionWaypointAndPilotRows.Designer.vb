Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MissionWaypointRow
        Inherits Global.System.Data.DataRow
        
        Private tableMissionWaypoint As MissionWaypointDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionWaypointICAONull() As Boolean
            Return Me.IsNull(Me.tableMissionWaypoint.MissionWaypointICAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionWaypointICAONull()
            Me(Me.tableMissionWaypoint.MissionWaypointICAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionWaypointDescNull() As Boolean
            Return Me.IsNull(Me.tableMissionWaypoint.MissionWaypointDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionWaypointDescNull()
            Me(Me.tableMissionWaypoint.MissionWaypointDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionWaypointWithinNMNull() As Boolean
            Return Me.IsNull(Me.tableMissionWaypoint.MissionWaypointWithinNMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionWaypointWithinNMNull()
            Me(Me.tableMissionWaypoint.MissionWaypointWithinNMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionWaypointBelowSpeedNull() As Boolean
            Return Me.IsNull(Me.tableMissionWaypoint.MissionWaypointBelowSpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionWaypointBelowSpeedNull()
            Me(Me.tableMissionWaypoint.MissionWaypointBelowSpeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionWaypointAboveSpeedNull() As Boolean
            Return Me.IsNull(Me.tableMissionWaypoint.MissionWaypointAboveSpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionWaypointAboveSpeedNull()
            Me(Me.tableMissionWaypoint.MissionWaypointAboveSpeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionWaypointBelowAltNull() As Boolean
            Return Me.IsNull(Me.tableMissionWaypoint.MissionWaypointBelowAltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionWaypointBelowAltNull()
            Me(Me.tableMissionWaypoint.MissionWaypointBelowAltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionWaypointAboveAltNull() As Boolean
            Return Me.IsNull(Me.tableMissionWaypoint.MissionWaypointAboveAltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionWaypointAboveAltNull()
            Me(Me.tableMissionWaypoint.MissionWaypointAboveAltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionWaypointTypeNull() As Boolean
            Return Me.IsNull(Me.tableMissionWaypoint.MissionWaypointTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionWaypointTypeNull()
            Me(Me.tableMissionWaypoint.MissionWaypointTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionWaypointStatusNull() As Boolean
            Return Me.IsNull(Me.tableMissionWaypoint.MissionWaypointStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionWaypointStatusNull()
            Me(Me.tableMissionWaypoint.MissionWaypointStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissonWaypointStatusTextNull() As Boolean
            Return Me.IsNull(Me.tableMissionWaypoint.MissonWaypointStatusTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissonWaypointStatusTextNull()
            Me(Me.tableMissionWaypoint.MissonWaypointStatusTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionWaypointSectorDistanceNull() As Boolean
            Return Me.IsNull(Me.tableMissionWaypoint.MissionWaypointSectorDistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionWaypointSectorDistanceNull()
            Me(Me.tableMissionWaypoint.MissionWaypointSectorDistanceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PilotRow
        Inherits Global.System.Data.DataRow
        
        Private tablePilot As PilotDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePilot = CType(Me.Table,PilotDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotId() As Long
            Get
                Return CType(Me(Me.tablePilot.PilotIdColumn),Long)
            End Get
            Set
                Me(Me.tablePilot.PilotIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotName' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotFlightMin() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotFlightMinColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotFlightMin' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotFlightMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotRWMin() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotRWMinColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotRWMin' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotRWMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotRank() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotRankColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotRank' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotLocation' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotLocationId() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotLocationIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotLocationId' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotLocationIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotJobsCompleted() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotJobsCompletedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotJobsCompleted' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotJobsCompletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotJobsFailed() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotJobsFailedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotJobsFailed' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotJobsFailedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotMaxJobSize() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotMaxJobSizeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotMaxJobSize' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotMaxJobSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotMaxJobDistance() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotMaxJobDistanceColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotMaxJobDistance' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotMaxJobDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotMaxPayDay() As Double
            Get
                Return CType(Me(Me.tablePilot.PilotMaxPayDayColumn),Double)
            End Get
            Set
                Me(Me.tablePilot.PilotMaxPayDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotStatus' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotMonthlySalary() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotMonthlySalaryColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotMonthlySalary' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotMonthlySalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotPay() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotPayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotPay' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotNextPayDay() As String
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotNextPayDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotNextPayDay' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotNextPayDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotPayMissed() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotPayMissedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotPayMissed' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotPayMissedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotPTime() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotPTimeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotPTime' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotPTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotPDamage() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotPDamageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotPDamage' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotPDamageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotPPay() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotPPayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotPPay' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotPPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotPRepair() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotPRepairColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotPRepair' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotPRepairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotUD1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotUD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotUD1' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotUD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotUD2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotUD2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotUD2' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotUD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotUD3() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotUD3Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotUD3' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotUD3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotUD4() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotUD4Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotUD4' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotUD4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotUD5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotUD5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotUD5' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotUD5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotDeleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotDeletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotDeleted' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotDeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotJoinDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotJoinDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotJoinDate' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotJoinDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
