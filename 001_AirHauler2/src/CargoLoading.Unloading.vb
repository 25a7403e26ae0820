' Unloads one onboard cargo item at the airport in myICAO and routes it by cargo type, job kind
' and location. The routes are fuel offload, construction materials, aircraft parts, VA jobs,
' company jobs, missions, humanitarian aid, and free commodities that are stored or sold. The code
' first decides whether this airport accepts the item (myTo). Refused items go through job-expiry
' handling, CargoJob.Overland or a confirmed destructive offload. Accepted items write BaseCargo
' rows or post to the VA service, then mostly meet at skipmission, which subtracts cargoQuantity
' from the FleetCargo row, purges zero rows, runs airport job processing and refreshes open forms.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors

Partial Public Class CargoLoading
    Inherits XtraForm

    ''' <summary>
    ''' myitem is an index into myOnBoardItems, the in-memory list of cargo on the current aircraft.
    ''' Every decision below reads that entry, and every database write goes through
    ''' myPlayerConnectionString. The entry's fields are read as they were when the list was last
    ''' populated, so the list must match FleetCargo for the quantity comparisons to pick the right
    ''' DELETE or UPDATE.
    ''' </summary>
    Public Sub do_unload_Item(myitem As Object)
        Dim sToICAO As String
        Dim sFromICAO As String
        Dim myTo As Boolean
        ' -1 is the "nothing selected" value; no connection is opened yet, so returning here needs
        ' no cleanup.
        If myitem = -1 Then Exit Sub
        ' Job-free cargo of type 100 or 101 is handed wholly to do_offload_fuel, and nothing else
        ' in this method runs for it.
        If myOnBoardItems(myitem).CargoJobId = 0 And (myOnBoardItems(myitem).CargoType = 100 Or myOnBoardItems(myitem).CargoType = 101) And myOnBoardItems(myitem).CargoType <> 1001 Then
            do_offload_fuel(myitem)
            Exit Sub
        End If

        'Handle Construction Projects
        If myOnBoardItems(myitem).CargoJobId = 0 And myOnBoardItems(myitem).CargoType = 87 Then
            ' Job-free type 87 cargo is treated as building materials only when this airport has a
            ' base row whose status is "Under Construction". In any other case control drops past
            ' this block into the general unload path below.
            If Base_Check_base_in_table(myICAO) = True Then
                Dim thisBase As New clsBase(myICAO)
                Dim thisAirport As New Airport(myICAO)
                If thisBase.Status = "Under Construction" Then
                    ' The gate count cancels out, leaving hours remaining × 3600 / 4.8, which is
                    ' 750 lbs per remaining hour. For example, 10 hours left until CompletionDate
                    ' caps the delivery at 7,500 lbs, whatever the gate count.
                    Dim maxQuantity As Integer = CInt((1 / (4.8 * thisAirport.Gates)) * DateDiff(DateInterval.Hour, Now, thisBase.CompletionDate) * thisAirport.Gates * 3600.0)
                    Dim unloadQuantity As Integer = CInt(myOnBoardItems(myitem).CargoQuantity)
                    ' Only the amount that can still shorten construction is taken; any surplus
                    ' stays on board as a smaller FleetCargo row.
                    If unloadQuantity > maxQuantity Then unloadQuantity = maxQuantity
                    Dim mResult As DialogResult = XtraMessageBox.Show("Unload " & unloadQuantity & " lbs of Building Materials to the base building site?", "Unload Building Materials?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    ' Any answer other than Yes leaves base and cargo untouched, and no connection
                    ' has been opened yet.
                    If Not mResult = Windows.Forms.DialogResult.Yes Then Exit Sub
                    ' This is the inverse of the cap above: the gates cancel and each 750 lbs
                    ' removes one hour. Unloading 1,500 lbs gives 1,500 × 4.8 / 3600 = 2.0 hours.
                    Dim hoursReduced As Double = 4.8 * thisAirport.Gates * (1 / (thisAirport.Gates * 3600) * unloadQuantity)
                    ' Subtracting the hours pulls the completion date earlier, which also lowers
                    ' the cap the next time materials are unloaded here.
                    thisBase.CompletionDate = DateAdd(DateInterval.Hour, hoursReduced * -1.0, thisBase.CompletionDate)
                    Dim percentComplete As Integer = 0
                    Dim totalMinutes As Double = DateDiff(DateInterval.Minute, thisBase.OpeningDate, thisBase.CompletionDate)
                    Dim elapsedMinutes As Double = DateDiff(DateInterval.Minute, thisBase.OpeningDate, Now)
                    ' Progress is the share of the opening-to-completion span already elapsed.
                    ' With a 1,000-minute span and 250 minutes elapsed, this gives 100 / 1000 ×
                    ' 250 = 25. A completion date pulled before now can push the value past 100,
                    ' hence the clamp below.
                    percentComplete = CInt(100 / totalMinutes * elapsedMinutes)
                    ' Keeps the stored percentage within 0 to 100 for the base record.
                    If percentComplete > 100 Then
                        percentComplete = 100
                    ElseIf percentComplete < 0 Then
                        percentComplete = 0
                    End If
                    thisBase.PercentageComplete = percentComplete
                    ' A short-lived connection is used only for the FleetCargo change and is
                    ' closed before the base is saved.
                    Dim cargoB = New SQLiteConnection(myPlayerConnectionString)
                    cargoB.Open()
                    Dim c2 = New SQLiteCommand("", cargoB)
                    ' The full load deletes the FleetCargo row; a capped partial load only
                    ' subtracts the unloaded pounds, leaving the rest on the aircraft.
                    If unloadQuantity = myOnBoardItems(myitem).CargoQuantity Then
                        c2.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoID = @myid"
                        c2.Parameters.AddWithValue("@myid", myOnBoardItems(myitem).CargoId)
                    ElseIf unloadQuantity < myOnBoardItems(myitem).CargoQuantity Then
                        c2.CommandText = "UPDATE FleetCargo SET FleetCargoQuantity = (FleetCargoQuantity - @myvalue) WHERE FleetCargoId = @myid"
                        c2.Parameters.AddWithValue("@myvalue", unloadQuantity)
                        c2.Parameters.AddWithValue("@myid", myOnBoardItems(myitem).CargoId)
                    End If
                    c2.ExecuteNonQuery()
                    cargoB.Close()
                    ' The base is saved after the cargo row changes, so the new completion date
                    ' and percentage are stored before the refresh calls read them.
                    thisBase.Save()
                    XtraMessageBox.Show("Building time reduced by " & FormatNumber(hoursReduced, 1) & " hours!", "Supplies Offloaded", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' The screens are refreshed and the construction check is run only after both
                    ' writes, so they see the shortened build time.
                    populate_all()
                    base_check_Construction()
                    Exit Sub
                End If
            End If
        ElseIf myOnBoardItems(myitem).CargoType = 1001 Then
            'Aircraft Parts can only be unloaded at owned or leased bases
            If Base_check_base_owned(myICAO, False) = False Then
                ' Aircraft parts (type 1001) are refused wherever Base_check_base_owned is false,
                ' and the method returns before any database work.
                MessageBox("You can only unload Aircraft Parts at a Base!", "Not at a Company Base!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' The part is moved first by stamping this airport as its location and clearing its
            ' in-transit target. Only then is its FleetCargo carrier row deleted, so the part is
            ' never left without a location.
            Dim cargoP = New SQLiteConnection(myPlayerConnectionString)
            cargoP.Open()
            Dim c2 = New SQLiteCommand("UPDATE OwnedPart SET OwnedPartICAO = @icao, OwnedPartTransitToICAO = NULL WHERE OwnedPartId = @id", cargoP)
            c2.Parameters.AddWithValue("@id", myOnBoardItems(myitem).CargoOtherId)
            c2.Parameters.AddWithValue("@icao", myICAO)
            c2.ExecuteNonQuery()
            ' The same command object is reused, so its parameters are cleared before the DELETE
            ' adds @myid.
            c2.Parameters.Clear()

            c2.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoID = @myid"
            c2.Parameters.AddWithValue("@myid", myOnBoardItems(myitem).CargoId)
            c2.ExecuteNonQuery()
            cargoP.Close()

            populate_all()
            ' The construction window shows owned parts, so it is refreshed only when it is open.
            If isMyConstructionOpen = True Then
                myConstruction.populate_owned_parts()
                myConstruction.populate_conFac_details()
            End If

            Exit Sub
        End If

        ' empty stays True until the job branch finds a matching BaseCargo row at this airport; it
        ' then chooses UPDATE over INSERT.
        Dim empty As Boolean = True
        ' This connection serves the rest of the method. Each early Exit Sub below closes it
        ' first, and the normal path closes it after the skipmission cleanup.
        Dim cargo As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        cargo.Open()
        Dim c As New SQLiteCommand("", cargo)

        'Check if there is space at destination airport
        myTo = True
        ' cargoQuantity begins as the full onboard amount. Branches may lower it, for example to
        ' the free storage, or set it to 0 so that nothing is removed. skipmission then subtracts
        ' whatever is left from the FleetCargo row.
        Dim cargoQuantity As Double = myOnBoardItems(myitem).CargoQuantity
        Dim bLeaseFull As Boolean = False

        ' An airport with a humanitarian mission for this cargo type accepts it with no storage or
        ' route check.
        If Humanitarian_at_Icao(myICAO, myOnBoardItems(myitem).CargoType) = True Then
            'Humanitarian Aid have unlimited storage as they just give it away!
            myTo = True
        Else
            ' For VA job cargo, the company's base list is fetched from the VA service and
            ' searched for this airport.
            If myOnBoardItems(myitem).CargoVAJobId > 0 Then
                'Check current VA airports and see if we can unload here
                '-----------------------------------------------------------------
                Dim plr As New Player
                ' The request body is the player's VA company id, email and password fields joined
                ' by semicolons, ending with a trailing semicolon.
                Dim sSQL As String = plr.VACompanyID & ";" & plr.VAEmailAddress & ";" & plr.VAUserPassword & ";" & plr.VAEmailAddress & ";"
                Dim sBases As String = post_text_to_web(VAURL + "VA/GetBaseList.aspx", sSQL)
                Dim validVA As Boolean = False
                ' The literal reply "ERROR" skips parsing, so validVA stays False.
                If sBases <> "ERROR" Then
                    ' Records are separated by "<BR>", and each record's first semicolon-separated
                    ' field is compared with myICAO. Empty records, such as the one after a
                    ' trailing "<BR>", are skipped.
                    Dim myBases() As String = Split(sBases, "<BR>")
                    Dim ZZ As Integer = 0
                    For ZZ = 0 To myBases.Count - 1
                        If Not myBases(ZZ) = "" Then
                            Dim baseParts() As String = Split(myBases(ZZ), ";")
                            If myICAO = baseParts(0) Then
                                validVA = True
                                Exit For
                            End If
                        End If
                    Next
                End If
                '-----------------------------------------------------------------
                If validVA = True Then
                    myTo = True
                End If
            ElseIf Base_check_base_owned(myICAO, False) = True Then
                ' At an owned or leased base the item is always accepted (myTo = True), whatever
                ' the job's origin or destination.
                Dim cj As New CargoJob(myOnBoardItems(myitem).CargoJobId)
                If Not myICAO = cj.ToICAO And Not myICAO = cj.FromICAO Then
                    'Not at Dest or From ICAO for this job
                End If
                myTo = True
            Else
                'This is not a base or humanitarian mission, so check that it is not heading back to its project airport
                '--------------------------------------------------------------------------------
                Dim c3 As New SQLiteCommand("SELECT FleetCargoToICAO, FleetCargoFromICAO FROM FleetCargo WHERE FleetCargoId = @id", cargo)
                c3.Parameters.AddWithValue("@id", myOnBoardItems(myitem).CargoId)
                ' The stored route is read from the database, not from the in-memory item, so a
                ' job-free conversion done earlier (see the expiry update below) is seen here.
                Dim R As SQLiteDataReader = c3.ExecuteReader
                If R.HasRows = True Then
                    R.Read()
                    If Not IsDBNull(R("FleetCargoToICAO")) Then sToICAO = R("FleetCargoToICAO")
                    If Not IsDBNull(R("FleetCargoFromICAO")) Then sFromICAO = R("FleetCargoFromICAO")
                    ' Acceptance rule: the airport is either end of the item's route, or both ends
                    ' are equal, which marks free cargo with no destination. Any other airport
                    ' sets myTo to False.
                    If sToICAO = myICAO Or sFromICAO = myICAO Then
                        'all OK - at the project airport
                    ElseIf sToICAO = sFromICAO Then
                        'All OK - just a rogue cargo item

                    Else
                        myTo = False
                    End If
                    R.Close()
                    R = Nothing
                Else
                    ' If no FleetCargo row exists for the item, it is refused here.
                    myTo = False
                End If
            End If
        End If

        ' The refusal path. It ends in one of four ways: the job has expired, Overland takes the
        ' cargo, a destructive offload is confirmed, or the player declines.
        If myTo = False Or bLeaseFull = True Then
            'Can't unload here

            Dim myjob As Integer = myOnBoardItems(myitem).CargoJobId

            Dim cancelled As Boolean = False
            If myjob > 0 Then
                Dim myCargoJob As New CargoJob(myjob)
                ' A CargoJob whose ID loads as 0 means the job record is gone. Every FleetCargo
                ' row for that job becomes job-free with From set equal to To, so on a retry the
                ' equal-ends rule above accepts the item anywhere.
                If myCargoJob.ID = 0 Then
                    MessageBox("The job for this cargo item has expired!  You can offload the cargo.", "Offload Cargo - Job Expired!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Dim c4 As New SQLiteCommand("UPDATE FleetCargo SET FleetCargoFromICAO = FleetCargoToICAO, FleetCargoJobId = 0 WHERE FleetCargoJobId = @id", cargo)
                    c4.Parameters.AddWithValue("@id", myjob)
                    c4.ExecuteNonQuery()
                    ' The fleet cargo list is reloaded so the freed rows show their new job id and
                    ' route before the method returns.
                    populate_fleet_cargo()
                    cargo.Close()
                    Exit Sub
                End If

                ' Overland receives the airport, the quantity twice and the cargo row id, and its
                ' Boolean result decides what happens next. False leads to the offload prompt
                ' below. True skips the prompt and continues to skipmission, which removes
                ' cargoQuantity from the row.
                cancelled = myCargoJob.Overland(myICAO, cargoQuantity, myOnBoardItems(myitem).CargoQuantity, myOnBoardItems(myitem).CargoId)

            End If

            If cancelled = False Then

                'no takers for this cargo item, ask to unload anyway
                '-----------------------------------------------------------------
                Dim mResult As DialogResult
                ' A destructive offload needs two Yes answers. A No at either prompt keeps the
                ' cargo and only closes the connection.
                mResult = MessageBox("Nobody at " & myICAO & " will accept your cargo.  Offload it anyway?" & vbCrLf & vbCrLf & _
                    "This will destroy the cargo item! (If it's for a job, you will fail it!)", "Offload Cargo Regardless?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If mResult = Windows.Forms.DialogResult.Yes Then
                    mResult = MessageBox("Are you absolutely sure?", "Offload Cargo - Last Chance!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                    If mResult = Windows.Forms.DialogResult.Yes Then

                        Dim cargoA = New SQLiteConnection(myPlayerConnectionString)
                        cargoA.Open()
                        Dim cad = New SQLiteCommand("", cargoA)
                        '-----------------------------------------------------------------

                        Dim unloadquantity As Integer = myOnBoardItems(myitem).CargoQuantity

                        ' unloadquantity was just set to the full onboard quantity, so this branch
                        ' deletes the whole FleetCargo row.
                        If unloadquantity = myOnBoardItems(myitem).CargoQuantity Then
                            'just delete the cargo item as its all being unloaded
                            cad.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoID = @myid"
                            cad.Parameters.AddWithValue("@myid", myOnBoardItems(myitem).CargoId)
                        ElseIf unloadquantity < myOnBoardItems(myitem).CargoQuantity Then
                            'reduce the amount  of cargo only
                            cad.CommandText = "UPDATE FleetCargo Set FleetCargoQuantity = (FleetCargoQuantity - @myvalue) WHERE FleetCargoId = @myid"
                            cad.Parameters.AddWithValue("@myvalue", unloadquantity)
                            cad.Parameters.AddWithValue("@myid", myOnBoardItems(myitem).CargoId)
                        End If
                        cad.ExecuteNonQuery()
                        cargoA.Close()
                        ' The offload happened on its own connection, so the shared cargo
                        ' connection is closed after the prompts, whatever the answers were.
                        MessageBox("Cargo Offloaded!", "Cargo has been offloaded!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        populate_all()
                    End If

                End If

                ' This branch ends here, so none of the skipmission cleanup or job processing runs
                ' after a refused unload.
                cargo.Close()
                cargo = Nothing
                Exit Sub
            End If
        Else

            ' Accepted VA job cargo is reported to the VA service. The local BaseCargo table is
            ' not written for it.
            If myOnBoardItems(myitem).CargoVAJobId > 0 Then
                'VA Cargo job
                '------------------------------------------'
                'Check when unloading cargo in VA mode, there is a base at the destination airport.

                Dim plr As New Player
                ' The fields are joined by semicolons: VA job id, company id, quantity, airport,
                ' user name, the literal "Cargo", email, the literal "not used", the VA aircraft
                ' id and "0", with a trailing semicolon.
                Dim sSQL As String = myOnBoardItems(myitem).CargoVAJobId.ToString & ";" & plr.VACompanyID.ToString & ";" & cargoQuantity.ToString & ";" & myICAO & ";" & plr.VAUserName & ";Cargo;" & plr.VAEmailAddress & ";not used;" & myFleet.VAAircraftID & ";0;"
                Console.WriteLine(VAURL & "VA/POST/CargoUnload.aspx")
                Console.WriteLine(sSQL)

                ' The reply text picks the outcome. "OK" continues, "Invalid Job" dumps the cargo,
                ' and any other reply leaves the cargo on board and exits.
                Dim sResult As String = post_text_to_web(VAURL & "VA/POST/CargoUnload.aspx", sSQL)
                If sResult = "OK" Then
                    'unloaded OK at VA Base
                    XtraMessageBox.Show("The handing agent at " & myICAO & " accepted your cargo!", "Cargo Accepted For VA Job", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Dim sData As String = plr.VACompanyID.ToString & ";" & myOnBoardItems(myitem).CargoVAJobId.ToString

                    ' JobCheck is asked after each accepted unload. "COMPLETE" and "FAILED" only
                    ' change the message and sound played.
                    Dim myResult As String = post_text_to_web(VAURL & "VA/POST/JobCheck.aspx", sData)
                    If myResult = "COMPLETE" Then
                        XtraMessageBox.Show("VA Job Completed!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Fn_play_Sound("crowdcheer")
                    ElseIf myResult = "FAILED" Then
                        Fn_play_Sound("crowdboo")
                        XtraMessageBox.Show("VA Job Failed!", "Job Failed!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ElseIf myResult = "Error" Or myResult = "LOCAL Error" Then
                        ' Only the two error replies stop here. COMPLETE, FAILED and any other
                        ' reply go on to the stats post and then to skipmission, which deletes the
                        ' FleetCargo row.
                        XtraMessageBox.Show("An Error occured When checking this job!", "Error!!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                        cargo.Close()
                        Exit Sub
                    End If

                    'Process Rep and pilot stats
                    '--------------------------------------------------------------------
                    sSQL = plr.VACompanyID.ToString & ";" & plr.VAUserId.ToString & ";" & _
                                                cargoQuantity.ToString & ";1;0;" & plr.VAEmailAddress & ";" & plr.VAUserPassword & ";"
                    ' The stats reply is not acted on. The unload counts as done whether or not
                    ' the post succeeds.
                    If post_text_to_web(VAURL & "VA/POST/PilotStats.aspx", sSQL) = "OK" Then
                    End If

                ElseIf sResult = "Invalid Job" Then
                    MessageBox("This Cargo Job Is no longer available (Expired/Cancelled)!  Please Dump the cargo item", "Job no longer available", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' do_dump_cargo receives the list control's selected index rather than myitem,
                    ' so the item dumped is the one currently highlighted.
                    Dim myitem_index As Integer = ListBoxControl2.SelectedIndex()
                    do_dump_cargo(myitem_index)
                    cargo.Close()
                    Exit Sub
                Else
                    MessageBox("Cargo Unload Error!  Please try again later!", "AirHauler 2", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    cargo.Close()
                    Exit Sub
                End If

                'Refresh Any Open VA Windows
                '-----------------------------------------------------
                If isMyVAMainOpen = True Then
                    ' Open VA windows are refreshed so they show the new job state the server
                    ' returned.
                    myVAMain.populate_all()
                End If


            ElseIf myOnBoardItems(myitem).CargoJobId > 0 Then  'cargo onboard is a normal job
                ' Normal job cargo is parked in BaseCargo at this airport. It is merged into an
                ' existing row only when all four identity fields match.
                Dim baseCargoId As Integer = 0
                c.CommandText = "Select * FROM BaseCargo WHERE BaseCargoICAO = @icao"
                c.Parameters.AddWithValue("@icao", myICAO)
                Dim r0 As SQLiteDataReader = c.ExecuteReader()
                If r0.HasRows = True Then
                    While r0.Read = True
                        ' The row matches only when type, job id, VA job id and mission id are all
                        ' equal, so cargo from different jobs never shares a BaseCargo row. The
                        ' loop stops at the first match.
                        If CBool(r0("BaseCargoType") = myOnBoardItems(myitem).CargoType And
                                r0("BaseCargoJobId") = myOnBoardItems(myitem).CargoJobId And
                                 r0("BaseCargoVAJobId") = myOnBoardItems(myitem).CargoVAJobId And
                                  r0("BaseCargoMissionId") = myOnBoardItems(myitem).CargoMissionId) Then
                            empty = False

                            baseCargoId = r0("BaseCargoId")
                            Exit While
                        End If

                    End While
                End If
                ' The reader is closed and its parameters cleared so that c can run the UPDATE
                ' with new parameters on the same connection.
                r0.Close()
                c.Parameters.Clear()

                If myOnBoardItems(myitem).CargoJobId = 0 And myOnBoardItems(myitem).CargoMissionId = 0 And myOnBoardItems(myitem).CargoVAJobId = 0 Then
                    If cargoQuantity > base_get_avail_commod_storage(myICAO) Then cargoQuantity = base_get_avail_commod_storage(myICAO)
                End If

                ' A matching row just gains the unloaded quantity. Otherwise a new row copies the
                ' item's route, condition, ids and elapsed time, with BaseCargoInTransit set to 0.
                If Not empty Then
                    c.CommandText = "UPDATE BaseCargo SET BaseCargoQuantity = (BaseCargoQuantity + @myAmount) WHERE BaseCargoId = @baseCargoId"
                    c.Parameters.AddWithValue("@myAmount", cargoQuantity)
                    c.Parameters.AddWithValue("@baseCargoId", baseCargoId)
                    c.ExecuteNonQuery()
                    c.Parameters.Clear()
                Else
                    Dim c8 As New SQLiteCommand("INSERT INTO BaseCargo (BaseCargoICAO, BaseCargoFromICAO, BaseCargoToICAO, " _
                        & "BaseCargoQuantity, BaseCargoCondition, BaseCargoType, BaseCargoTypeDesc, BaseCargoJobId, BaseCargoMissionId, BaseCargoVAJobId, BaseCargoTimeElapsed, BaseCargoInTransit) " _
                        & "VALUES (@ICAO, @FromICAO, @ToICAO, @Quantity, @Condition, @Type, @TypeDesc, @JobId, @MissionId, @VAJobId, @timeElapsed, 0)", cargo)
                    c8.Parameters.Add("@ICAO", SQLiteType.String).Value = myICAO
                    c8.Parameters.Add("@FromICAO", SQLiteType.String).Value = myOnBoardItems(myitem).CargoFromICAO
                    c8.Parameters.Add("@ToICAO", SQLiteType.String).Value = myOnBoardItems(myitem).CargoToICAO
                    c8.Parameters.Add("@Quantity", SQLiteType.Real).Value = cargoQuantity
                    c8.Parameters.Add("@Condition", SQLiteType.Integer).Value = myOnBoardItems(myitem).CargoCondition
                    c8.Parameters.Add("@Type", SQLiteType.Integer).Value = myOnBoardItems(myitem).CargoType
                    c8.Parameters.Add("@TypeDesc", SQLiteType.String).Value = myOnBoardItems(myitem).CargoTypeDesc
                    c8.Parameters.Add("@JobId", SQLiteType.Integer).Value = myOnBoardItems(myitem).CargoJobId
                    c8.Parameters.Add("@MissionId", SQLiteType.Integer).Value = myOnBoardItems(myitem).CargoMissionId
                    c8.Parameters.Add("@VAJobId", SQLiteType.Integer).Value = myOnBoardItems(myitem).CargoVAJobId
                    c8.Parameters.AddWithValue("@timeElapsed", myOnBoardItems(myitem).TimeElapsed)
                    c8.ExecuteNonQuery()
                End If


            ElseIf myOnBoardItems(myitem).CargoMissionId > 0 Then
                ' Mission cargo is handled by where the aircraft stands relative to the mission's
                ' start and end airports.
                Dim myMission As New Mission(myOnBoardItems(myitem).CargoMissionId)
                ' At the end airport nothing is written here. The item is removed either by the
                ' courier scoring below or by skipmission.
                If myMission.EndICAO = myICAO Then
                    'all OK at the mission ICAO, so just carry on


                ElseIf myMission.StartICAO = myICAO Then
                    ' At the start airport the item goes back into BaseCargo there and its
                    ' FleetCargo row is deleted. The jump to skipmission then bypasses the mission
                    ' scoring.
                    Dim c8 As New SQLiteCommand("INSERT INTO BaseCargo (BaseCargoICAO, BaseCargoFromICAO, BaseCargoToICAO, " _
                        & "BaseCargoQuantity, BaseCargoCondition, BaseCargoType, BaseCargoTypeDesc, BaseCargoJobId, BaseCargoMissionId, BaseCargoVAJobId, BaseCargoTimeElapsed, BaseCargoInTransit) " _
                        & "VALUES (@ICAO, @FromICAO, @ToICAO, @Quantity, @Condition, @Type, @TypeDesc, @JobId, @MissionId, @VAJobId, @timeElapsed, 0)", cargo)

                    c8.Parameters.Add("@ICAO", SQLiteType.String).Value = myICAO
                    c8.Parameters.Add("@FromICAO", SQLiteType.String).Value = myOnBoardItems(myitem).CargoFromICAO
                    c8.Parameters.Add("@ToICAO", SQLiteType.String).Value = myOnBoardItems(myitem).CargoToICAO
                    c8.Parameters.Add("@Quantity", SQLiteType.Real).Value = cargoQuantity
                    c8.Parameters.Add("@Condition", SQLiteType.Integer).Value = myOnBoardItems(myitem).CargoCondition
                    c8.Parameters.Add("@Type", SQLiteType.Integer).Value = myOnBoardItems(myitem).CargoType
                    c8.Parameters.Add("@TypeDesc", SQLiteType.String).Value = myOnBoardItems(myitem).CargoTypeDesc
                    c8.Parameters.Add("@JobId", SQLiteType.Integer).Value = myOnBoardItems(myitem).CargoJobId
                    c8.Parameters.Add("@MissionId", SQLiteType.Integer).Value = myOnBoardItems(myitem).CargoMissionId
                    c8.Parameters.Add("@VAJobId", SQLiteType.Integer).Value = myOnBoardItems(myitem).CargoVAJobId

                    c8.Parameters.AddWithValue("@timeElapsed", myOnBoardItems(myitem).TimeElapsed)
                    c8.ExecuteNonQuery()
                    c8.Parameters.Clear()

                    ' cargoQuantity is reset to the full amount before the row is deleted and the
                    ' code jumps to skipmission.
                    cargoQuantity = myOnBoardItems(myitem).CargoQuantity
                    c8.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoId = @id"
                    c8.Parameters.AddWithValue("@id", myOnBoardItems(myitem).CargoId)
                    c8.ExecuteNonQuery()
                    GoTo skipmission

                Else
                    'store it at the mission ICAO

                    If Base_check_base_owned(myICAO, False) = True Then
                        ' At a different airport with an owned base, the item may be stored there.
                        ' A No keeps it on board.
                        Dim mResult As DialogResult = MessageBox("This mission item is for " & myMission.EndICAO & ", would you like to store it at your base at " & myICAO & "?", "Store Mission Item?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        If mResult = Windows.Forms.DialogResult.No Then
                            cargo.Close()
                            Exit Sub
                        End If

                        ' Storage must hold the whole item. Unlike free commodities, a mission
                        ' item is never split to fit the free space.
                        If myOnBoardItems(myitem).CargoQuantity > base_get_avail_commod_storage(myICAO) Then
                            MessageBox("There is not enough storage space available at " & myICAO & " to store your Item!", "Not enough Commodity Storage available!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            cargo.Close()
                            Exit Sub
                        End If

                        Dim c8 As New SQLiteCommand("INSERT INTO BaseCargo (BaseCargoICAO, BaseCargoFromICAO, BaseCargoToICAO, " _
                          & "BaseCargoQuantity, BaseCargoCondition, BaseCargoType, BaseCargoTypeDesc, BaseCargoJobId, BaseCargoMissionId, BaseCargoVAJobId, " _
                          & "BaseCargoTimeElapsed, BaseCargoInTransit) " _
                          & "VALUES (@ICAO, @FromICAO, @ToICAO, @Quantity, @Condition, @Type, @TypeDesc, @JobId, @MissionId, @VAJobId, @timeElapsed, 0)", cargo)

                        c8.Parameters.Add("@ICAO", SQLiteType.String).Value = myICAO
                        c8.Parameters.Add("@FromICAO", SQLiteType.String).Value = myOnBoardItems(myitem).CargoFromICAO
                        c8.Parameters.Add("@ToICAO", SQLiteType.String).Value = myOnBoardItems(myitem).CargoToICAO
                        c8.Parameters.Add("@Quantity", SQLiteType.Real).Value = cargoQuantity
                        c8.Parameters.Add("@Condition", SQLiteType.Integer).Value = myOnBoardItems(myitem).CargoCondition
                        c8.Parameters.Add("@Type", SQLiteType.Integer).Value = myOnBoardItems(myitem).CargoType
                        c8.Parameters.Add("@TypeDesc", SQLiteType.String).Value = myOnBoardItems(myitem).CargoTypeDesc
                        c8.Parameters.Add("@JobId", SQLiteType.Integer).Value = myOnBoardItems(myitem).CargoJobId
                        c8.Parameters.Add("@MissionId", SQLiteType.Integer).Value = myOnBoardItems(myitem).CargoMissionId
                        c8.Parameters.Add("@VAJobId", SQLiteType.Integer).Value = myOnBoardItems(myitem).CargoVAJobId

                        c8.Parameters.AddWithValue("@timeElapsed", myOnBoardItems(myitem).TimeElapsed)
                        c8.ExecuteNonQuery()
                        c8.Parameters.Clear()

                        cargoQuantity = myOnBoardItems(myitem).CargoQuantity
                        c8.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoId = @id"
                        c8.Parameters.AddWithValue("@id", myOnBoardItems(myitem).CargoId)
                        c8.ExecuteNonQuery()
                        GoTo skipmission
                    Else
                        ' Away from any base, a confirmed offload deletes the row, and the mission
                        ' then goes through the scoring below.
                        Dim mResult2 As DialogResult = MessageBox("You can offload the cargo here, however you will fail the mission. Offload cargo?", "Non mission location!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        If mResult2 = Windows.Forms.DialogResult.No Then
                            cargo.Close()
                            Exit Sub
                        End If
                        Dim c8 As New SQLiteCommand("DELETE FROM FleetCargo WHERE FleetCargoId = @id", cargo)
                        c8.Parameters.AddWithValue("@id", myOnBoardItems(myitem).CargoId)
                        c8.ExecuteNonQuery()
                    End If
                End If

                ' Only the end-airport case and the non-base offload reach this scoring, because
                ' the start-airport and base-storage cases jumped to skipmission.
                If myMission.Type = MissionType.Reposition Then

                    'Courier style mission
                    '---------------------------------------------------------
                    Dim bComplete As Boolean = False
                    ' Past its expiry, the mission gets no message, reward or penalty here, and
                    ' the item is removed at skipmission.
                    If Now > myMission.Expiry Then
                        bComplete = False

                    Else
                        Dim c0 As New SQLiteCommand("SELECT FleetCargoTimeElapsed FROM FleetCargo WHERE FleetCargoId = @id", cargo)
                        c0.Parameters.AddWithValue("@id", myOnBoardItems(myitem).CargoId)
                        Dim FleetCargoTimeElapsed As Integer = 0
                        Dim cte As Object = c0.ExecuteScalar

                        ' A NULL stored value leaves the elapsed time at 0, which the next test
                        ' treats as an unknown start time and so as a failure.
                        If Not IsDBNull(cte) Then FleetCargoTimeElapsed = CInt(cte)
                        If FleetCargoTimeElapsed = 0 Then
                            'A problem - we don't know the mission start time
                            bComplete = False
                        Else
                            ' The time limit has a 10% margin. A 600 limit accepts elapsed values
                            ' up to 660, and 661 fails as too slow.
                            If FleetCargoTimeElapsed > myMission.TimeLimit * 1.1 Then
                                'too slow
                                bComplete = False
                            Else
                                bComplete = True
                            End If
                        End If

                        If bComplete = True Then
                            Fn_play_Sound("crowdcheer")
                            XtraMessageBox.Show("Well done, you have completed the mission successfully!", "Courier Mission Complete!", MessageBoxButtons.OK, MessageBoxIcon.Information)

                            'Complete the Mission
                            '--------------------------------------------------------------------------
                            Dim fee As Double = myMission.Fee
                            Dim RepAward As Double = myMission.MissionRepAward
                            ' A mission with no reputation award still gives the company 0.5.
                            If RepAward = 0 Then RepAward = 0.5
                            Company_Add_Cash(fee)
                            finance_add_entry(fee, FinanceType.Mission, "Courier Mission from " & myMission.StartICAO & _
                                             " to " & myMission.EndICAO & " complete!", Now, 0, False, 1)
                            ' The fee is both added to cash and recorded as a Mission finance
                            ' entry, and the reputation is credited at the end airport.
                            Company_add_rep(RepAward, 3, Now, myMission.EndICAO, "Courier Mission Completed by " & pilot_Get_name(1), False)

                            myMission.PercentComplete = 100
                            ' Result is set to 1 here and to 2 on failure, with PercentComplete at
                            ' 100 in both cases, before the mission is saved.
                            myMission.Result = 1
                            myMission.Save()
                            Dim myNpc As New NPC(myMission.NPC)
                            myNpc.AddRep(myMission.MissionRepAward)

                        Else
                            Fn_play_Sound("crowdboo")
                            XtraMessageBox.Show("You have failed the mission - you're too late!", "Courier Mission Failed!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Dim RepAward As Double = myMission.MissionRepPenalty
                            If RepAward = 0 Then RepAward = 0.5
                            ' The penalty is negated so that the same Company_add_rep call
                            ' subtracts reputation. A zero penalty falls back to -0.5.
                            RepAward *= -1.0
                            Company_add_rep(RepAward, 3, Now, "", "Courier Mission Failed by " & pilot_Get_name(1), False)

                            myMission.Result = 2
                            myMission.PercentComplete = 100
                            myMission.Save()
                            Dim myNpc As New NPC(myMission.NPC)
                            myNpc.DeductRep(myMission.MissionRepPenalty)
                        End If

                        ' c0 still holds the cargo id in @id, so only CommandText changes. Any
                        ' error from the delete is ignored, and skipmission will try again.
                        Try
                            c0.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoId = @id"
                            c0.ExecuteNonQuery()
                        Catch

                        End Try

                    End If

                End If


            ElseIf Humanitarian_at_Icao_ID(myICAO, myOnBoardItems(myitem).CargoType) > 0 Then

                'Mission type is Humanitarian Aid
                '------------------------------------------------
                Dim myMission As New Mission(Humanitarian_at_Icao_ID(myICAO, myOnBoardItems(myitem).CargoType))
                ' The rest of this block works on the full onboard quantity, and the whole item is
                ' consumed by the aid mission.
                Dim qty As Double = myOnBoardItems(myitem).CargoQuantity


                ' The reputation is the mission's award shared in proportion to the quantity,
                ' capped at 5. With an award of 10, a mission quantity of 2,000 and 500 delivered,
                ' this gives 10 / 2000 × 500 = 2.5.
                Dim AwardRep As Single = (myMission.MissionRepAward / myMission.MissionQuantity) * qty
                If AwardRep > 5 Then AwardRep = 5

                Company_add_rep(AwardRep, 1, Now, myICAO, "Humanitarian Mission Completed by " & pilot_Get_name(1) & " at " & myICAO, False)
                ' Zeroing the in-memory quantity makes skipmission take the UPDATE branch, because
                ' the full cargoQuantity no longer equals 0. It subtracts the whole amount,
                ' leaving 0 in the row, which the zero-row purge then deletes.
                myOnBoardItems(myitem).CargoQuantity = 0
                Fn_play_Sound("crowdcheer")
                MessageBox("The local Aid Authorities have accepted your cargo!  Well done!  " & FormatNumber(AwardRep, 2) & " cargo reputation awarded!", "Aid Supplies Accepted!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Achievement_Humanitarian_Set()

                'Add to Global Mission List
                '--------------------------------------------------------------------------
                Dim myPlayer As New Player
                Dim myComp As New clsCompany
                Dim sPlayerText As String = ""
                ' The upload record is joined by semicolons: aid reference, player handle,
                ' quantity, end airport, company name, GetProcID value and cargo type, with a
                ' trailing semicolon.
                sPlayerText = sPlayerText & myMission.MissionAidRef & ";" & myPlayer.Handle & ";" & qty.ToString & ";" & myMission.EndICAO & ";" & myComp.Name & ";" & GetProcID() & ";" & myOnBoardItems(myitem).CargoType.ToString & ";"
                Humanitarian_status_upload(sPlayerText)


            Else

                'Normal Company Job
                '------------------------------------------------
                Dim sJobToICAO As String = myOnBoardItems(myitem).CargoToICAO
                ' Cargo with no route, or with both ends equal, is treated as a free commodity
                ' that can be stored or sold.
                Dim sJobFromICAO As String = myOnBoardItems(myitem).CargoFromICAO
                If ((sJobToICAO = "" And sJobFromICAO = "") Or (sJobToICAO = sJobFromICAO)) Then 'Must be some  cargo dumped and not for a job
                    If Base_check_base_owned(myICAO, False) = True Then
                        'Offer to store commods in base storage 
                        Dim baseStorage As Double = base_get_commod_storage(myICAO)
                        ' The free space decides both whether storage is offered and how much is
                        ' taken.
                        Dim baseStorageAvail As Double = base_get_avail_commod_storage(myICAO)
                        If baseStorageAvail > 0 Then

                            Dim mResult As DialogResult = XtraMessageBox.Show("Store this commodity in your base storage? (" & CInt(baseStorageAvail).ToString & " free currently)", "Store Commodity?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                            If mResult = Windows.Forms.DialogResult.Yes Then
                                ' Storage takes what fits. With 800 free and 1,000 on board, 800
                                ' goes to the base, and skipmission then leaves a 200 row on the
                                ' aircraft.
                                If baseStorageAvail >= myOnBoardItems(myitem).CargoQuantity Then
                                    cargoQuantity = myOnBoardItems(myitem).CargoQuantity
                                Else
                                    cargoQuantity = baseStorageAvail

                                End If
                                Dim pcargo1 = New SQLiteConnection(myPlayerConnectionString)
                                pcargo1.Open()
                                ' It looks for existing free stock of the same type at this
                                ' airport, with no job and not in transit. The scalar is that
                                ' row's id, or Nothing when no row exists.
                                Dim mycommand As New SQLiteCommand("SELECT BaseCargoId FROM BaseCargo WHERE BaseCargoType = @cargoType AND BaseCargoICAO = @icao AND BaseCargoJobId = 0 AND BaseCargoInTransit = 0", pcargo1)

                                mycommand.Parameters.Clear()
                                mycommand.Parameters.AddWithValue("@cargoType", myOnBoardItems(myitem).CargoType)
                                mycommand.Parameters.AddWithValue("@icao", myICAO)
                                Dim RV As Object = mycommand.ExecuteScalar()

                                If RV Is Nothing Or IsDBNull(RV) Then
                                    'create a new cargo entry in BaseCargo
                                    mycommand.CommandText = "INSERT INTO BaseCargo (BaseCargoType, BaseCargoTypeDesc, BaseCargoICAO, BaseCargoFromICAO, BaseCargoToICAO, BaseCargoQuantity, BaseCargoCondition, BaseCargoJobId, BaseCargoInTransit) VALUES (@type, @typeDesc, @icao, @fromICAO, @toICAO, @quantity, @condition, 0, 0)"
                                    mycommand.Parameters.Clear()
                                    mycommand.Parameters.AddWithValue("@type", myOnBoardItems(myitem).CargoType)
                                    mycommand.Parameters.AddWithValue("@typeDesc", myOnBoardItems(myitem).CargoTypeDesc)
                                    mycommand.Parameters.AddWithValue("@icao", myICAO)
                                    ' Both route ends are set to this airport, which marks the
                                    ' stored stock as free cargo. Condition is set to 100.
                                    mycommand.Parameters.AddWithValue("@fromICAO", myICAO)
                                    mycommand.Parameters.AddWithValue("@toICAO", myICAO)
                                    mycommand.Parameters.AddWithValue("@quantity", cargoQuantity)
                                    mycommand.Parameters.AddWithValue("@condition", 100)
                                Else
                                    'add to existing entry
                                    mycommand.CommandText = "UPDATE BaseCargo SET BaseCargoQuantity = (BaseCargoQuantity + @amount) WHERE BaseCargoId = @baseCargoId"
                                    mycommand.Parameters.Clear()
                                    mycommand.Parameters.AddWithValue("@amount", cargoQuantity)
                                    mycommand.Parameters.AddWithValue("@baseCargoId", RV)
                                End If
                                ' RV now holds the affected row count. A result of 0 sets
                                ' cargoQuantity to 0, so skipmission leaves the FleetCargo row as
                                ' it is.
                                RV = mycommand.ExecuteNonQuery()
                                pcargo1.Close()
                                If RV = 0 Then
                                    'probably did not add commod to storage
                                    cargoQuantity = 0
                                    XtraMessageBox.Show("Unable to move commodity into Base Storage!", "Something went wrong!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                Else
                                    XtraMessageBox.Show("Commodity transferred into Base Storage", "Commodity Moved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                End If
                            Else
                                ' If the player declines storage, selling is offered instead, and
                                ' declining that too keeps the cargo on board.
                                Dim mResult2 As DialogResult = XtraMessageBox.Show("Sell this Commodity to this Airport?", "Can't unload here - sell commodity instead?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                                If mResult2 = Windows.Forms.DialogResult.Yes Then
                                    '---------------------------------------------------
                                    'Sell the Commodity
                                    '-----------------------------------------------------
                                    If commod_Get_Price(myOnBoardItems(myitem).CargoType, myICAO) = 0 Then
                                        'this airport doesn't sell this type of commod
                                        MessageBox("This airport does not trade in " & myOnBoardItems(myitem).CargoTypeDesc & "! Please try another airport!", "Commodity not traded here!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                        ' A price of 0 means the airport does not trade this
                                        ' commodity. The method exits with the cargo still on
                                        ' board.
                                        cargo.Close()
                                        Exit Sub
                                    End If
                                    Dim myCommodPrice As Double = commod_Get_Price(myOnBoardItems(myitem).CargoType, myICAO)
                                    ' A successful sale removes exactly the sold quantity and
                                    ' exits here, skipping skipmission and the job processing.
                                    If sell_commod(cargoQuantity, myCommodPrice, myOnBoardItems(myitem).CargoType, _
                                        myICAO, myFleetId, False, myOnBoardItems(myitem).CargoId, 0, 0) = True Then
                                        '-----------------------------------
                                        'Commod sold - so remove it from FleetCargo
                                        '-------------------------------------------------
                                        If cargoQuantity = myOnBoardItems(myitem).CargoQuantity Then
                                            c.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoId = @cargoId"
                                            c.Parameters.Clear()
                                            c.Parameters.AddWithValue("@cargoId", myOnBoardItems(myitem).CargoId)
                                            c.ExecuteNonQuery()
                                        Else
                                            c.CommandText = "UPDATE FleetCargo SET FleetCargoQuantity = (FleetCargoQuantity - @amount) WHERE FleetCargoId = @cargoId"
                                            c.Parameters.Clear()
                                            c.Parameters.AddWithValue("@amount", cargoQuantity.ToString)
                                            c.Parameters.AddWithValue("@cargoId", myOnBoardItems(myitem).CargoId)
                                            c.ExecuteNonQuery()
                                        End If
                                        cargo.Close()
                                        cargo = Nothing
                                        populate_all()
                                        XtraMessageBox.Show("Commodity Sold!", "Sold!", MessageBoxButtons.OK, MessageBoxIcon.Information)

                                        Exit Sub

                                    End If
                                    ' A failed sale sets cargoQuantity to 0, so skipmission
                                    ' removes nothing.
                                    cargoQuantity = 0

                                Else
                                    'Ok - leave with unsold commod
                                    '---------------------------------
                                    cargoQuantity = 0
                                End If
                            End If

                        Else
                            ' At a base with no free storage, selling is the only choice. Both the
                            ' failed-sale path and the decline path exit with the cargo kept.
                            Dim mresult4 As DialogResult = MessageBox("There is no free storage available at this Base - Sell the commodity instead?", "No Storage Available, sell commodity?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                            If mresult4 = Windows.Forms.DialogResult.Yes Then
                                '--------------------------------------
                                'sell the Commodity
                                '-----------------------------------------------------
                                If commod_Get_Price(myOnBoardItems(myitem).CargoType, myICAO) = 0 Then
                                    'this airport doesn't sell this type of commod
                                    MessageBox("This airport does not trade in " & myOnBoardItems(myitem).CargoTypeDesc & "! Please try another airport!", "Commodity not traded here!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    cargo.Close()
                                    Exit Sub
                                End If

                                Dim myCommodPrice As Double = commod_Get_Price(myOnBoardItems(myitem).CargoType, myICAO)
                                If sell_commod(cargoQuantity, myCommodPrice, myOnBoardItems(myitem).CargoType, _
                                    myICAO, myFleetId, False, _
                                               myOnBoardItems(myitem).CargoId, 0, 0) = True Then
                                    '-----------------------------------
                                    'Commod sold - so remove it from FleetCargo
                                    '-------------------------------------------------
                                    If cargoQuantity = myOnBoardItems(myitem).CargoQuantity Then
                                        c.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoId = @cargoId"
                                        c.Parameters.Clear()
                                        c.Parameters.AddWithValue("@cargoId", myOnBoardItems(myitem).CargoId)
                                        c.ExecuteNonQuery()
                                    Else
                                        c.CommandText = "UPDATE FleetCargo SET FleetCargoQuantity = (FleetCargoQuantity - @amount) WHERE FleetCargoId = @cargoId"
                                        c.Parameters.Clear()
                                        c.Parameters.AddWithValue("@amount", cargoQuantity.ToString)
                                        c.Parameters.AddWithValue("@cargoId", myOnBoardItems(myitem).CargoId)
                                        c.ExecuteNonQuery()
                                    End If
                                    cargo.Close()
                                    cargo = Nothing
                                    populate_all()
                                    XtraMessageBox.Show("Commodity Sold!", "Sold!", MessageBoxButtons.OK, MessageBoxIcon.Information)

                                    Exit Sub

                                End If
                                cargo.Close()
                                Exit Sub
                            Else
                                cargo.Close()
                                Exit Sub

                            End If

                        End If

                    Else
                        '------------------------------------------------
                        Dim mResult As DialogResult = XtraMessageBox.Show("Sell this Commodity to this Airport?", "Can't unload here - sell commodity instead?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        ' Free commodity at an airport without an owned base: selling is the only
                        ' way to take it off. The amount offered is the whole item.
                        If mResult = Windows.Forms.DialogResult.Yes Then
                            '---------------------------------------------------
                            'Sell the Commodity
                            '-----------------------------------------------------
                            If commod_Get_Price(myOnBoardItems(myitem).CargoType, myICAO) = 0 Then
                                'this airport doesn't sell this type of commod
                                MessageBox("This airport does not trade in " & myOnBoardItems(myitem).CargoTypeDesc & "! Please try another airport!", "Commodity not traded here!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                cargo.Close()
                                Exit Sub
                            End If

                            Dim myCommodPrice As Double = commod_Get_Price(myOnBoardItems(myitem).CargoType, myICAO)

                            If sell_commod(cargoQuantity, myCommodPrice, myOnBoardItems(myitem).CargoType, _
                                                   myICAO, myFleetId, False, _
                                                   myOnBoardItems(myitem).CargoId, 0, 0) = True Then
                                '-----------------------------------
                                'Commod sold - so remove it from FleetCargo
                                '-------------------------------------------------
                                If cargoQuantity = myOnBoardItems(myitem).CargoQuantity Then
                                    c.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoId = @cargoId"
                                    c.Parameters.AddWithValue("@cargoId", myOnBoardItems(myitem).CargoId)
                                    c.ExecuteNonQuery()
                                Else

                                    c.CommandText = "UPDATE FleetCargo SET FleetCargoQuantity = (FleetCargoQuantity - @myAmount) WHERE FleetCargoId = @cargoId"
                                    c.Parameters.AddWithValue("@myAmount", cargoQuantity)
                                    c.Parameters.AddWithValue("@cargoId", myOnBoardItems(myitem).CargoId)
                                    c.ExecuteNonQuery()
                                    c.Parameters.Clear()
                                End If
                                cargo.Close()
                                cargo = Nothing
                                populate_all()
                                XtraMessageBox.Show("Commodity Sold!", "Sold!", MessageBoxButtons.OK, MessageBoxIcon.Information)

                                Exit Sub

                            End If
                            ' A failed sale sets cargoQuantity to 0, so skipmission leaves the
                            ' item on board.
                            cargoQuantity = 0

                        Else
                            'Ok - leave with unsold commod
                            '---------------------------------
                            cargoQuantity = 0
                        End If
                    End If

                End If
            End If

        End If

skipmission:
        ' skipmission: a quantity equal to the item's full onboard amount deletes the row, and a
        ' smaller one subtracts from it. A quantity of 0 skips both, and errors are ignored.
        If cargoQuantity > 0 Then
            Try
                'reduce the amount  of cargo
                If cargoQuantity = myOnBoardItems(myitem).CargoQuantity Then
                    'just delete the cargo item as its all being unloaded
                    c.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoId = @cargoId"
                    c.Parameters.AddWithValue("@cargoId", myOnBoardItems(myitem).CargoId)
                    c.ExecuteNonQuery()
                    c.Parameters.Clear()
                Else
                    'reduce the amount of cargo only
                    c.CommandText = "UPDATE FleetCargo SET FleetCargoQuantity = (FleetCargoQuantity - @myAmount) WHERE FleetCargoId = @cargoId"
                    c.Parameters.AddWithValue("@myAmount", cargoQuantity)
                    c.Parameters.AddWithValue("@cargoId", myOnBoardItems(myitem).CargoId)
                    c.ExecuteNonQuery()
                    c.Parameters.Clear()
                End If
            Catch

            End Try
        End If

        Try
            ' Every FleetCargo row left at zero is purged, whichever aircraft or item it belongs
            ' to. This includes rows brought to zero by the subtraction above.
            c.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoQuantity = 0"
            c.ExecuteNonQuery()

        Catch

        End Try

        cargo.Close()
        cargo = Nothing

        'update any VA or Custom Jobs
        '-------------------------------------------------------
        process_jobs_missons_VAJobs_for_airport(myICAO, 1, False)
        ' populate_all runs after the job processing call for this airport, so the refreshed lists
        ' follow it.
        populate_all()

        ' Each open-window flag guards its refresh, so closed forms are never touched.
        If isMyFleetOpen = True Then
            myFleetFrm.refresh_details()
        End If

        If isMyBasesOpen = True Then
            myBases.populate_base_Details()
        End If

        If isMyOverviewOpen = True Then
            myOverview.populate_all()
        End If

    End Sub
End Class
