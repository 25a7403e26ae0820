' Resumes a flight stored in the AutoSave table. It reads the first row, fills the shared ad hoc
' job from it, and rebuilds the fuel tank array from a delimited string. It then either starts the
' simulator locally or asks the user to start it on the server, and opens the flight tracker in
' resume mode. The module flag LOCAL_WIDEFS, the global isWideFS and the aircraft type's
' networked-mode requirement choose between the two ways of starting the simulator. Missions and
' open maps are refreshed at the end.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports Devart.Data.SQLite
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers

Module Resume_FlyNow

    ''' <summary>
    ''' Always False in this module, so is_WideFS_Check depends only on isWideFS and the aircraft
    ''' type.
    ''' </summary>
    Dim LOCAL_WIDEFS As Boolean = False

    ''' <summary>
    ''' Returns False when AutoSave has no rows or when launching the simulator locally fails.
    ''' </summary>
    Function do_RESUME_fly_now()
        Dim FuelArray() As FuelArray
        Dim myPlayerConnection As New SQLiteConnection(myPlayerConnectionString)
        myPlayerConnection.Open()
        Dim myPlayerCommand As New SQLiteCommand("SELECT * FROM AutoSave", myPlayerConnection)
        Dim myPlayerReader As SQLiteDataReader = myPlayerCommand.ExecuteReader

        ' we get some data?
        If myPlayerReader.HasRows = False Then
            ' nothing to do
            myPlayerConnection.Close()
            Return False
        Else
            ' get the saved data
            myPlayerReader.Read()
            ' Only the first AutoSave row is read; its values are kept as Objects and converted
            ' only where the tracker needs them.
            Dim thisFleetid As Object = myPlayerReader("FleetId")
            Dim thisFrom_ICAO As Object = myPlayerReader("FromICAO")
            Dim thisTo_ICAO As Object = myPlayerReader("ToICAO")
            Dim isPax As Object = myPlayerReader("IsPax")
            Dim missionId As Object = myPlayerReader("MissionId")
            Dim paxNum As Object = myPlayerReader("PaxNum")
            Dim path As String = myPlayerReader("Path")

            ' The shared myAdHocJob is filled column by column from the saved row, including
            ' income and use per class, sector, route id and satisfaction.
            myAdHocJob.FromICAO = myPlayerReader("FromICAO")
            myAdHocJob.ToICAO = myPlayerReader("ToICAO")
            myAdHocJob.FleetId = myPlayerReader("FleetId")
            myAdHocJob.takeOffTime = myPlayerReader("TOTime")
            myAdHocJob.TotalIncome = myPlayerReader("AD_TotalIncome")
            myAdHocJob.TotalPax = myPlayerReader("AD_TotalPax")
            myAdHocJob.UsedEco = myPlayerReader("AD_UsedEco")
            myAdHocJob.UsedPrem = myPlayerReader("AD_UsedPrem")
            myAdHocJob.UsedBus = myPlayerReader("AD_UsedBus")
            myAdHocJob.UsedFirst = myPlayerReader("AD_UsedFirst")
            myAdHocJob.IncomeEco = myPlayerReader("AD_IncomeEco")
            myAdHocJob.IncomePrem = myPlayerReader("AD_IncomePrem")
            myAdHocJob.IncomeBus = myPlayerReader("AD_IncomeBus")
            myAdHocJob.IncomeFirst = myPlayerReader("AD_IncomeFirst")
            myAdHocJob.FleetId = thisFleetid
            myAdHocJob.SectorID = myPlayerReader("PaxSectorID")
            myAdHocJob.VARouteId = myPlayerReader("VAPaxID")
            myAdHocJob.PaxSatisfaction = myPlayerReader("PaxSat")

            Dim thisseperator As String = ";;;"
            ' Tanks are separated by ";;;" and the name, capacity and fuel within a tank by ";".
            ' For example, "Main;50;30;;;Aux;20;10" gives Main with capacity 50 and fuel 30, and
            ' Aux with 20 and 10.
            Dim myFuelString As String = myPlayerReader("FuelTank")

            'reader has been read to which is good :)
            myPlayerReader.Close()
            myPlayerConnection.Close()

            Dim thisFuelArray() As String = Split(myFuelString, thisseperator)

            Dim i As Integer = 0
            For i = 0 To thisFuelArray.Count - 1
                If thisFuelArray(i) <> "" Then
                    Dim tmpParts() As String = Split(thisFuelArray(i), ";")
                    ' Empty pieces, such as one after a trailing ";;;", are skipped; each
                    ' non-empty piece grows the array to its index while keeping earlier entries.
                    ReDim Preserve FuelArray(i)
                    FuelArray(i).TankName = tmpParts(0)
                    FuelArray(i).TankCapacity = tmpParts(1)
                    FuelArray(i).TankFuel = tmpParts(2)
                End If
            Next

            ' We get away with this as the LOV is fleet id rather than something like SPxxx
            Dim plane As New FleetAircraft(thisFleetid)

            Dim planeReq As New Aircraft(plane.AircraftId)

            ' True means local mode, where the saved path goes to load_FLIGHT_SIM. Otherwise a
            ' message box tells the user to start the simulator on the server and waits for OK.
            If is_WideFS_Check(planeReq) Then
                Dim file As Object = load_FLIGHT_SIM(path)
                If file = False Then Return False
            Else
                Dim server As String = ""
                XtraMessageBox.Show("Please start Flight Simulator " & myFSVer & " on the server!" & vbCrLf & vbCrLf & "Press Ok when in the cockpit in the correct aircraft at " & fleet_getLocation(thisFleetid) & vbCrLf & vbCrLf & "Or preferrably press Ok after loading the AH.flt flight plan located at " & myFSPath & vbCrLf & vbCrLf & server, "Start Flight Sim!", MessageBoxButtons.OK)
            End If

            'open the flight tracker form

            If is_XP = False Then
                ' Unlike a new flight, resume passes the current UTC time as take-off time and
                ' True as the last argument, with the mission id and passenger count from the
                ' save.
                myFlightTracker = New frmFlightTrackerSimConnect(CInt(thisFleetid), plane.Location, FuelArray, CBool(isPax), Now.ToUniversalTime, CInt(missionId), False, CInt(paxNum), False, thisTo_ICAO, True)
                myFlightTracker.StartPosition = FormStartPosition.CenterParent
                myFlightTracker.ShowDialog()
                myFlightTracker.Dispose()
            Else
                myFlightTrackerXP = New frmFlightTracker_XP(CInt(thisFleetid), plane.Location, FuelArray, CBool(isPax), Now.ToUniversalTime, CInt(missionId), False, CInt(paxNum), False, thisTo_ICAO, True)
                myFlightTrackerXP.StartPosition = FormStartPosition.CenterParent
                myFlightTrackerXP.ShowDialog()
                myFlightTrackerXP.Dispose()
            End If
        End If

        'refresh missions
        Housekeeping_Generate_Missions(False)
        If isMyOverviewOpen = True Then myOverview.redraw_map(False)
        If isMyOpsOpen = True Then myOps.redraw_map()
        If isMyFleetOpen = True Then myFleetFrm.redraw_map()
    End Function

    ''' <summary>
    ''' The same test GenericFlyNow makes inline to choose between local and networked handling.
    ''' </summary>
    Private Function is_WideFS_Check(ByVal planeReq As Aircraft) As Boolean
        Return isWideFS = False And LOCAL_WIDEFS = False And planeReq.ReqNetworkedMode = False
    End Function

End Module
