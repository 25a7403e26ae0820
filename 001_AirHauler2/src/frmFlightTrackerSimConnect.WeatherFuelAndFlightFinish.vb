' Adds weather, fuel, flight-finish, radar and passenger-satisfaction logic to the tracking form,
' which talks to the simulator through the SimConnect object fsx_simconnect and reads live
' aircraft data from s1 and sc1Global. TimerWeather finds the nearest airport and calls
' set_weather, which rebuilds a METAR string and pushes it to one or two weather stations placed
' at the aircraft, keeping lastMetar as a fallback for later calls. record_fuel_levels snapshots
' each of the eleven tanks into the Prev_ fields, and check_fuel_levels compares against those
' fields to push back any tank that has risen. Finishing a flight turns each leg of myFlight into
' a pilot-log row, adds flown minutes to the player, shows the result dialog and may store a new
' fuel-burn figure. Passenger satisfaction lives in the FleetPax table, adjusted and clamped by
' Pax_Satisfaction and averaged by Get_Pax_Satisfaction.
Partial Public Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Returns True once an observation has been sent, and False when neither a fresh report nor a
    ''' previous one is available or any step throws. With a fresh report its own parts are sent;
    ''' otherwise the wind, visibility, weather and clouds of lastMetar are reused under the codes
    ''' of nearby airports. The icao argument has no declared type, so it is passed on to METAR as
    ''' Object.
    ''' </summary>
    Public Function set_weather(ByVal icao)
        Try
            ' The simulator is put into custom weather mode before any station or observation is
            ' set below.
            fsx_simconnect.WeatherSetModeCustom()
            ' An empty RawMetar on this object sends control to the lastMetar fallback branch
            ' further down.
            Dim sw As New METAR(icao)

            If sw.RawMetar = "" Then
            End If

            If sw.RawMetar <> "" Then
                Dim myMetar As String = ""
                Dim dtZuluTime As Date = s1.ZuluTime
                ' Day, hour and minute take two digits each. For example, day 5 at 09:07 gives "050907Z".
                Dim txtFormattedZuluTime As String = s1.ZuluDayOfMonth.ToString("00") + dtZuluTime.Hour.ToString("00") + dtZuluTime.Minute.ToString("00") + "Z"
                ' The observation is rebuilt from the parsed parts, with the simulator's current
                ' zulu time in place of the report's own time; clouds are left out of this string
                ' but are included in the one for the second station.
                myMetar = sw.ICAO + " " + txtFormattedZuluTime + " " + sw.Wind + " " + sw.Vis + " " + sw.Weather + " " + sw.Temp + " " + sw.Alt
                lblMetar.Text = myMetar

                ' Kept so that a later call with no fresh report can still reuse this report's
                ' wind, visibility, weather and clouds.
                lastMetar = sw
                fsx_simconnect.WeatherSetObservation(0, myMetar)
                Dim wx_enum As TestEnum
                Dim arr As New Airport(sw.ICAO)
                ' The station carries the report's code and the airport's name and altitude, but
                ' is placed at the aircraft's current latitude and longitude rather than at the
                ' airport.
                fsx_simconnect.WeatherCreateStation(wx_enum, sw.ICAO, arr.Name, CSng(s1.latitude), CSng(s1.longitude), arr.Alt)

                ' When the nearest code from this lookup differs from the reported station, a
                ' second station under that code is created at the same position and given the
                ' same weather.
                Dim closestIcao As String = find_location(CSng(s1.latitude), CSng(s1.longitude), 1, False)
                If sw.ICAO <> closestIcao Then
                    fsx_simconnect.WeatherCreateStation(wx_enum, closestIcao, arr.Name, CSng(s1.latitude), CSng(s1.longitude), arr.Alt)
                    myMetar = closestIcao + " " + txtFormattedZuluTime + " " + sw.Wind + " " + sw.Vis + " " + sw.Weather + " " + sw.Clouds + " " + sw.Temp + " " + sw.Alt
                    fsx_simconnect.WeatherSetObservation(0, myMetar)
                End If

                Return True
            Else
                If lastMetar.RawMetar <> "" Then
                    Dim myMetar As String = ""
                    Dim dtZuluTime As Date = s1.ZuluTime
                    Dim txtFormattedZuluTime As String = s1.ZuluDayOfMonth.ToString("00") + dtZuluTime.Hour.ToString("00") + dtZuluTime.Minute.ToString("00") + "Z"

                    ' This branch creates two stations, one from the lookup with arguments 2 and
                    ' True and one from the lookup with 1 and False, both at the aircraft's
                    ' position and both given the previous report's weather.
                    Dim closestIcao As String = find_location(CSng(s1.latitude), CSng(s1.longitude), 2, True)
                    Dim wx_enum As TestEnum
                    Dim arr As New Airport(closestIcao)
                    fsx_simconnect.WeatherCreateStation(wx_enum, lastMetar.ICAO, arr.Name, CSng(s1.latitude), CSng(s1.longitude), arr.Alt)

                    ' Wind, visibility, weather and clouds come from lastMetar, while temperature
                    ' and altimeter are read from sw.
                    myMetar = closestIcao + " " + txtFormattedZuluTime + " " + lastMetar.Wind + " " + lastMetar.Vis + " " + lastMetar.Weather + " " + lastMetar.Clouds + " " + sw.Temp + " " + sw.Alt

                    lblMetar.Text = myMetar

                    fsx_simconnect.WeatherSetObservation(0, myMetar)

                    closestIcao = find_location(CSng(s1.latitude), CSng(s1.longitude), 1, False)
                    fsx_simconnect.WeatherCreateStation(wx_enum, closestIcao, arr.Name, CSng(s1.latitude), CSng(s1.longitude), arr.Alt)

                    myMetar = closestIcao + " " + txtFormattedZuluTime + " " + lastMetar.Wind + " " + lastMetar.Vis + " " + lastMetar.Weather + " " + lastMetar.Clouds + " " + sw.Temp + " " + sw.Alt
                    fsx_simconnect.WeatherSetObservation(0, myMetar)

                Else
                    ' With neither a fresh nor a previous report nothing is sent, and TimerWeather
                    ' keeps its current interval.
                    Return False
                End If
            End If

            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Each tick, when AH_Generate_Weather is on, weather is set from the airport found by
    ''' find_location with arguments 2 and True. The interval is raised to 60000 ms (one minute)
    ''' only after a successful set_weather, so failures keep retrying at whatever interval the
    ''' timer already had; with generation off the timer also settles at one minute.
    ''' </summary>
    Private Sub TimerWeather_Tick(sender As Object, e As EventArgs) Handles TimerWeather.Tick
        If AH_Generate_Weather = True Then
            Dim closestIcao As String = find_location(CSng(s1.latitude), CSng(s1.longitude), 2, True)
            ' No airport was found: the interval stays unchanged and the next tick tries again.
            If closestIcao = "" Then
                Exit Sub
            End If

            If set_weather(closestIcao) = True Then
                TimerWeather.Interval = 60000
            End If
        Else
            TimerWeather.Interval = 60000
        End If
    End Sub


    ''' <summary>
    ''' Copies the current quantity of each tank from sc1Global into the matching Prev_ field,
    ''' setting the baseline that check_fuel_levels compares against. Any rise in fuel not followed
    ''' by a call here is pushed back down by check_fuel_levels. Always returns True.
    ''' </summary>
    Public Function record_fuel_levels()
        Prev_Fuel_Quantity_Center = sc1Global.Fuel_Quantity_Center
        Prev_Fuel_Quantity_Center2 = sc1Global.Fuel_Quantity_Center2
        Prev_Fuel_Quantity_Center3 = sc1Global.Fuel_Quantity_Center3
        Prev_Fuel_Quantity_Left_Main = sc1Global.Fuel_Quantity_Left_Main
        Prev_Fuel_Quantity_Left_Aux = sc1Global.Fuel_Quantity_Left_Aux
        Prev_Fuel_Quantity_Left_Tip = sc1Global.Fuel_Quantity_Left_Tip
        Prev_Fuel_Quantity_Right_Main = sc1Global.Fuel_Quantity_Right_Main
        Prev_Fuel_Quantity_Right_Aux = sc1Global.Fuel_Quantity_Right_Aux
        Prev_Fuel_Quantity_Right_Tip = sc1Global.Fuel_Quantity_Right_Tip
        Prev_Fuel_Quantity_External1 = sc1Global.Fuel_Quantity_External1
        Prev_Fuel_Quantity_External2 = sc1Global.Fuel_Quantity_External2

        Return True
    End Function

    ''' <summary>
    ''' Keeps the simulator's tanks from gaining fuel: a quantity above the stored Prev_ value is
    ''' set back to that value, while an equal or lower quantity becomes the new baseline. For
    ''' example, Prev 40 with a reading of 55 puts the tank back to 40, while a reading of 38 makes
    ''' 38 the new baseline. Comparison only happens when isWideFS is False; the function always
    ''' returns True.
    ''' </summary>
    Function check_fuel_levels()
        Dim fuel_changed As Boolean = False

        ' A baseline of 0, as before the first record_fuel_levels call, is replaced by the tank's
        ' capacity, so the first check lowers only a tank that reads above capacity. A tank whose
        ' baseline has reached 0 therefore gets its capacity as baseline on the next call.
        If Prev_Fuel_Quantity_Center = 0 Then
            Prev_Fuel_Quantity_Center = sc1Global.Fuel_Capacity_Center
        End If

        If Prev_Fuel_Quantity_Center2 = 0 Then
            Prev_Fuel_Quantity_Center2 = sc1Global.Fuel_Capacity_Center2
        End If

        If Prev_Fuel_Quantity_Center3 = 0 Then
            Prev_Fuel_Quantity_Center3 = sc1Global.Fuel_Capacity_Center3
        End If

        If Prev_Fuel_Quantity_Left_Main = 0 Then
            Prev_Fuel_Quantity_Left_Main = sc1Global.Fuel_Capacity_Left_Main
        End If

        If Prev_Fuel_Quantity_Left_Aux = 0 Then
            Prev_Fuel_Quantity_Left_Aux = sc1Global.Fuel_Capacity_Left_Aux
        End If

        If Prev_Fuel_Quantity_Left_Tip = 0 Then
            Prev_Fuel_Quantity_Left_Tip = sc1Global.Fuel_Capacity_Left_Tip
        End If

        If Prev_Fuel_Quantity_Right_Main = 0 Then
            Prev_Fuel_Quantity_Right_Main = sc1Global.Fuel_Capacity_Right_Main
        End If

        If Prev_Fuel_Quantity_Right_Aux = 0 Then
            Prev_Fuel_Quantity_Right_Aux = sc1Global.Fuel_Capacity_Right_Aux
        End If

        If Prev_Fuel_Quantity_Right_Tip = 0 Then
            Prev_Fuel_Quantity_Right_Tip = sc1Global.Fuel_Capacity_Right_Tip
        End If

        If Prev_Fuel_Quantity_External1 = 0 Then
            Prev_Fuel_Quantity_External1 = sc1Global.Fuel_Capacity_External1
        End If

        If Prev_Fuel_Quantity_External2 = 0 Then
            Prev_Fuel_Quantity_External2 = sc1Global.Fuel_Capacity_External2
        End If


        If isWideFS = False Then
            If Prev_Fuel_Quantity_Center < sc1Global.Fuel_Quantity_Center Then
                sc1Global.Fuel_Quantity_Center = Prev_Fuel_Quantity_Center
                fuel_changed = True
            Else
                Prev_Fuel_Quantity_Center = sc1Global.Fuel_Quantity_Center
            End If
            If Prev_Fuel_Quantity_Center2 < sc1Global.Fuel_Quantity_Center2 Then
                sc1Global.Fuel_Quantity_Center2 = Prev_Fuel_Quantity_Center2
                fuel_changed = True
            Else
                Prev_Fuel_Quantity_Center2 = sc1Global.Fuel_Quantity_Center2
            End If
            If Prev_Fuel_Quantity_Center3 < sc1Global.Fuel_Quantity_Center3 Then
                sc1Global.Fuel_Quantity_Center3 = Prev_Fuel_Quantity_Center3
                fuel_changed = True
            Else
                Prev_Fuel_Quantity_Center3 = sc1Global.Fuel_Quantity_Center3
            End If
            If Prev_Fuel_Quantity_Left_Main < sc1Global.Fuel_Quantity_Left_Main Then
                sc1Global.Fuel_Quantity_Left_Main = Prev_Fuel_Quantity_Left_Main
                fuel_changed = True
            Else
                Prev_Fuel_Quantity_Left_Main = sc1Global.Fuel_Quantity_Left_Main
            End If
            If Prev_Fuel_Quantity_Left_Aux < sc1Global.Fuel_Quantity_Left_Aux Then
                sc1Global.Fuel_Quantity_Left_Aux = Prev_Fuel_Quantity_Left_Aux
                fuel_changed = True
            Else
                Prev_Fuel_Quantity_Left_Aux = sc1Global.Fuel_Quantity_Left_Aux
            End If
            If Prev_Fuel_Quantity_Left_Tip < sc1Global.Fuel_Quantity_Left_Tip Then
                sc1Global.Fuel_Quantity_Left_Tip = Prev_Fuel_Quantity_Left_Tip
                fuel_changed = True
            Else
                Prev_Fuel_Quantity_Left_Tip = sc1Global.Fuel_Quantity_Left_Tip
            End If
            If Prev_Fuel_Quantity_Right_Main < sc1Global.Fuel_Quantity_Right_Main Then
                sc1Global.Fuel_Quantity_Right_Main = Prev_Fuel_Quantity_Right_Main
                fuel_changed = True
            Else
                Prev_Fuel_Quantity_Right_Main = sc1Global.Fuel_Quantity_Right_Main
            End If
            If Prev_Fuel_Quantity_Right_Aux < sc1Global.Fuel_Quantity_Right_Aux Then
                sc1Global.Fuel_Quantity_Right_Aux = Prev_Fuel_Quantity_Right_Aux
                fuel_changed = True
            Else
                Prev_Fuel_Quantity_Right_Aux = sc1Global.Fuel_Quantity_Right_Aux
            End If
            If Prev_Fuel_Quantity_Right_Tip < sc1Global.Fuel_Quantity_Right_Tip Then
                sc1Global.Fuel_Quantity_Right_Tip = Prev_Fuel_Quantity_Right_Tip
                fuel_changed = True
            Else
                Prev_Fuel_Quantity_Right_Tip = sc1Global.Fuel_Quantity_Right_Tip
            End If
            If Prev_Fuel_Quantity_External1 < sc1Global.Fuel_Quantity_External1 Then
                sc1Global.Fuel_Quantity_External1 = Prev_Fuel_Quantity_External1
                fuel_changed = True
            Else
                Prev_Fuel_Quantity_External1 = sc1Global.Fuel_Capacity_External1
            End If
            If Prev_Fuel_Quantity_External2 < sc1Global.Fuel_Quantity_External2 Then
                sc1Global.Fuel_Quantity_External2 = Prev_Fuel_Quantity_External2
                fuel_changed = True
            Else
                Prev_Fuel_Quantity_External2 = sc1Global.Fuel_Capacity_External2
            End If


            ' At most one write per call, and only when some tank was lowered; the whole sc1Global
            ' structure is sent to the user aircraft under DEFINITIONS.Struct1, and a failed write
            ' is ignored.
            If fuel_changed = True Then
                Try
                    fsx_simconnect.SetDataOnSimObject(DEFINITIONS.Struct1, Microsoft.FlightSimulator.SimConnect.SimConnect.SIMCONNECT_OBJECT_ID_USER, 0, sc1Global)
                Catch ex As Exception
                End Try
            End If
        End If


        Return True
    End Function

    ''' <summary>
    ''' Ends monitoring: warns if FleetCargo still holds rows for myFleetId, logs every leg of
    ''' myFlight that has both codes, adds their minutes to the player, refreshes any open log and
    ''' job forms, then shows frmFlight_Result. The fuel burn is computed, and this form's
    ''' DialogResult set to OK, only when that dialog returns OK.
    ''' </summary>
    Private Sub btnFinishFlightMonitoring_Click(sender As Object, e As EventArgs) Handles btnFinishFlightMonitoring.Click
        Dim Is_Cargo_Onboard As Boolean = False
        ' Any row for this fleet counts as cargo onboard; the rows themselves are never read.
        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoFleetId = @myid", myConn)
        myCmd.Parameters.AddWithValue("@myid", myFleetId)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader
        myReader = myCmd.ExecuteReader
        If myReader.HasRows = True Then
            Is_Cargo_Onboard = True
        End If
        myReader.Close()
        myConn.Close()

        Dim myFleet As New FleetAircraft(myFleetId)
        Dim myAircraft As New Aircraft(myFleet.AircraftId)
        If Is_Cargo_Onboard = True Then
            ' Answering No returns at once, leaving monitoring running with nothing logged or
            ' saved.
            Dim x As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("There is still Cargo onboard this aircraft.  Really stop Flight Monitoring?", "Close Flight Monitoring?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If x = Windows.Forms.DialogResult.Yes Then

            Else
                Exit Sub
            End If
        End If
        Dim i As Integer
        Dim myPlyr As New Player
        ' Legs missing a start or an end code are left out of both the log and the player's total
        ' time.
        For i = 0 To myFlight.Count - 1
            If Not myFlight(i).startICAO = Nothing And Not myFlight(i).endICAO = Nothing Then
                Dim myLog As New clsPilotLog

                myLog.FromICAO = myFlight(i).startICAO
                myLog.ToICAO = myFlight(i).endICAO
                myLog.TOTime = myFlight(i).TOTime
                myLog.TDTime = myFlight(i).TDTime
                myLog.TOFuel = myFlight(i).FuelTO
                myLog.TDFuel = myFlight(i).FuelTD
                myLog.MaxAlt = myFlight(i).MaxAlt
                myLog.MaxPitch = myFlight(i).MaxPitch
                myLog.MaxRoll = myFlight(i).MaxRoll
                myLog.MaxSpeed = myFlight(i).MaxSpeed
                myLog.MinG = myFlight(i).minGForce
                myLog.MinGExceeded = myFlight(i).minGExceeded
                myLog.MaxG = myFlight(i).maxGForce
                myLog.MaxGExceeded = myFlight(i).maxGExceeded
                myLog.Stall = myFlight(i).Stall
                myLog.Overspeed = myFlight(i).Overspeed
                myLog.LandingDesc = myFlight(i).TDDesc
                myLog.GearDown = myFlight(i).TDGearDown
                myLog.Surface = myFlight(i).Surface
                myLog.SurfaceDamage = myFlight(i).SurfaceDamage
                myLog.LandingDamage = myFlight(i).VARS_landing_damage
                myLog.VSI = myFlight(i).TDVSI
                myLog.Speed = myFlight(i).TDSpeed
                myLog.Pitch = myFlight(i).TDPitch
                myLog.Roll = myFlight(i).TDRoll
                myLog.Heading = myFlight(i).TDHeading
                myLog.Windspeed = myFlight(i).TDWindSpeed
                myLog.WindDirection = myFlight(i).TDWindHeading
                myLog.AircraftDesc = myFleet.Desc
                myLog.AircraftType = myFleet.FlightSimType
                myLog.AircraftFSType = myFleet.FlightSimAircraft
                myLog.AircraftManufacturer = myAircraft.Manufacturer
                myLog.IsPax = isPax
                myLog.PaxSat = myFlight(i).PaxSat
                myLog.NumPax = myFlight(i).NumPax
                myLog.Save()

                ' The minutes between take-off and touchdown of each logged leg are added to the
                ' player's total.
                myPlyr.TotalTime += DateDiff(DateInterval.Minute, myFlight(i).TOTime, myFlight(i).TDTime)
            Else

            End If
        Next
        ' The player is saved once, after the loop, carrying the minutes of all logged legs.
        myPlyr.Save()

        Dim myFlightResultFrm As New frmFlight_Result(myFlight, myFleetId)
        myFlightResultFrm.StartPosition = FormStartPosition.CenterParent
        ' For passenger flights the second tab is shown and filled with each entry of
        ' PAX_Satisfaction_Reasons that is neither DBNull nor Nothing; otherwise that tab is
        ' hidden.
        If isPax = True Then
            myFlightResultFrm.XtraTabControl1.TabPages(1).PageVisible = True
            Dim i2 As Integer = 0
            For i2 = 0 To PAX_Satisfaction_Reasons.Length - 1
                If Not IsDBNull(PAX_Satisfaction_Reasons(i2)) Then
                    If Not IsNothing(PAX_Satisfaction_Reasons(i2)) Then
                        myFlightResultFrm.ListBoxControl2.Items.Add(PAX_Satisfaction_Reasons(i2))
                    End If
                End If
            Next
        Else
            myFlightResultFrm.XtraTabControl1.TabPages(1).PageVisible = False
        End If


        ' Open forms are refreshed before the result dialog is shown, so they already read the log
        ' rows saved above.
        If isMyPersonalOpen = True Then
            myPersonalFrm.populate_log()
        End If
        If isMyCargoJobsOpen = True Then
            myCargoJobs.populate_jobs(True)
        End If
        If isMyOverviewOpen = True Then
            myOverview.populate_jobs_from_other()
        End If
        If isMyAvailCargoJobsOpen = True Then
            myAvailCargoJobs.populate_jobs()
        End If


        ' Fuel burn is summed over all legs of myFlight, including those left out of the log loop.
        If myFlightResultFrm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim i2 As Integer = 0
            Dim Total_Minutes As Single
            Dim Total_Fuel As Single

            For i2 = 0 To myFlight.Length - 1
                Total_Minutes += DateDiff(DateInterval.Minute, myFlight(i2).TOTime, myFlight(i2).TDTime)
                Total_Fuel += (myFlight(i2).FuelTOGallons - myFlight(i2).FuelTDGallons)
            Next

            ' Minutes become hours so the rate below is in gallons per hour; for example, 90
            ' minutes and 60 gallons give 1.5 hours and 40 USG/Hr.
            Total_Minutes /= 60

            Dim Fuel_Gallons_Per_Hour As Single = 0
            Dim iFuelUsage As Integer = 0

            ' Zero or negative net fuel or time leaves iFuelUsage at 0, which skips the prompt
            ' below, so the stored figure is not overwritten.
            If Total_Fuel > 0 And Total_Minutes > 0 Then
                Fuel_Gallons_Per_Hour = Total_Fuel / Total_Minutes
                ' CInt rounds to the nearest whole number, sending halves to the even one, so 40.5
                ' becomes 40 and 41.5 becomes 42.
                iFuelUsage = CInt(Fuel_Gallons_Per_Hour)
            End If


            If iFuelUsage > 0 Then
                ' The prompt appears only when envFuelBurn is on; accepting overwrites this fleet
                ' aircraft's FuelBurnPerHourUSG with the rounded rate.
                If envFuelBurn = True Then
                    Dim x As DialogResult = MessageBox("Fuel Consumption was " + iFuelUsage.ToString + " USG/Hr - update Aircraft Stats to this value? (Current: " + FormatNumber(myFleet.FuelBurnPerHourUSG, 1) + ")", "Update Fuel Consumption Figure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                    If x = Windows.Forms.DialogResult.Yes Then
                        myFleet.FuelBurnPerHourUSG = iFuelUsage
                        myFleet.Save()

                        ' The same figure is also saved on the aircraft type, myFleet.AircraftId.
                        Dim myUpdateFleet As New Aircraft(myFleet.AircraftId)
                        myUpdateFleet.FuelBurnPerHourUSG = iFuelUsage
                        myUpdateFleet.Save()
                    End If
                End If

            End If

            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub

    ''' <summary>
    ''' When radar upload is on, each tick posts one semicolon-separated line to Radar2.aspx under
    ''' VAURL: two identity fields, aircraft, position, speed, heading, altitude, load, route,
    ''' company id and simulator version. Nothing is sent while not connected or while firstPAUSE is
    ''' True; with upload off the timer disables itself, so turning upload back on also needs the
    ''' timer enabled again.
    ''' </summary>
    Private Sub TimerUpdatePosition_Tick(sender As Object, e As EventArgs) Handles TimerUpdatePosition.Tick
        If AH_Upload_Radar = True Then
            If Is_Connected = True And firstPAUSE = False Then
                Dim sb As String = ""
                ' When isVA, the line starts with VAName and VAUserName; otherwise it starts with
                ' the player's Handle and the company Name.
                If isVA Then
                    sb = genPlayer.VAName + ";" + genPlayer.VAUserName + ";"
                Else
                    sb = genPlayer.Handle + ";" + genCompany.Name + ";"
                End If

                Dim txtCargo As String = CargoOnboard
                ' The passenger count comes first; for example, 12 passengers with cargo "Mail"
                ' give "12pax, Mail".
                If isPax Then
                    txtCargo = PAX_Quantity.ToString + "pax"
                    If CargoOnboard <> "" Then
                        txtCargo = txtCargo + ", " + CargoOnboard
                    End If
                End If

                Dim txtStartEndICAO As String = myStartICAO + " - " + myEndICAO

                ' Numbers are turned into text with ToString, so their decimal separator follows
                ' the current culture.
                sb = sb + genFleet.FlightSimAircraft + ";" + genFleet.FlightSimManufacturer + ";" + genFleet.FlightSimType + ";" + s1.latitude.ToString + ";" + s1.longitude.ToString + ";" + s1.speed.ToString + ";" + s1.heading.ToString + ";" + CStr(s1.altitude) + ";" + txtCargo + ";" + txtStartEndICAO + ";"

                ' The company id is sent only when it is not DBNull and is positive; otherwise the
                ' field is 0, so the line keeps the same number of fields.
                If IsDBNull(genPlayer.VACompanyID) = False Then
                    If genPlayer.VACompanyID > 0 Then
                        sb = sb + genPlayer.VACompanyID.ToString + ";"
                    Else
                        sb = sb + "0;"
                    End If
                Else
                    sb = sb + "0;"
                End If
                sb = sb + myFSVer + ";"

                post_text_to_web(VAURL + "VA/POST/Radar2.aspx", sb)
            End If
        Else
            TimerUpdatePosition.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Sets simulator zulu time to 12:23 on today's day of year and year, sending the minute event
    ''' before the hour, unlike set_time.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)

        'Messing with time
        Dim my_hr As UInt32 = 12
        Dim my_min As UInt32 = 23
        Dim my_day As UInt32 = Now.DayOfYear
        Dim my_year As UInt32 = Now.Year
        fsx_simconnect.TransmitClientEvent(0, EVENT_ID.EVENT_ZuluMins, my_min, GROUP_ID.GROUP_1, Microsoft.FlightSimulator.SimConnect.SIMCONNECT_EVENT_FLAG.GROUPID_IS_PRIORITY)
        fsx_simconnect.TransmitClientEvent(0, EVENT_ID.EVENT_ZuluHours, my_hr, GROUP_ID.GROUP_1, Microsoft.FlightSimulator.SimConnect.SIMCONNECT_EVENT_FLAG.GROUPID_IS_PRIORITY)
        fsx_simconnect.TransmitClientEvent(0, EVENT_ID.EVENT_ZuluDay, my_day, GROUP_ID.GROUP_1, Microsoft.FlightSimulator.SimConnect.SIMCONNECT_EVENT_FLAG.GROUPID_IS_PRIORITY)
        fsx_simconnect.TransmitClientEvent(0, EVENT_ID.EVENT_ZuluYear, my_year, GROUP_ID.GROUP_1, Microsoft.FlightSimulator.SimConnect.SIMCONNECT_EVENT_FLAG.GROUPID_IS_PRIORITY)
    End Sub

    ''' <summary>
    ''' Adds amount, which can be negative, to the satisfaction of every FleetPax row of myFleetId,
    ''' then clamps values to 0 through 100; for example, 95 plus 10 is stored as 100. The two clamp
    ''' statements carry no fleet filter, so they act on any FleetPax row outside that range.
    ''' </summary>
    Public Sub Pax_Satisfaction(ByVal amount As Integer, ByVal reason As String)
        If isDebug = True Then
            objWriter.WriteLine(Now.ToString + vbTab + "PAX Sat" + vbTab + amount.ToString + vbTab + reason)
        End If

        Dim mydb As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        mydb.Open()

        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("UPDATE FleetPax SET FleetPaxSatisfaction = (FleetPaxSatisfaction + @amount) WHERE FleetPaxFleetId = @fleetId", mydb)
        myCmd.Parameters.AddWithValue("@amount", amount)
        myCmd.Parameters.AddWithValue("@fleetId", myFleetId)
        myCmd.ExecuteNonQuery()

        myCmd.CommandText = "UPDATE FleetPax SET FleetPaxSatisfaction = 100 WHERE FleetPaxSatisfaction > 100"
        myCmd.ExecuteNonQuery()
        myCmd.CommandText = "UPDATE FleetPax SET FleetPaxSatisfaction = 0 WHERE FleetPaxSatisfaction < 0"
        myCmd.ExecuteNonQuery()
        mydb.Close()
        mydb = Nothing

        ' The new average is read through Get_Pax_Satisfaction, which opens its own connection
        ' after this one is closed.
        Console.WriteLine("Pax Sat: " + Get_Pax_Satisfaction().ToString)
    End Sub

    ''' <summary>
    ''' Averages FleetPaxSatisfaction over this fleet's rows; with no rows AVG yields NULL and the
    ''' result stays 0. The average is converted to Integer by the time it is returned, so 72.5
    ''' becomes 72 and 73.5 becomes 74.
    ''' </summary>
    Public Function Get_Pax_Satisfaction() As Integer
        Dim Satisfaction = 0

        Dim mydb As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        mydb.Open()
        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("SELECT AVG(FleetPaxSatisfaction) FROM FleetPax WHERE FleetPaxFleetId = @fleetId", mydb)
        myCmd.Parameters.AddWithValue("@fleetId", myFleetId)
        Dim myResult = myCmd.ExecuteScalar()
        If Not IsDBNull(myResult) Then
            Satisfaction = myResult
        End If
        mydb.Close()
        mydb = Nothing

        Return Satisfaction
    End Function

    ''' <summary>
    ''' Sends the hour, minute, day of year and year of mytime as four separate zulu events, in that
    ''' order. Nothing is sent when is_XP is True.
    ''' </summary>
    Public Sub set_time(ByVal mytime As DateTime)
        Dim my_hr As UInt32 = mytime.Hour
        Dim my_min As UInt32 = mytime.Minute
        Dim my_day As UInt32 = mytime.DayOfYear
        Dim my_year As UInt32 = mytime.Year

        If is_XP = False Then
            fsx_simconnect.TransmitClientEvent(0, EVENT_ID.EVENT_ZuluHours, my_hr, GROUP_ID.GROUP_1, Microsoft.FlightSimulator.SimConnect.SIMCONNECT_EVENT_FLAG.GROUPID_IS_PRIORITY)
            fsx_simconnect.TransmitClientEvent(0, EVENT_ID.EVENT_ZuluMins, my_min, GROUP_ID.GROUP_1, Microsoft.FlightSimulator.SimConnect.SIMCONNECT_EVENT_FLAG.GROUPID_IS_PRIORITY)
            fsx_simconnect.TransmitClientEvent(0, EVENT_ID.EVENT_ZuluDay, my_day, GROUP_ID.GROUP_1, Microsoft.FlightSimulator.SimConnect.SIMCONNECT_EVENT_FLAG.GROUPID_IS_PRIORITY)
            fsx_simconnect.TransmitClientEvent(0, EVENT_ID.EVENT_ZuluYear, my_year, GROUP_ID.GROUP_1, Microsoft.FlightSimulator.SimConnect.SIMCONNECT_EVENT_FLAG.GROUPID_IS_PRIORITY)
        Else

        End If
    End Sub

    ''' <summary>
    ''' Starts gen_Nomad_async on a thread-pool task and returns at once; the task is not awaited,
    ''' so errors show only through the Console message inside gen_Nomad_async.
    ''' </summary>
    Public Sub generate_Nomad_jobs()
        Dim myTask As Task = Task.Factory.StartNew(Sub()
                                                       gen_Nomad_async()
                                                   End Sub)
    End Sub

    ''' <summary>
    ''' Adds fn_getRandom(1, maxJobs) jobs to the airport nearest the aircraft, with maxJobs 3, or 6
    ''' when isNomad. Nothing is added at a base or at an airport that already has jobs, so repeated
    ''' calls at the same airport add nothing after the first.
    ''' </summary>
    Public Sub gen_Nomad_async()
        Try
            Dim myICAO As String = find_location(CSng(s1.latitude), CSng(s1.longitude), 1, False)
            Dim myAirport As New Airport(myICAO)
            If myAirport.IsBase Then
                Exit Sub
            End If

            If myAirport.count_jobs() = 0 Then
                Dim maxJobs As Integer = 3
                If isNomad = True Then
                    maxJobs = 6
                End If
                Dim numJobs As Integer = fn_getRandom(1, maxJobs)
                Dim j As Integer = 0
                For j = 1 To numJobs
                    NEW_generate_job_code(myICAO, 0, "", myFleetId, False, 1)
                Next
            End If
        Catch ex As Exception
            Console.WriteLine("Nomad Job Gen Error: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Generates parts only for airports whose getSize() is above 5, and runs on the caller's
    ''' thread.
    ''' </summary>
    Public Sub generate_parts_async(ByVal myICAO As String)
        Dim myAirport As New Airport(myICAO)
        If myAirport.getSize() > 5 Then
            Parts_Generate_for_Airport(myICAO)
        End If
    End Sub

    ''' <summary>
    ''' Each click changes the map zoom by one step; picZoomOut_Click undoes it.
    ''' </summary>
    Private Sub picZoomIn_Click(sender As Object, e As EventArgs) Handles picZoomIn.Click
        myMap.Zoom += 1
    End Sub

    Private Sub picZoomOut_Click(sender As Object, e As EventArgs) Handles picZoomOut.Click
        myMap.Zoom -= 1
    End Sub

    Private Sub myMap_Load(sender As Object, e As EventArgs) Handles myMap.Load

    End Sub

End Class
