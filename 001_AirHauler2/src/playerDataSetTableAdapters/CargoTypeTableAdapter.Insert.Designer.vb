Option Strict Off
Option Explicit On

Namespace playerDataSetTableAdapters
    
    Partial Public Class CargoTypeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Function Insert(ByVal CargoTypeId As Long, ByVal CargoTypeDesc As String, ByVal CargoTypeCategory As Global.System.Nullable(Of Long), ByVal CargoTypeCanBuy As Global.System.Nullable(Of Integer), ByVal CargoTypePriority As Global.System.Nullable(Of Integer), ByVal CargoTypeWeightPerUnit As Global.System.Nullable(Of Double), ByVal CargoTypeFee As Global.System.Nullable(Of Double), ByVal CargoTypeVolatile As String, ByVal CargoTypeFragile As String, ByVal CargoTypeIllegal As Global.System.Nullable(Of Integer), ByVal CargoTypeTimeCritical As String, ByVal CargoTypeMinAmount As Global.System.Nullable(Of Long), ByVal CargoTypeMaxAmount As Global.System.Nullable(Of Long), ByVal CargoTypeTimeModifier As Global.System.Nullable(Of Double), ByVal CargoTypeDamageModifier As Global.System.Nullable(Of Double), ByVal CargoTypeReputation As Global.System.Nullable(Of Long), ByVal CargoTypeSound As String, ByVal CargoTypeMonthMin As Global.System.Nullable(Of Long), ByVal CargoTypeMonthMax As Global.System.Nullable(Of Long), ByVal CargoTypeLimitType As String, ByVal CargoTypeLimitLow As Global.System.Nullable(Of Long), ByVal CargoTypeLimitHigh As Global.System.Nullable(Of Long), ByVal CargoTypeMinAirport As Global.System.Nullable(Of Long), ByVal CargoTypeVerboseDescription As String, ByVal CargoTypeImage() As Byte, ByVal CargoTypeRecipe As String, ByVal CargoTypeRecipeKnown As Global.System.Nullable(Of Long), ByVal CargoTypeTier As Global.System.Nullable(Of Long), ByVal CargoTypeNominalCost As Global.System.Nullable(Of Long), ByVal CargoTypeRecipeTimeMins As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(CargoTypeId,Long)
            If (CargoTypeDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CargoTypeDesc,String)
            End If
            If (CargoTypeCategory.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CargoTypeCategory.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeCanBuy.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CargoTypeCanBuy.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (CargoTypePriority.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(CargoTypePriority.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeWeightPerUnit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CargoTypeWeightPerUnit.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeFee.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CargoTypeFee.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeVolatile Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CargoTypeVolatile,String)
            End If
            If (CargoTypeFragile Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CargoTypeFragile,String)
            End If
            If (CargoTypeIllegal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CargoTypeIllegal.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeTimeCritical Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CargoTypeTimeCritical,String)
            End If
            If (CargoTypeMinAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CargoTypeMinAmount.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeMaxAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CargoTypeMaxAmount.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeTimeModifier.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CargoTypeTimeModifier.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeDamageModifier.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CargoTypeDamageModifier.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeReputation.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(CargoTypeReputation.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeSound Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CargoTypeSound,String)
            End If
            If (CargoTypeMonthMin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CargoTypeMonthMin.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeMonthMax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CargoTypeMonthMax.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeLimitType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CargoTypeLimitType,String)
            End If
            If (CargoTypeLimitLow.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(CargoTypeLimitLow.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeLimitHigh.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CargoTypeLimitHigh.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeMinAirport.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(CargoTypeMinAirport.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeVerboseDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(CargoTypeVerboseDescription,String)
            End If
            If (CargoTypeImage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(CargoTypeImage,Byte())
            End If
            If (CargoTypeRecipe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(CargoTypeRecipe,String)
            End If
            If (CargoTypeRecipeKnown.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(CargoTypeRecipeKnown.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeTier.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(CargoTypeTier.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeNominalCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(CargoTypeNominalCost.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (CargoTypeRecipeTimeMins.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(CargoTypeRecipeTimeMins.Value,Long)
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
