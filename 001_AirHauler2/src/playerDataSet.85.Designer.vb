Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MissionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionPaxNull()
            Me(Me.tableMission.MissionPaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionAcceptedNull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionAcceptedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionAcceptedNull()
            Me(Me.tableMission.MissionAcceptedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionAmountDoneNull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionAmountDoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionAmountDoneNull()
            Me(Me.tableMission.MissionAmountDoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionAidNull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionAidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionAidNull()
            Me(Me.tableMission.MissionAidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionAidRefNull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionAidRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionAidRefNull()
            Me(Me.tableMission.MissionAidRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionRepAwardNull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionRepAwardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionRepAwardNull()
            Me(Me.tableMission.MissionRepAwardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionRepPenaltyNull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionRepPenaltyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionRepPenaltyNull()
            Me(Me.tableMission.MissionRepPenaltyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionAccepted1Null() As Boolean
            Return Me.IsNull(Me.tableMission.MissionAccepted1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionAccepted1Null()
            Me(Me.tableMission.MissionAccepted1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionNPCNull() As Boolean
            Return Me.IsNull(Me.tableMission.MissionNPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionNPCNull()
            Me(Me.tableMission.MissionNPCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MissionPaxRow
        Inherits Global.System.Data.DataRow
        
        Private tableMissionPax As MissionPaxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMissionPax = CType(Me.Table,MissionPaxDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionPaxId() As Long
            Get
                Return CType(Me(Me.tableMissionPax.MissionPaxIdColumn),Long)
            End Get
            Set
                Me(Me.tableMissionPax.MissionPaxIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionPaxMission() As Long
            Get
                Return CType(Me(Me.tableMissionPax.MissionPaxMissionColumn),Long)
            End Get
            Set
                Me(Me.tableMissionPax.MissionPaxMissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionPaxName() As String
            Get
                Return CType(Me(Me.tableMissionPax.MissionPaxNameColumn),String)
            End Get
            Set
                Me(Me.tableMissionPax.MissionPaxNameColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class MissionWaypointRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMissionWaypoint = CType(Me.Table,MissionWaypointDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionWaypointId() As Long
            Get
                Return CType(Me(Me.tableMissionWaypoint.MissionWaypointIdColumn),Long)
            End Get
            Set
                Me(Me.tableMissionWaypoint.MissionWaypointIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionWaypointMissionId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMissionWaypoint.MissionWaypointMissionIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionWaypointMissionId' in table 'MissionWaypoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMissionWaypoint.MissionWaypointMissionIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionWaypointOrder() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMissionWaypoint.MissionWaypointOrderColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionWaypointOrder' in table 'MissionWaypoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMissionWaypoint.MissionWaypointOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionWaypointLon() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMissionWaypoint.MissionWaypointLonColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionWaypointLon' in table 'MissionWaypoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMissionWaypoint.MissionWaypointLonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionWaypointLat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMissionWaypoint.MissionWaypointLatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionWaypointLat' in table 'MissionWaypoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMissionWaypoint.MissionWaypointLatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionWaypointICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMissionWaypoint.MissionWaypointICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionWaypointICAO' in table 'MissionWaypoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMissionWaypoint.MissionWaypointICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionWaypointDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableMissionWaypoint.MissionWaypointDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionWaypointDesc' in table 'MissionWaypoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMissionWaypoint.MissionWaypointDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionWaypointWithinNM() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMissionWaypoint.MissionWaypointWithinNMColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionWaypointWithinNM' in table 'MissionWaypoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMissionWaypoint.MissionWaypointWithinNMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionWaypointBelowSpeed() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMissionWaypoint.MissionWaypointBelowSpeedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionWaypointBelowSpeed' in table 'MissionWaypoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMissionWaypoint.MissionWaypointBelowSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionWaypointAboveSpeed() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMissionWaypoint.MissionWaypointAboveSpeedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionWaypointAboveSpeed' in table 'MissionWaypoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMissionWaypoint.MissionWaypointAboveSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionWaypointBelowAlt() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMissionWaypoint.MissionWaypointBelowAltColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionWaypointBelowAlt' in table 'MissionWaypoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMissionWaypoint.MissionWaypointBelowAltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionWaypointAboveAlt() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMissionWaypoint.MissionWaypointAboveAltColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionWaypointAboveAlt' in table 'MissionWaypoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMissionWaypoint.MissionWaypointAboveAltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionWaypointType() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMissionWaypoint.MissionWaypointTypeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionWaypointType' in table 'MissionWaypoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMissionWaypoint.MissionWaypointTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionWaypointStatus() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMissionWaypoint.MissionWaypointStatusColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionWaypointStatus' in table 'MissionWaypoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMissionWaypoint.MissionWaypointStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissonWaypointStatusText() As String
            Get
                Try 
                    Return CType(Me(Me.tableMissionWaypoint.MissonWaypointStatusTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissonWaypointStatusText' in table 'MissionWaypoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMissionWaypoint.MissonWaypointStatusTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MissionWaypointSectorDistance() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMissionWaypoint.MissionWaypointSectorDistanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissionWaypointSectorDistance' in table 'MissionWaypoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMissionWaypoint.MissionWaypointSectorDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionWaypointMissionIdNull() As Boolean
            Return Me.IsNull(Me.tableMissionWaypoint.MissionWaypointMissionIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionWaypointMissionIdNull()
            Me(Me.tableMissionWaypoint.MissionWaypointMissionIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionWaypointOrderNull() As Boolean
            Return Me.IsNull(Me.tableMissionWaypoint.MissionWaypointOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionWaypointOrderNull()
            Me(Me.tableMissionWaypoint.MissionWaypointOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionWaypointLonNull() As Boolean
            Return Me.IsNull(Me.tableMissionWaypoint.MissionWaypointLonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionWaypointLonNull()
            Me(Me.tableMissionWaypoint.MissionWaypointLonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMissionWaypointLatNull() As Boolean
            Return Me.IsNull(Me.tableMissionWaypoint.MissionWaypointLatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMissionWaypointLatNull()
            Me(Me.tableMissionWaypoint.MissionWaypointLatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class PilotRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotPaxFlightsCompleted() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotPaxFlightsCompletedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotPaxFlightsCompleted' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotPaxFlightsCompletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotMissionCompleted() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotMissionCompletedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotMissionCompleted' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotMissionCompletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotFleetId() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotFleetIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotFleetId' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotFleetIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PilotCrewId() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePilot.PilotCrewIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PilotCrewId' in table 'Pilot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilot.PilotCrewIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPilotNameNull() As Boolean
            Return Me.IsNull(Me.tablePilot.PilotNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPilotNameNull()
            Me(Me.tablePilot.PilotNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPilotFlightMinNull() As Boolean
            Return Me.IsNull(Me.tablePilot.PilotFlightMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPilotFlightMinNull()
            Me(Me.tablePilot.PilotFlightMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPilotRWMinNull() As Boolean
            Return Me.IsNull(Me.tablePilot.PilotRWMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPilotRWMinNull()
            Me(Me.tablePilot.PilotRWMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPilotRankNull() As Boolean
            Return Me.IsNull(Me.tablePilot.PilotRankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPilotRankNull()
            Me(Me.tablePilot.PilotRankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPilotLocationNull() As Boolean
            Return Me.IsNull(Me.tablePilot.PilotLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPilotLocationNull()
            Me(Me.tablePilot.PilotLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPilotLocationIdNull() As Boolean
            Return Me.IsNull(Me.tablePilot.PilotLocationIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPilotLocationIdNull()
            Me(Me.tablePilot.PilotLocationIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPilotJobsCompletedNull() As Boolean
            Return Me.IsNull(Me.tablePilot.PilotJobsCompletedColumn)
        End Function
        
    End Class
    
End Class
