' Writes one pilot log record by copying forty arguments, in order, into the adapter's prepared
' insert command and then running it. Each argument goes to the parameter at its own position
' minus one, so the insert command must hold its parameters in exactly this order. A String that
' is Nothing, or a Nullable with no value, is sent as DBNull so the column gets NULL; every other
' value is sent as given. The connection is opened only if needed and closed afterwards only if it
' was closed on entry, so a connection the caller already holds open stays open.
Imports System.Data.Common
Imports System.Data
Namespace playerDataSetTableAdapters

    Partial Public Class PilotLogTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' These attributes mark the method as designer-generated and as the default Insert method
        ''' for data-bound controls that discover methods through DataObjectMethodAttribute. The
        ''' Integer it returns is the affected-row count reported by ExecuteNonQuery, normally 1 for
        ''' a single-row insert.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)>
        Public Overridable Function Insert(ByVal ID As Long, ByVal FromICAO As String, ByVal ToICAO As String, ByVal TOTime As Global.System.Nullable(Of Date), ByVal TDTime As Global.System.Nullable(Of Date), ByVal TOFuel As Global.System.Nullable(Of Double), ByVal TDFuel As Global.System.Nullable(Of Double), ByVal MaxAlt As Global.System.Nullable(Of Double), ByVal MaxPitch As Global.System.Nullable(Of Double), ByVal MaxRoll As Global.System.Nullable(Of Double), ByVal MaxSpeed As Global.System.Nullable(Of Long), ByVal MinG As Global.System.Nullable(Of Double), ByVal MinGExceeded As Global.System.Nullable(Of Short), ByVal MaxG As Global.System.Nullable(Of Double), ByVal MaxGExceeded As Global.System.Nullable(Of Short), ByVal Stall As Global.System.Nullable(Of Short), ByVal Overspeed As Global.System.Nullable(Of Short), ByVal LandingDesc As String, ByVal GearDown As Global.System.Nullable(Of Short), ByVal Surface As String, ByVal SurfaceDamage As Global.System.Nullable(Of Double), ByVal LandingDamage As Global.System.Nullable(Of Double), ByVal VSI As Global.System.Nullable(Of Double), ByVal Speed As Global.System.Nullable(Of Long), ByVal Pitch As Global.System.Nullable(Of Double), ByVal Roll As Global.System.Nullable(Of Double), ByVal Heading As Global.System.Nullable(Of Long), ByVal Windspeed As Global.System.Nullable(Of Long), ByVal WindDirection As Global.System.Nullable(Of Long), ByVal PaxSat As Global.System.Nullable(Of Double), ByVal DepartureDelta As Global.System.Nullable(Of Double), ByVal ArrivalDelta As Global.System.Nullable(Of Double), ByVal NumPax As Global.System.Nullable(Of Long), ByVal Duration As Global.System.Nullable(Of Long), ByVal IsPax As Global.System.Nullable(Of Short), ByVal CargoOnboard As Global.System.Nullable(Of Double), ByVal AircraftDesc As String, ByVal AircraftType As String, ByVal AircraftFSType As String, ByVal AircraftManufacturer As String) As Integer
            ' ID is a plain Long, not Nullable, so it is always written as a real value and can
            ' never become DBNull here. It fills parameter 0, the first slot of the insert
            ' command.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID, Long)
            ' For String arguments, only Nothing is turned into DBNull. Any other string,
            ' including a zero-length one, is passed through unchanged, so callers who want NULL
            ' must pass Nothing.
            If (FromICAO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(FromICAO, String)
            End If
            If (ToICAO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ToICAO, String)
            End If
            ' For Nullable arguments, HasValue decides the outcome. For example, a call with
            ' TOTime left empty puts DBNull into parameter 3, while a call with a date stores that
            ' date. The same pattern repeats for every Nullable argument below.
            If (TOTime.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(TOTime.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (TDTime.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(TDTime.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (TOFuel.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(TOFuel.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (TDFuel.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(TDFuel.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            ' The Double values from MaxAlt through MaxRoll go into parameters 7 to 9 with no
            ' range checks. Any value, negative or out of range, reaches the database unchanged.
            If (MaxAlt.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MaxAlt.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MaxPitch.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MaxPitch.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (MaxRoll.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MaxRoll.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            ' MaxSpeed is a Long, unlike the Double fields around it. The parameter therefore
            ' receives a Long-typed value, and the command's parameter type must accept it.
            If (MaxSpeed.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(MaxSpeed.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (MinG.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MinG.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            ' The Short arguments MinGExceeded, MaxGExceeded, Stall, Overspeed, GearDown and IsPax
            ' keep 0 as a real value. Only a missing value becomes DBNull, so 0 and NULL stay
            ' distinct in the stored row.
            If (MinGExceeded.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(MinGExceeded.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MaxG.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(MaxG.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MaxGExceeded.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(MaxGExceeded.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Stall.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Stall.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Overspeed.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Overspeed.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            ' LandingDesc sits between two Short arguments but follows the String rule: Nothing
            ' becomes DBNull at index 17.
            If (LandingDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(LandingDesc, String)
            End If
            If (GearDown.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(GearDown.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Surface Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Surface, String)
            End If
            If (SurfaceDamage.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SurfaceDamage.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (LandingDamage.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(LandingDamage.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            ' VSI, Pitch and Roll are Doubles while Speed and Heading are Longs. Each CType
            ' matches the Nullable's own type, so no numeric conversion or rounding happens here.
            If (VSI.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(VSI.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Speed.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Speed.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Pitch.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Pitch.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Roll.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Roll.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Heading.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Heading.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Windspeed.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Windspeed.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (WindDirection.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(WindDirection.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            ' PaxSat, DepartureDelta and ArrivalDelta fill indices 29 to 31. If an argument is
            ' added or removed, every later index must shift to keep values in their intended
            ' columns.
            If (PaxSat.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PaxSat.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DepartureDelta.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(DepartureDelta.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (ArrivalDelta.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ArrivalDelta.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (NumPax.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(NumPax.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            ' Duration is stored as a Long at index 33. The method applies no unit conversion, so
            ' it stores whatever unit the caller supplies.
            If (Duration.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Duration.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (IsPax.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(IsPax.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (CargoOnboard.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(CargoOnboard.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            ' The last four arguments are Strings for indices 36 to 39. AircraftManufacturer, the
            ' fortieth argument, ends up in index 39, the final parameter the command must
            ' provide.
            If (AircraftDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(AircraftDesc, String)
            End If
            If (AircraftType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(AircraftType, String)
            End If
            If (AircraftFSType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(AircraftFSType, String)
            End If
            If (AircraftManufacturer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(AircraftManufacturer, String)
            End If
            ' The state is captured before any Open call so the Finally block can tell whether
            ' this method opened the connection itself. Without this snapshot the method could not
            ' restore the caller's state.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            ' ConnectionState is treated as a set of flags, and only the Open bit is tested. If
            ' that bit is already set, the existing connection is reused as is and is not opened
            ' again.
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Open runs before the Try block. If it throws, the Finally block never runs and
                ' nothing is closed, because nothing was opened by this call.
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                ' The command runs with whatever values were assigned above. Any database error,
                ' such as a constraint violation on a duplicate ID, propagates to the caller after
                ' the Finally block has run.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery()
                Return returnValue
            Finally
                ' The connection is closed only when it was exactly Closed on entry. For example,
                ' if the caller had it Open inside a larger unit of work, previousConnectionState
                ' is Open, the test fails, and the connection stays open for the caller's later
                ' commands.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

    End Class
End Namespace
