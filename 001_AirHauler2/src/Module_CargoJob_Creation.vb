' Generates cargo jobs and writes them to the CargoJobs table, adding only enough to reach a
' target set by the number of bases and the job settings. NEW_Generate_Jobs counts the open jobs
' at active bases and compares them with calc_jobs_to_generate. It passes the shortfall to
' NEW_generate_for_all_bases, which splits it into base-to-base jobs (generate_between_bases),
' outbound and inbound jobs for each base, and jobs between two non-base airports. Each job is
' written by NEW_generate_job_code or NEW_generate_non_base_job. Both pick a fleet aircraft,
' search the static airport table inside a latitude/longitude box sized from the aircraft's range,
' choose a cargo type the company reputation allows, then work out weight, fee and expiry before
' inserting one row. Both writers may call themselves or each other again at random, so one call
' can add several rows.
Imports Devart.Data.SQLite

Module Module_CargoJob_Creation


    ''' <summary>
    ''' Working record for one job while it is being built; the writers fill it field by field and
    ''' then bind its fields to the CargoJobs insert, swapping the from and to halves for inbound
    ''' jobs.
    ''' </summary>
    Public Structure job
        Dim jobFromICAO As String
        Dim jobFromCity As String
        Dim jobToICAO As String
        Dim jobToCity As String
        Dim jobDistance As Integer
        Dim jobTASRequired As Integer
        Dim jobCargo As Integer
        Dim jobCargoDesc As String
        Dim jobUnitAmount As Integer
        Dim jobWeight As Decimal
        Dim jobFee As Decimal
        Dim jobExpiry As Date
        Dim jobTime As Double
        Dim jobInProgress As Boolean
        Dim jobStartLat As Single
        Dim jobStartLon As Single
        Dim jobEndLat As Single
        Dim jobEndLon As Single
    End Structure

    Public Structure jobTemplate
        Dim jobFromICAO As String
        Dim jobToICAO As String
        Dim jobPreferredAircraft As Integer
        Dim jobWeight As Decimal
        Dim jobCargoType As Integer
        Dim jobCargoDesc As String
        Dim jobFee As Decimal
        Dim jobDistance As Double
        Dim jobExpiry As Date
    End Structure

    ''' <summary>
    ''' One fleet row plus values derived from its MTOW: Capacity is payload weight, and
    ''' FeeModifier, RwyRequired and GatesRequired come from the fleet_* helpers. Range serves both
    ''' as a distance limit and to size the airport search boxes.
    ''' </summary>
    Public Structure AircraftArray
        Dim FleetId As Integer
        Dim Desc As String
        Dim AircraftId As Integer
        Dim Range As Double
        Dim Capacity As Double
        Dim Location As String
        Dim FeeModifier As Single
        Dim RwyRequired As Double
        Dim GatesRequired As Double
        Dim CruiseSpeed As Double
    End Structure

    ''' <summary>
    ''' One ordered pair of bases that generate_between_bases may link; aircraft is never assigned,
    ''' so it stays 0 and the job writer picks an aircraft itself.
    ''' </summary>
    Public Structure BaseMatrix
        Dim Base1 As String
        Dim base2 As String
        Dim distance As Double
        Dim possible As Boolean
        Dim aircraft As Integer
        Dim done As Boolean
    End Structure

    ''' <summary>
    ''' Copy of one CargoType row; Min and Max clamp the generated weight only when they are above
    ''' zero, and Fee is multiplied by the weight to price the job.
    ''' </summary>
    Public Structure CargoTypeArray
        Dim Id As Integer
        Dim Desc As String
        Dim Fee As Single
        Dim Max As Double
        Dim Min As Double
        Dim Rep As Integer
        Dim Fragile As Boolean
    End Structure

    ''' <summary>
    ''' Company reputation, read at the start of each NEW_generate_for_all_bases pass.
    ''' </summary>
    Dim myCompanyRep As Integer

    ''' <summary>
    ''' Entry point for a generation pass. It returns False without writing anything when the
    ''' counted fleet is empty. Otherwise it generates only the gap between the target from
    ''' calc_jobs_to_generate and the open jobs already at active bases, and returns whether any job
    ''' writing ran. UpdateStats is passed through so the splash screen can show progress.
    ''' </summary>
    Function NEW_Generate_Jobs(Optional UpdateStats As Boolean = False) As Boolean
        ' time to actually calc how many jobs the base can handle.
        Console.WriteLine("Cargo Job Generation Start: " & Now.ToLongTimeString)

        ' gets the amount of aircraft in the fleet
        Dim myCon As New SQLiteConnection(myPlayerConnectionString)
        myCon.Open()

        Dim mycommand As String = "SELECT Count(Fleetid) as FleetCount FROM Fleet"
        ' When useAllFleet is set, every fleet row counts; otherwise only aircraft with
        ' FleetConfig = 1 count, the same filter the job writers apply when choosing aircraft.
        If useAllFleet = True Then
        Else
            mycommand = mycommand & " WHERE FleetConfig = 1"
        End If

        Dim sqlCom As New SQLiteCommand(mycommand, myCon)
        Dim fleetNum As Integer = 0
        Dim sqlRes As Object
        sqlRes = sqlCom.ExecuteScalar
        myCon.Close()
        ' COUNT gives 0 rather than NULL on an empty table; the DBNull branch maps any null to
        ' zero as well.
        If IsDBNull(sqlRes) = True Then
            fleetNum = 0
        Else
            fleetNum = CInt(sqlRes)
        End If

        ' With no aircraft there is no capacity or range to size jobs from, so the pass stops
        ' early and reports False.
        If fleetNum = 0 Then
            Console.WriteLine("Cargo Job Generation Stop: " & Now.ToLongTimeString)
            Return False
        End If

        ' check the number of current jobs at each base
        ' do we need to make more jobs ?

        Dim NumOfJobs As Integer = 0
        ' now get the jobs at each base
        myCon.Open()
        ' The same command and connection are reused after reopening; the base reader stays open
        ' while the inner count commands run on that connection.
        sqlCom.CommandText = "SELECT BaseICAO FROM Base WHERE BaseInactive = 0"
        Dim sqlRead As SQLiteDataReader = sqlCom.ExecuteReader
        If sqlRead.HasRows = True Then
            Do While sqlRead.Read
                ' Counts open jobs that touch the base at either end, so a job between two active
                ' bases is added once for each of them. Example: one open A to B job plus two open
                ' jobs out of A gives A = 3 and B = 1, a total of 4.
                Dim newCom As New SQLiteCommand("SELECT Count(jobId) as NumJobs FROM CargoJobs WHERE (JobFromICAO = @icao OR JobToICAO = @icao) AND JobCompleted = 0", myCon)
                newCom.Parameters.AddWithValue("@icao", sqlRead("BaseICAO"))
                Dim newString As Object = newCom.ExecuteScalar
                If IsDBNull(newString) = True Then
                    NumOfJobs = 0
                Else
                    NumOfJobs = NumOfJobs + CInt(newString)
                End If
            Loop
        End If
        sqlRead.Close()
        myCon.Close()

        ' so now we have the number of jobs currently available, do we need to make more?
        Dim madeJob As Boolean = False
        Dim numJobsGen As Integer = 0
        numJobsGen = calc_jobs_to_generate()
        ' Only a gap between target and open jobs triggers generation; e.g. a target of 80 with 55
        ' open jobs asks for 25 more, while 90 open jobs leaves madeJob False.
        If numJobsGen > NumOfJobs Then
            madeJob = NEW_generate_for_all_bases(numJobsGen - NumOfJobs, UpdateStats)
        End If

        Console.WriteLine("Cargo Job Generation Stop (" & numJobsGen.ToString & "): " & Now.ToLongTimeString)

        Return madeJob
    End Function

    ''' <summary>
    ''' Works out the target number of open jobs for the whole network. It draws a random amount per
    ''' active base, then scales it by the jobNumToGen setting and a flat 75%. One to three bases
    ''' use fixed ranges; more bases each add a draw whose range narrows as the count grows. No
    ''' active bases gives 0.
    ''' </summary>
    Function calc_jobs_to_generate() As Integer
        ' work out the jobs to gen based on number of bases current.
        Dim NumBases As Integer = Base_Get_Number(True)

        Dim NumJobsToGen As Integer = 0
        Dim loopNum As Integer = 0
        ' Branch order matters: the larger thresholds are tested first, so 45 bases take the 5 to
        ' 10 range rather than 7 to 12.
        If NumBases = 1 Then
            ' 1 base, this is initial, so max it out, 15 to 25
            NumJobsToGen = fn_getRandom(15, 25)
        ElseIf NumBases = 2 Then
            NumJobsToGen = fn_getRandom(15, 25)
            NumJobsToGen = NumJobsToGen + fn_getRandom(10, 20)
        ElseIf NumBases = 3 Then
            NumJobsToGen = fn_getRandom(10, 20)
            NumJobsToGen = NumJobsToGen + fn_getRandom(10, 20)
            NumJobsToGen = NumJobsToGen + fn_getRandom(10, 20)
        ElseIf NumBases > 60 Then
            ' 3 jobs for each one should give a thriving worldwide network
            ' 3 to 6
            For loopNum = 0 To NumBases - 1
                ' Each base adds one fn_getRandom(3, 6) draw, so 70 bases sum 70 such draws before
                ' scaling.
                NumJobsToGen = NumJobsToGen + fn_getRandom(3, 6)
            Next
        ElseIf NumBases > 30 Then
            ' 5 jobs seems about right to support commercial flights
            ' 5 to 10
            For loopNum = 0 To NumBases - 1
                NumJobsToGen = NumJobsToGen + fn_getRandom(5, 10)
            Next
        ElseIf NumBases > 10 Then
            ' ok lets stop our hubbing here
            ' 7 to 12
            For loopNum = 0 To NumBases - 1
                NumJobsToGen = NumJobsToGen + fn_getRandom(7, 12)
            Next
        ElseIf NumBases > 3 Then
            ' lower it here a little, spreading the love, wider!
            For loopNum = 0 To NumBases - 1
                ' For 4 to 10 bases, each base adds a 10 to 20 draw, the same range each of three
                ' bases gets.
                NumJobsToGen = NumJobsToGen + fn_getRandom(10, 20)
            Next
        Else
            NumJobsToGen = 0
        End If

        ' now here we need to check setting around number and tweak accordingly.
        NumJobsToGen = NumJobsToGen * 1.0
        ' if jobNumToGen = 50 then we leave everything as is, this is the default
        ' if jobNumToGen is lower than 50 then lower the number
        ' if jobNumToGen is higher than 50 then raise the number
        Dim myMath As Single = 0

        ' A jobNumToGen of 50 is neutral; below 50 each point takes off 1%, above 50 each point
        ' adds 2%. Example: 100 jobs at 40 becomes 100 / 100 * 90 = 90, and at 60 it becomes 120.
        If jobNumToGen = 50 Then
            ' no change here
        ElseIf jobNumToGen < 50 Then
            ' lower it
            NumJobsToGen = NumJobsToGen / 100 * (100 - (50 - jobNumToGen))
        ElseIf jobNumToGen > 50 Then
            ' increase it
            NumJobsToGen = NumJobsToGen / 100 * (100 + (jobNumToGen - 50) * 2)
        End If

        ' scale this down to 75%
        NumJobsToGen = NumJobsToGen * 0.75

        ' The Integer result is the scaled value rounded; e.g. 90 * 0.75 = 67.5 is stored as 68,
        ' because VB rounds a tie to the nearest even number.
        Return NumJobsToGen
    End Function

    ''' <summary>
    ''' Writes roughly TargetAmount jobs in steps. With at least two bases it first writes a share
    ''' of base-to-base jobs, then outbound and inbound jobs for each active base, then TargetAmount
    ''' / 2 non-base jobs. For fewer than 21 bases it adds another base-to-base batch. Returns True
    ''' if any outbound, inbound or non-base loop ran; the base-to-base steps alone do not set it.
    ''' </summary>
    Function NEW_generate_for_all_bases(ByVal TargetAmount As Integer, ByVal updateStats As Boolean) As Boolean
        myCompanyRep = Company_get_rep()

        ' Base_Get_Number(True) is the divisor that splits each per-base count below; the separate
        ' SQL count further down only drives the progress percentage.
        Dim myNumBases As Integer = Base_Get_Number(True)
        Dim myCounter As Integer = 0
        Dim myFleet As Integer = 0

        Dim returnCheck As Boolean = False
        Dim AmountGenerated As Integer = 0

        If myNumBases > 1 Then
            ' dont want to call this if only 1 base...obviously ;)
            Dim b2bToGen As Integer

            ' here we generate a % of the jobs going between bases
            ' with a base to base threshold of 2, we are looking at 13% of the jobs being b2b
            ' with a base to base threshold of 3, we are looking at 17% of the jobs being b2b
            b2bToGen = 5
            ' The base-to-base share of the target is 5% plus 4% per jobBaseToBaseThreshold point;
            ' e.g. a threshold of 2 gives 13%, so a target of 200 asks for 200 / 100 * 13 = 26
            ' such jobs.
            b2bToGen = (5 + (jobBaseToBaseThreshold * 4))
            b2bToGen = ((TargetAmount / 100) * b2bToGen)
            AmountGenerated = generate_between_bases(b2bToGen)

            ' The base-to-base count is subtracted from the target, so when no valid pair exists
            ' (return 0) the per-base loops get the full target.
            TargetAmount = TargetAmount - AmountGenerated
        End If

        Dim MyConnection As New SQLiteConnection(myPlayerConnectionString)
        MyConnection.Open()
        ' Active base count read straight from the table, used only for the splash-screen
        ' percentage.
        Dim MyCommand As New SQLiteCommand("SELECT Count(BaseId) as BaseCount FROM Base WHERE BaseInactive = 0", MyConnection)
        Dim NumBases As Integer = MyCommand.ExecuteScalar

        Dim BaseCount As Integer = 0

        MyCommand.CommandText = "SELECT * FROM Base WHERE BaseInactive = 0"
        Dim myReader As SQLiteDataReader = MyCommand.ExecuteReader

        ' The active base ICAOs are copied into memory first so the connection can be closed
        ' before the long per-base loop, where the job writer opens its own connections.
        Dim tempBases(0) As String
        Dim tempCount As Integer = 0
        Do While myReader.Read
            ReDim Preserve tempBases(tempCount)
            tempBases((tempCount)) = myReader("BaseICAO")
            tempCount = tempCount + 1
        Loop
        myReader.Close()
        MyConnection.Close()

        ' so now we have an array of bases

        tempCount = 0

        Dim myIntNum As Integer = 0
        myIntNum = tempBases.Length - 1

        For Each tempBase As String In tempBases

            ' Lets the UI process pending messages between bases, since a full pass runs many
            ' inserts in a row.
            System.Windows.Forms.Application.DoEvents()
            ' if tempcount is greater than the last index, kick out of the loop.
            If tempCount > myIntNum Then
                Exit For
            End If

            ' An exception in one base's work is swallowed and the loop moves on to the next base,
            ' so one failing base does not stop the pass.
            Try
                Console.WriteLine("Loop: " & tempCount.ToString)
                ' Progress is BaseCount as a share of NumBases; e.g. 3 of 12 bases done shows
                ' CInt(100 / 12 * 3) = 25%.
                If updateStats = True Then
                    ' here we need to update the stats on all the jobs
                    DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription("Generating New Jobs - " & CInt(100 / NumBases * BaseCount) & "%")
                End If

                ' The outbound count is a random share of the target, between a third and all of
                ' it, divided evenly across bases; e.g. a target of 90 with 3 bases draws from 30
                ' to 90, and a draw of 60 gives 20. myFleet is added to that count and is 0 here.
                myFleet = 0

                ' pick between a third and all of the target for outbounds
                Dim myOutboundNum As Integer = ((fn_getRandom(CInt(TargetAmount / 3), TargetAmount)) / myNumBases) + myFleet
                Dim myOutboundBase As New clsBase(tempBase)
                Dim myLatestActivity As DateTime
                myLatestActivity = myOutboundBase.LastActivity
                ' A base counts as active when its LastActivity falls within the last 31 days,
                ' compared in UTC. Otherwise its count is cut to a third; e.g. 20 * 0.333 = 6.66
                ' is stored as 7.
                If myLatestActivity > Now.ToUniversalTime.AddDays(-31) Then
                Else
                    ' lets not waste too many resources on jobs from bases which are inactive
                    ' a third of previous amount anyway
                    myOutboundNum = myOutboundNum * 0.333
                End If
                Console.WriteLine("Gen Outbound: " & tempBase & ", " & myOutboundNum.ToString)
                ' The loop bound is inclusive, so a count of 20 makes 21 calls and a count of 0
                ' still makes one. Each call is job type 0 with the base as origin and genDupe
                ' left True, so any call may add follow-up jobs. AmountGenerated counts calls, not
                ' rows written, since the writer can exit without inserting.
                For myCounter = 0 To myOutboundNum
                    NEW_generate_job_code(tempBase, 0, "", 0, , 1)
                    returnCheck = True
                    AmountGenerated = AmountGenerated + 1
                Next

                ' pick between half and all of the target for inbounds
                Dim myInboundNum As Integer = (fn_getRandom(CInt(TargetAmount / 2), TargetAmount)) / myNumBases
                ' The inbound count uses between half and all of the target, again divided by the
                ' base count and cut to a third for a base with no activity in 31 days.
                If myLatestActivity > Now.ToUniversalTime.AddDays(-31) Then
                Else
                    ' lets not waste too many resources on jobs to bases which are inactive
                    ' a third of previous amount anyway
                    myInboundNum = myInboundNum * 0.333
                End If
                Console.WriteLine("Gen Inbound: " & tempBase & ", " & myInboundNum.ToString)

                For myCounter = 0 To myInboundNum
                    ' Type 1 searches for an airport around the base, then stores that airport as
                    ' the origin and the base as the destination.
                    NEW_generate_job_code(tempBase, 1, , , , 1)
                    returnCheck = True
                    AmountGenerated = AmountGenerated + 1
                Next

                BaseCount = BaseCount + 1
                Console.WriteLine("Loop End: " & tempCount.ToString)
            Catch ex As Exception

            End Try

        Next

        ' For non-base jobs, the bound TargetAmount / 2 is rounded to an Integer and is inclusive,
        ' so a remaining target of 40 makes 21 calls.
        For myCounter = 0 To (TargetAmount / 2)
            NEW_generate_non_base_job()
            returnCheck = True
        Next

        ' Networks of fewer than 21 bases get an extra base-to-base batch of a fifth of the
        ' remaining target; its count is not kept.
        If myNumBases < 21 Then
            generate_between_bases(TargetAmount / 5)
        End If

        ' return bool here to show we are done generating
        Return returnCheck
    End Function

    ''' <summary>
    ''' Builds every ordered pair of distinct bases that are active and had activity in the last 31
    ''' days. It keeps pairs at least 60 apart and no more than three times the longest fleet range,
    ''' then writes TargetAmount type 2 jobs between randomly chosen pairs. Returns the number of
    ''' writer calls made, or 0 when no pair qualifies.
    ''' </summary>
    Function generate_between_bases(ByVal TargetAmount As Integer) As Integer
        ' need to generate TargetAmount of jobs from b2b
        ' check bases matrix
        Dim BaseMatrix(0) As BaseMatrix
        Dim MatrixCount As Integer = 0
        Dim CurrentMatrixCount As Integer = 0
        Dim PossibleBase As Boolean = False
        Console.WriteLine("BASE TO BASE START ==============================================================================")
        Console.WriteLine(Now.ToString)
        Dim MyConnection As New SQLiteConnection(myPlayerConnectionString)
        MyConnection.Open()
        Dim MyCommand As New SQLiteCommand("", MyConnection)
        ' @mydate is bound once on MyCommand and reused for every inner query; mybasecom carries
        ' its own copy of the same 31-day cutoff.
        MyCommand.Parameters.AddWithValue("@mydate", Now.ToUniversalTime.AddDays(-31))
        Dim mybasecom As New SQLiteCommand("SELECT BaseICAO FROM Base WHERE BaseInactive = 0 and BaseLastActivity > @mydate", MyConnection)
        Dim myage As Integer = -31
        ' The longest range in the fleet caps how far apart two bases may be and still get a
        ' base-to-base job.
        Dim mymax As Double = Fleet_Get_Max_Range()
        mybasecom.Parameters.AddWithValue("@mydate", Now.ToUniversalTime.AddDays(myage))
        Dim mybasereader As SQLiteDataReader = mybasecom.ExecuteReader
        ' @baseicao is added once with a blank value, and only its value changes for each outer
        ' row, so the inner command keeps the same parameter set.
        MyCommand.Parameters.AddWithValue("@baseicao", "")
        Do While mybasereader.Read
            MyCommand.CommandText = "SELECT BaseICAO FROM Base WHERE BaseInactive = 0 AND BaseLastActivity > @mydate AND BaseICAO <> @baseicao"
            MyCommand.Parameters("@baseicao").Value = mybasereader("BaseICAO")
            ' The inner reader runs while the outer reader is still open on the same connection;
            ' it is closed before the next outer row reuses MyCommand.
            Dim myReader As SQLiteDataReader = MyCommand.ExecuteReader
            ' lets have matches for any other active base
            Do While myReader.Read
                PossibleBase = False

                ' Linear scan for an existing entry with the same Base1 and base2; only the exact
                ' ordered pair matches, so A to B and B to A are kept as separate entries.
                For CurrentMatrixCount = 0 To (BaseMatrix.Length - 1)
                    If BaseMatrix(CurrentMatrixCount).Base1 = mybasereader("BaseICAO") And BaseMatrix(CurrentMatrixCount).base2 = myReader("BaseICAO") Then
                        PossibleBase = True
                    End If
                Next

                If PossibleBase = False Then
                    Dim mydistance As Double = AirportDistance(mybasereader("BaseICAO"), myReader("BaseICAO"))
                    ' Pairs under 60 apart are dropped, as are pairs more than three times the
                    ' longest fleet range; e.g. a longest range of 1500 allows pairs up to 4500.
                    If mydistance < 60 Then
                        ' skipping - too close
                    Else
                        If mydistance > (mymax * 3) Then
                            ' dont want to add too many extra steps to the aircraft.
                            ' aircraft range * 3 seems to be good enough
                            Continue Do
                        End If
                        ' The array starts with one empty slot, so the first ReDim Preserve to
                        ' index 0 overwrites it and each later pair grows the array by one.
                        ReDim Preserve BaseMatrix(MatrixCount)

                        BaseMatrix(MatrixCount).Base1 = mybasereader("BaseICAO")
                        BaseMatrix(MatrixCount).base2 = myReader("BaseICAO")
                        BaseMatrix(MatrixCount).distance = AirportDistance(BaseMatrix(MatrixCount).Base1, BaseMatrix(MatrixCount).base2)
                        BaseMatrix(MatrixCount).possible = True

                        MatrixCount = MatrixCount + 1
                        Console.WriteLine(" - " & MatrixCount.ToString)
                    End If
                End If
            Loop
            myReader.Close()
        Loop
        mybasereader.Close()
        Console.WriteLine("Base to Base Array Gen finished: " & Now.ToLongTimeString)

        Dim NumBtoB As Integer = 0
        Dim PossibleBtoBJobs As Integer = 0

        Console.WriteLine("Base to Base Target: " & TargetAmount.ToString)

        NumBtoB = 0

        ' An empty Base1 in slot 0 means no pair was ever stored.
        If BaseMatrix(0).Base1 Is Nothing Then
            PossibleBtoBJobs = 0
        Else
            For CurrentMatrixCount = 0 To (BaseMatrix.Length - 1)
                If BaseMatrix(CurrentMatrixCount).possible = True Then PossibleBtoBJobs = PossibleBtoBJobs + 1
            Next
        End If


        If PossibleBtoBJobs = 0 Then
            ' so no bases match the criteria
            Console.WriteLine(Now.ToString)
            Console.WriteLine("BASE TO BASE END  - NONE TO DO ==============================================================================")
            MyConnection.Close()
            Return 0
        End If


        Dim LoopMax As Integer = TargetAmount
        Dim GenCount As Integer = 0
        Dim BaseNum As Integer = 0
        ' An exception ends the batch early; NumBtoB then holds the calls made before it, and the
        ' caller subtracts that from its target.
        Try
            NumBtoB = 0
            For CurrentMatrixCount = 0 To LoopMax - 1
                BaseNum = fn_getRandom(0, BaseMatrix.Length)
                Console.WriteLine(BaseNum.ToString)
                ' Each call writes one type 2 job for a random pair, passing the pair's aircraft
                ' value of 0 so the writer chooses an aircraft. genDupe is False, so these calls
                ' never chain follow-up jobs.
                NEW_generate_job_code(BaseMatrix(BaseNum).Base1, 2, BaseMatrix(BaseNum).base2, BaseMatrix(BaseNum).aircraft, False, 0.5)
                NumBtoB = NumBtoB + 1
            Next
        Catch ex As Exception

        End Try

        MyConnection.Close()

        Console.WriteLine(Now.ToString)
        Console.WriteLine("BASE TO BASE END ==============================================================================")

        Return NumBtoB
    End Function

    ''' <summary>
    ''' Writes one job for myBaseICAO. Type 0 is outbound from the base, type 1 is inbound to it,
    ''' and type 2 goes to myDestinationAirportICAO. With no destination given, one is drawn from a
    ''' box around the base sized from the aircraft's range. FleetAircraftToUse picks a set fleet
    ''' row; genDupe allows a chance of follow-up jobs. The sub writes nothing if the base airport
    ''' is missing or disabled, no aircraft passes the roll, no destination is found, or the cargo
    ''' row is missing.
    ''' </summary>
    Sub NEW_generate_job_code(ByVal myBaseICAO As String, Optional ByVal myJobType As Integer = 0, Optional ByVal myDestinationAirportICAO As String = "", Optional ByVal FleetAircraftToUse As Integer = 0, Optional genDupe As Boolean = True, Optional FeeMod As Single = 1)
        ' ok here we need to take an aircraft, select a destination and generate the job.

        ' variables here
        Dim myResult As Integer = 0
        Dim myFeeModC As Single = 1

        Dim ACCount As Integer = 0
        Dim LocAircraftNum As Integer = 0
        Dim ContinueAircraft As Integer = 0
        Dim cmdText As String = ""
        Dim tempCount As Integer = 0

        Dim FleetAircraft() As AircraftArray
        Dim ReturnAircraft() As AircraftArray

        ' get lat and lon for base
        Dim gclat As Single
        Dim gclon As Single
        Dim myStaticConnection As New SQLiteConnection(myStaticConnectionString)
        myStaticConnection.Open()
        ' Base coordinates come from the static airport table; a disabled or unknown base ends the
        ' sub before any player-database work.
        Dim MyCommand As New SQLiteCommand("SELECT AirportLat, AirportLon FROM Airport WHERE AirportDisabled = 0 AND AirportICAO = @Icao", myStaticConnection)
        MyCommand.Parameters.AddWithValue("@Icao", myBaseICAO)
        Dim MyReader As SQLiteDataReader = MyCommand.ExecuteReader
        If MyReader.HasRows = True Then
            MyReader.Read()
            gclat = CSng(MyReader("AirportLat"))
            gclon = CSng(MyReader("AirportLon"))
            MyReader.Close()
            myStaticConnection.Close()
        Else
            MyReader.Close()
            myStaticConnection.Close()
            Exit Sub
        End If

        ' setup sqlconnection and all database connections
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim sqlCom As New SQLiteCommand("", myConnection)
        ' The base's longest runway limits which aircraft elsewhere can be offered a leg home to
        ' it.
        Dim myBaseICAOLongestRunway As Integer = CInt(Airport_get_longest_rwy(myBaseICAO))

        ' get aircraft details
        Dim myAircraft As AircraftArray

        myAircraft.Desc = ""
        ' FleetAircraft is for aircraft at the base
        ' ReturnAircraft is for aircraft elsewhere with a leg home to this base
        If FleetAircraftToUse = 0 Then
            ' random aircraft
            If myJobType = 0 Or myJobType = 1 Or myJobType = 2 Then
                ' base generation needs to return the fleet here.
                sqlCom.CommandText = "Select * FROM Fleet WHERE FleetInactive = 0 And FleetMission = 0 "
                ' Only aircraft that are not inactive and not on a mission are candidates, further
                ' limited to FleetConfig = 1 unless useAllFleet is set; the trailing space lets
                ' the extra clause be appended.
                If useAllFleet = False Then
                    sqlCom.CommandText = sqlCom.CommandText & "And FleetConfig = 1"
                End If
                MyReader = sqlCom.ExecuteReader

                Do While MyReader.Read
                    ' Aircraft at the base go to FleetAircraft. Aircraft elsewhere go to
                    ' ReturnAircraft only if the base is within their range and their required
                    ' runway fits the base's longest runway.
                    If MyReader("FleetLocation") = myBaseICAO Then
                        ReDim Preserve FleetAircraft(LocAircraftNum)
                        FleetAircraft(LocAircraftNum).FleetId = CInt(MyReader("FleetId"))
                        FleetAircraft(LocAircraftNum).Desc = CStr(MyReader("FleetFlightSimAircraft"))
                        FleetAircraft(LocAircraftNum).AircraftId = CInt(MyReader("FleetAircraftId"))
                        FleetAircraft(LocAircraftNum).Range = CDbl(MyReader("FleetRange"))
                        FleetAircraft(LocAircraftNum).Location = CStr(MyReader("FleetLocation"))
                        FleetAircraft(LocAircraftNum).CruiseSpeed = MyReader("FleetCruiseSpeed")
                        ' Payload capacity is MTOW minus empty weight; a negative result ends at
                        ' the 1000 fallback.
                        FleetAircraft(LocAircraftNum).Capacity = MyReader("FleetMTOW") - MyReader("FleetEmptyWeight")
                        If FleetAircraft(LocAircraftNum).Capacity < 0 Then
                            FleetAircraft(LocAircraftNum).Capacity = MyReader("FleetMTOW") - MyReader("FleetEmptyWeight")
                            If FleetAircraft(LocAircraftNum).Capacity < 0 Then
                                FleetAircraft(LocAircraftNum).Capacity = 1000
                            End If
                        End If
                        FleetAircraft(LocAircraftNum).FeeModifier = fleet_get_fee_modifier(MyReader("FleetMTOW"))
                        FleetAircraft(LocAircraftNum).RwyRequired = fleet_getRwyRequired(MyReader("FleetMTOW"))
                        FleetAircraft(LocAircraftNum).GatesRequired = fleet_get_req_gates(MyReader("FleetMTOW"))
                        LocAircraftNum = LocAircraftNum + 1
                    Else
                        If MyReader("FleetRange") > AirportDistance(myBaseICAO, MyReader("FleetLocation")) Then
                            If fleet_getRwyRequired(MyReader("FleetMTOW")) <= myBaseICAOLongestRunway Then
                                ReDim Preserve ReturnAircraft(ContinueAircraft)
                                ReturnAircraft(ContinueAircraft).FleetId = CInt(MyReader("FleetId"))
                                ReturnAircraft(ContinueAircraft).Desc = CStr(MyReader("FleetFlightSimAircraft"))
                                ReturnAircraft(ContinueAircraft).AircraftId = CInt(MyReader("FleetAircraftId"))
                                ReturnAircraft(ContinueAircraft).Range = CDbl(MyReader("FleetRange"))
                                ReturnAircraft(ContinueAircraft).Location = CStr(MyReader("FleetLocation"))
                                ReturnAircraft(ContinueAircraft).CruiseSpeed = MyReader("FleetCruiseSpeed")
                                ReturnAircraft(ContinueAircraft).Capacity = MyReader("FleetMTOW") - MyReader("FleetEmptyWeight")
                                If ReturnAircraft(ContinueAircraft).Capacity < 0 Then
                                    ReturnAircraft(ContinueAircraft).Capacity = MyReader("FleetMTOW") - MyReader("FleetEmptyWeight")
                                    If ReturnAircraft(ContinueAircraft).Capacity < 0 Then
                                        ReturnAircraft(ContinueAircraft).Capacity = 1000
                                    End If

                                End If
                                ReturnAircraft(ContinueAircraft).FeeModifier = fleet_get_fee_modifier(MyReader("FleetMTOW"))
                                ReturnAircraft(ContinueAircraft).RwyRequired = fleet_getRwyRequired(MyReader("FleetMTOW"))
                                ReturnAircraft(ContinueAircraft).GatesRequired = fleet_get_req_gates(MyReader("FleetMTOW"))
                                ContinueAircraft = ContinueAircraft + 1
                            End If
                        End If
                    End If
                Loop
                MyReader.Close()

                ' so now FleetAircraft has all the aircraft at base
                ' ReturnAircraft has all aircraft in the fleet with a leg home for this flight.

                If LocAircraftNum = 0 And ContinueAircraft = 0 Then
                    ' no aircraft here!
                    If fn_getRandom(1, 100) > 60 Then
                    Else
                        myConnection.Close()
                        Exit Sub
                    End If
                    ' The same fleet query runs again, and every returned aircraft is taken
                    ' whatever its location, range or runway need.
                    MyReader = sqlCom.ExecuteReader
                    Do While MyReader.Read
                        ReDim Preserve ReturnAircraft(ContinueAircraft)
                        ReturnAircraft(ContinueAircraft).FleetId = CInt(MyReader("FleetId"))
                        ReturnAircraft(ContinueAircraft).Desc = CStr(MyReader("FleetFlightSimAircraft"))
                        ReturnAircraft(ContinueAircraft).AircraftId = CInt(MyReader("FleetAircraftId"))
                        ReturnAircraft(ContinueAircraft).Range = CDbl(MyReader("FleetRange"))
                        ReturnAircraft(ContinueAircraft).Location = CStr(MyReader("FleetLocation"))
                        ReturnAircraft(ContinueAircraft).CruiseSpeed = MyReader("FleetCruiseSpeed")
                        ReturnAircraft(ContinueAircraft).Capacity = MyReader("FleetMTOW") - MyReader("FleetEmptyWeight")
                        If ReturnAircraft(ContinueAircraft).Capacity < 0 Then
                            ReturnAircraft(ContinueAircraft).Capacity = MyReader("FleetMTOW") - MyReader("FleetEmptyWeight")
                            If ReturnAircraft(ContinueAircraft).Capacity < 0 Then
                                ReturnAircraft(ContinueAircraft).Capacity = 1000
                            End If
                        End If
                        ReturnAircraft(ContinueAircraft).FeeModifier = fleet_get_fee_modifier(MyReader("FleetMTOW"))
                        ReturnAircraft(ContinueAircraft).RwyRequired = fleet_getRwyRequired(MyReader("FleetMTOW"))
                        ReturnAircraft(ContinueAircraft).GatesRequired = fleet_get_req_gates(MyReader("FleetMTOW"))
                        ContinueAircraft = ContinueAircraft + 1
                    Loop
                    MyReader.Close()

                    ' lets make this aircraft now

                    If ReturnAircraft Is Nothing Then
                        myAircraft.Capacity = 1000
                        myAircraft.FeeModifier = 1
                        myAircraft.GatesRequired = 2
                        myAircraft.Range = 500
                        myAircraft.RwyRequired = 100
                    Else
                        If ContinueAircraft = 1 Then
                            ' only one aircraft, no choice but to use this one!
                            myAircraft = ReturnAircraft(0)
                        Else
                            LocAircraftNum = fn_getRandom(0, ContinueAircraft - 1)
                            myAircraft = ReturnAircraft(LocAircraftNum)
                        End If
                    End If
                ElseIf LocAircraftNum > 0 And ContinueAircraft = 0 Then
                    LocAircraftNum = fn_getRandom(0, FleetAircraft.Length)
                    myAircraft = FleetAircraft(LocAircraftNum)
                ElseIf LocAircraftNum = 0 And ContinueAircraft > 0 Then
                    LocAircraftNum = fn_getRandom(0, ReturnAircraft.Length)
                    myAircraft = ReturnAircraft(LocAircraftNum)
                ElseIf LocAircraftNum > 0 And ContinueAircraft > 0 Then
                    ' both
                    LocAircraftNum = fn_getRandom(1, 100)
                    ' When both lists have aircraft, a roll below 65 uses an aircraft at the base;
                    ' otherwise it uses one that can fly home to it.
                    If LocAircraftNum < 65 Then
                        ' more likely to use an aircraft already at the base
                        LocAircraftNum = fn_getRandom(0, FleetAircraft.Length)
                        myAircraft = FleetAircraft(LocAircraftNum)
                    Else
                        LocAircraftNum = fn_getRandom(0, ReturnAircraft.Length)
                        myAircraft = ReturnAircraft(LocAircraftNum)
                    End If
                End If
            End If
        Else
            ' user specific aircraft
            sqlCom.CommandText = "Select * FROM Fleet WHERE FleetId = " & FleetAircraftToUse.ToString
            ' User-chosen aircraft: the row is read directly by FleetId with no location, range or
            ' runway check, and its capacity gets no negative fallback.
            MyReader = sqlCom.ExecuteReader
            MyReader.Read()

            ReDim Preserve FleetAircraft(LocAircraftNum)
            myAircraft.FleetId = CInt(MyReader("FleetId"))
            myAircraft.Desc = CStr(MyReader("FleetFlightSimAircraft"))
            myAircraft.AircraftId = CInt(MyReader("FleetAircraftId"))
            myAircraft.Range = CDbl(MyReader("FleetRange"))
            myAircraft.Location = CStr(MyReader("FleetLocation"))
            myAircraft.Capacity = MyReader("FleetMTOW") - MyReader("FleetEmptyWeight")
            myAircraft.RwyRequired = fleet_getRwyRequired(MyReader("FleetMTOW"))
            myAircraft.GatesRequired = fleet_get_req_gates(MyReader("FleetMTOW"))
            myAircraft.FeeModifier = fleet_get_fee_modifier(MyReader("FleetMTOW"))
            myAircraft.CruiseSpeed = MyReader("FleetCruiseSpeed")
            MyReader.Close()
        End If

        myConnection.Close()

        ' A zero Range is replaced so the search box and distance filters below are not all zero.
        If myAircraft.Range = 0 Then
            myAircraft.Range = 500 / 60
        End If

        ' now we have everything setup, lets find our destination.

        Dim destinationID As Integer
        Dim isCrossing As Boolean = False
        If myDestinationAirportICAO = "" Then
            ' find me an airport within a share of our range

            Dim mythreshold As Integer = JobDistanceThreshold
            Dim mythreshold2 As Integer = JobDistanceThreshold + 20
            ' The search percentage is drawn between bounds taken from JobDistanceThreshold. The
            ' lower bound is at least 10 and drops by 20 above 70; the upper is the threshold plus
            ' 20 and at least 30. Example: a threshold of 50 gives 50 to 70, and 80 gives 60 to
            ' 100.
            If mythreshold < 10 Then
                mythreshold = 10
            End If
            If mythreshold > 70 Then
                mythreshold = mythreshold - 20
            End If
            If mythreshold2 < 30 Then
                mythreshold2 = 30
            End If
            Dim mypercent As Integer = fn_getRandom(mythreshold, mythreshold2)
            ' That share of the range becomes a half-width in degrees once divided by 60; e.g.
            ' range 1200 at 60% gives 720, then 12 degrees each side of the base in both latitude
            ' and longitude.
            Dim mytime As Single = (myAircraft.Range) / 100 * mypercent

            Dim myFormula As Integer = 60
            mytime = mytime / 60

            If mytime = 0 Then
                mytime = 500 / 60
            End If


            Dim myrwys As String = ""
            ' here we need to find values for gates and runways that suit the aircraft.
            Dim myTempID As Integer = JobAirportThreshold - 3
            ' JobAirportThreshold minus 3, never below 0, becomes a floor on the gates required;
            ' e.g. a threshold of 5 lifts an aircraft needing 1 gate to 2.
            If myTempID < 0 Then
                myTempID = 0
            End If
            If myTempID > myAircraft.GatesRequired Then
                myAircraft.GatesRequired = myTempID
            End If


            ' the job threshold raises the minimum gates
            If JobAirportThreshold = 0 Then
                ' With JobAirportThreshold 0 and an aircraft needing no gates, the filter asks for
                ' AirportGates = 0 exactly; every other case asks for at least GatesRequired.
                If myAircraft.GatesRequired > 0 Then
                    myrwys = " And AirportGates >= " & myAircraft.GatesRequired.ToString
                Else
                    ' changed below to 0 from 3 on 2-6-2008
                    myrwys = " And AirportGates = 0"
                End If
            Else
                myrwys = " And AirportGates >= " & myAircraft.GatesRequired.ToString
            End If


            ' get random airport here
            myTempID = 0


            ' The box is in plain degrees and does not widen longitude with latitude; airports
            ' inside it are then filtered by true distance.
            Dim latlower As Double = gclat - mytime
            Dim latupper As Double = gclat + mytime

            Dim lonlower As Double = gclon - mytime
            Dim lonupper As Double = gclon + mytime
            Dim myRwyLength As Double = myAircraft.RwyRequired.ToString

            ' With ignoreWaterRunways set, an airport needs at least one runway whose surface is
            ' not water; DISTINCT stops an airport with several such runways appearing twice.
            If ignoreWaterRunways = False Then
                cmdText = "Select AirportId, AirportICAO, AirportLat, AirportLon FROM Airport WHERE AirportLat BETWEEN @val1 And @val2 "
            Else
                ' ok this part will ignore water runways
                cmdText = "Select DISTINCT Airport.AirportId, Airport.AirportICAO, Airport.AirportLat, Airport.AirportLon FROM Airport INNER JOIN Runway ON Runway.RunwayAirportICAO = Airport.AirportICAO WHERE Runway.RunwaySurface <> 'water' AND AirportLat BETWEEN @val1 AND @val2 "
            End If

            cmdText = cmdText & " AND (AirportLon BETWEEN @val3 and @val4)"
            cmdText = cmdText & " AND AirportDisabled = 0"
            cmdText = cmdText & " AND AirportICAO <> @myicao"
            ' The runway limit is passed as a parameter, while the gate clause is appended as
            ' text.
            cmdText = cmdText & " AND AirportLongestRunway >= @runway" & myrwys

            tempCount = 0
            myStaticConnection.Open()
            MyCommand.CommandText = cmdText
            MyCommand.Parameters.AddWithValue("@myicao", myBaseICAO)
            MyCommand.Parameters.AddWithValue("@val1", latlower)
            MyCommand.Parameters.AddWithValue("@val2", latupper)
            MyCommand.Parameters.AddWithValue("@val3", lonlower)
            MyCommand.Parameters.AddWithValue("@val4", lonupper)
            MyCommand.Parameters.AddWithValue("@runway", myRwyLength)
            MyReader = MyCommand.ExecuteReader
            Dim returnGCAirports() As Integer
            Dim returnGCCrossing() As Boolean

            If MyReader.HasRows = True Then
                Do While MyReader.Read
                    ' Airports closer than a tenth of the aircraft's range are skipped, so very
                    ' short hops are not offered; e.g. range 1200 leaves out anything under 120
                    ' from the base.
                    If distance(gclat, gclon, MyReader("AirportLat"), MyReader("AirportLon"), "N") < myAircraft.Range * 0.1 Then

                    Else
                        ' dist is OK
                        ReDim Preserve returnGCAirports(tempCount)
                        ' returnGCAirports and returnGCCrossing are grown together, so one random
                        ' index gives both the airport and whether it came from the wrapped
                        ' search.
                        ReDim Preserve returnGCCrossing(tempCount)

                        returnGCAirports(tempCount) = MyReader("AirportId")
                        returnGCCrossing(tempCount) = False
                        tempCount = tempCount + 1
                    End If

                Loop
                MyReader.Close()

            Else
                ' no airports found
            End If

            ' now the airports across the anti meridian
            If ignoreWaterRunways = False Then
                cmdText = "SELECT AirportId,AirportICAO,AirportLat,AirportLon FROM Airport WHERE AirportLat BETWEEN @val3 AND @val4 "
            Else
                cmdText = "SELECT DISTINCT Airport.AirportId, Airport.AirportICAO, Airport.AirportLat, Airport.AirportLon FROM Airport INNER JOIN Runway ON Runway.RunwayAirportICAO = Airport.AirportICAO WHERE Runway.RunwaySurface <> 'water' AND AirportLat BETWEEN @val3 AND @val4 "
            End If
            ' This second search covers the far side of the antimeridian. latDegrees is the base
            ' longitude shifted by 360 (-170 becomes 190, 170 becomes -190), so a box around it
            ' overlaps the longitudes just across ±180. At longitude 0 it stays 0 and the box
            ' repeats the first search.
            Dim latDegrees As Single = 0
            If gclon < 0 Then
                latDegrees = Math.Abs(-180 - gclon)
                latDegrees = 180 + latDegrees
            ElseIf gclon > 0 Then
                latDegrees = 180 - gclon
                latDegrees = -180 - latDegrees
            End If
            cmdText = cmdText & " AND (AirportLon BETWEEN @val1 and @val2)"
            cmdText = cmdText & " AND AirportDisabled = 0"
            cmdText = cmdText & " AND AirportICAO <> @icao"
            cmdText = cmdText & " and AirportLongestRunway >= @runway " & myrwys

            MyCommand.CommandText = cmdText
            ' Parameters are cleared because this query uses @val1/@val2 for longitude and
            ' @val3/@val4 for latitude, the reverse of the first query, and @icao instead of
            ' @myicao.
            MyCommand.Parameters.Clear()
            MyCommand.Parameters.AddWithValue("@val3", gclat - mytime)
            MyCommand.Parameters.AddWithValue("@val4", gclat + mytime)
            MyCommand.Parameters.AddWithValue("@val1", latDegrees - mytime)
            MyCommand.Parameters.AddWithValue("@val2", latDegrees + mytime)
            MyCommand.Parameters.AddWithValue("@icao", myBaseICAO)
            MyCommand.Parameters.AddWithValue("@runway", myAircraft.RwyRequired)

            MyReader = MyCommand.ExecuteReader

            If MyReader.HasRows = True Then
                Do While MyReader.Read
                    If distance(gclat, gclon, MyReader("AirportLat"), MyReader("AirportLon"), "N") < myAircraft.Range * 0.1 Then

                    Else
                        ' dist is OK
                        ReDim Preserve returnGCAirports(tempCount)
                        ReDim Preserve returnGCCrossing(tempCount)

                        returnGCAirports(tempCount) = MyReader("AirportId")
                        returnGCCrossing(tempCount) = True
                        tempCount = tempCount + 1
                    End If

                Loop
                MyReader.Close()

            Else
                ' no airports found
            End If

            myStaticConnection.Close()
            ' if no airports were found then exit
            If tempCount = 0 Then
                Console.WriteLine("xXx - NO AIRPORTS FOUND!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!")
                Exit Sub
            End If

            ' One candidate index is drawn at random and used for both parallel arrays.
            tempCount = fn_getRandom(0, returnGCAirports.Length)

            destinationID = returnGCAirports(tempCount)
            isCrossing = returnGCCrossing(tempCount)
        Else
            ' specific destination airport
            destinationID = Airport_Get_ID_From_ICAO(myDestinationAirportICAO)
        End If

        ' Destination and origin details come from Airport objects; the destination's gate count
        ' is kept in myResult for the follow-up job chance at the end.
        myStaticConnection.Open()
        MyCommand.Parameters.Clear()

        ' Get the compiled variables here.
        Dim job As job

        Dim myAir As New Airport(destinationID)
        job.jobToICAO = myAir.ICAO
        ' myDestinationAirportICAO now holds the chosen ICAO, so follow-up jobs can reuse the same
        ' destination.
        myDestinationAirportICAO = myAir.ICAO
        job.jobToCity = myAir.City
        job.jobEndLat = myAir.Lat
        job.jobEndLon = myAir.Lon

        myResult = myAir.Gates

        Dim myAirport As New Airport(myBaseICAO)
        job.jobFromICAO = myAirport.ICAO
        job.jobStartLat = myAirport.Lat
        job.jobStartLon = myAirport.Lon
        job.jobFromCity = myAirport.City

        MyReader.Close()
        myStaticConnection.Close()

        job.jobDistance = distance(job.jobStartLat, job.jobStartLon, job.jobEndLat, job.jobEndLon, "N")

        ' now get the offset between the two airports, and make adjustments here.
        If job.jobStartLon > 0 And job.jobEndLon > 0 Then
            ' Same-sign longitudes always clear the flag, even for an airport found by the wrapped
            ' search.
            isCrossing = False
        ElseIf job.jobStartLon < 0 And job.jobEndLon < 0 Then
            isCrossing = False
        Else
            ' check if the distance across the anti meridian is shorter than the direct one.
            Dim longDiff As Single
            Dim latDiff As Single
            Dim distanceDirect As Single
            Dim gcjobdistance As Single
            ' With longitudes of different sign (or one at 0), the flat degree distance is
            ' compared with the one wrapped across ±180. E.g. 170 to -170 gives a direct span of
            ' 340 but a wrapped one of 190 - 170 = 20, so the job is flagged as crossing.
            longDiff = job.jobEndLon - job.jobStartLon
            latDiff = job.jobEndLat - job.jobStartLat
            distanceDirect = Math.Sqrt((longDiff * longDiff) + (latDiff * latDiff))

            Dim longFigure As Single
            If job.jobStartLon < 0 Then
                longFigure = -180 - (180 - job.jobEndLon)
            ElseIf job.jobStartLon > 0 Then
                longFigure = 180 + (180 - Math.Abs(job.jobEndLon))
            End If
            longDiff = longFigure - job.jobStartLon
            gcjobdistance = Math.Sqrt((longDiff * longDiff) + (latDiff * latDiff))

            If gcjobdistance < distanceDirect Then
                isCrossing = True
            End If

        End If

        ' get the airport to use for gates.
        ' this is the from airport normally
        Dim myControlTest As Integer = 0
        Dim myControlICAO As String = ""
        ' Gates are read at the airport the stored row will list as origin: the base for types 0
        ' and 2, and the found airport for type 1, whose insert swaps the ends.
        If myJobType = 0 Or myJobType = 2 Then
            myControlTest = Airport_Get_ID_From_ICAO(job.jobFromICAO)
            myControlICAO = job.jobFromICAO
        ElseIf myJobType = 1 Then
            myControlTest = Airport_Get_ID_From_ICAO(job.jobToICAO)
            myControlICAO = job.jobToICAO
        End If

        'using this we can now request the number of gates.
        Dim myGates As Integer
        myGates = Airport_get_num_gates(myControlICAO)


        '..now lets get the cargo!
        Dim CargoArray(0) As Integer

        tempCount = 0

        myConnection.Open()
        ' Allowed cargo types must have a reputation below the company's, be in season for the
        ' current month or be all-year (CargoTypeMonthMin 0), need no more gates than the origin
        ' has, and have an id under 100.
        Dim jobGenCargo As String = "SELECT CargoTypeId FROM CargoType WHERE CargoTypeReputation < @rep AND ((CargoTypeMonthMin <= @month AND CargoTypeMonthMax >= @monthmax) OR CargoTypeMonthMin = 0) AND CargoTypeMinAirport <= @gates AND CargoTypeId < 100"
        Dim crep As Double = Company_get_rep()


        ' minimum rep is 20
        ' this is because sometimes with penalties, the rep may drop to 0, and we dont want this stopping jobs from being generated!
        If crep < 20 Then crep = 20

        ' Parameters are cleared so the cargo query starts with only its own four values.
        sqlCom.Parameters.Clear()
        sqlCom.CommandText = jobGenCargo
        sqlCom.Parameters.AddWithValue("@rep", crep)
        sqlCom.Parameters.AddWithValue("@month", Now.Month)
        sqlCom.Parameters.AddWithValue("@monthmax", Now.Month)
        sqlCom.Parameters.AddWithValue("@gates", myGates)

        MyReader = sqlCom.ExecuteReader

        Do While MyReader.Read
            ReDim Preserve CargoArray(tempCount)
            CargoArray(tempCount) = CInt(MyReader("cargoTypeId"))
            tempCount = tempCount + 1
        Loop
        MyReader.Close()
        ' One allowed type id is drawn at random, and its full row is read next.
        tempCount = fn_getRandom(0, CargoArray.Length)
        sqlCom.CommandText = "SELECT * FROM CargoType WHERE CargoTypeId = " & CStr(CargoArray(tempCount))


        MyReader = sqlCom.ExecuteReader
        Dim CargoArray2 As CargoTypeArray
        ' A missing cargo row closes both readers and connections and ends the sub without a job.
        If MyReader.HasRows = True Then
            MyReader.Read()
            CargoArray2.Id = CInt(MyReader("CargoTypeId"))
            CargoArray2.Desc = CStr(MyReader("CargoTypeDesc"))
            CargoArray2.Fee = CSng(MyReader("CargoTypeFee"))
            CargoArray2.Min = CDbl(MyReader("CargoTypeMinAmount"))
            CargoArray2.Max = CDbl(MyReader("CargoTypeMaxAmount"))
            CargoArray2.Rep = CInt(MyReader("CargoTypeReputation"))
            CargoArray2.Fragile = CBool(MyReader("CargoTypeFragile"))
        Else
            ' cargo not found
            MyReader.Close()
            myConnection.Close()
            Exit Sub
        End If
        MyReader.Close()

        Dim genWeight As Integer = 0

        ' 1 to 100 for probability
        ' size threshold
        tempCount = fn_getRandom(1, 100)
        ' A roll above JobSizeThreshold gives a part load of 30% to 60% of capacity, otherwise 60%
        ' to 110%, so a higher threshold makes heavy loads more likely. Example: capacity 10000
        ' and threshold 70 give 3000 to 6000 on a roll of 71 or more.
        If tempCount > JobSizeThreshold Then
            genWeight = fn_getRandom(myAircraft.Capacity * 0.3, myAircraft.Capacity * 0.6)
        Else
            genWeight = fn_getRandom(myAircraft.Capacity * 0.6, myAircraft.Capacity * 1.1)
        End If

        ' Cargo limits then clamp the weight, each only when set above zero; e.g. a 5000 draw with
        ' Max 2000 becomes 2000.
        If CargoArray2.Min > 0 Then
            If genWeight < CargoArray2.Min Then
                genWeight = CargoArray2.Min
            End If
        End If
        If CargoArray2.Max > 0 Then
            If genWeight > CargoArray2.Max Then
                genWeight = CargoArray2.Max
            End If
        End If
        ' copy the cargo details to the cargo structure 
        job.jobCargo = CargoArray2.Id
        job.jobCargoDesc = CargoArray2.Desc
        job.jobWeight = genWeight

        ' work out the fees here!
        job.jobFee = (CDbl(job.jobFee) / myAircraft.Range) * job.jobDistance
        ' The fee is weight times the cargo rate times the aircraft's fee modifier; e.g. 12000 x
        ' 0.5 x 1.2 = 7200.
        job.jobFee = genWeight * CargoArray2.Fee * myAircraft.FeeModifier

        ' reduce the fee based on quantity.
        Dim mymod As Double = 1
        ' Then comes the quantity discount: 12000 falls in the band up to 15000, so 7200 x 0.95 =
        ' 6840.
        mymod = calc_quantity_modifier(genWeight)
        job.jobFee = job.jobFee * mymod


        Dim mytime2 As Double
        If myAircraft.CruiseSpeed = 0 Then
            myAircraft.CruiseSpeed = 300
        End If
        ' The expiry allows flight time at 75% of cruise speed, plus 24 to 96 hours and 1 to 59
        ' minutes; e.g. 600 at cruise 300 gives 600 / 225 = 2.67 hours before the random hours are
        ' added.
        mytime2 = job.jobDistance / (myAircraft.CruiseSpeed * 0.75)
        mytime2 = mytime2 + fn_getRandom(24, 96)
        Dim mymin2 As Double = fn_getRandom(1, 59)

        job.jobExpiry = DateAdd(DateInterval.Hour, mytime2, Now)
        job.jobExpiry = DateAdd(DateInterval.Minute, mymin2, job.jobExpiry)

        ' Each new row starts not in progress, not AI, not completed or delivered, with condition
        ' 100, no wrong delivery and the fee unpaid; the aircraft description is stored as the
        ' suggested aircraft.
        cmdText = "INSERT INTO CargoJobs (JobToICAO, JobToCity, JobFromICAO, JobFromCity, JobDistance, JobCargo, JobCargoDesc, JobWeightLBS, JobFee, JobExpiry, JobInProgress, JobIsAI, JobStartLat, JobStartLon, JobEndLat, JobEndLon, JobCompleted, JobDelivered, JobCondition, JobWrongDelivery, JobFeePaid, JobSuggestedAC, JobFragile, JobIsAntiMeridian, JobOriginalFee)"
        cmdText = cmdText & " VALUES (@toICAO,@toCity,@fromICAO,@fromCity,@distance,@cargo,@cargoDesc,@weight,@fee,@expiry,0,0,@startLat,@startLon,@endLat,@endLon,0,0,100,0,0,@aircraftDesc,@fragile,@meridian,@originalFee)"
        sqlCom.CommandText = cmdText

        ' For inbound jobs the found airport becomes the origin and the base the destination, with
        ' coordinates swapped to match; distance, cargo and fee are unchanged.
        If myJobType = 1 Then
            sqlCom.Parameters.Add("@toICAO", CType(3, SQLiteType)).Value = job.jobFromICAO
            sqlCom.Parameters.Add("@toCity", CType(3, SQLiteType)).Value = job.jobFromCity
            sqlCom.Parameters.Add("@fromICAO", CType(3, SQLiteType)).Value = job.jobToICAO
            sqlCom.Parameters.Add("@fromCity", CType(3, SQLiteType)).Value = job.jobToCity
            sqlCom.Parameters.Add("@startLat", CType(2, SQLiteType)).Value = job.jobEndLat
            sqlCom.Parameters.Add("@startLon", CType(2, SQLiteType)).Value = job.jobEndLon
            sqlCom.Parameters.Add("@endLat", CType(2, SQLiteType)).Value = job.jobStartLat
            sqlCom.Parameters.Add("@endLon", CType(2, SQLiteType)).Value = job.jobStartLon
        Else
            sqlCom.Parameters.Add("@toICAO", CType(3, SQLiteType)).Value = job.jobToICAO
            sqlCom.Parameters.Add("@toCity", CType(3, SQLiteType)).Value = job.jobToCity
            sqlCom.Parameters.Add("@fromICAO", CType(3, SQLiteType)).Value = job.jobFromICAO
            sqlCom.Parameters.Add("@fromCity", CType(3, SQLiteType)).Value = job.jobFromCity
            sqlCom.Parameters.Add("@startLat", CType(2, SQLiteType)).Value = job.jobStartLat
            sqlCom.Parameters.Add("@startLon", CType(2, SQLiteType)).Value = job.jobStartLon
            sqlCom.Parameters.Add("@endLat", CType(2, SQLiteType)).Value = job.jobEndLat
            sqlCom.Parameters.Add("@endLon", CType(2, SQLiteType)).Value = job.jobEndLon
        End If
        sqlCom.Parameters.Add("@distance", CType(2, SQLiteType)).Value = job.jobDistance
        sqlCom.Parameters.Add("@cargo", CType(20, SQLiteType)).Value = job.jobCargo
        sqlCom.Parameters.Add("@cargoDesc", CType(3, SQLiteType)).Value = job.jobCargoDesc
        sqlCom.Parameters.Add("@weight", CType(2, SQLiteType)).Value = job.jobWeight
        ' The fee column gets the fee rounded to a whole number, while the original fee keeps the
        ' unrounded value.
        sqlCom.Parameters.Add("@fee", CType(2, SQLiteType)).Value = CInt(job.jobFee)
        sqlCom.Parameters.Add("@expiry", CType(10, SQLiteType)).Value = job.jobExpiry
        sqlCom.Parameters.Add("@aircraftDesc", CType(3, SQLiteType)).Value = myAircraft.Desc
        sqlCom.Parameters.Add("@fragile", DbType.Boolean).Value = CargoArray2.Fragile
        sqlCom.Parameters.Add("@meridian", DbType.Boolean).Value = isCrossing
        sqlCom.Parameters.Add("@originalFee", CType(2, SQLiteType)).Value = job.jobFee

        sqlCom.ExecuteNonQuery()

        myConnection.Close()

        'lets add a random amount of jobs to each city
        If genDupe = True Then
            ' Follow-up chance: a roll of 0 to 100 must be at or below 20 when the destination has
            ' more than 8 gates, or at or below 15 otherwise.
            tempCount = fn_getRandom(0, 100)
            If myResult > 8 Then
                ' this is a big airport
                ACCount = 20
            Else
                ACCount = 15
            End If

            If tempCount <= ACCount Then
                '0 to 2 extra jobs per job gen
                For LocAircraftNum = 0 To fn_getRandom(0, 2)
                    ACCount = fn_getRandom(0, 100)
                    ' Rolls under 60 give another job from this base to the same destination, with
                    ' genDupe False so it cannot chain further; the rest give a non-base job. The
                    ' loop runs from 0 to a 0 to 2 draw, inclusive.
                    If ACCount < 60 Then
                        ' make another job from this base to the same destination
                        NEW_generate_job_code(myBaseICAO, 0, myDestinationAirportICAO, , False, 1)
                    ElseIf ACCount >= 60 Then
                        ' lets be random here
                        NEW_generate_non_base_job()
                    End If
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes one job between two airports found around a base. A random Base row, or the nomad
    ''' pilot's location, anchors the search. An airport near it becomes the origin, and a second
    ''' airport near that origin becomes the destination. Aircraft, cargo, weight, fee and expiry
    ''' follow the same pattern as NEW_generate_job_code. After writing, a low roll makes the sub
    ''' call itself again.
    ''' </summary>
    Sub NEW_generate_non_base_job()
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCounter As Integer
        Dim myRunway As Integer = 0
        Dim myDestinationAirportICAO As String = ""
        Dim gclat As Single = 0
        Dim gclon As Single = 0

        ' The anchor is drawn from every Base row with no active filter.
        Dim sqlCom As New SQLiteCommand("SELECT * FROM Base ORDER BY RANDOM() LIMIT 1", myConnection)
        Dim sqlCommand As String
        Dim sqlReader As SQLiteDataReader
        Dim myAircraft As AircraftArray
        Dim ACCount As Integer
        Dim mytime As Integer
        If isNomad = False Then
            sqlReader = sqlCom.ExecuteReader
            sqlReader.Read()
            Dim isNomadAirport As Integer = 0
            isNomadAirport = CInt(sqlReader("BaseId"))
            myRunway = CInt(Airport_get_longest_rwy(CStr(sqlReader("BaseICAO"))))
            myDestinationAirportICAO = CStr(sqlReader("BaseICAO"))

            gclat = Airport_Get_lat(CStr(sqlReader("BaseICAO")))
            gclon = Airport_Get_Lon(CStr(sqlReader("BaseICAO")))

            sqlReader.Close()
        Else
            ' Nomad mode anchors on pilot 1's current airport, read through the Pilot and Airport
            ' objects rather than the Base table.
            Dim myPilot As New Pilot(1)
            Dim myAir As New Airport(myPilot.Location)
            myDestinationAirportICAO = myPilot.Location
            gclat = CSng(myAir.Lat)
            gclon = CSng(myAir.Lon)
            myRunway = CInt(myAir.LongestRunway)
        End If


        ' The array starts with one default element, which stays in place when no aircraft
        ' qualifies.
        Dim FleetAircraft(0) As AircraftArray

        ' configure fleetaircraft
        myCounter = 0
        sqlCom.CommandText = "SELECT * FROM Fleet WHERE FleetInactive = 0 AND FleetMission = 0 "
        If useAllFleet = False Then
            sqlCom.CommandText = sqlCom.CommandText & "AND FleetConfig = 1"
        End If

        sqlReader = sqlCom.ExecuteReader
        Do While sqlReader.Read

            ' Aircraft at the anchor always qualify; others qualify only if the anchor is within
            ' their range. No runway check is made here, unlike in the base writer.
            If sqlReader("FleetLocation") = myDestinationAirportICAO Then

                ReDim Preserve FleetAircraft(myCounter)
                FleetAircraft(myCounter).FleetId = sqlReader("FleetId")
                FleetAircraft(myCounter).Desc = sqlReader("FleetFlightSimAircraft")
                FleetAircraft(myCounter).AircraftId = sqlReader("FleetAircraftId")
                FleetAircraft(myCounter).Range = sqlReader("FleetRange")
                FleetAircraft(myCounter).Location = sqlReader("FleetLocation")
                ' Capacity here also subtracts fuel capacity. If that goes negative the fuel term
                ' is dropped, and if it is still negative 1000 is used. Example: MTOW 12000, empty
                ' 7000 and fuel 6000 give -1000, so capacity becomes 5000.
                FleetAircraft(myCounter).Capacity = sqlReader("FleetMTOW") - sqlReader("FleetEmptyWeight") - sqlReader("FleetFuelCapacityLBS")
                If FleetAircraft(myCounter).Capacity < 0 Then
                    FleetAircraft(myCounter).Capacity = sqlReader("FleetMTOW") - sqlReader("FleetEmptyWeight")
                    If FleetAircraft(myCounter).Capacity < 0 Then FleetAircraft(myCounter).Capacity = 1000
                End If
                FleetAircraft(myCounter).FeeModifier = fleet_get_fee_modifier(sqlReader("FleetMTOW"))
                FleetAircraft(myCounter).RwyRequired = fleet_getRwyRequired(sqlReader("FleetMTOW"))
                FleetAircraft(myCounter).GatesRequired = fleet_get_req_gates(sqlReader("FleetMTOW"))
                FleetAircraft(myCounter).CruiseSpeed = sqlReader("FleetCruiseSpeed")
                myCounter = myCounter + 1
            Else
                If sqlReader("FleetRange") > AirportDistance(myDestinationAirportICAO, sqlReader("FleetLocation")) Then
                    ReDim Preserve FleetAircraft(myCounter)
                    FleetAircraft(myCounter).FleetId = sqlReader("FleetId")
                    FleetAircraft(myCounter).Desc = sqlReader("FleetFlightSimAircraft")
                    FleetAircraft(myCounter).AircraftId = sqlReader("FleetAircraftId")
                    FleetAircraft(myCounter).Range = sqlReader("FleetRange")
                    FleetAircraft(myCounter).Location = sqlReader("FleetLocation")
                    FleetAircraft(myCounter).Capacity = sqlReader("FleetMTOW") - sqlReader("FleetEmptyWeight") - sqlReader("FleetFuelCapacityLBS")
                    If FleetAircraft(myCounter).Capacity < 0 Then
                        FleetAircraft(myCounter).Capacity = sqlReader("FleetMTOW") - sqlReader("FleetEmptyWeight")
                        If FleetAircraft(myCounter).Capacity < 0 Then FleetAircraft(myCounter).Capacity = 1000
                    End If
                    FleetAircraft(myCounter).CruiseSpeed = sqlReader("FleetCruiseSpeed")
                    FleetAircraft(myCounter).FeeModifier = fleet_get_fee_modifier(sqlReader("FleetMTOW"))
                    FleetAircraft(myCounter).RwyRequired = fleet_getRwyRequired(sqlReader("FleetMTOW"))
                    FleetAircraft(myCounter).GatesRequired = fleet_get_req_gates(sqlReader("FleetMTOW"))
                    myCounter = myCounter + 1
                End If
            End If
        Loop
        sqlReader.Close()

        myCounter = fn_getRandom(0, FleetAircraft.Length)

        myAircraft = FleetAircraft(myCounter)

        ' mythreshold should not be massive, most jobs should be close
        Dim mythreshold As Integer = JobDistanceThreshold - 30
        ' Bounds for the first hop run from JobDistanceThreshold minus 30 (set to 1 if negative)
        ' to the threshold plus 20 (capped at 120); e.g. a threshold of 50 gives 20 to 70.
        Dim mythreshold2 As Integer = JobDistanceThreshold + 20
        If mythreshold < 0 Then
            mythreshold = 1
        End If
        If mythreshold2 > 120 Then
            mythreshold2 = 120
        End If
        Dim mypercent As Integer = fn_getRandom(mythreshold, mythreshold2)
        ' mytime is an Integer, so the half-width is rounded to whole degrees; e.g. range 1200 at
        ' 40% gives 12 x 40 x 0.8 = 384, then 384 / 60 = 6.4 is stored as 6. A zero result becomes
        ' 8.
        mytime = (myAircraft.Range / 100) * mypercent * 0.8
        ' to convert to degrees
        mytime = mytime / 60
        If mytime = 0 Then mytime = 8

        ' here we need to find values for gates and runways that suit the aircraft.
        myCounter = JobAirportThreshold - 3
        ' Same gate floor as in the base writer: JobAirportThreshold minus 3, never below 0.
        If myCounter < 0 Then
            myCounter = 0
        End If
        If myCounter > myAircraft.GatesRequired Then
            myAircraft.GatesRequired = myCounter
        End If

        ' get random airport here
        Dim returnGCAirports(0) As Integer
        myCounter = 0
        sqlCommand = "SELECT * FROM Airport WHERE AirportLat BETWEEN @val1 AND @val2"
        sqlCommand = sqlCommand & " and AirportLon BETWEEN @val3 and @val4 AND AirportICAO <> @icao AND AirportDisabled = 0"
        ' Unlike the base writer, this search has no water-runway or wrapped-longitude variant and
        ' always requires at least GatesRequired gates.
        sqlCommand = sqlCommand & " and AirportLongestRunway >= @runway AND AirportGates >= @gates"

        myCounter = 0
        ' Airport searches run on a separate connection to the static database.
        Dim anotherconnection As New SQLiteConnection(myStaticConnectionString)
        anotherconnection.Open()
        Dim ThirdCommand As New SQLiteCommand(sqlCommand, anotherconnection)

        ThirdCommand.Parameters.Clear()
        ThirdCommand.Parameters.AddWithValue("@val1", gclat - mytime)
        ThirdCommand.Parameters.AddWithValue("@val2", gclat + mytime)
        ThirdCommand.Parameters.AddWithValue("@val3", gclon - mytime)
        ThirdCommand.Parameters.AddWithValue("@val4", gclon + mytime)
        ThirdCommand.Parameters.AddWithValue("@icao", myDestinationAirportICAO)
        ThirdCommand.Parameters.AddWithValue("@runway", myAircraft.RwyRequired)
        ThirdCommand.Parameters.AddWithValue("@gates", myAircraft.GatesRequired)

        sqlReader = ThirdCommand.ExecuteReader

        Do While sqlReader.Read

            ' Candidates closer to the anchor than a tenth of the aircraft's range are skipped.
            If distance(gclat, gclon, sqlReader("AirportLat"), sqlReader("AirportLon"), "N") < myAircraft.Range * 0.1 Then

            Else
                ' dist is OK
                ReDim Preserve returnGCAirports(myCounter)

                returnGCAirports(myCounter) = sqlReader("AirportId")
                myCounter = myCounter + 1
            End If

        Loop
        sqlReader.Close()

        ' With no first airport, both connections are closed and no job is written.
        If myCounter = 0 Then
            anotherconnection.Close()
            myConnection.Close()
            ' so no airports meet the first criteria 
            Exit Sub
        End If


        Dim destinationID As Object
        myCounter = fn_getRandom(0, returnGCAirports.Length)

        destinationID = returnGCAirports(myCounter)

        ' The first airport's coordinates centre the second search.
        ThirdCommand.CommandText = "SELECT * FROM Airport WHERE AirportId = " & destinationID.ToString
        sqlReader = ThirdCommand.ExecuteReader
        sqlReader.Read()
        Dim lat As Object
        Dim lon As Object
        lat = sqlReader("AirportLat")
        lon = sqlReader("AirportLon")
        sqlReader.Close()

        ' recalculate the range for the second airport
        mypercent = fn_getRandom(mythreshold, mythreshold2)
        ' The second hop gets a fresh percentage without the 0.8 factor, so its box can be larger
        ' than the first.
        mytime = (myAircraft.Range / 100) * mypercent
        mytime = mytime / 60


        ' ReDim without Preserve resets the candidate list to one empty element before the second
        ' search.
        ReDim returnGCAirports(0)
        myCounter = 0
        sqlCommand = ""
        sqlCommand = "SELECT * FROM Airport WHERE (AirportLat BETWEEN @val1 AND @val2)"
        sqlCommand = sqlCommand & " and (AirportLon BETWEEN @val3 and @val4 "
        Dim latDegrees2 As Single = 0
        ' As in the base writer, latDegrees2 is a longitude shifted by 360, but it is taken from
        ' the anchor's longitude gclon, not from the first airport's.
        If gclon < 0 Then
            latDegrees2 = Math.Abs(-180 - gclon)
            latDegrees2 = 180 + latDegrees2
        ElseIf gclon > 0 Then
            latDegrees2 = 180 - gclon
            latDegrees2 = -180 - latDegrees2
        End If
        sqlCommand = sqlCommand & " OR AirportLon BETWEEN @val5 and @val6)"
        sqlCommand = sqlCommand & " AND AirportId <> @airport AND AirportDisabled = 0"
        sqlCommand = sqlCommand & " and AirportLongestRunway >= @runway AND AirportGates >= @gates"


        Dim destinationID2 As Integer = 0
        myCounter = 0
        ThirdCommand.CommandText = sqlCommand
        ThirdCommand.Parameters.Clear()
        ThirdCommand.Parameters.AddWithValue("@val1", lat - mytime)
        ThirdCommand.Parameters.AddWithValue("@val2", lat + mytime)
        ThirdCommand.Parameters.AddWithValue("@val3", lon - mytime)
        ThirdCommand.Parameters.AddWithValue("@val4", lon + mytime)
        ThirdCommand.Parameters.AddWithValue("@val5", latDegrees2 - mytime)
        ThirdCommand.Parameters.AddWithValue("@val6", latDegrees2 + mytime)
        ' @airport leaves out the first airport; the anchor is not left out here.
        ThirdCommand.Parameters.AddWithValue("@airport", destinationID)
        ThirdCommand.Parameters.AddWithValue("@runway", myAircraft.RwyRequired)
        ThirdCommand.Parameters.AddWithValue("@gates", myAircraft.GatesRequired)
        sqlReader = ThirdCommand.ExecuteReader

        Do While sqlReader.Read

            ' The short-hop filter still measures from the anchor (gclat, gclon), not from the
            ' first airport.
            If distance(gclat, gclon, sqlReader("AirportLat"), sqlReader("AirportLon"), "N") < myAircraft.Range * 0.1 Then

            Else
                ' these airports are available for the job.
                ReDim Preserve returnGCAirports(myCounter)
                returnGCAirports(myCounter) = CInt(sqlReader("AirportId"))
                myCounter = myCounter + 1
            End If

        Loop
        sqlReader.Close()

        anotherconnection.Close()
        myConnection.Close()

        ' if no airports were found then exit
        If myCounter = 0 Then
            ' Connections are already closed at this point, so the sub can simply return.
            Exit Sub
        End If

        myCounter = fn_getRandom(0, returnGCAirports.Length)

        destinationID2 = returnGCAirports(myCounter)

        ' we now have all our details :)

        ' Now lets bring it all together from the general data.
        Dim jobArray As job
        anotherconnection.Open()
        ThirdCommand.Parameters.Clear()
        ' The destination is the second airport and the origin the first; a null AirportCity
        ' leaves the city field unset.
        ThirdCommand.CommandText = "SELECT AirportICAO,AirportCity,AirportLat,AirportLon FROM Airport WHERE AirportId = " & CStr(destinationID2)
        sqlReader = ThirdCommand.ExecuteReader
        sqlReader.Read()
        jobArray.jobToICAO = CStr(sqlReader("AirportICAO"))
        If IsDBNull(sqlReader("AirportCity")) = False Then
            jobArray.jobToCity = CStr(sqlReader("AirportCity"))
        End If
        jobArray.jobEndLat = CSng(sqlReader("AirportLat"))
        jobArray.jobEndLon = CSng(sqlReader("AirportLon"))
        sqlReader.Close()

        ThirdCommand.CommandText = "SELECT AirportICAO,AirportCity,AirportLat,AirportLon FROM Airport WHERE AirportId = " & destinationID
        sqlReader = ThirdCommand.ExecuteReader
        sqlReader.Read()
        jobArray.jobStartLat = CSng(sqlReader("AirportLat"))
        jobArray.jobStartLon = CSng(sqlReader("AirportLon"))

        If IsDBNull(sqlReader("AirportCity")) = False Then
            jobArray.jobFromCity = CStr(sqlReader("AirportCity"))
        End If
        jobArray.jobFromICAO = CStr(sqlReader("AirportICAO"))
        sqlReader.Close()

        jobArray.jobDistance = distance(jobArray.jobStartLat, jobArray.jobStartLon, jobArray.jobEndLat, jobArray.jobEndLon, "N")


        Dim isCrossing As Boolean = False
        ' now get the offset between the two airports, and make adjustments here.
        If jobArray.jobStartLon > 0 And jobArray.jobEndLon > 0 Then
            isCrossing = False
        ElseIf jobArray.jobStartLon < 0 And jobArray.jobEndLon < 0 Then
            isCrossing = False
        Else
            ' check if the distance across the anti meridian is shorter than the direct one.
            Dim longDiff As Single
            Dim latDiff As Single
            Dim distanceDirect As Single
            Dim gcjobdistance As Single
            ' Same flat-degree antimeridian check as in NEW_generate_job_code; here it is the only
            ' source of the crossing flag.
            longDiff = jobArray.jobEndLon - jobArray.jobStartLon
            latDiff = jobArray.jobEndLat - jobArray.jobStartLat
            distanceDirect = Math.Sqrt((longDiff * longDiff) + (latDiff * latDiff))

            Dim longFigure As Single
            If jobArray.jobStartLon < 0 Then
                longFigure = -180 - (180 - jobArray.jobEndLon)
            ElseIf jobArray.jobStartLon > 0 Then
                longFigure = 180 + (180 - Math.Abs(jobArray.jobEndLon))
            End If
            longDiff = longFigure - jobArray.jobStartLon
            gcjobdistance = Math.Sqrt((longDiff * longDiff) + (latDiff * latDiff))

            If gcjobdistance < distanceDirect Then
                isCrossing = True
            End If

        End If

        'using this we can now request the number of gates.
        Dim myResult As Integer = 0
        ' The destination's gate count limits the cargo types here, whereas the base writer uses
        ' the origin's.
        myResult = Airport_get_num_gates(jobArray.jobToICAO)

        Dim CargoArray(0) As Integer


        myCounter = 0
        myConnection.Open()


        ' SQLite picks one allowed cargo type at random in the query itself, so no id list is
        ' built.
        Dim jobGenCargo As String = "SELECT * FROM CargoType WHERE CargoTypeReputation < @rep AND ((CargoTypeMonthMin <= @myMon AND CargoTypeMonthMax >= @myMon) OR CargoTypeMonthMin = 0) AND CargoTypeMinAirport <= @gates AND CargoTypeId < 100 ORDER BY RANDOM() LIMIT 1"

        Dim myCargoRep As Double = Company_get_rep()

        ' Same reputation floor of 20 as in the base writer.
        If myCargoRep < 20 Then myCargoRep = 20

        sqlCom.CommandText = jobGenCargo
        sqlCom.Parameters.AddWithValue("@rep", myCargoRep)
        sqlCom.Parameters.AddWithValue("@myMon", Now.Month)
        sqlCom.Parameters.AddWithValue("@gates", myResult)
        sqlReader = sqlCom.ExecuteReader
        Dim CargoArray2 As CargoTypeArray
        If sqlReader.HasRows = True Then
            sqlReader.Read()

            CargoArray2.Id = CInt(sqlReader("CargoTypeId"))
            CargoArray2.Desc = CStr(sqlReader("CargoTypeDesc"))
            CargoArray2.Fee = CSng(sqlReader("CargoTypeFee"))
            CargoArray2.Min = CDbl(sqlReader("CargoTypeMinAmount"))
            CargoArray2.Max = CDbl(sqlReader("CargoTypeMaxAmount"))
            CargoArray2.Rep = CInt(sqlReader("CargoTypeReputation"))
            CargoArray2.Fragile = CBool(sqlReader("CargoTypeFragile"))
        Else
            ' cargo not found
            sqlReader.Close()
            anotherconnection.Close()
            myConnection.Close()
            Exit Sub
        End If
        sqlReader.Close()
        Dim myweight As Integer = 0

        ' 1 to 100 for probability
        ' size threshold
        myCounter = fn_getRandom(1, 100)
        If myCounter > JobSizeThreshold Then
            myweight = fn_getRandom(myAircraft.Capacity * 0.3, myAircraft.Capacity * 0.6)
        Else
            myweight = fn_getRandom(myAircraft.Capacity * 0.6, myAircraft.Capacity * 1.1)
        End If

        If CargoArray2.Min > 0 Then
            If myweight < CargoArray2.Min Then
                myweight = CargoArray2.Min
            End If
        End If
        If CargoArray2.Max > 0 Then
            If myweight > CargoArray2.Max Then
                myweight = CargoArray2.Max
            End If
        End If
        ' copy the cargo details to the cargo structure 
        If jobArray.jobDistance = 0 Or CargoArray2.Fee = 0 Then
            anotherconnection.Close()
            myConnection.Close()
            Exit Sub
        End If

        jobArray.jobCargo = CargoArray2.Id
        jobArray.jobCargoDesc = CargoArray2.Desc
        jobArray.jobWeight = myweight

        ' work out the fees here!
        jobArray.jobFee = (CDbl(jobArray.jobFee) / myAircraft.Range) * jobArray.jobDistance

        ' Same pricing as the base writer: weight times cargo rate times fee modifier, then the
        ' quantity discount.
        jobArray.jobFee = myweight * CargoArray2.Fee * myAircraft.FeeModifier

        Dim mymod As Double = 1
        mymod = calc_quantity_modifier(myweight)
        jobArray.jobFee = jobArray.jobFee * mymod


        ' setup the time options here
        If myAircraft.CruiseSpeed = 0 Then
            myAircraft.CruiseSpeed = 300
        End If
        Dim mytime3 As Double
        mytime3 = jobArray.jobDistance / (myAircraft.CruiseSpeed * 0.75)
        ' No random minutes are added here, unlike in the base writer.
        mytime3 = mytime3 + fn_getRandom(24, 96)

        jobArray.jobExpiry = DateAdd(DateInterval.Hour, mytime3, Now)

        sqlCommand = "INSERT INTO CargoJobs (JobToICAO, JobToCity, JobFromICAO, JobFromCity, JobDistance, JobCargo, JobCargoDesc, JobWeightLBS, JobFee, JobExpiry, JobInProgress, JobIsAI, JobStartLat, JobStartLon, JobEndLat, JobEndLon, JobCompleted, JobDelivered, JobCondition, JobWrongDelivery, JobFeePaid, JobSuggestedAC, JobFragile, JobIsAntiMeridian, JobOriginalFee) "
        sqlCommand = sqlCommand & " VALUES (@toICAO,@toCity,@fromICAO,@fromCity,@distance,@cargo,@cargoDesc,@weight,@fee,@expiry,0,0,@startLat,@startLon,@endLat,@endLon,0,0,100,0,0,@aircraftDesc,@fragile,@meridian,@originalFee)"
        sqlCom.CommandText = sqlCommand
        sqlCom.Parameters.Add("@toICAO", CType(3, SQLiteType)).Value = jobArray.jobToICAO
        sqlCom.Parameters.Add("@toCity", CType(3, SQLiteType)).Value = jobArray.jobToCity
        sqlCom.Parameters.Add("@fromICAO", CType(3, SQLiteType)).Value = jobArray.jobFromICAO
        sqlCom.Parameters.Add("@fromCity", CType(3, SQLiteType)).Value = jobArray.jobFromCity
        sqlCom.Parameters.Add("@distance", CType(2, SQLiteType)).Value = jobArray.jobDistance
        sqlCom.Parameters.Add("@cargo", CType(20, SQLiteType)).Value = jobArray.jobCargo
        sqlCom.Parameters.Add("@cargoDesc", CType(3, SQLiteType)).Value = jobArray.jobCargoDesc
        sqlCom.Parameters.Add("@weight", CType(2, SQLiteType)).Value = jobArray.jobWeight
        sqlCom.Parameters.Add("@fee", CType(2, SQLiteType)).Value = CInt(jobArray.jobFee)
        sqlCom.Parameters.Add("@expiry", CType(10, SQLiteType)).Value = jobArray.jobExpiry
        sqlCom.Parameters.Add("@startLat", CType(2, SQLiteType)).Value = jobArray.jobStartLat
        sqlCom.Parameters.Add("@startLon", CType(2, SQLiteType)).Value = jobArray.jobStartLon
        sqlCom.Parameters.Add("@endLat", CType(2, SQLiteType)).Value = jobArray.jobEndLat
        sqlCom.Parameters.Add("@endLon", CType(2, SQLiteType)).Value = jobArray.jobEndLon
        sqlCom.Parameters.Add("@aircraftDesc", CType(3, SQLiteType)).Value = myAircraft.Desc
        sqlCom.Parameters.Add("@fragile", DbType.Boolean).Value = CargoArray2.Fragile
        sqlCom.Parameters.Add("@meridian", DbType.Boolean).Value = isCrossing
        sqlCom.Parameters.Add("@originalFee", CType(2, SQLiteType)).Value = jobArray.jobFee

        sqlCom.ExecuteNonQuery()
        anotherconnection.Close()

        myConnection.Close()

        'lets add a random amount of jobs to each city
        myCounter = fn_getRandom(0, 100)
        ACCount = 0

        ' A roll of 10 or less triggers follow-up calls to this same sub. Each of those can roll
        ' again, so a chain ends only when every call's roll is above 10.
        If myCounter <= 10 Then
            '0 to 2 extra jobs per job gen
            For myCounter = 0 To fn_getRandom(0, 2)
                ACCount = fn_getRandom(0, 100)
                If ACCount < 71 Then
                    NEW_generate_non_base_job()
                ElseIf ACCount > 70 Then
                    ' lets be random here
                    NEW_generate_non_base_job()
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Quantity discount by weight: loads up to 10000 pay the full rate, and heavier loads get 5%,
    ''' 10%, 20% and 30% off, with the bands ending at 15000, 20000 and 30000. Example: 18000
    ''' returns 0.9 and 35000 returns 0.7.
    ''' </summary>
    Public Function calc_quantity_modifier(ByVal quant As Double) As Double
        Dim myres As Double = 1

        If quant <= 10000 Then
            myres = 1
        ElseIf quant <= 15000 Then
            myres = 1 - 0.05
        ElseIf quant <= 20000 Then
            myres = 1 - 0.1
        ElseIf quant <= 30000 Then
            myres = 1 - 0.2
        ElseIf quant > 30000 Then
            myres = 1 - 0.3
        End If

        Return myres
    End Function


    ''' <summary>
    ''' Runs only in nomad play. When the pilot's current airport has no jobs, it writes
    ''' fn_getRandom(1, 6) outbound jobs from there without follow-ups, then refreshes the cargo job
    ''' and overview forms if they are open. Errors are written to the console, and the function
    ''' returns True in every case.
    ''' </summary>
    Function NEW_Generate_Jobs_If_Nomad()
        Try
            If isNomad = True Then
                Dim myNomadPilot As New Pilot(1)
                Dim myNomadAirport As String = myNomadPilot.Location

                Dim mythisairport As New Airport(myNomadAirport)

                If mythisairport.count_jobs = 0 Then

                    Dim myNum As Integer = 6
                    Dim myJobNum As Integer = fn_getRandom(1, myNum)
                    Dim counter2 As Integer = 0
                    For counter2 = 1 To myJobNum
                        NEW_generate_job_code(myNomadAirport, 0, , , False)
                    Next

                    ' Open forms are refreshed only after all the new jobs have been written.
                    If isMyCargoJobsOpen = True Then myCargoJobs.populate_jobs(True)
                    If isMyOverviewOpen = True Then myOverview.populate_jobs_from_other()
                End If


            End If
        Catch ex As Exception
            Console.WriteLine("Nomad Job Gen Error: " & ex.Message)
        End Try
        Return True
    End Function

End Module
