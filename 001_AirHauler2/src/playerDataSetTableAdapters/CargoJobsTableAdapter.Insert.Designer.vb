Option Strict Off
Option Explicit On

Namespace playerDataSetTableAdapters
    
    Partial Public Class CargoJobsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal JobId As Long, ByVal JobToICAO As String, ByVal JobToCity As String, ByVal JobFromICAO As String, ByVal JobFromCity As String, ByVal JobDistance As Global.System.Nullable(Of Long), ByVal JobCargo As Global.System.Nullable(Of Long), ByVal JobCargoDesc As String, ByVal JobTASRequired As Global.System.Nullable(Of Long), ByVal JobWeightLBS As Global.System.Nullable(Of Long), ByVal JobFee As Global.System.Nullable(Of Double), ByVal JobExpiry As String, ByVal JobTime As Global.System.Nullable(Of Long), ByVal JobInProgress As String, ByVal JobIsAI As String, ByVal JobStartLat As Global.System.Nullable(Of Double), ByVal JobStartLon As Global.System.Nullable(Of Double), ByVal JobEndLat As Global.System.Nullable(Of Double), ByVal JobEndLon As Global.System.Nullable(Of Double), ByVal JobCompleted As String, ByVal JobCompletedBy As String, ByVal JobDelivered As Global.System.Nullable(Of Double), ByVal JobCondition As Global.System.Nullable(Of Long), ByVal JobFeePaid As Global.System.Nullable(Of Double), ByVal JobCompletedAt As String, ByVal JobSuggestedAC As String, ByVal JobStatus As Global.System.Nullable(Of Long), ByVal JobFragile As String, ByVal JobWrongDelivery As String, ByVal JobCurrentPilot As Global.System.Nullable(Of Long), ByVal JobIsAntiMeridian As String, ByVal JobOriginalFee As Global.System.Nullable(Of Double), ByVal JobUD1 As String, ByVal JobUD2 As String, ByVal JobUD3 As Global.System.Nullable(Of Long), ByVal JobUD4 As Global.System.Nullable(Of Long), ByVal JobUD5 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(JobId,Long)
            If (JobToICAO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(JobToICAO,String)
            End If
            If (JobToCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(JobToCity,String)
            End If
            If (JobFromICAO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(JobFromICAO,String)
            End If
            If (JobFromCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(JobFromCity,String)
            End If
            If (JobDistance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(JobDistance.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (JobCargo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(JobCargo.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (JobCargoDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(JobCargoDesc,String)
            End If
            If (JobTASRequired.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(JobTASRequired.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (JobWeightLBS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(JobWeightLBS.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (JobFee.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(JobFee.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (JobExpiry Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(JobExpiry,String)
            End If
            If (JobTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(JobTime.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (JobInProgress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(JobInProgress,String)
            End If
            If (JobIsAI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(JobIsAI,String)
            End If
            If (JobStartLat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(JobStartLat.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (JobStartLon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(JobStartLon.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (JobEndLat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(JobEndLat.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (JobEndLon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(JobEndLon.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (JobCompleted Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(JobCompleted,String)
            End If
            If (JobCompletedBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(JobCompletedBy,String)
            End If
            If (JobDelivered.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(JobDelivered.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (JobCondition.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(JobCondition.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (JobFeePaid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(JobFeePaid.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (JobCompletedAt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(JobCompletedAt,String)
            End If
            If (JobSuggestedAC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(JobSuggestedAC,String)
            End If
            If (JobStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(JobStatus.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (JobFragile Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(JobFragile,String)
            End If
            If (JobWrongDelivery Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(JobWrongDelivery,String)
            End If
            If (JobCurrentPilot.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(JobCurrentPilot.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (JobIsAntiMeridian Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(JobIsAntiMeridian,String)
            End If
            If (JobOriginalFee.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(JobOriginalFee.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (JobUD1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(JobUD1,String)
            End If
            If (JobUD2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(JobUD2,String)
            End If
            If (JobUD3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(JobUD3.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (JobUD4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(JobUD4.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (JobUD5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(JobUD5,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
