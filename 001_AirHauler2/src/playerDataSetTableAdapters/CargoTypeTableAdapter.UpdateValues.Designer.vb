Namespace playerDataSetTableAdapters
    
    Partial Public Class CargoTypeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal CargoTypeId As Long,  _
                    ByVal CargoTypeDesc As String,  _
                    ByVal CargoTypeCategory As Global.System.Nullable(Of Long),  _
                    ByVal CargoTypeCanBuy As Global.System.Nullable(Of Integer),  _
                    ByVal CargoTypePriority As Global.System.Nullable(Of Integer),  _
                    ByVal CargoTypeWeightPerUnit As Global.System.Nullable(Of Double),  _
                    ByVal CargoTypeFee As Global.System.Nullable(Of Double),  _
                    ByVal CargoTypeVolatile As String,  _
                    ByVal CargoTypeFragile As String,  _
                    ByVal CargoTypeIllegal As Global.System.Nullable(Of Integer),  _
                    ByVal CargoTypeTimeCritical As String,  _
                    ByVal CargoTypeMinAmount As Global.System.Nullable(Of Long),  _
                    ByVal CargoTypeMaxAmount As Global.System.Nullable(Of Long),  _
                    ByVal CargoTypeTimeModifier As Global.System.Nullable(Of Double),  _
                    ByVal CargoTypeDamageModifier As Global.System.Nullable(Of Double),  _
                    ByVal CargoTypeReputation As Global.System.Nullable(Of Long),  _
                    ByVal CargoTypeSound As String,  _
                    ByVal CargoTypeMonthMin As Global.System.Nullable(Of Long),  _
                    ByVal CargoTypeMonthMax As Global.System.Nullable(Of Long),  _
                    ByVal CargoTypeLimitType As String,  _
                    ByVal CargoTypeLimitLow As Global.System.Nullable(Of Long),  _
                    ByVal CargoTypeLimitHigh As Global.System.Nullable(Of Long),  _
                    ByVal CargoTypeMinAirport As Global.System.Nullable(Of Long),  _
                    ByVal CargoTypeVerboseDescription As String,  _
                    ByVal CargoTypeImage() As Byte,  _
                    ByVal CargoTypeRecipe As String,  _
                    ByVal CargoTypeRecipeKnown As Global.System.Nullable(Of Long),  _
                    ByVal CargoTypeTier As Global.System.Nullable(Of Long),  _
                    ByVal CargoTypeNominalCost As Global.System.Nullable(Of Long),  _
                    ByVal CargoTypeRecipeTimeMins As Global.System.Nullable(Of Long),  _
                    ByVal Original_CargoTypeId As Long,  _
                    ByVal Original_CargoTypeDesc As String,  _
                    ByVal Original_CargoTypeCategory As Global.System.Nullable(Of Long),  _
                    ByVal Original_CargoTypeCanBuy As Global.System.Nullable(Of Integer),  _
                    ByVal Original_CargoTypePriority As Global.System.Nullable(Of Integer),  _
                    ByVal Original_CargoTypeWeightPerUnit As Global.System.Nullable(Of Double),  _
                    ByVal Original_CargoTypeFee As Global.System.Nullable(Of Double),  _
                    ByVal Original_CargoTypeVolatile As String,  _
                    ByVal Original_CargoTypeFragile As String,  _
                    ByVal Original_CargoTypeIllegal As Global.System.Nullable(Of Integer),  _
                    ByVal Original_CargoTypeTimeCritical As String,  _
                    ByVal Original_CargoTypeMinAmount As Global.System.Nullable(Of Long),  _
                    ByVal Original_CargoTypeMaxAmount As Global.System.Nullable(Of Long),  _
                    ByVal Original_CargoTypeTimeModifier As Global.System.Nullable(Of Double),  _
                    ByVal Original_CargoTypeDamageModifier As Global.System.Nullable(Of Double),  _
                    ByVal Original_CargoTypeReputation As Global.System.Nullable(Of Long),  _
                    ByVal Original_CargoTypeSound As String,  _
                    ByVal Original_CargoTypeMonthMin As Global.System.Nullable(Of Long),  _
                    ByVal Original_CargoTypeMonthMax As Global.System.Nullable(Of Long),  _
                    ByVal Original_CargoTypeLimitType As String,  _
                    ByVal Original_CargoTypeLimitLow As Global.System.Nullable(Of Long),  _
                    ByVal Original_CargoTypeLimitHigh As Global.System.Nullable(Of Long),  _
                    ByVal Original_CargoTypeMinAirport As Global.System.Nullable(Of Long),  _
                    ByVal Original_CargoTypeVerboseDescription As String,  _
                    ByVal Original_CargoTypeRecipe As String,  _
                    ByVal Original_CargoTypeRecipeKnown As Global.System.Nullable(Of Long),  _
                    ByVal Original_CargoTypeTier As Global.System.Nullable(Of Long),  _
                    ByVal Original_CargoTypeNominalCost As Global.System.Nullable(Of Long),  _
                    ByVal Original_CargoTypeRecipeTimeMins As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CargoTypeId,Long)
            If (CargoTypeDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CargoTypeDesc,String)
            End If
            If (CargoTypeCategory.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CargoTypeCategory.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeCanBuy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CargoTypeCanBuy.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (CargoTypePriority.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CargoTypePriority.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeWeightPerUnit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CargoTypeWeightPerUnit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeFee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CargoTypeFee.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeVolatile Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CargoTypeVolatile,String)
            End If
            If (CargoTypeFragile Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CargoTypeFragile,String)
            End If
            If (CargoTypeIllegal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CargoTypeIllegal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeTimeCritical Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CargoTypeTimeCritical,String)
            End If
            If (CargoTypeMinAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CargoTypeMinAmount.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeMaxAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CargoTypeMaxAmount.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeTimeModifier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CargoTypeTimeModifier.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeDamageModifier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CargoTypeDamageModifier.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeReputation.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(CargoTypeReputation.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeSound Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CargoTypeSound,String)
            End If
            If (CargoTypeMonthMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CargoTypeMonthMin.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeMonthMax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CargoTypeMonthMax.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeLimitType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CargoTypeLimitType,String)
            End If
            If (CargoTypeLimitLow.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CargoTypeLimitLow.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeLimitHigh.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CargoTypeLimitHigh.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeMinAirport.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(CargoTypeMinAirport.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeVerboseDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(CargoTypeVerboseDescription,String)
            End If
            If (CargoTypeImage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(CargoTypeImage,Byte())
            End If
            If (CargoTypeRecipe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(CargoTypeRecipe,String)
            End If
            If (CargoTypeRecipeKnown.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(CargoTypeRecipeKnown.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeTier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(CargoTypeTier.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeNominalCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(CargoTypeNominalCost.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeRecipeTimeMins.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(CargoTypeRecipeTimeMins.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_CargoTypeId,Long)
            If (Original_CargoTypeDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_CargoTypeDesc,String)
            End If
            If (Original_CargoTypeCategory.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_CargoTypeCategory.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeCanBuy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_CargoTypeCanBuy.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypePriority.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_CargoTypePriority.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeWeightPerUnit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_CargoTypeWeightPerUnit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeFee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_CargoTypeFee.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeVolatile Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_CargoTypeVolatile,String)
            End If
            If (Original_CargoTypeFragile Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_CargoTypeFragile,String)
            End If
            If (Original_CargoTypeIllegal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_CargoTypeIllegal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeTimeCritical Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_CargoTypeTimeCritical,String)
            End If
            If (Original_CargoTypeMinAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_CargoTypeMinAmount.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeMaxAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_CargoTypeMaxAmount.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeTimeModifier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_CargoTypeTimeModifier.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeDamageModifier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_CargoTypeDamageModifier.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeReputation.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_CargoTypeReputation.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeSound Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_CargoTypeSound,String)
            End If
            If (Original_CargoTypeMonthMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_CargoTypeMonthMin.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeMonthMax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_CargoTypeMonthMax.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeLimitType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_CargoTypeLimitType,String)
            End If
            If (Original_CargoTypeLimitLow.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_CargoTypeLimitLow.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeLimitHigh.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_CargoTypeLimitHigh.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeMinAirport.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_CargoTypeMinAirport.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeVerboseDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_CargoTypeVerboseDescription,String)
            End If
            If (Original_CargoTypeRecipe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_CargoTypeRecipe,String)
            End If
            If (Original_CargoTypeRecipeKnown.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_CargoTypeRecipeKnown.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeTier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_CargoTypeTier.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeNominalCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_CargoTypeNominalCost.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoTypeRecipeTimeMins.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_CargoTypeRecipeTimeMins.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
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
