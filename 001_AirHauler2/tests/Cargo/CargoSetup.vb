''' <summary>
''' Set-up for the cargo tests: a company with a cargo aircraft at its base and the jobs the
''' program generates for it, and the Accepted Jobs screen's Load Cargo as the player works it.
''' </summary>
Public Module CargoSetup
    ''' <summary>
    ''' A new company at KAWO with 100,000 in its account, a DC-3 (cargo) joined to its fleet at
    ''' KAWO, and the cargo jobs generated for it. Returns the aircraft's FleetId.
    ''' </summary>
    Public Function CargoCompany() As Integer
        NewCompany("Test Air", "KAWO")
        Company_Add_Cash(100000)
        Dim fleetId As Integer = AddAircraft("KAWO", 7)
        NEW_Generate_Jobs()
        Return fleetId
    End Function

    ''' <summary>
    ''' The lightest job leaving icao. Generation is random: when it made none from there, the jobs
    ''' are made again.
    ''' </summary>
    Public Function LightestJobFrom(icao As String) As Integer
        For i As Integer = 1 To 10
            Dim id As Object = PlayerScalar("SELECT JobId FROM CargoJobs WHERE JobFromICAO = @p0 ORDER BY JobWeightLBS ASC LIMIT 1", icao)
            If id IsNot Nothing Then Return CInt(id)
            PlayerExecute("DELETE FROM CargoJobs")
            NEW_Generate_Jobs()
        Next
        Throw New InvalidOperationException("no job from " & icao)
    End Function

    ''' <summary>The aircraft has flown to icao.</summary>
    Public Sub ArriveAt(fleetId As Integer, icao As String)
        Dim plane As New FleetAircraft(fleetId)
        plane.Location = icao
        plane.Save()
    End Sub

    ''' <summary>
    ''' The Accepted Jobs screen's Load Cargo: the company's one aircraft is picked in the fleet
    ''' chooser, and act works the CargoLoading dialog that opens for it.
    ''' </summary>
    Public Sub LoadCargo(accepted As frmAcceptedCargoJobs, act As Action(Of CargoLoading))
        Answer(Of frmSDFleetChooser2)(Sub(f) f.DialogResult = DialogResult.OK)
        Answer(act)
        ClickItem(accepted.BarButtonItem1)
    End Sub
End Module
