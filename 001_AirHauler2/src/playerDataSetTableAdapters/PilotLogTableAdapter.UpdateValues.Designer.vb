Option Strict Off
Option Explicit On

Namespace playerDataSetTableAdapters
    
    Partial Public Class PilotLogTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update( _
                    ByVal ID As Long,  _
                    ByVal FromICAO As String,  _
                    ByVal ToICAO As String,  _
                    ByVal TOTime As Global.System.Nullable(Of Date),  _
                    ByVal TDTime As Global.System.Nullable(Of Date),  _
                    ByVal TOFuel As Global.System.Nullable(Of Double),  _
                    ByVal TDFuel As Global.System.Nullable(Of Double),  _
                    ByVal MaxAlt As Global.System.Nullable(Of Double),  _
                    ByVal MaxPitch As Global.System.Nullable(Of Double),  _
                    ByVal MaxRoll As Global.System.Nullable(Of Double),  _
                    ByVal MaxSpeed As Global.System.Nullable(Of Long),  _
                    ByVal MinG As Global.System.Nullable(Of Double),  _
                    ByVal MinGExceeded As Global.System.Nullable(Of Short),  _
                    ByVal MaxG As Global.System.Nullable(Of Double),  _
                    ByVal MaxGExceeded As Global.System.Nullable(Of Short),  _
                    ByVal Stall As Global.System.Nullable(Of Short),  _
                    ByVal Overspeed As Global.System.Nullable(Of Short),  _
                    ByVal LandingDesc As String,  _
                    ByVal GearDown As Global.System.Nullable(Of Short),  _
                    ByVal Surface As String,  _
                    ByVal SurfaceDamage As Global.System.Nullable(Of Double),  _
                    ByVal LandingDamage As Global.System.Nullable(Of Double),  _
                    ByVal VSI As Global.System.Nullable(Of Double),  _
                    ByVal Speed As Global.System.Nullable(Of Long),  _
                    ByVal Pitch As Global.System.Nullable(Of Double),  _
                    ByVal Roll As Global.System.Nullable(Of Double),  _
                    ByVal Heading As Global.System.Nullable(Of Long),  _
                    ByVal Windspeed As Global.System.Nullable(Of Long),  _
                    ByVal WindDirection As Global.System.Nullable(Of Long),  _
                    ByVal PaxSat As Global.System.Nullable(Of Double),  _
                    ByVal DepartureDelta As Global.System.Nullable(Of Double),  _
                    ByVal ArrivalDelta As Global.System.Nullable(Of Double),  _
                    ByVal NumPax As Global.System.Nullable(Of Long),  _
                    ByVal Duration As Global.System.Nullable(Of Long),  _
                    ByVal IsPax As Global.System.Nullable(Of Short),  _
                    ByVal CargoOnboard As Global.System.Nullable(Of Double),  _
                    ByVal AircraftDesc As String,  _
                    ByVal AircraftType As String,  _
                    ByVal AircraftFSType As String,  _
                    ByVal AircraftManufacturer As String,  _
                    ByVal Original_ID As Long,  _
                    ByVal Original_FromICAO As String,  _
                    ByVal Original_ToICAO As String,  _
                    ByVal Original_TOTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_TDTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_TOFuel As Global.System.Nullable(Of Double),  _
                    ByVal Original_TDFuel As Global.System.Nullable(Of Double),  _
                    ByVal Original_MaxAlt As Global.System.Nullable(Of Double),  _
                    ByVal Original_MaxPitch As Global.System.Nullable(Of Double),  _
                    ByVal Original_MaxRoll As Global.System.Nullable(Of Double),  _
                    ByVal Original_MaxSpeed As Global.System.Nullable(Of Long),  _
                    ByVal Original_MinG As Global.System.Nullable(Of Double),  _
                    ByVal Original_MinGExceeded As Global.System.Nullable(Of Short),  _
                    ByVal Original_MaxG As Global.System.Nullable(Of Double),  _
                    ByVal Original_MaxGExceeded As Global.System.Nullable(Of Short),  _
                    ByVal Original_Stall As Global.System.Nullable(Of Short),  _
                    ByVal Original_Overspeed As Global.System.Nullable(Of Short),  _
                    ByVal Original_LandingDesc As String,  _
                    ByVal Original_GearDown As Global.System.Nullable(Of Short),  _
                    ByVal Original_Surface As String,  _
                    ByVal Original_SurfaceDamage As Global.System.Nullable(Of Double),  _
                    ByVal Original_LandingDamage As Global.System.Nullable(Of Double),  _
                    ByVal Original_VSI As Global.System.Nullable(Of Double),  _
                    ByVal Original_Speed As Global.System.Nullable(Of Long),  _
                    ByVal Original_Pitch As Global.System.Nullable(Of Double),  _
                    ByVal Original_Roll As Global.System.Nullable(Of Double),  _
                    ByVal Original_Heading As Global.System.Nullable(Of Long),  _
                    ByVal Original_Windspeed As Global.System.Nullable(Of Long),  _
                    ByVal Original_WindDirection As Global.System.Nullable(Of Long),  _
                    ByVal Original_PaxSat As Global.System.Nullable(Of Double),  _
                    ByVal Original_DepartureDelta As Global.System.Nullable(Of Double),  _
                    ByVal Original_ArrivalDelta As Global.System.Nullable(Of Double),  _
                    ByVal Original_NumPax As Global.System.Nullable(Of Long),  _
                    ByVal Original_Duration As Global.System.Nullable(Of Long),  _
                    ByVal Original_IsPax As Global.System.Nullable(Of Short),  _
                    ByVal Original_CargoOnboard As Global.System.Nullable(Of Double),  _
                    ByVal Original_AircraftDesc As String,  _
                    ByVal Original_AircraftType As String,  _
                    ByVal Original_AircraftFSType As String,  _
                    ByVal Original_AircraftManufacturer As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,Long)
            If (FromICAO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(FromICAO,String)
            End If
            If (ToICAO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ToICAO,String)
            End If
            If (TOTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TOTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (TDTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(TDTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (TOFuel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(TOFuel.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (TDFuel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(TDFuel.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (MaxAlt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MaxAlt.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MaxPitch.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MaxPitch.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (MaxRoll.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MaxRoll.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (MaxSpeed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(MaxSpeed.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (MinG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(MinG.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (MinGExceeded.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(MinGExceeded.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MaxG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(MaxG.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MaxGExceeded.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(MaxGExceeded.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Stall.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Stall.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Overspeed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Overspeed.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (LandingDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(LandingDesc,String)
            End If
            If (GearDown.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(GearDown.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Surface Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Surface,String)
            End If
            If (SurfaceDamage.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(SurfaceDamage.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (LandingDamage.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(LandingDamage.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (VSI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(VSI.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Speed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Speed.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Pitch.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Pitch.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Roll.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Roll.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Heading.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Heading.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Windspeed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Windspeed.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (WindDirection.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(WindDirection.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PaxSat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PaxSat.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DepartureDelta.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(DepartureDelta.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (ArrivalDelta.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(ArrivalDelta.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (NumPax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(NumPax.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Duration.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Duration.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (IsPax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(IsPax.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (CargoOnboard.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(CargoOnboard.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (AircraftDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(AircraftDesc,String)
            End If
            If (AircraftType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(AircraftType,String)
            End If
            If (AircraftFSType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(AircraftFSType,String)
            End If
            If (AircraftManufacturer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(AircraftManufacturer,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_ID,Long)
            If (Original_FromICAO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_FromICAO,String)
            End If
            If (Original_ToICAO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_ToICAO,String)
            End If
            If (Original_TOTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_TOTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_TDTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_TDTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_TOFuel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_TOFuel.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_TDFuel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_TDFuel.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_MaxAlt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_MaxAlt.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_MaxPitch.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_MaxPitch.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_MaxRoll.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_MaxRoll.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_MaxSpeed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_MaxSpeed.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_MinG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_MinG.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_MinGExceeded.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_MinGExceeded.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_MaxG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_MaxG.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_MaxGExceeded.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_MaxGExceeded.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_Stall.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Stall.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_Overspeed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Overspeed.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_LandingDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_LandingDesc,String)
            End If
            If (Original_GearDown.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_GearDown.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_Surface Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Surface,String)
            End If
            If (Original_SurfaceDamage.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_SurfaceDamage.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_LandingDamage.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_LandingDamage.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_VSI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_VSI.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_Speed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Speed.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_Pitch.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Pitch.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_Roll.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Roll.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_Heading.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Heading.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_Windspeed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Windspeed.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_WindDirection.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_WindDirection.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_PaxSat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_PaxSat.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_DepartureDelta.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_DepartureDelta.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_ArrivalDelta.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_ArrivalDelta.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_NumPax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_NumPax.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_Duration.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Duration.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_IsPax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_IsPax.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_CargoOnboard.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_CargoOnboard.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_AircraftDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_AircraftDesc,String)
            End If
            If (Original_AircraftType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_AircraftType,String)
            End If
            If (Original_AircraftFSType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_AircraftFSType,String)
            End If
            If (Original_AircraftManufacturer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_AircraftManufacturer,String)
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
