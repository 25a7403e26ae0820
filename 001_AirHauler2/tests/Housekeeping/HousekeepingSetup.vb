''' <summary>
''' Set-up for the housekeeping tests: rows made through the program's own functions, and the few
''' changes it has no function for, by parameterised SQL.
''' </summary>
Public Module HousekeepingSetup
    ''' <summary>A new aircraft of catalogue id 1 (the C172) at icao, bought as the purchase forms do.</summary>
    Public Function HkBuyAircraft(icao As String) As Integer
        Return New Aircraft(1).Add_to_Fleet(icao, 100000, Now, 1, 0, False, False)
    End Function

    ''' <summary>A cargo job offer from the first base (KAWO) to toICAO for the aircraft, as job generation makes it.</summary>
    Public Function HkNewJob(fleetId As Integer, toICAO As String) As Integer
        NEW_generate_job_code("KAWO", 0, toICAO, fleetId, False)
        Return CInt(PlayerScalar("SELECT MAX(JobId) FROM CargoJobs"))
    End Function

    ''' <summary>Accepts a job as the job screens do: in progress, its goods waiting at its departure airport.</summary>
    Public Sub HkAcceptJob(jobId As Integer)
        HkExec("UPDATE CargoJobs SET JobInProgress = 1 WHERE JobId = @p0", jobId)
        CargoJob_Move_JobGoods_to_BaseCargo(jobId)
    End Sub

    ''' <summary>
    ''' When the next open or save file dialog shows, types fileName as its file name and clicks
    ''' Open or Save, as the user does, until the dialog has closed.
    ''' </summary>
    Public Sub HkAnswerFileDialog(fileName As String)
        Dim timer As New Timer With {.Interval = 100}
        Dim dialog As Form = Nothing
        AddHandler timer.Tick, Sub()
                                   If dialog Is Nothing Then dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.GetType().FullName = "System.Windows.Forms.CommonDialog+DialogForm")
                                   If dialog Is Nothing Then Return
                                   If Not dialog.Visible Then
                                       timer.Stop()
                                       timer.Dispose()
                                       Return
                                   End If
                                   Dim inside = HkControls(dialog).ToList()
                                   inside.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                                   inside.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' As TestEnv.Answer, but acts only once the window is ready(f): one that fills itself while
    ''' it loads is left to finish. One never ready is acted on after 30 seconds, so the test fails
    ''' rather than waits.
    ''' </summary>
    Public Sub HkAnswerWhen(Of T As Form)(ready As Func(Of T, Boolean), act As Action(Of T))
        Dim timer As New Timer With {.Interval = 100}
        Dim giveUp As Date = Date.MaxValue
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                   If f Is Nothing Then Return
                                   If giveUp = Date.MaxValue Then giveUp = Now.AddSeconds(30)
                                   If Not ready(f) AndAlso Now < giveUp Then Return
                                   timer.Stop()
                                   timer.Dispose()
                                   act(f)
                               End Sub
        timer.Start()
    End Sub

    Public Function HkControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(HkControls(x)))
    End Function

    ''' <summary>Runs the message loop until done() or the seconds have passed.</summary>
    Public Sub HkPumpUntil(done As Func(Of Boolean), Optional seconds As Double = 10)
        Dim until As Date = Now.AddSeconds(seconds)
        Do Until done() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Runs one statement on the open company save; @p0, @p1… take the values.</summary>
    Public Sub HkExec(sql As String, ParamArray values() As Object)
        Using con As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            con.Open()
            Using cmd As New Devart.Data.SQLite.SQLiteCommand(sql, con)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>One value from the open company save; @p0, @p1… take the values.</summary>
    Public Function HkScalar(sql As String, ParamArray values() As Object) As Object
        Using con As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            con.Open()
            Using cmd As New Devart.Data.SQLite.SQLiteCommand(sql, con)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>How many rows of the open company save match; @p0, @p1… take the values.</summary>
    Public Function HkCount(sql As String, ParamArray values() As Object) As Long
        Return CLng(HkScalar(sql, values))
    End Function
End Module
