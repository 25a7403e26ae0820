Module Module_Crew_Functions

    ''' <summary>
    ''' Removes expired applicants, decides how many new ones to make from list size and rep, then
    ''' builds each one with rank, pay, bio, picture, skills and type ratings.
    ''' </summary>
    Function Generate_Crew_List()

        '*********************************************************************************************
        'Purpose:   To generate new applications for crew for hire
        'Inputs:    None
        'Outputs:   (int) Number of crew generated
        '*********************************************************************************************

        Dim myCPlayerSQLConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        ' Crew, skill and rating data live in the player database; aircraft, airport and name data
        ' come from the static one.
        myCPlayerSQLConnection.Open()
        Dim myCStaticSQLConnection As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myCStaticSQLConnection.Open()

        Dim myCCrewOnAppList As Integer = 0
        Dim myCCrewTotalList As Integer = 0

        'Find out how many crew already on the list and then delete those that are expired
        Dim myCSQL As String
        myCSQL = "SELECT Count(CrewId) AS MyCrewCount FROM Crew WHERE CrewExpires < @myDate"
        Dim myCCount As New Devart.Data.SQLite.SQLiteCommand(myCSQL, myCPlayerSQLConnection)
        myCCount.Parameters.Add("@myDate", CType(10, Devart.Data.SQLite.SQLiteType)).Value = Now()
        ' The count must run before the delete below, otherwise it would always be 0. From here on
        ' myCCrewOnAppList holds the number of expired applicants, not the list size.
        myCCrewOnAppList = CInt(myCCount.ExecuteScalar())

        myCSQL = "DELETE FROM Crew WHERE CrewExpires < @myDate"
        ' Only the text changes; the @myDate parameter stays attached, so the delete uses the same
        ' Now() instant as the count and removes exactly the rows that were counted.
        myCCount.CommandText = myCSQL
        myCCount.ExecuteNonQuery()
        myCCount.Dispose()

        'How many crew are in the Crew table now?
        Dim myCCount2 As New Devart.Data.SQLite.SQLiteCommand("SELECT Count(CrewId) AS MyCrewCount FROM Crew", myCPlayerSQLConnection)
        myCCrewTotalList = CInt(myCCount2.ExecuteScalar())

        Dim myCCrewToAdd As Integer = 0 'Number of new crew to create
        Dim myCLoop As Integer = 0

        'Does the player have enough rep to get any pilots?
        If Company_get_rep() < 20 Then
            myCStaticSQLConnection.Close()
            myCPlayerSQLConnection.Close()
            myCPlayerSQLConnection = Nothing
            Return 0
        End If

        'If already applicants, don't add any more
        If myCCrewOnAppList = 0 And myCCrewTotalList > 5 Then
            myCCrewToAdd = 0

        ElseIf myCCrewTotalList = 0 Or myCCrewTotalList < 8 Then
            'Less than 8 crew on list. Need to pad it out.
            myCCrewToAdd = fn_getRandom(2, 12)
        Else

            'As there a list of some applicants already, then only add a small number of new crew to keep the number fairly similar
            If myCCrewOnAppList >= 8 Then
                myCCrewOnAppList = fn_getRandom(5, 15) 'Randomise the list a bit
            End If

            ' The new amount is centred on how many expired: 3 expired gives a range of -2 to 8.
            ' For 0 To n - 1 runs no times when n is 0 or less.
            Dim myCrewMin As Integer = myCCrewOnAppList - 5
            Dim myCrewMax As Integer = myCCrewOnAppList + 5
            myCCrewToAdd = fn_getRandom(myCrewMin, myCrewMax)

        End If

        Dim myCRep As Integer = Company_get_rep()

        'Need to increase the likelihood of an actual pilot application based on rep
        If myCRep < 40 Then
            ' CInt rounds halves to even, so 5 applicants at this rep become 2, and at the 1.5
            ' step below 5 become 8.
            myCCrewToAdd = CInt(myCCrewToAdd * 0.5)
        ElseIf myCRep >= 40 And myCRep < 60 Then
            myCCrewToAdd = (myCCrewToAdd * 1)
        ElseIf myCRep >= 60 And myCRep < 70 Then
            myCCrewToAdd = CInt(myCCrewToAdd * 1.5)
        ElseIf myCRep >= 70 And myCRep < 80 Then
            myCCrewToAdd = CInt(myCCrewToAdd * 2)
        ElseIf myCRep >= 80 And myCRep < 90 Then
            myCCrewToAdd = CInt(myCCrewToAdd * 2.5)
        ElseIf myCRep >= 90 Then
            myCCrewToAdd = (myCCrewToAdd * 3)

        ElseIf myCRep < 20 Then
            'Don't show any pilots
            myCCrewToAdd = 0

        End If

        'If no crew to add (e.g. because we are waiting for a good one)
        'then get out
        If myCCrewToAdd = 0 Then
            myCStaticSQLConnection.Close()
            myCPlayerSQLConnection.Close()
            myCPlayerSQLConnection = Nothing
            Return 0
        End If

        'Now we have a number of new crew to create
        Dim myCCrewName As String
        Dim myCCmd As New Devart.Data.SQLite.SQLiteCommand("", myCPlayerSQLConnection)

        For myCLoop = 0 To myCCrewToAdd - 1 Step 1

            'Create this new member off the list

            '***** NAME *****
            myCCrewName = generate_name() 'Get a name

            '***** RANK *****
            Dim myCCrewRank As Integer = 0
            ' A roll over 50 draws the rank from a range that rises with rep; otherwise any rank
            ' from 1 to 17.
            Dim myCRoll As Integer = fn_getRandom(1, 100)

            'If roll high then better chance at higher rank
            If myCRoll > 50 Then
                ' Rep is at least 20 here, so under 40 gives ranks 1 to 5 and 80 or more gives 12
                ' to 17.
                Select Case myCRep

                    Case Is < 40
                        myCCrewRank = fn_getRandom(1, 5)
                    Case Is < 60
                        myCCrewRank = fn_getRandom(5, 17)
                    Case Is < 70
                        myCCrewRank = fn_getRandom(8, 17)
                    Case Is < 80
                        myCCrewRank = fn_getRandom(10, 17)
                    Case Else
                        myCCrewRank = fn_getRandom(12, 17)

                End Select

            Else 'If roll is low then anyone goes...
                myCCrewRank = fn_getRandom(1, 17)
            End If

            '***** CREWSKILL *****
            Dim myCCrewPSkill As Single = 1 'Skills
            Dim myCCrewPDamage As Single = 0 'Damage
            Dim myCCrewPPay As Single = 1 'Pay

            'Random improvment to skill
            Dim myCRandom As Integer = fn_getRandom(1, 7)
            If myCRandom < 4 Then
                ' VB "/" is floating division, so a roll of 1 gives 0.7, 4 leaves 1.0 and 7 gives
                ' 1.3.
                myCCrewPSkill = 1 - ((4 - myCRandom) / 10)
            ElseIf myCRandom > 4 Then
                myCCrewPSkill = 1 + ((myCRandom - 4) / 10)
            End If

            'random improvement to pay
            myCRandom = fn_getRandom(1, 7)
            If myCRandom < 4 Then
                ' Same scale as skill: 1 gives 0.7 times the pay, 7 gives 1.3 times.
                myCCrewPPay = 1 - ((4 - myCRandom) / 10)
            ElseIf myCRandom > 4 Then
                myCCrewPPay = 1 + ((myCRandom - 4) / 10)
            End If

            'random increase to damage
            myCCrewPDamage = fn_getRandom(0, 80)
            ' Only rolls above 50 give any damage: 65 gives 15, 30 gives 0 after the floor below.
            myCCrewPDamage -= 50
            If myCCrewPDamage < 0 Then myCCrewPDamage = 0 'must not be < 0

            '***** REPAIR_RATE *****
            Dim myCCrewPRepair As Single
            ' A roll under 30 gives a random repair rate from 55 to 85; otherwise the rate is 70.
            If fn_getRandom(1, 50) < 30 Then
                myCCrewPRepair = fn_getRandom(55, 85)
            Else
                myCCrewPRepair = 70
            End If

            '***** MONTHLY SALARY *****
            Dim myCCrewMonthlySalary As Double = 0
            ' Worked example: rank 6 with pay factor 1.1 gives 66000 a year, the 10% spread allows
            ' 59400 to 72600, and 66000 / 12 stores 5500 a month.
            myCCrewMonthlySalary = (10000 * myCCrewRank * myCCrewPPay) 'Base value
            myCCrewMonthlySalary += fn_getRandom(-1 * myCCrewMonthlySalary * 0.1, myCCrewMonthlySalary * 0.1) '+/- 10%
            myCCrewMonthlySalary = CInt(myCCrewMonthlySalary / 12) ' yearly to per-month conversion
            myCCrewMonthlySalary = Math.Round(myCCrewMonthlySalary, 0) 'Round to nearest whole number.

            '***** EXPIRY *****
            Dim myCExpiresCorrect As Date
            ' Applicants last 48 to 240 hours plus up to an hour; the next run deletes them once
            ' this time has passed.
            myCExpiresCorrect = Now.AddHours(fn_getRandom(48, 240))
            myCExpiresCorrect = myCExpiresCorrect.AddMinutes(fn_getRandom(1, 59))

            Dim myCsqlUpdate As String

            '***** HQ *****
            Dim myCCrewHQAirportICAO As String = airport_choose_random(0) 'pick random airport

            'Insert from these details
            myCsqlUpdate = "INSERT INTO Crew (CrewName, CrewRank, CrewHours, CrewMonthlySalary, CrewDescription, CrewExpires, CrewPTime, CrewPDamage, CrewPPay, CrewPRepair, HomeAirport) VALUES (@Name, @Rank, @Hours, @Salary, @Desc, @Expires, @PTime, @PDamage, @PPay, @PRepair, @home)"
            Dim myCCmdInsert As New Devart.Data.SQLite.SQLiteCommand(myCsqlUpdate, myCPlayerSQLConnection)

            myCCmdInsert.Parameters.AddWithValue("@Name", myCCrewName)
            myCCmdInsert.Parameters.AddWithValue("@Rank", myCCrewRank)
            myCCmdInsert.Parameters.AddWithValue("@Hours", 0) 'Start with 0 hours
            myCCmdInsert.Parameters.AddWithValue("@Salary", CInt(myCCrewMonthlySalary))
            myCCmdInsert.Parameters.AddWithValue("@Desc", generate_Bio(myCCrewName, myCCrewHQAirportICAO))
            myCCmdInsert.Parameters.AddWithValue("@Expires", myCExpiresCorrect)
            myCCmdInsert.Parameters.AddWithValue("@PTime", myCCrewPSkill)
            myCCmdInsert.Parameters.AddWithValue("@PDamage", myCCrewPDamage)
            myCCmdInsert.Parameters.AddWithValue("@PPay", myCCrewPPay)
            myCCmdInsert.Parameters.AddWithValue("@PRepair", myCCrewPRepair)
            myCCmdInsert.Parameters.AddWithValue("@home", myCCrewHQAirportICAO)

            myCCmdInsert.ExecuteNonQuery()
            ' The rowid query takes no parameters, and the command is reused later with new ones.
            myCCmdInsert.Parameters.Clear()

            'return the lase inserted row (the one we are working with now)
            myCCmdInsert.CommandText = "SELECT last_insert_rowid()"
            Dim myCCrewId As Integer = CInt(myCCmdInsert.ExecuteScalar())

            'Now need to populate the pilot picture for this pilot
            ' and an aircraft skill set too...whilst we are here

            'Get a picture for this new crew member
            'We don't want the creation of 50 pilots to grind to a halt whilst doing this, so everything
            'Else will continue if we get an error here when trying to access the web site.
            Try
                NPC_Functions.do_pic_for_Crew(myCCrewId)

            Catch ex As Exception

            End Try


            'Starting aircraft PREFERENCE
            crew_generate_skills(myCCrewId, myCCrewRank)

            'Now select a random aircraft type for this trainee...
            'We need to look at what aircraft are available for use at this player's rep level

            'Maximum allowable weight for new pilot based on rank
            Dim myCCrewMaxWeight As Double = Pilot_Get_MTOW_for_Rank(myCCrewRank)

            'Find out the max aircraft they will be licensed for based on rank
            Dim myCCrewMaxNumber As Integer = 1
            Dim myCLowerRank As Integer = 1

            ' CInt rounds halves to even, so rank 1 gives 0 (floored to 1 below), rank 5 gives 2
            ' and rank 7 gives 4; the number of type ratings is then drawn between this and the
            ' full rank.
            myCLowerRank = CInt((myCCrewRank / 2))

            'In case we end up backwards!
            If myCLowerRank < 1 Then myCLowerRank = 1

            ' Rank 6 gives 3 to 6 type ratings, before the list size limits it.
            myCCrewMaxNumber = fn_getRandom(myCLowerRank, myCCrewRank) 'Random number

            'Look at all aircraft for this version that less than or equal to the crews max weight
            Dim myCNoAir As Boolean = False

            ' DISTINCT keeps each type once and RANDOM() shuffles them; the weight test is
            ' strictly below the rank's MTOW and skips types with no weight.
            Dim myCflCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT DISTINCT(AircraftType) as AircraftType FROM Aircraft WHERE AircraftMaxWeight < @weight AND AircraftMaxWeight > 0 AND AircraftFSVersion = @ver AND AircraftType IS NOT NULL ORDER BY RANDOM()", myCStaticSQLConnection)
            myCflCommand.Parameters.AddWithValue("@weight", myCCrewMaxWeight)
            myCflCommand.Parameters.AddWithValue("@ver", myFSVer)

            Dim myCflReader As Devart.Data.SQLite.SQLiteDataReader = myCflCommand.ExecuteReader
            Dim myCAircraftList As New Specialized.StringCollection

            If myCflReader.HasRows = True Then

                While myCflReader.Read
                    myCAircraftList.Add(CStr(myCflReader.Item("AircraftType")))
                End While

            Else
                myCNoAir = True
            End If

            myCflReader.Close()

            If myCNoAir Then
                'Don't add an aircraft after all.

            Else


                'Check the list for items
                'Now add an aircraft record for each item
                If myCAircraftList.Count > 0 Then

                    For myCLoop2 As Integer = 1 To myCCrewMaxNumber

                        Try

                            ' Recomputed on every pass because picked types are removed from the
                            ' list.
                            Dim myCListItems As Integer = myCAircraftList.Count - 1
                            'Pick a random aircraft type
                            Dim myCSkill As Integer = fn_getRandom(0, myCListItems)
                            Dim myCAircraftTypeName As String = myCAircraftList(myCSkill)

                            'Hours on type, so already got one?
                            myCsqlUpdate = "SELECT * FROM CrewTR WHERE CrewTRCrewId = @crewId AND CrewTRAircraftType = @type"
                            myCCmdInsert.CommandText = myCsqlUpdate
                            myCCmdInsert.Parameters.Clear()
                            myCCmdInsert.Parameters.AddWithValue("@crewId", myCCrewId)
                            myCCmdInsert.Parameters.AddWithValue("@type", myCAircraftList(myCSkill))

                            Dim myCtrReader As Devart.Data.SQLite.SQLiteDataReader = myCCmdInsert.ExecuteReader
                            Dim myCTypeFound As Boolean = False

                            If myCtrReader.HasRows Then

                                While myCtrReader.Read

                                    If Not IsDBNull(myCtrReader("CrewTRAircraftType")) Then
                                        'We got one already
                                        myCTypeFound = True

                                    End If

                                End While

                            End If

                            myCtrReader.Close()
                            myCtrReader = Nothing

                            'If they don't exist then add one
                            If Not myCTypeFound Then 'if False then just add a new one
                                'Insert crew pref for starting aircraft types
                                myCsqlUpdate = "INSERT INTO CrewTR (CrewTRCrewId, CrewTRAircraftType, CrewTRHoursOnType, CrewTRMTOW) VALUES (@crewId, @type, @hours, @MTOW)"
                                myCCmdInsert.CommandText = myCsqlUpdate
                                myCCmdInsert.Parameters.Clear()
                                myCCmdInsert.Parameters.AddWithValue("@crewId", myCCrewId)
                                myCCmdInsert.Parameters.AddWithValue("@type", myCAircraftList(myCSkill))
                                myCCmdInsert.Parameters.AddWithValue("@hours", 0)
                                myCCmdInsert.Parameters.AddWithValue("@MTOW", aircraft_get_MTOW_from_type(myCAircraftList(myCSkill)))
                                myCCmdInsert.ExecuteNonQuery()
                            Else
                                ' Aircraft type already exists
                            End If

                            'Remove the item from the list to avoid double up
                            Try
                                ' Removing the picked type means no type is drawn twice for one
                                ' crew member, so the list can run out before myCCrewMaxNumber is
                                ' reached.
                                myCAircraftList.RemoveAt(myCSkill)

                            Catch
                                Console.WriteLine("Issue removing type item for crew array")
                            End Try

                            ' Stops early when every eligible type has been given.
                            If myCAircraftList.Count = 0 Then Exit For

                        Catch ex As Exception
                        End Try

                    Next

                End If 'Check for aircraft items

            End If 'myCNoAir

            ' The insert command is created again at the top of each pass, so it is disposed here,
            ' once per crew member.
            myCCmdInsert.Dispose()

        Next

        'How many crew do we have now...?
        Dim myCCrewCount As Integer = 0
        Dim myCCountCrew As New Devart.Data.SQLite.SQLiteCommand("SELECT COUNT(CrewId) As CrewCount FROM Crew", myCPlayerSQLConnection)

        myCCrewCount = CInt(myCCountCrew.ExecuteScalar)


        myCPlayerSQLConnection.Close()
        myCPlayerSQLConnection = Nothing

        myCStaticSQLConnection.Close()
        myCStaticSQLConnection = Nothing

        ' Returns the planned count; each loop pass inserts one Crew row.
        Return myCCrewToAdd

    End Function

    ''' <summary>
    ''' Spends rank * 2 points one at a time, so rank 5 makes 10 passes; each pass re-reads the
    ''' skill row so later picks see earlier increments.
    ''' </summary>
    Function crew_generate_skills(ByVal myId As Integer, ByVal myRank As Integer) As Boolean

        'Create a new random set of skills

        Dim myPlayerConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myPlayerConnection.Open()

        Dim mySQL As String
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("", myPlayerConnection)
        mycmd.Parameters.AddWithValue("@myId", myId)

        'Based on rank, then we get a certain number of points to assign
        For myLoop As Integer = myRank * 2 To 1 Step -1

            Dim myCandidates As New Specialized.StringCollection
            Dim myCntr, myMaxCntr As Integer

            'Check whether this crew already has a row in the table?
            mySQL = "SELECT * FROM CrewSkill WHERE CrewSkillPilotId = @myId"
            mycmd.CommandText = mySQL
            mycmd.Parameters.AddWithValue("@myId", myId)
            Dim myReader As Devart.Data.SQLite.SQLiteDataReader = mycmd.ExecuteReader

            If myReader.HasRows Then

                ' Only the first CrewSkill row for this id is read.
                myReader.Read()

                'Populate the candidates list with items to be incremented
                If myReader("PSM1") < 4 Then myCandidates.Add("PSM1") 'Needs to be standardised
                If myReader("PSC1") < 4 Then myCandidates.Add("PSC1")
                If myReader("PSP1") < 4 Then myCandidates.Add("PSP1")
                If myReader("PSA1") < 4 Then myCandidates.Add("PSA1")
                If myReader("PST1") < 4 Then myCandidates.Add("PST1")

                'Next level up skills
                If myReader("PSM1") > 0 And myReader("PSM2") < 3 Then myCandidates.Add("PSM2")
                If myReader("PSC1") > 0 And myReader("PSC2") < 3 Then myCandidates.Add("PSC2")
                If myReader("PSP1") > 0 And myReader("PSP2") < 3 Then myCandidates.Add("PSP2")
                If myReader("PSA1") > 0 And myReader("PSA2") < 3 Then myCandidates.Add("PSA2")
                If myReader("PST1") > 0 And myReader("PST2") < 3 Then myCandidates.Add("PST2")

                If myReader("PSM2") > 0 And myReader("PSM3") < 3 Then myCandidates.Add("PSM3")
                If myReader("PSC2") > 0 And myReader("PSC3") < 3 Then myCandidates.Add("PSC3")
                If myReader("PSP2") > 0 And myReader("PSP3") < 3 Then myCandidates.Add("PSP3")
                If myReader("PSA2") > 0 And myReader("PSA3") < 3 Then myCandidates.Add("PSA3")
                If myReader("PST2") > 0 And myReader("PST3") < 3 Then myCandidates.Add("PST3")

                If myReader("PSC3") > 0 And myReader("PSC4") < 2 Then myCandidates.Add("PSC4")
                If myReader("PSP3") > 0 And myReader("PSP4") < 2 Then myCandidates.Add("PSP4")
                If myReader("PSA3") > 0 And myReader("PSA4") < 2 Then myCandidates.Add("PSA4")

                ' The reader is closed before the same command runs the update, as a command
                ' cannot execute again while its reader is open.
                myReader.Close()

                'Write the selected flag to the table
                Try
                    'check for this crew member already

                    If myCandidates.Count > 0 Then

                        myMaxCntr = myCandidates.Count - 1
                        myCntr = fn_getRandom(0, myMaxCntr)
                        ' A column name cannot be a parameter, so it is built from the fixed names
                        ' in the candidate list.
                        mycmd.CommandText = "UPDATE CrewSkill SET " & myCandidates(myCntr).ToString & " = (" & myCandidates(myCntr).ToString & " + 1) WHERE CrewSkillPilotId = @myId"
                        mycmd.ExecuteNonQuery()


                    End If

                Catch ex As Exception

                End Try

            Else
                'This crew member does not currently have a set of skills, so add a blank row for the record and start
                ' the process again
                myCandidates.Add("PSM1") 'Needs to be standardised
                myCandidates.Add("PSC1")
                myCandidates.Add("PSP1")
                myCandidates.Add("PSA1")
                myCandidates.Add("PST1")

                myMaxCntr = myCandidates.Count - 1
                myCntr = fn_getRandom(0, myMaxCntr)
                mycmd.CommandText = "INSERT INTO CrewSkill (CrewSkillPilotId, " & myCandidates(myCntr).ToString & ") VALUES (@myId, 1)"
                mycmd.ExecuteNonQuery()

            End If


        Next

        myPlayerConnection.Close()

        Return True

    End Function

    Function generate_Bio(ByVal name As String, ByVal loc As String) As String

        Dim gender As Integer = 1 'Assume male

        Dim myStaticConnection As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myStaticConnection.Open()
        Try

        Dim mySplit() As String
        ' The first name is everything before the first space; the bio and the gender lookup both
        ' use it.
        mySplit = Split(name, " ")

        'First name of this person
        Dim myFirst As String = Trim(mySplit(0))

        'Now try and figure out which gender this is (1=m, 2=f)
        Dim mySql As String = "SELECT Gender FROM Names WHERE First = @first"
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand(mySql, myStaticConnection)
        mycmd.Parameters.AddWithValue("@first", myFirst)
        ' ExecuteScalar gives Nothing when the first name is not in Names; IsDBNull(Nothing) is
        ' False and CInt(Nothing) is 0, so an unknown name ends up with gender 0 and keeps the
        ' male wording.
        Dim myGen As Object = mycmd.ExecuteScalar()

        If Not IsDBNull(myGen) Then
            gender = CInt(myGen)
        End If

        Dim myhe As String = "he"
        Dim mym As String = "him"
        Dim myhis As String = "his"

        Dim myHe2 As String = "He"
        Dim myM2 As String = "Him"
        Dim myHis2 As String = "His"

        ' The pronoun swap has to happen before the phrase lists are built, since they copy these
        ' strings when added.
        If gender = 2 Then
            myhe = "she"
            mym = "her"
            myhis = "her"

            myHe2 = "She"
            myM2 = "Her"
            myHis2 = "Her"
        End If

        Dim myBio As New System.Text.StringBuilder

        'Start
        myBio.Append(myFirst)

        'Select location
        Dim myCities As New List(Of String)

        myCities.Add(" was born in ")
        myCities.Add(" grew up around ")
        myCities.Add(" is from ")
        myCities.Add(" recently moved from ")
        myCities.Add(" loves to live in ")
        myCities.Add(" says that " & myhe & " is from ")
        myCities.Add(" has always maintained that " & myhe & " is from ")

        Dim myCityName As Integer = fn_getRandom(0, myCities.Count)
        myBio.Append(myCities(myCityName))

        mycmd.Parameters.Clear()

        'Location Home
        If loc <> "" Then
            ' A given airport supplies its own city; an empty code picks a random enabled airport
            ' instead.
            mycmd.CommandText = "SELECT AirportCity FROM Airport WHERE AirportICAO = @icao"
            mycmd.Parameters.AddWithValue("@icao", loc)
        Else
            mycmd.CommandText = "SELECT AirportCity FROM Airport WHERE AirportDisabled = 0 ORDER BY Random() LIMIT 1"
        End If

        myGen = mycmd.ExecuteScalar()
        ' If no airport row matches, myGen is Nothing and only the full stop is added.
        myBio.Append(myGen & ".  ")

        'Interests
        Dim myInterests As New List(Of String)
        myInterests.Add(myHis2 & " interests include ")
        myInterests.Add(myHe2 & " is partial to a bit of ")
        myInterests.Add(myHe2 & " has been involved in ")
        myInterests.Add(myHis2 & " spare time is taken up mostly by ")
        myInterests.Add(myHe2 & " is interested in ")
        myInterests.Add(myHe2 & " spends every waking minute thinking about ")

        Dim myDice As Integer = fn_getRandom(0, myInterests.Count)
        myBio.Append(myInterests(myDice))

        'Object of interest
        Dim myObject As New List(Of String)

        myObject.Add("Archery")
        myObject.Add("Fishing")
        myObject.Add("Computing")
        myObject.Add("Cooking")
        myObject.Add("Paintball")
        myObject.Add("Football")
        myObject.Add("Rugby")
        myObject.Add("Athletics")
        myObject.Add("Painting")
        myObject.Add("Sculpture")
        myObject.Add("Television")
        myObject.Add("Cinema")
        myObject.Add("Music")
        myObject.Add("Jazz")
        myObject.Add("Prog Rock")
        myObject.Add("Squash")
        myObject.Add("Tennis")
        myObject.Add("Golf")
        myObject.Add("Culture")
        myObject.Add("World Domination")

        myDice = fn_getRandom(0, myObject.Count)
        myBio.Append(myObject(myDice))

        myBio.Append(", ")

        'Secondary interest
        Dim myInterests2 As New List(Of String)
        myInterests2.Add("but also enjoys ")
        myInterests2.Add("and has been known to dabble ")
        myInterests2.Add("and has a strong affinity for ")
        myInterests2.Add("but likes nothing more than ")

        myDice = fn_getRandom(0, myInterests2.Count)
        myBio.Append(myInterests2(myDice))


        'Secondary object of interest
        Dim myObject2 As New List(Of String)
        myObject2.Add("eating out")
        myObject2.Add("socialising with friends")
        myObject2.Add("hillwalking and hiking")
        myObject2.Add("mountain biking")
        myObject2.Add("visiting new places")
        myObject2.Add("experiencing different cultures")
        myObject2.Add("meeting new people")
        myObject2.Add("helping with commmunity projects")
        myObject2.Add("pottering around in the garden")
        myObject2.Add("contemplating the universe")
        myObject2.Add("periods of quiet reflection")
        myObject2.Add("deep see Bass fishing")
        myObject2.Add("lively discussion of political issues")

        myDice = fn_getRandom(0, myObject2.Count)
        myBio.Append(myObject2(myDice) & ".  ")


        'Finish
        Return myBio.ToString
        Finally
        myStaticConnection.Close()
        End Try

    End Function

    ''' <summary>
    ''' Deletes CrewSkill rows that belong to ids older than any current crew member; any error is
    ''' ignored.
    ''' </summary>
    Function Crew_tidy_skills()

        '***********************************************************************************************
        'Purpose:   To delete old Crewskill records once the assigned pilot drops behind the max number
        '           of pilots in the Pilot table
        'Inputs:    None
        'Returns:   Nothing
        '***********************************************************************************************

        Dim myPlayerConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myPlayerConnection.Open()
        Try
            'Get the first crew member in the crew table
            Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("SELECT CrewId FROM Crew ORDER BY CrewId ASC", myPlayerConnection)

            Dim myResult As Object
            Dim myFirstInList As Integer = 0

            ' ExecuteScalar returns only the first row, which here is the lowest CrewId; on an
            ' empty Crew table it gives Nothing, CInt turns that into 0 and no skills are deleted.
            myResult = myCmd.ExecuteScalar()

            If Not IsDBNull(myResult) Then myFirstInList = CInt(myResult)

            If myFirstInList > 0 Then
                ' This removes skill rows for every id below the oldest surviving crew member, so
                ' it relies on CrewId only ever growing; skill rows for ids above it stay.
                myCmd.CommandText = "DELETE FROM CrewSkill WHERE CrewSkillPilotId < @id"
                myCmd.Parameters.AddWithValue("@id", myFirstInList)
                myCmd.ExecuteNonQuery()
            End If

        Catch
        End Try

        myPlayerConnection.Close()

    End Function

    ''' <summary>
    ''' Requests a picture for every crew member missing one, one call per row while the reader is
    ''' open.
    ''' </summary>
    Function Crew_update_pics()

        '**********************************************************************************
        'Purpose:   Adds a face pic to each crew member so that they are identifiable
        'Inputs:    None
        'Returns:   True
        '**********************************************************************************

        Dim myPlayerConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myPlayerConnection.Open()

        'Do a search for crew members without a face pic
        Dim myCmd As New Devart.Data.SQLite.SQLiteCommand("SELECT CrewId FROM Crew WHERE (CrewPic = 0 Or CrewPic IS NULL) Or (CrewBack = 0 Or CrewBack IS NULL) ORDER BY CrewId ASC", myPlayerConnection)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCmd.ExecuteReader
        Try

        If myReader.HasRows Then
            While myReader.Read

                NPC_Functions.do_pic_for_Crew(CInt(myReader.Item("CrewId")))


            End While
        End If

        Finally
        myReader.Close()

        myPlayerConnection.Close()
        End Try

        Return True

    End Function

End Module
