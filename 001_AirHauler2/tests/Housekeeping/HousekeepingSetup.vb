''' <summary>
''' Set-up for the housekeeping tests: cargo jobs made through the program's own generator, and
''' the file dialogs the player answers.
''' </summary>
Public Module HousekeepingSetup
    ''' <summary>A cargo job offer from the first base (KAWO) to toICAO for the aircraft, as job generation makes it.</summary>
    Public Function NewJobOffer(fleetId As Integer, toICAO As String) As Integer
        NEW_generate_job_code("KAWO", 0, toICAO, fleetId, False)
        Return CInt(PlayerScalar("SELECT MAX(JobId) FROM CargoJobs"))
    End Function

    ''' <summary>
    ''' When the next open or save file dialog shows, types fileName as its file name and clicks
    ''' Open or Save, as the user does, until the dialog has closed.
    ''' </summary>
    Public Sub AnswerFileDialog(fileName As String)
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
                                   Dim inside = AllControls(dialog).ToList()
                                   inside.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                                   inside.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                               End Sub
        timer.Start()
    End Sub
End Module
