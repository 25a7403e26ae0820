Option Strict Off
Option Explicit On

Namespace playerDataSetTableAdapters
    
    Partial Public Class PilotTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal PilotId As Long,  _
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
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PilotId,Long)
            If (PilotName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(PilotName,String)
            End If
            If (PilotFlightMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(PilotFlightMin.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PilotRWMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PilotRWMin.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PilotRank.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PilotRank.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PilotLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PilotLocation,String)
            End If
            If (PilotLocationId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PilotLocationId.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PilotJobsCompleted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PilotJobsCompleted.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (PilotPaxFlightsCompleted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PilotPaxFlightsCompleted.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (PilotMissionCompleted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PilotMissionCompleted.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (PilotJobsFailed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PilotJobsFailed.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (PilotMaxJobSize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PilotMaxJobSize.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (PilotMaxJobDistance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(PilotMaxJobDistance.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PilotMaxPayDay,Double)
            If (PilotStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(PilotStatus,String)
            End If
            If (PilotFleetId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(PilotFleetId.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (PilotCrewId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(PilotCrewId.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (PilotJoinDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(PilotJoinDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (PilotMonthlySalary.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(PilotMonthlySalary.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (PilotPay.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(PilotPay.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (PilotNextPayDay Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(PilotNextPayDay,String)
            End If
            If (PilotPayMissed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(PilotPayMissed.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (PilotPTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(PilotPTime.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PilotPDamage.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(PilotPDamage.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (PilotPPay.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(PilotPPay.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (PilotPRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(PilotPRepair.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (PilotUD1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(PilotUD1,String)
            End If
            If (PilotUD2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(PilotUD2,String)
            End If
            If (PilotUD3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(PilotUD3.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PilotUD4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PilotUD4.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (PilotUD5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(PilotUD5,String)
            End If
            If (PilotDeleted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(PilotDeleted.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_PilotId,Long)
            If (Original_PilotName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_PilotName,String)
            End If
            If (Original_PilotFlightMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_PilotFlightMin.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotRWMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_PilotRWMin.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotRank.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_PilotRank.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_PilotLocation,String)
            End If
            If (Original_PilotLocationId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_PilotLocationId.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotJobsCompleted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_PilotJobsCompleted.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotPaxFlightsCompleted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_PilotPaxFlightsCompleted.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotMissionCompleted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_PilotMissionCompleted.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotJobsFailed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_PilotJobsFailed.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotMaxJobSize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_PilotMaxJobSize.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotMaxJobDistance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_PilotMaxJobDistance.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_PilotMaxPayDay,Double)
            If (Original_PilotStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_PilotStatus,String)
            End If
            If (Original_PilotFleetId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_PilotFleetId.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotCrewId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_PilotCrewId.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotJoinDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_PilotJoinDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotMonthlySalary.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_PilotMonthlySalary.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotPay.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_PilotPay.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotNextPayDay Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_PilotNextPayDay,String)
            End If
            If (Original_PilotPayMissed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_PilotPayMissed.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotPTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_PilotPTime.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotPDamage.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_PilotPDamage.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotPPay.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_PilotPPay.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotPRepair.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_PilotPRepair.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotUD1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_PilotUD1,String)
            End If
            If (Original_PilotUD2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_PilotUD2,String)
            End If
            If (Original_PilotUD3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_PilotUD3.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotUD4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_PilotUD4.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_PilotUD5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_PilotUD5,String)
            End If
            If (Original_PilotDeleted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_PilotDeleted.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
