''' <summary>
''' Works out a fuel type for each X-Plane aircraft in the static database and writes it back to the
''' aircraft definition and to the player's fleet. XP_Check_Aircraft_FuelType opens both databases,
''' resolves each aircraft's file path and passes it to go_Fuel_Check_For_aircraft. That function
''' scans the file's "P" property lines, normalised by tidy_line, and yields 1 or 2. A result of 0
''' only comes back when the scan throws, and the caller then leaves that aircraft untouched.
''' </summary>
Module Module_XP_Functions


    ''' <summary>
    ''' Aircraft record shared with other code; the scan here fills in only FuelType and sizes
    ''' tanks.
    ''' </summary>
    Public Structure airData
        Public ID As Integer
        Public Title As String
        Public Manufacturer As String
        Public Type As String
        Public UIVar As String
        Public CruiseSpeed As Integer
        Public FlapDamageSpeed As Integer
        Public GearDamageSpeed As Integer
        Public MaxWeight As Double
        Public EmptyWeight As Double
        Public MaxPax As Integer
        Public CargoPositions As Integer
        Public TotalCargoCapacity As Double
        Public FuelStations As Integer
        Public NumEngines As Integer
        Public MaxFuelGallons As Double
        Public Range As Integer
        Public FuelBurnPerHour As Double
        Public FuelType As Integer
        Public CostNew As Double
        Public isDefault As Integer
        Public FSVersion As String
        Public isRetractable As Integer
        Public Size As String
        Public Image As Devart.Data.SQLite.SQLiteBlob
        Public isHelo As Integer
        Public filename As String
        Public Author As String
        Public tankNum As Integer
        Public tanks() As Double

    End Structure

    ''' <summary>
    ''' Returns 1 when the file marks general aviation or engine 0 is piston, and 2 for airliner,
    ''' turbine, jet, electric or rocket. The first decisive property wins.
    ''' </summary>
    Public Function go_Fuel_Check_For_aircraft(ByVal myfilename) As airData
        Dim myreturndata As New airData With {
            .tanks = New Double(8) {}
        }
        Dim linenumber As Integer
        Try


            linenumber = 0
            Dim tf = myfilename
            Dim lines() As String = IO.File.ReadAllLines(tf)

            Dim start As Integer = 0

            For linenumber = 0 To lines.Count - 1
                Dim newline As String = ""
                ' A line beginning with whitespace keeps one leading space after tidying, so
                ' linearray(0) is empty and the line is ignored.
                Dim mycleanline As String = tidy_line(lines(linenumber))
                Dim linearray() As String = Split(mycleanline, " ")
                If linearray(0) = "P" Then
                    ' A flag of "0" does not decide anything, so scanning continues to later
                    ' lines.
                    If Trim(linearray(1)) = "acf/_is_general_aviation" Then
                        If Trim(linearray(2)) = "1" Then
                            myreturndata.FuelType = 1
                            Exit For
                        End If
                    ElseIf Trim(linearray(1)) = "acf/_is_airliner" Then
                        If Trim(linearray(2)) = "1" Then
                            myreturndata.FuelType = 2
                            Exit For
                        End If
                    ElseIf Trim(linearray(1)) = "_engn/0/_type" Then
                        ' Engine types not listed leave FuelType at 0, so the scan moves on.
                        Select Case Trim(linearray(2))
                            Case "ELE"
                                myreturndata.FuelType = 2
                            Case "RCP_CRB"
                                myreturndata.FuelType = 1
                            Case "RCP_INJ"
                                myreturndata.FuelType = 1
                            Case "TRB_FRE"
                                myreturndata.FuelType = 2
                            Case "TRB_FRE_n2"
                                myreturndata.FuelType = 2
                            Case "TRB_FIX"
                                myreturndata.FuelType = 2
                            Case "TRB_FIX_n12"
                                myreturndata.FuelType = 2
                            Case "JET"
                                myreturndata.FuelType = 2
                            Case "JET_2SPOOL"
                                myreturndata.FuelType = 2
                            Case "ROC"
                                myreturndata.FuelType = 2
                        End Select


                    End If
                End If
                ' FuelType is an Integer, so Nothing compares as 0; any decided value ends the
                ' scan.
                If myreturndata.FuelType <> Nothing Then
                    Exit For
                End If

            Next

            ' A file with no decisive property defaults to 2.
            If myreturndata.FuelType = Nothing Then
                myreturndata.FuelType = 2
            End If

            Return myreturndata
        Catch
        End Try
    End Function
    ''' <summary>
    ''' Collapses whitespace so Split on a single space yields clean tokens. For example, a tab
    ''' followed by three spaces becomes four spaces, then one.
    ''' </summary>
    Public Function tidy_line(ByVal myline As String) As String
        myline = Replace(myline, vbTab, " ")
        ' Longest runs go first, so each later pass shortens what remains.
        myline = Replace(myline, "       ", " ")
        myline = Replace(myline, "      ", " ")
        myline = Replace(myline, "     ", " ")
        myline = Replace(myline, "    ", " ")
        myline = Replace(myline, "   ", " ")
        myline = Replace(myline, "  ", " ")

        Return myline
    End Function

    ''' <summary>
    ''' Returns True once every XP aircraft row has been processed; there is no declared return
    ''' type.
    ''' </summary>
    Public Function XP_Check_Aircraft_FuelType()
        Console.WriteLine("START XP FUEL CHECK")
        Dim myStaticSQLconn As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        myStaticSQLconn.Open()
        Dim myPlayerSQLconn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myPlayerSQLconn.Open()
        Dim sqlquery1 As String = "SELECT * FROM Aircraft WHERE AircraftFSVersion = 'XP'"
        Dim myAircraftDefinitionCommand As New Devart.Data.SQLite.SQLiteCommand(sqlquery1, myStaticSQLconn)
        Dim myADCMDReader As Devart.Data.SQLite.SQLiteDataReader = myAircraftDefinitionCommand.ExecuteReader
        If myADCMDReader.HasRows Then
            Do While myADCMDReader.Read
                Dim myFilename As String = myADCMDReader("AircraftFilename")
                ' Paths stored relative to the simulator folder get the install path prefixed.
                If Left(myFilename, 9) = "Aircraft\" Then
                    myFilename = myFSPath & myFilename
                End If

                Dim mydata As airData = go_Fuel_Check_For_aircraft(myFilename)
                ' Skips aircraft whose scan failed (FuelType 0).
                If mydata.FuelType > 0 Then
                    Dim myAircraft As New AirHauler2.Aircraft(CInt(myADCMDReader("AircraftId")))
                    ' The aircraft definition is saved only on change, but the Fleet update below
                    ' always runs for a valid result.
                    If mydata.FuelType <> myAircraft.FuelType Then
                        myAircraft.FuelType = mydata.FuelType
                        myAircraft.SaveFuelType()
                    End If
                    Dim sqlquery3 As String = "UPDATE Fleet SET FleetFuelType = @ft WHERE FleetAircraftId = @id"
                    Dim myUpdateCmd As New Devart.Data.SQLite.SQLiteCommand(sqlquery3, myPlayerSQLconn)
                    myUpdateCmd.Parameters.AddWithValue("@ft", mydata.FuelType)
                    myUpdateCmd.Parameters.AddWithValue("@id", myADCMDReader("AircraftId"))
                    myUpdateCmd.ExecuteNonQuery()
                End If
                Console.WriteLine(myFSPath & myADCMDReader("AircraftFilename") & " - " & mydata.FuelType)
            Loop
        End If
        myADCMDReader.Close()
        myPlayerSQLconn.Close()
        myStaticSQLconn.Close()
        Console.WriteLine("END XP FUEL CHECK")

        Return True
    End Function

End Module
