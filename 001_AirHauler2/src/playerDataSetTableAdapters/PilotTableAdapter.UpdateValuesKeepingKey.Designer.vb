Namespace playerDataSetTableAdapters
    
    Partial Public Class PilotTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overloads Overridable Function Update( _
                    ByVal PilotName As String,  _
                    ByVal PilotFlightMin As Global.System.Nullable(Of Long),  _
                    ByVal PilotRWMin As Global.System.Nullable(Of Long),  _
                    ByVal PilotRank As Global.System.Nullable(Of Long),  _
                    ByVal PilotLocation As String,  _
                    ByVal PilotLocationId As Global.System.Nullable(Of Long),  _
                    ByVal PilotJobsCompleted As Global.System.Nullable(Of Long),  _
                    ByVal PilotPaxFlightsCompleted As Global.System.Nullable(Of Long),  _
                    ByVal PilotMissionCompleted As Global.System.Nullable(Of Long),  _
                    ByVal PilotJobsFailed As Global.System.Nullable(Of Long),  _
                    ByVal PilotMaxJobSize As Global.System.Nullable(Of Long),  _
                    ByVal PilotMaxJobDistance As Global.System.Nullable(Of Long),  _
                    ByVal PilotMaxPayDay As Double,  _
                    ByVal PilotStatus As String,  _
                    ByVal PilotFleetId As Global.System.Nullable(Of Long),  _
                    ByVal PilotCrewId As Global.System.Nullable(Of Long),  _
                    ByVal PilotJoinDate As Global.System.Nullable(Of Date),  _
                    ByVal PilotMonthlySalary As Global.System.Nullable(Of Double),  _
                    ByVal PilotPay As Global.System.Nullable(Of Double),  _
                    ByVal PilotNextPayDay As String,  _
                    ByVal PilotPayMissed As Global.System.Nullable(Of Long),  _
                    ByVal PilotPTime As Global.System.Nullable(Of Double),  _
                    ByVal PilotPDamage As Global.System.Nullable(Of Double),  _
                    ByVal PilotPPay As Global.System.Nullable(Of Double),  _
                    ByVal PilotPRepair As Global.System.Nullable(Of Double),  _
                    ByVal PilotUD1 As String,  _
                    ByVal PilotUD2 As String,  _
                    ByVal PilotUD3 As Global.System.Nullable(Of Long),  _
                    ByVal PilotUD4 As Global.System.Nullable(Of Long),  _
                    ByVal PilotUD5 As String,  _
                    ByVal PilotDeleted As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PilotId As Long,  _
                    ByVal Original_PilotName As String,  _
                    ByVal Original_PilotFlightMin As Global.System.Nullable(Of Long),  _
                    ByVal Original_PilotRWMin As Global.System.Nullable(Of Long),  _
                    ByVal Original_PilotRank As Global.System.Nullable(Of Long),  _
                    ByVal Original_PilotLocation As String,  _
                    ByVal Original_PilotLocationId As Global.System.Nullable(Of Long),  _
                    ByVal Original_PilotJobsCompleted As Global.System.Nullable(Of Long),  _
                    ByVal Original_PilotPaxFlightsCompleted As Global.System.Nullable(Of Long),  _
                    ByVal Original_PilotMissionCompleted As Global.System.Nullable(Of Long),  _
                    ByVal Original_PilotJobsFailed As Global.System.Nullable(Of Long),  _
                    ByVal Original_PilotMaxJobSize As Global.System.Nullable(Of Long),  _
                    ByVal Original_PilotMaxJobDistance As Global.System.Nullable(Of Long),  _
                    ByVal Original_PilotMaxPayDay As Double,  _
                    ByVal Original_PilotStatus As String,  _
                    ByVal Original_PilotFleetId As Global.System.Nullable(Of Long),  _
                    ByVal Original_PilotCrewId As Global.System.Nullable(Of Long),  _
                    ByVal Original_PilotJoinDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_PilotMonthlySalary As Global.System.Nullable(Of Double),  _
                    ByVal Original_PilotPay As Global.System.Nullable(Of Double),  _
                    ByVal Original_PilotNextPayDay As String,  _
                    ByVal Original_PilotPayMissed As Global.System.Nullable(Of Long),  _
                    ByVal Original_PilotPTime As Global.System.Nullable(Of Double),  _
                    ByVal Original_PilotPDamage As Global.System.Nullable(Of Double),  _
                    ByVal Original_PilotPPay As Global.System.Nullable(Of Double),  _
                    ByVal Original_PilotPRepair As Global.System.Nullable(Of Double),  _
                    ByVal Original_PilotUD1 As String,  _
                    ByVal Original_PilotUD2 As String,  _
                    ByVal Original_PilotUD3 As Global.System.Nullable(Of Long),  _
                    ByVal Original_PilotUD4 As Global.System.Nullable(Of Long),  _
                    ByVal Original_PilotUD5 As String,  _
                    ByVal Original_PilotDeleted As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(Original_PilotId, PilotName, PilotFlightMin, PilotRWMin, PilotRank, PilotLocation, PilotLocationId, PilotJobsCompleted, PilotPaxFlightsCompleted, PilotMissionCompleted, PilotJobsFailed, PilotMaxJobSize, PilotMaxJobDistance, PilotMaxPayDay, PilotStatus, PilotFleetId, PilotCrewId, PilotJoinDate, PilotMonthlySalary, PilotPay, PilotNextPayDay, PilotPayMissed, PilotPTime, PilotPDamage, PilotPPay, PilotPRepair, PilotUD1, PilotUD2, PilotUD3, PilotUD4, PilotUD5, PilotDeleted, Original_PilotId, Original_PilotName, Original_PilotFlightMin, Original_PilotRWMin, Original_PilotRank, Original_PilotLocation, Original_PilotLocationId, Original_PilotJobsCompleted, Original_PilotPaxFlightsCompleted, Original_PilotMissionCompleted, Original_PilotJobsFailed, Original_PilotMaxJobSize, Original_PilotMaxJobDistance, Original_PilotMaxPayDay, Original_PilotStatus, Original_PilotFleetId, Original_PilotCrewId, Original_PilotJoinDate, Original_PilotMonthlySalary, Original_PilotPay, Original_PilotNextPayDay, Original_PilotPayMissed, Original_PilotPTime, Original_PilotPDamage, Original_PilotPPay, Original_PilotPRepair, Original_PilotUD1, Original_PilotUD2, Original_PilotUD3, Original_PilotUD4, Original_PilotUD5, Original_PilotDeleted)
        End Function
    End Class
    
End Namespace
