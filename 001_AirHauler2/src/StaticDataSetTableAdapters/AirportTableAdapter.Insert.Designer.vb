Namespace StaticDataSetTableAdapters
    
    Partial Public Class AirportTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal AirportId As Long, ByVal AirportICAO As String, ByVal AirportName As String, ByVal AirportCity As String, ByVal AirportRegion As String, ByVal AirportCountry As String, ByVal AirportState As String, ByVal AirportLat As Global.System.Nullable(Of Double), ByVal AirportLon As Global.System.Nullable(Of Double), ByVal AirportRawLat As String, ByVal AirportRawLon As String, ByVal AirportAlt As Global.System.Nullable(Of Double), ByVal AirportRunways As Global.System.Nullable(Of Integer), ByVal AirportLongestRunway As Global.System.Nullable(Of Double), ByVal AirportGates As Global.System.Nullable(Of Integer), ByVal AirportGatesGA As Global.System.Nullable(Of Integer), ByVal AirportHasILS As Global.System.Nullable(Of Integer), ByVal AirportHasLights As Global.System.Nullable(Of Integer), ByVal AirportBaseOpeningCost As Global.System.Nullable(Of Long), ByVal AirportBaseMonthlyRental As Global.System.Nullable(Of Double), ByVal AirportLandingFee As Global.System.Nullable(Of Double), ByVal AirportGallon100LL As Global.System.Nullable(Of Double), ByVal AirportGallonJetA As Global.System.Nullable(Of Double), ByVal AirportFSDefault As Global.System.Nullable(Of Integer), ByVal AirportScenery As String, ByVal AirportFound As Global.System.Nullable(Of Integer), ByVal AirportPopulation As Global.System.Nullable(Of Long), ByVal AirportSize As Global.System.Nullable(Of Long), ByVal AirportHasMarket As Global.System.Nullable(Of Integer), ByVal AirportCustom As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(AirportId,Long)
            If (AirportICAO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(AirportICAO,String)
            End If
            If (AirportName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(AirportName,String)
            End If
            If (AirportCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AirportCity,String)
            End If
            If (AirportRegion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AirportRegion,String)
            End If
            If (AirportCountry Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(AirportCountry,String)
            End If
            If (AirportState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(AirportState,String)
            End If
            If (AirportLat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(AirportLat.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (AirportLon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(AirportLon.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (AirportRawLat Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(AirportRawLat,String)
            End If
            If (AirportRawLon Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(AirportRawLon,String)
            End If
            If (AirportAlt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(AirportAlt.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (AirportRunways.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(AirportRunways.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (AirportLongestRunway.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(AirportLongestRunway.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (AirportGates.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(AirportGates.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (AirportGatesGA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(AirportGatesGA.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (AirportHasILS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(AirportHasILS.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (AirportHasLights.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(AirportHasLights.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (AirportBaseOpeningCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(AirportBaseOpeningCost.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (AirportBaseMonthlyRental.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(AirportBaseMonthlyRental.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (AirportLandingFee.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(AirportLandingFee.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (AirportGallon100LL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(AirportGallon100LL.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (AirportGallonJetA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(AirportGallonJetA.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (AirportFSDefault.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(AirportFSDefault.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (AirportScenery Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(AirportScenery,String)
            End If
            If (AirportFound.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(AirportFound.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (AirportPopulation.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(AirportPopulation.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (AirportSize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(AirportSize.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (AirportHasMarket.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(AirportHasMarket.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (AirportCustom.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(AirportCustom.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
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
