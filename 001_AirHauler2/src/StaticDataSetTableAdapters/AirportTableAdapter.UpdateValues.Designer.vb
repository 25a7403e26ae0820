Namespace StaticDataSetTableAdapters
    
    Partial Public Class AirportTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal AirportId As Long,  _
                    ByVal AirportICAO As String,  _
                    ByVal AirportName As String,  _
                    ByVal AirportCity As String,  _
                    ByVal AirportRegion As String,  _
                    ByVal AirportCountry As String,  _
                    ByVal AirportState As String,  _
                    ByVal AirportLat As Global.System.Nullable(Of Double),  _
                    ByVal AirportLon As Global.System.Nullable(Of Double),  _
                    ByVal AirportRawLat As String,  _
                    ByVal AirportRawLon As String,  _
                    ByVal AirportAlt As Global.System.Nullable(Of Double),  _
                    ByVal AirportRunways As Global.System.Nullable(Of Integer),  _
                    ByVal AirportLongestRunway As Global.System.Nullable(Of Double),  _
                    ByVal AirportGates As Global.System.Nullable(Of Integer),  _
                    ByVal AirportGatesGA As Global.System.Nullable(Of Integer),  _
                    ByVal AirportHasILS As Global.System.Nullable(Of Integer),  _
                    ByVal AirportHasLights As Global.System.Nullable(Of Integer),  _
                    ByVal AirportBaseOpeningCost As Global.System.Nullable(Of Long),  _
                    ByVal AirportBaseMonthlyRental As Global.System.Nullable(Of Double),  _
                    ByVal AirportLandingFee As Global.System.Nullable(Of Double),  _
                    ByVal AirportGallon100LL As Global.System.Nullable(Of Double),  _
                    ByVal AirportGallonJetA As Global.System.Nullable(Of Double),  _
                    ByVal AirportFSDefault As Global.System.Nullable(Of Integer),  _
                    ByVal AirportScenery As String,  _
                    ByVal AirportFound As Global.System.Nullable(Of Integer),  _
                    ByVal AirportPopulation As Global.System.Nullable(Of Long),  _
                    ByVal AirportSize As Global.System.Nullable(Of Long),  _
                    ByVal AirportHasMarket As Global.System.Nullable(Of Integer),  _
                    ByVal AirportCustom As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportId As Long,  _
                    ByVal Original_AirportICAO As String,  _
                    ByVal Original_AirportName As String,  _
                    ByVal Original_AirportCity As String,  _
                    ByVal Original_AirportRegion As String,  _
                    ByVal Original_AirportCountry As String,  _
                    ByVal Original_AirportState As String,  _
                    ByVal Original_AirportLat As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirportLon As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirportRawLat As String,  _
                    ByVal Original_AirportRawLon As String,  _
                    ByVal Original_AirportAlt As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirportRunways As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportLongestRunway As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirportGates As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportGatesGA As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportHasILS As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportHasLights As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportBaseOpeningCost As Global.System.Nullable(Of Long),  _
                    ByVal Original_AirportBaseMonthlyRental As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirportLandingFee As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirportGallon100LL As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirportGallonJetA As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirportFSDefault As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportScenery As String,  _
                    ByVal Original_AirportFound As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportPopulation As Global.System.Nullable(Of Long),  _
                    ByVal Original_AirportSize As Global.System.Nullable(Of Long),  _
                    ByVal Original_AirportHasMarket As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportCustom As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AirportId,Long)
            If (AirportICAO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(AirportICAO,String)
            End If
            If (AirportName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AirportName,String)
            End If
            If (AirportCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AirportCity,String)
            End If
            If (AirportRegion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AirportRegion,String)
            End If
            If (AirportCountry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AirportCountry,String)
            End If
            If (AirportState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(AirportState,String)
            End If
            If (AirportLat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(AirportLat.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (AirportLon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(AirportLon.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (AirportRawLat Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(AirportRawLat,String)
            End If
            If (AirportRawLon Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(AirportRawLon,String)
            End If
            If (AirportAlt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(AirportAlt.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (AirportRunways.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(AirportRunways.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (AirportLongestRunway.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(AirportLongestRunway.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (AirportGates.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(AirportGates.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (AirportGatesGA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(AirportGatesGA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (AirportHasILS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(AirportHasILS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (AirportHasLights.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(AirportHasLights.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (AirportBaseOpeningCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(AirportBaseOpeningCost.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (AirportBaseMonthlyRental.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(AirportBaseMonthlyRental.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (AirportLandingFee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(AirportLandingFee.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (AirportGallon100LL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(AirportGallon100LL.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (AirportGallonJetA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(AirportGallonJetA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (AirportFSDefault.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(AirportFSDefault.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (AirportScenery Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(AirportScenery,String)
            End If
            If (AirportFound.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(AirportFound.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (AirportPopulation.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(AirportPopulation.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (AirportSize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(AirportSize.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (AirportHasMarket.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(AirportHasMarket.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (AirportCustom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(AirportCustom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_AirportId,Long)
            If (Original_AirportICAO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_AirportICAO,String)
            End If
            If (Original_AirportName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_AirportName,String)
            End If
            If (Original_AirportCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_AirportCity,String)
            End If
            If (Original_AirportRegion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_AirportRegion,String)
            End If
            If (Original_AirportCountry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_AirportCountry,String)
            End If
            If (Original_AirportState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_AirportState,String)
            End If
            If (Original_AirportLat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_AirportLat.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportLon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_AirportLon.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportRawLat Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_AirportRawLat,String)
            End If
            If (Original_AirportRawLon Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_AirportRawLon,String)
            End If
            If (Original_AirportAlt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_AirportAlt.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportRunways.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_AirportRunways.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportLongestRunway.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_AirportLongestRunway.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportGates.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_AirportGates.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportGatesGA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_AirportGatesGA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportHasILS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_AirportHasILS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportHasLights.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_AirportHasLights.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportBaseOpeningCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_AirportBaseOpeningCost.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportBaseMonthlyRental.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_AirportBaseMonthlyRental.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportLandingFee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_AirportLandingFee.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportGallon100LL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_AirportGallon100LL.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportGallonJetA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_AirportGallonJetA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportFSDefault.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_AirportFSDefault.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportScenery Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_AirportScenery,String)
            End If
            If (Original_AirportFound.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_AirportFound.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportPopulation.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_AirportPopulation.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportSize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_AirportSize.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportHasMarket.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_AirportHasMarket.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportCustom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_AirportCustom.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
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
