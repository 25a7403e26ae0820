' Keeps the player's parts market, owned-part shipping and sales, and construction progress in
' step with the clock, reading and writing the player SQLite database through short-lived
' connections. When started through Parts_Generate_for_Airport, parts generation runs on a
' background task: expired parts are deleted first, then an airport with no stock (or after any
' expiry) gets a random batch built from randomly picked aircraft in the static database, limited
' by a weight ceiling from runway length and company reputation. The ConFac, ConFac queue and
' Factory checks each scan their table, finish rows whose time has passed (queue rows become fleet
' aircraft) and store a minute-based percent for the rest. Shipping and selling owned parts prompt
' the player before cash and database changes, and Parts_check_transport later lands shipped parts
' whose ETA has passed.
Imports Devart.Data.SQLite

Module Module_Parts

    ''' <summary>
    ''' Starts do_gen on a thread-pool task and returns at once; the task is not kept, so the caller
    ''' gets no completion signal or result, and the generation work runs off the calling thread.
    ''' </summary>
    Public Sub Parts_Generate_for_Airport(ICAO As String)

        Dim genTask As Task = Task.Factory.StartNew(Sub() do_gen(ICAO))

    End Sub

    ''' <summary>
    ''' Deletes expired parts, counts this airport's remaining parts, and when stock is empty or
    ''' anything expired, draws genNp random parts, each from a fresh randomised aircraft query,
    ''' then inserts the filled slots into Part. The player and static database connections are
    ''' opened and closed one after another, never nested.
    ''' </summary>
    Public Sub do_gen(ByVal ICAO As String)

        'Remove all existing Expired Parts
        Dim numExpired As Integer = Parts_Remove_Expired(ICAO)

        'Check amount of parts at this Airport
        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim cmd As New SQLiteCommand("SELECT COUNT(PartId) FROM Part WHERE PartICAO = @icao", cn)
        cmd.Parameters.AddWithValue("@icao", ICAO)
        Dim oResult As Object = cmd.ExecuteScalar()

        ' Stays 0 when the scalar comes back as Nothing, which is treated as no parts held.
        Dim exPs As Integer = 0
        If IsNothing(oResult) Then

        Else
            exPs = CInt(oResult)
        End If
        cn.Close()


        Dim genNp As Integer = 0
        ' numExpired counts expired parts at every airport, so any expiry anywhere regenerates stock
        ' here, not just an empty airport.
        If exPs = 0 Or numExpired > 0 Then
            'Get size of airport to see how many to generate
            Dim myA As New Airport(ICAO)
            ' Stock is capped at three times the airport size and the random draw covers only the
            ' room left; e.g. size 4 with 2 parts held gives fn_getRandom(0, 10).
            Dim maxP As Integer = myA.getSize * 3
            genNp = fn_getRandom(0, maxP - exPs)

            ' A zero draw ends the routine with nothing read from the static database and nothing
            ' written.
            If genNp = 0 Then Exit Sub

            'Store them in an array
            Dim myParts(genNp - 1) As PartSpec
            ' One slot per part to generate; a slot whose aircraft query returns no row keeps Type
            ' = Nothing and is skipped when writing.
            Dim j As Integer = 0

            'Open a connection to the Static Database to build parts from
            Dim scn As New SQLiteConnection(myStaticConnectionString)
            scn.Open()

            Dim AptLongestRunwayFt As Double = myA.LongestRunway
            ' Maps the longest runway to a weight ceiling for the source aircraft; e.g. a runway
            ' of 1,800 falls in the under-2000 band and gives 250,000 lbs.
            Dim AptMTOWLbs As Double = 0
            If AptLongestRunwayFt < 1000 Then
                AptMTOWLbs = 50000
            ElseIf AptLongestRunwayFt < 1200 Then
                AptMTOWLbs = 150000
            ElseIf AptLongestRunwayFt < 2000 Then
                AptMTOWLbs = 250000
            ElseIf AptLongestRunwayFt < 2500 Then
                AptMTOWLbs = 400000
            ElseIf AptLongestRunwayFt < 3500 Then
                AptMTOWLbs = 500000
            ElseIf AptLongestRunwayFt >= 3500 Then
                AptMTOWLbs = 1000000
            End If

            ' Holds a second weight ceiling in pounds, chosen by reputation band on the same scale
            ' as AptMTOWLbs; e.g. reputation 55 gives 250,000.
            Dim AptMaxRunwayFt As Double = 0
            Dim myRep As Integer = Company_get_rep()
            If myRep < 45 Then
                AptMaxRunwayFt = 50000
            ElseIf myRep < 50 Then
                AptMaxRunwayFt = 150000
            ElseIf myRep < 60 Then
                AptMaxRunwayFt = 250000
            ElseIf myRep < 70 Then
                AptMaxRunwayFt = 400000
            ElseIf myRep < 80 Then
                AptMaxRunwayFt = 500000
            ElseIf myRep >= 80 Then
                AptMaxRunwayFt = 1000000
            End If

            ' Keeps the smaller of the two ceilings in AptMTOWLbs; e.g. a runway of 3,000
            ' (500,000) with reputation 47 (150,000) leaves 150,000.
            If AptMaxRunwayFt >= AptMTOWLbs Then

            ElseIf AptMaxRunwayFt < AptMTOWLbs Then
                AptMTOWLbs = AptMaxRunwayFt
            End If

            'Build SQL
            Dim s_query As String = "SELECT * FROM Aircraft WHERE AircraftFSVersion = @fsver AND AircraftType IS NOT NULL AND AircraftNumEngines > 0"
            ' The weight filter is added only for a positive ceiling; the bands above set a
            ' positive one for any numeric runway length and any reputation.
            If AptMTOWLbs > 0 Then s_query &= " AND AircraftMaxWeight <= @maxweight"
            ' Random ordering means each execution returns aircraft in a new order, so reading
            ' only the first row picks one aircraft at random.
            s_query &= " ORDER BY RANDOM()"
            Dim scmd As New SQLiteCommand(s_query, scn)
            ' Only aircraft for the current simulator version, with a type and at least one
            ' engine, qualify; the engine test also keeps the engine weight split below from
            ' dividing by zero.
            scmd.Parameters.AddWithValue("@fsver", CStr(myFSVer))
            If AptMTOWLbs > 0 Then scmd.Parameters.AddWithValue("@maxweight", AptMTOWLbs)

            For j = 0 To genNp - 1

                ' The query is executed once per part and only its first row is read, so each part
                ' comes from an independently chosen aircraft; the reader is closed each pass
                ' before the next execution.
                Dim sdr As SQLiteDataReader = scmd.ExecuteReader

                ' When no aircraft matches, slot j keeps its default values and is not written
                ' below.
                If sdr.HasRows Then

                    sdr.Read()
                    ' Picks the part kind: 1 to 6 each name one airframe section, both 7 and 8
                    ' name Engine, and the number itself is stored as the part's PartId and later
                    ' its PartType.
                    Dim meType = fn_getRandom(1, 8)

                    ' Part weight is a fixed share of the aircraft's empty weight; e.g. 20,000 lbs
                    ' empty gives a 5,000 lb fuselage (0.25), and an engine on a twin is 20,000 ×
                    ' 0.12 ÷ 2 = 1,200 lbs.
                    Dim meWeightLbs As Double = sdr("AircraftEmptyWeight")
                    Dim mePartName As String
                    If meType = 1 Then
                        meWeightLbs *= 0.05
                        mePartName = "Cockpit"
                    ElseIf meType = 2 Then
                        meWeightLbs *= 0.25
                        mePartName = "Fuselage"
                    ElseIf meType = 3 Then
                        meWeightLbs *= 0.15
                        mePartName = "Tail Section"
                    ElseIf meType = 4 Then
                        meWeightLbs *= 0.19
                        mePartName = "Port Wing"
                    ElseIf meType = 5 Then
                        meWeightLbs *= 0.19
                        mePartName = "Starboard Wing"
                    ElseIf meType = 6 Then
                        meWeightLbs *= 0.05
                        mePartName = "Undercarriage"
                    ElseIf meType = 7 Or meType = 8 Then
                        meWeightLbs *= 0.12
                        meWeightLbs /= sdr("AircraftNumEngines")
                        mePartName = "Engine"
                    End If

                    Dim mePartCost As Double = 0
                    ' Price per pound is new cost over empty weight over three, rounded by CInt;
                    ' e.g. 1,000,000 ÷ 20,000 ÷ 3 ≈ 16.67 becomes 17, so the 5,000 lb fuselage
                    ' costs 17 × 5,000 = 85,000.
                    mePartCost = CInt(sdr("AircraftCostNew") / sdr("AircraftEmptyWeight") / 3)

                    ' Each generated part expires a random number of days, drawn between 3 and 14,
                    ' from now; Parts_Remove_Expired deletes it once that time has passed.
                    Dim meExpiry As Date = Now.AddDays(fn_getRandom(3, 14))

                    ' The aircraft type string becomes PartAircraftType when the slot is written,
                    ' and its presence marks the slot as filled.
                    myParts(j).Type = sdr("AircraftType")
                    myParts(j).Part = mePartName
                    myParts(j).PartId = meType
                    ' PartWeightLbs is an Integer field, so the fractional weight is rounded on
                    ' assignment, while PartCost below is computed from the unrounded weight.
                    myParts(j).PartWeightLbs = meWeightLbs
                    myParts(j).PartExpiry = meExpiry
                    myParts(j).PartCost = CInt(mePartCost * meWeightLbs)

                End If
                sdr.Close()

            Next
            scn.Close()

            'Write new parts to DB
            Dim pl_cn As New SQLiteConnection(myPlayerConnectionString)
            pl_cn.Open()
            ' PartType receives the 1 to 8 kind from meType, and PartExpiry the date drawn above.
            Dim pl_query As String = "INSERT INTO Part (PartICAO, PartAircraftType, PartType, PartName, PartCost, PartWeight, PartExpiry) " & _
                                     "VALUES (@icao, @type, @parttype, @name, @cost, @weight, @expiry)"
            Dim pl_cmd As New SQLiteCommand(pl_query, pl_cn)
            ' Parameters are created once with initial values and overwritten for each slot before
            ' ExecuteNonQuery, so one command object serves the whole loop.
            pl_cmd.Parameters.AddWithValue("@icao", ICAO)
            pl_cmd.Parameters.AddWithValue("@type", "type")
            pl_cmd.Parameters.AddWithValue("@parttype", 1)
            pl_cmd.Parameters.AddWithValue("@name", "name")
            pl_cmd.Parameters.AddWithValue("@cost", 1234567)
            pl_cmd.Parameters.AddWithValue("@weight", 1234567)
            pl_cmd.Parameters.AddWithValue("@expiry", Now)

            For j = 0 To myParts.Length - 1
                ' Slots left empty because no aircraft matched are skipped.
                If myParts(j).Type Is Nothing Then Continue For
                pl_cmd.Parameters("@icao").Value = ICAO
                pl_cmd.Parameters("@type").Value = myParts(j).Type
                pl_cmd.Parameters("@parttype").Value = myParts(j).PartId
                pl_cmd.Parameters("@name").Value = myParts(j).Part
                pl_cmd.Parameters("@cost").Value = myParts(j).PartCost
                pl_cmd.Parameters("@weight").Value = myParts(j).PartWeightLbs
                pl_cmd.Parameters("@expiry").Value = myParts(j).PartExpiry

                pl_cmd.ExecuteNonQuery()
            Next

            pl_cn.Close()


        End If

    End Sub

    ''' <summary>
    ''' Counts the Part rows whose expiry is before now, deletes those rows with the same command,
    ''' and returns the count from the first query, converted to Integer by the return.
    ''' </summary>
    Public Function Parts_Remove_Expired(myICAO As String) As Integer

        'Remove all expired Parts
        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim cmd As New SQLiteCommand("SELECT COUNT(PartId) FROM Part WHERE PartExpiry < @expiry", cn)
        cmd.Parameters.AddWithValue("@expiry", Now)
        Dim oResult As Object = cmd.ExecuteScalar()

        Dim totExp As Integer = 0
        ' A Nothing scalar leaves totExp at 0.
        If Not IsNothing(oResult) Then
            totExp = CInt(oResult)
        End If

        cmd.CommandText = "DELETE FROM Part WHERE PartExpiry < @expiry"
        cmd.Parameters.AddWithValue("@expiry", Now)
        cmd.ExecuteNonQuery()
        cn.Close()

        Return oResult

    End Function

    ''' <summary>
    ''' Walks ConFac rows still marked Under Construction: rows past their completion time become
    ''' Completed and Active, the rest get the elapsed share of opening-to-completion minutes as
    ''' PercentComplete. Returns False only when no row is under construction.
    ''' </summary>
    Public Function ConFac_check_Construction() As Boolean

        Dim result As Boolean = True

        'Loop Thru Construction Facility Projects
        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim cmd As New SQLiteCommand("SELECT * FROM ConFac WHERE ConFacStatus = 'Under Construction'", cn)
        Dim dr As SQLiteDataReader = cmd.ExecuteReader

        If dr.HasRows Then

            While dr.Read

                'Is it still under construction
                If dr("ConFacCompletedAt") < Now Then

                    'Completed this ConFac
                    Dim myCF As New clsConFac(dr("ConFacId"))

                    ' Each completed facility is saved and then triggers Check_Achievements before
                    ' the next row is read.
                    myCF.Completed = True
                    myCF.Status = "Active"

                    myCF.Save()

                    Check_Achievements()

                Else
                    'under construction
                    Dim updatePC As Integer = 0
                    Dim ActualMinutes As Double = DateDiff(DateInterval.Minute, dr("ConFacOpeningDate"), dr("ConFacCompletedAt"))
                    Dim MinutesPassed As Double = DateDiff(DateInterval.Minute, dr("ConFacOpeningDate"), Now)

                    ' Percent is elapsed minutes over total minutes; e.g. 150 of 600 gives 100 ÷
                    ' 600 × 150 = 25, rounded on assignment to the Integer.
                    updatePC = 100 / ActualMinutes * MinutesPassed

                    ' A row not yet past its completion time can still compute 100 at minute
                    ' precision; it is completed here as well, with PercentComplete set to 100.
                    If updatePC >= 100 Then
                        'Completed!

                        updatePC = 100

                        'Completed this ConFac
                        Dim myCF As New clsConFac(dr("ConFacId"))

                        myCF.Completed = True
                        myCF.Status = "Active"
                        myCF.PercentComplete = 100

                        myCF.Save()

                        Check_Achievements()

                    Else

                        'Update
                        Dim myCF As New clsConFac(dr("ConFacId"))

                        myCF.PercentComplete = updatePC

                        myCF.Save()

                    End If

                End If

            End While

        Else
            result = False
        End If
        dr.Close()
        cn.Close()

        Return result

    End Function

    ''' <summary>
    ''' Processes every ConFacQueue row: rows past their completion time become fleet aircraft at
    ''' the queue's airport for the stored build cost, are deleted from the queue and announced;
    ''' rows still running get their percent updated. Returns False only when the queue is empty.
    ''' </summary>
    Public Function ConFac_check_Queue() As Boolean

        Dim result As Boolean = True

        'Loop Thru Construction Facility Projects
        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim cmd As New SQLiteCommand("SELECT * FROM ConFacQueue", cn)
        Dim dr As SQLiteDataReader = cmd.ExecuteReader

        If dr.HasRows Then

            While dr.Read

                ' A ready row with a NULL aircraft id produces no aircraft and stays queued; only
                ' Check_Achievements runs for it.
                If dr("ConFacQueueCompleteAt") < Now Then

                    'Produce new aircraft
                    If Not IsDBNull(dr("ConFacQueueAircraftId")) Then
                        'Existing one (a repair)
                        If dr("ConFacQueueAircraftId") = 0 Then
                            'It's an XP aircraft - because XP doesn't give us ids....arffhhh.
                            If is_XP = True Or is_MFS = True Then
                                'New aircraft
                                Dim newAC As New Aircraft(CStr(dr("ConFacQueueType")))
                                ' Under XP or MFS a zero id is resolved by type alone first; on
                                ' success the aircraft joins the fleet at ConFacQueueICAO for
                                ' ConFacQueueBuildCost, then the row is deleted and the player
                                ' alerted.
                                If newAC.ID > 0 Then
                                    newAC.Add_to_Fleet(dr("ConFacQueueICAO"), dr("ConFacQueueBuildCost"), Now, 1, 0, False, False)

                                    'Remove it from the Queue
                                    delete_conFacQueue(dr("ConFacQueueId"))

                                    myMainForm.Show_Aircraft_alert("Construction Complete!", newAC.Type & " constructed at " & dr("ConFacQueueICAO"))

                                Else
                                    'problem creating new XP aircraft, try with the variation
                                    Dim varAC As New Aircraft(CStr(dr("ConFacQueueType")), CStr(dr("ConFacQueueUIVar")))
                                    ' If type plus ConFacQueueUIVar also yields no ID, nothing is
                                    ' added and the row waits for the next check.
                                    If varAC.ID > 0 Then
                                        varAC.Add_to_Fleet(dr("ConFacQueueICAO"), dr("ConFacQueueBuildCost"), Now, 1, 0, False, False)

                                        'Remove it from the Queue
                                        delete_conFacQueue(dr("ConFacQueueId"))

                                        myMainForm.Show_Aircraft_alert("Construction Complete!", varAC.Type & " constructed at " & dr("ConFacQueueICAO"))

                                    Else

                                    End If
                                End If

                            Else
                                ' Outside XP and MFS a zero id is resolved by type plus
                                ' ConFacQueueUIVar only; a failed lookup leaves the row queued.
                                Dim newAC As New Aircraft(CStr(dr("ConFacQueueType")), CStr(dr("ConFacQueueUIVar")))
                                If newAC.ID > 0 Then
                                    newAC.Add_to_Fleet(dr("ConFacQueueICAO"), dr("ConFacQueueBuildCost"), Now, 1, 0, False, False)

                                    'Remove it from the Queue
                                    delete_conFacQueue(dr("ConFacQueueId"))

                                    myMainForm.Show_Aircraft_alert("Construction Complete!", newAC.Type & " constructed at " & dr("ConFacQueueICAO"))

                                Else
                                    'problem creating new aircraft
                                End If
                            End If

                        Else
                            'Existing Aircraft
                            Dim myAc As Aircraft

                            If Not IsDBNull(dr("ConFacQueueAircraftId")) Then
                                ' A non-zero id loads that existing aircraft, which Add_to_Fleet
                                ' then places at the queue's airport.
                                myAc = New Aircraft(CInt(dr("ConFacQueueAircraftId")))

                            Else
                                myAc = New Aircraft(CStr(dr("ConFacQueueType")))
                            End If

                            If myAc.ID > 0 Then

                                'Repair
                                myAc.Add_to_Fleet(dr("ConFacQueueICAO"), dr("ConFacQueueBuildCost"), Now, 1, 0, False, False)

                                'Remove it from the Queue
                                delete_conFacQueue(dr("ConFacQueueId"))

                                myMainForm.Show_Aircraft_alert("Construction Complete!", myAc.Type & " constructed at " & dr("ConFacQueueICAO"))
                            End If

                        End If

                    Else

                    End If

                    ' Runs for every ready row, whether or not an aircraft was produced.
                    Check_Achievements()

                Else
                    'not ready
                    Dim updatePC As Integer = 0
                    ' Same minute-based percent as the ConFac check; e.g. 600 scheduled minutes
                    ' with 300 elapsed gives 50.
                    Dim ActualMinutes As Double = DateDiff(DateInterval.Minute, dr("ConFacQueueScheduledAt"), dr("ConFacQueueCompleteAt"))
                    Dim MinutesPassed As Double = DateDiff(DateInterval.Minute, dr("ConFacQueueScheduledAt"), Now)
                    updatePC = 100 / ActualMinutes * MinutesPassed
                    ' Rounding can reach 100 before the completion time; such rows are finished
                    ' here, choosing the lookup by is_XP alone and by type rather than by the
                    ' stored aircraft id.
                    If updatePC >= 100 Then
                        updatePC = 100

                        'Completed!
                        'Remove it from the Queue and add to fleet
                        If is_XP = True Then
                            'Use Type we saved
                            Dim myAc As New Aircraft(CStr(dr("ConFacQueueType")))

                            If myAc.ID > 0 Then

                                'Repair
                                myAc.Add_to_Fleet(dr("ConFacQueueICAO"), dr("ConFacQueueBuildCost"), Now, 1, 0, False, False)

                                'Remove it from the Queue
                                delete_conFacQueue(dr("ConFacQueueId"))

                                myMainForm.Show_Aircraft_alert("Construction Complete!", myAc.Type & " constructed at " & dr("ConFacQueueICAO"))
                            Else
                                ' Falls back to type plus variation when type alone finds no
                                ' aircraft; if that also fails the row stays queued.
                                Dim varAc As New Aircraft(CStr(dr("ConFacQueueType")), CStr(dr("ConFacQueueUIVar")))

                                If varAc.ID > 0 Then

                                    'Repair
                                    varAc.Add_to_Fleet(dr("ConFacQueueICAO"), dr("ConFacQueueBuildCost"), Now, 1, 0, False, False)

                                    'Remove it from the Queue
                                    delete_conFacQueue(dr("ConFacQueueId"))

                                    myMainForm.Show_Aircraft_alert("Construction Complete!", varAc.Type & " constructed at " & dr("ConFacQueueICAO"))
                                Else

                                End If

                            End If

                        Else
                            ' Without XP the aircraft is looked up by type plus ConFacQueueUIVar
                            ' only.
                            Dim myAc As New Aircraft(CStr(dr("ConFacQueueType")), CStr(dr("ConFacQueueUIVar")))

                            If myAc.ID > 0 Then

                                'Repair
                                myAc.Add_to_Fleet(dr("ConFacQueueICAO"), dr("ConFacQueueBuildCost"), Now, 1, 0, False, False)

                                'Remove it from the Queue
                                delete_conFacQueue(dr("ConFacQueueId"))

                                myMainForm.Show_Aircraft_alert("Construction Complete!", myAc.Type & " constructed at " & dr("ConFacQueueICAO"))
                            Else

                            End If

                        End If


                        Check_Achievements()

                    Else
                        'Update
                        Dim ccn As New SQLiteConnection(myPlayerConnectionString)
                        ccn.Open()
                        ' The percent is written through its own connection while the reader on cn
                        ' is still open over ConFacQueue.
                        Dim ccmd As New SQLiteCommand("UPDATE ConFacQueue SET ConFacQueuePercentComplete = @per WHERE ConFacQueueId = @id", ccn)
                        ccmd.Parameters.AddWithValue("@per", updatePC)
                        ccmd.Parameters.AddWithValue("@id", dr("ConFacQueueId"))
                        ccmd.ExecuteNonQuery()
                        ccn.Close()
                    End If

                End If

            End While

        Else
            result = False
        End If
        dr.Close()
        cn.Close()

        Return result

    End Function

    ''' <summary>
    ''' Deletes one queue row by id through its own connection and returns True whether or not a row
    ''' matched.
    ''' </summary>
    Public Function delete_conFacQueue(id) As Object

        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim cmd As New SQLiteCommand("DELETE FROM ConFacQueue WHERE ConFacQueueId = @id", cn)
        cmd.Parameters.AddWithValue("@id", id)
        cmd.ExecuteNonQuery()
        cn.Close()

        Return True

    End Function

    Public Sub remove_parts_for_type(ByVal chosenType As String, ByVal chosenId As Integer, ByVal icao As String)

    End Sub

    ''' <summary>
    ''' Lands every owned part whose transit ETA has passed in one UPDATE: its location becomes the
    ''' transit destination and the transit fields are cleared. SQL evaluates each SET expression
    ''' against the row as it was before the update, so OwnedPartICAO receives the destination even
    ''' though OwnedPartTransitToICAO is nulled in the same statement. Returns True after the
    ''' update, False if any exception is raised.
    ''' </summary>
    Public Function Parts_check_transport()

        Try

            Dim doRefresh As Boolean = False

            Dim cn As New SQLiteConnection(myPlayerConnectionString)
            cn.Open()
            Dim cmd As New SQLiteCommand("UPDATE OwnedPart SET OwnedPartICAO = OwnedPartTransitToICAO, OwnedPartTransitETA = NULL, OwnedPartTransitToICAO = NULL, OwnedPartTransitCost = NULL WHERE OwnedPartTransitETA < @mydate AND OwnedPartTransitETA IS NOT NULL", cn)
            cmd.Parameters.AddWithValue("@mydate", Now)
            cmd.ExecuteNonQuery()
            cn.Close()

            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Ships an owned part to a chosen base: a dialog picks the base, distance sets duration and
    ''' cost, and after a Yes and an affordability check the cash is deducted, a finance entry
    ''' written and the transit fields set for Parts_check_transport to complete. Returns False for
    ''' an unknown id or when the chosen base is the part's current location, True otherwise,
    ''' including cancel, No or too little cash.
    ''' </summary>
    Public Function Part_ship_to_base(ByVal myid)

        'Open connection
        Dim cn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        cn.Open()

        'Query
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM OwnedPart WHERE OwnedPartId = @id", cn)
        cmd.Parameters.AddWithValue("@id", myid)

        Dim dr As Devart.Data.SQLite.SQLiteDataReader = cmd.ExecuteReader

        If dr.HasRows = False Then
            'bad id
            cn.Close()
            dr.Close()
            Return False
        Else
            'we have a part
            dr.Read()

            Dim chosenBase As String = ""
            Dim myFrmChooseBase As New frmSDChooseBase
            myFrmChooseBase.StartPosition = FormStartPosition.CenterParent
            ' The base picker is shown modally, centred on its parent; its myICAO is read only
            ' after OK.
            Dim dlgr As DialogResult = myFrmChooseBase.ShowDialog()

            If dlgr = Windows.Forms.DialogResult.OK Then

                chosenBase = myFrmChooseBase.myICAO

                'Check: base chosen is where the part already is
                If chosenBase = dr("OwnedPartICAO") Then

                    dr.Close()
                    cn.Close()
                    Return False

                End If

                'Get price and distance
                Dim dist As Integer = AirportDistance(dr("OwnedPartICAO"), chosenBase)
                ' Travel time in minutes at 30 per hour, then doubled; e.g. 300 apart gives 300 ÷
                ' 30 × 60 = 600, doubled to 1,200 minutes, shown as 20 hours.
                Dim dur As Double = (dist / 30) * 60 ' 30 nautical miles / hour

                dur *= 2 'Double duration (to take into account loading/unloading)

                ' Cost is one hundredth of the distance times the part weight; e.g. 300 × 0.01 ×
                ' 500 lbs = 1,500.
                Dim cost As Object = dist * 0.01 * dr("OwnedPartWeight")

                dlgr = MessageBox("Shipping this part to " & chosenBase & " will cost " & FormatCurrency(cost, 0) & " and take " & CInt(dur / 60) & " Hours.  Ship It?", "Ship Part to Base", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If dlgr = DialogResult.Yes Then

                    'Check Cash...
                    If Company_Can_Afford(cost) Then

                        ' Cash is deducted and logged as a negative finance entry before the
                        ' transit row is updated; when the company cannot afford it nothing
                        ' changes.
                        Company_Deduct_Cash(cost)
                        finance_add_entry((cost * -1), 3, "Ship Part: " & dr("OwnedPartAircraftType") & " " & dr("OwnedPartName") & " to " & chosenBase, Now, 0, False, 1)

                        'Set ICAO & ETA
                        Dim cmd2 As New Devart.Data.SQLite.SQLiteCommand("", cn)
                        ' Only the transit fields are set; OwnedPartICAO keeps the current
                        ' location until the ETA passes and Parts_check_transport moves the part.
                        cmd2.CommandText = "UPDATE OwnedPart SET OwnedPartTransitToICAO = @icao, OwnedPartTransitETA = @eta, OwnedPartTransitCost = @cost WHERE OwnedPartId = @id"

                        cmd2.Parameters.AddWithValue("@icao", chosenBase)
                        cmd2.Parameters.AddWithValue("@eta", Now.AddMinutes(dur))
                        cmd2.Parameters.AddWithValue("@cost", cost)
                        cmd2.Parameters.AddWithValue("@id", myid)

                        cmd2.ExecuteNonQuery()

                        MessageBox("Part Delivery Scheduled!", "Delivery Scheduled", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

                    End If

                End If

            End If

            dr.Close()
            cn.Close()
            Return True

        End If

    End Function

    ''' <summary>
    ''' Sells one owned part for 75% of its stored cost after a Yes/No prompt, crediting cash,
    ''' logging the sale and deleting the row. Returns False for a non-positive or unknown id or a
    ''' declined prompt, True only after a completed sale.
    ''' </summary>
    Public Function Part_sell_Part(ByVal myid As Integer)

        ' Ids of zero or below are rejected before any connection is opened.
        If myid > 0 Then

        Else
            Return False
        End If

        'Opens connection to player database
        Dim cn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        cn.Open()

        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM OwnedPart WHERE OwnedPartId = @id", cn)
        cmd.Parameters.AddWithValue("@id", myid)

        Const Drep As Double = 0.75
        Dim price As Double = 0

        Dim dr As Devart.Data.SQLite.SQLiteDataReader = cmd.ExecuteReader
        If dr.HasRows Then

            'get price
            dr.Read()
            ' Sale price is the stored cost times Drep, rounded by CInt; e.g. a cost of 10,000
            ' gives 7,500.
            price = CInt(dr("OwnedPartCost") * Drep)

        Else
            dr.Close()
            cn.Close()
            Return False
        End If

        ' The reader stays on the part's row so the prompt and the finance text can read its
        ' fields.
        Dim drg As DialogResult = MessageBox("Sell " & dr("OwnedPartAircraftType") & " " & dr("OwnedPartName") & " for " & FormatCurrency(price, 0) & "?", "Sell Part?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        Dim success As Boolean = False
        If drg = Windows.Forms.DialogResult.Yes Then

            Company_Add_Cash(price)
            finance_add_entry(price, 3, "Sold Part " & dr("OwnedPartAircraftType") & " " & dr("OwnedPartName") & " at " & dr("OwnedPartICAO"), Now, 0, False, 1)
            ' The reader is closed before the same command is reused for the delete, which still
            ' carries the @id value set above.
            dr.Close()

            'Remove this part from database
            cmd.CommandText = "DELETE FROM OwnedPart WHERE OwnedPartId = @id"
            cmd.ExecuteNonQuery()

            success = True

            MessageBox("Part Sold!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

        Else
            dr.Close()
        End If

        cn.Close()
        Return success

    End Function

    ''' <summary>
    ''' Same pattern as ConFac_check_Construction for Factory rows with FactoryCompleted = 0:
    ''' finished factories become Completed and Idle, others get a minute-based percent. Returns
    ''' False only when no factory is pending.
    ''' </summary>
    Public Function Factory_check_Construction() As Boolean

        Dim result As Boolean = True

        'Loop Thru Factory Projects
        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim cmd As New SQLiteCommand("SELECT * FROM Factory WHERE FactoryCompleted = 0", cn)
        Dim dr As SQLiteDataReader = cmd.ExecuteReader

        If dr.HasRows Then

            While dr.Read

                'Is it still under construction
                If dr("FactoryCompletedAt") < Now Then

                    'Completed this Factory
                    Dim myF As New clsFactory(dr("FactoryId"))

                    myF.Completed = True
                    myF.Status = "Idle"

                    myF.Save()

                    Check_Achievements()

                    ' Refreshes the open factories view so the newly finished factory shows its
                    ' new status.
                    If isFactoriesOpen Then
                        myFactories.populate_factories()
                    End If

                Else
                    'under construction
                    Dim updatePC As Integer = 0
                    Dim ActualMinutes As Double = DateDiff(DateInterval.Minute, dr("FactoryOpeningDate"), dr("FactoryCompletedAt"))
                    Dim MinutesPassed As Double = DateDiff(DateInterval.Minute, dr("FactoryOpeningDate"), Now)

                    updatePC = 100 / ActualMinutes * MinutesPassed

                    If updatePC >= 100 Then
                        'Completed!

                        updatePC = 100

                        'Completed this Factory
                        Dim myF As New clsFactory(dr("FactoryId"))

                        myF.Completed = True
                        myF.Status = "Idle"
                        myF.PercentComplete = 100

                        myF.Save()

                        Check_Achievements()

                        If isFactoriesOpen Then
                            myFactories.populate_factories()
                        End If

                    Else

                        'Update
                        Dim myF As New clsFactory(dr("FactoryId"))

                        myF.PercentComplete = updatePC

                        myF.Save()

                    End If

                End If

            End While

        Else
            result = False
        End If
        dr.Close()
        cn.Close()

        Return result

    End Function

    ''' <summary>
    ''' One generated part awaiting insertion; a Nothing Type marks a slot that received no
    ''' aircraft.
    ''' </summary>
    Structure PartSpec

        Dim Type As String
        Dim Part As String
        Dim PartId As Integer
        Dim PartCost As Integer
        Dim PartWeightLbs As Integer
        Dim PartExpiry As Date

    End Structure

End Module
