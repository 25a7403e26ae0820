Namespace playerDataSetTableAdapters
    
    Partial Public Class PilotTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal PilotId As Long, ByVal PilotName As String, ByVal PilotFlightMin As Global.System.Nullable(Of Long), ByVal PilotRWMin As Global.System.Nullable(Of Long), ByVal PilotRank As Global.System.Nullable(Of Long), ByVal PilotLocation As String, ByVal PilotLocationId As Global.System.Nullable(Of Long), ByVal PilotJobsCompleted As Global.System.Nullable(Of Long), ByVal PilotPaxFlightsCompleted As Global.System.Nullable(Of Long), ByVal PilotMissionCompleted As Global.System.Nullable(Of Long), ByVal PilotJobsFailed As Global.System.Nullable(Of Long), ByVal PilotMaxJobSize As Global.System.Nullable(Of Long), ByVal PilotMaxJobDistance As Global.System.Nullable(Of Long), ByVal PilotMaxPayDay As Double, ByVal PilotStatus As String, ByVal PilotFleetId As Global.System.Nullable(Of Long), ByVal PilotCrewId As Global.System.Nullable(Of Long), ByVal PilotJoinDate As Global.System.Nullable(Of Date), ByVal PilotMonthlySalary As Global.System.Nullable(Of Double), ByVal PilotPay As Global.System.Nullable(Of Double), ByVal PilotNextPayDay As String, ByVal PilotPayMissed As Global.System.Nullable(Of Long), ByVal PilotPTime As Global.System.Nullable(Of Double), ByVal PilotPDamage As Global.System.Nullable(Of Double), ByVal PilotPPay As Global.System.Nullable(Of Double), ByVal PilotPRepair As Global.System.Nullable(Of Double), ByVal PilotUD1 As String, ByVal PilotUD2 As String, ByVal PilotUD3 As Global.System.Nullable(Of Long), ByVal PilotUD4 As Global.System.Nullable(Of Long), ByVal PilotUD5 As String, ByVal PilotDeleted As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(PilotId,Long)
            If (PilotName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(PilotName,String)
            End If
            If (PilotFlightMin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(PilotFlightMin.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PilotRWMin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PilotRWMin.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PilotRank.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(PilotRank.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PilotLocation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PilotLocation,String)
            End If
            If (PilotLocationId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(PilotLocationId.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PilotJobsCompleted.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PilotJobsCompleted.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (PilotPaxFlightsCompleted.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PilotPaxFlightsCompleted.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (PilotMissionCompleted.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(PilotMissionCompleted.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (PilotJobsFailed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(PilotJobsFailed.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (PilotMaxJobSize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(PilotMaxJobSize.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (PilotMaxJobDistance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(PilotMaxJobDistance.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(PilotMaxPayDay,Double)
            If (PilotStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(PilotStatus,String)
            End If
            If (PilotFleetId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(PilotFleetId.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (PilotCrewId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(PilotCrewId.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (PilotJoinDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(PilotJoinDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (PilotMonthlySalary.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(PilotMonthlySalary.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (PilotPay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(PilotPay.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (PilotNextPayDay Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(PilotNextPayDay,String)
            End If
            If (PilotPayMissed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PilotPayMissed.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (PilotPTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(PilotPTime.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PilotPDamage.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PilotPDamage.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (PilotPPay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(PilotPPay.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (PilotPRepair.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(PilotPRepair.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (PilotUD1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(PilotUD1,String)
            End If
            If (PilotUD2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(PilotUD2,String)
            End If
            If (PilotUD3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(PilotUD3.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PilotUD4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PilotUD4.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (PilotUD5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(PilotUD5,String)
            End If
            If (PilotDeleted.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(PilotDeleted.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.InsertCommand.ExecuteNonQuery,Integer)
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
