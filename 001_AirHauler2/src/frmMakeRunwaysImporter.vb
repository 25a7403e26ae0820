' Imports gate and runway records from two comma-separated files in a fixed simulator folder and
' rewrites the generated gates in an SQLite database. A button click runs process_XML, which fills
' the class-level GateData array from G5.csv and then RunwayData from R5.csv. Along the way it
' turns coded columns into readable types, designators and reciprocal numbers. It then opens a
' connection, removes every gate not flagged as manual and inserts one row per GateData element.
' The convert function turns signed decimal degrees into a degrees, minutes and seconds string and
' does not take part in the import.
Imports Devart.Data.SQLite
Imports Microsoft.VisualBasic.FileIO

Public Class frmMakeRunwaysImporter

    Structure AirportEntry
        Dim ICAO As String
        Dim Name As String
        Dim City As String
        Dim Country As String
        Dim State As String
        Dim Lat As Single
        Dim Lon As Single
        Dim RawLat As String
        Dim RawLon As String
        Dim Alt As Integer
        Dim Runways As Integer
        Dim LongestRunway_M As Double
        Dim GatesGA As Integer
        Dim Gates As Integer
        Dim HasILS As Boolean
        Dim HasLights As Boolean
        Dim OpeningCost As Double
        Dim MonthlyRental As Double
        Dim LandingFee As Double
        Dim AirportGallonJetA As Double
        Dim AirportGallon100LL As Double

    End Structure

    Structure GateEntry
        Dim AirportID As Integer
        Dim ICAO As String
        Dim Name As String
        Dim Type As String
        Dim Number As String
        Dim Lat As Double
        Dim Lon As Double
        Dim Heading As Double
        Dim RawLat As String
        Dim RawLon As String
        Dim isManual As Boolean
    End Structure

    ''' <summary>
    ''' Starts with one element; the gate loop grows it with ReDim Preserve so its length follows
    ''' the number of rows read, and the insert loop walks all of it.
    ''' </summary>
    Dim GateData(0) As GateEntry

    Structure RunwayEntry
        Dim AirportId As Integer
        Dim ICAO As String
        Dim RunwayId As Integer
        Dim RunwayRecip As Integer
        Dim RunwayDesignator As String
        Dim Length_Ft As Double
        Dim Length_M As Double
        Dim Width_Ft As Double
        Dim Width_M As Double
        Dim Heading As Integer
        Dim Surface As String
        Dim SurfaceId As Integer
        Dim ILSFreq As String
        Dim Lat As Single
        Dim Lon As Single
        Dim RawLat As String
        Dim RawLon As String
        Dim ILS As Boolean
        Dim Alt As Integer
        Dim Lights As Boolean

    End Structure

    ''' <summary>
    ''' Filled the same way as GateData, one element per non-null runway row.
    ''' </summary>
    Dim RunwayData(0) As RunwayEntry

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        process_XML()

    End Sub

    Public Sub process_XML()

        ' Both input files are expected directly in this folder; the parser constructor throws if
        ' a file is missing, before any database change.
        Dim InstallLocation As String = "C:\Program Files (x86)\Steam\steamapps\common\FSX\"

        Console.WriteLine("Import CSV: " & Now.ToLongTimeString)

        'Import file from FlightsimToolbox
        Dim infileG As New TextFieldParser(InstallLocation & "G5.csv")

        Dim fieldsG() As String

        infileG.TextFieldType = FieldType.Delimited
        infileG.SetDelimiters(",")
        Dim gCount As Integer = 0
        Dim runCount As Integer = 0

        Try
        ' Columns are read by position: 0 ICAO, 1 name, 2 number, 3 and 4 latitude and longitude,
        ' 6 heading, 7 type code; column 5 is not read. Lat, Lon and Heading are converted
        ' implicitly from text, so a non-numeric value throws and ends the import, with Finally
        ' still disposing the parser.
        While Not infileG.EndOfData
            fieldsG = infileG.ReadFields
            If fieldsG IsNot Nothing Then
                ' gCount is both the index written and, after the loop, the number of gate rows
                ' kept.
                ReDim Preserve GateData(gCount)
                With GateData(gCount)
                    .ICAO = fieldsG(0)
                    .Name = fieldsG(1)
                    .Number = fieldsG(2)
                    .Lat = fieldsG(3)
                    .Lon = fieldsG(4)
                    .Heading = fieldsG(6)
                    .Type = "Parking"

                    ' The text code is compared numerically against 0 to 11; any other value keeps
                    ' the "Parking" default set just above.
                    Select Case fieldsG(7)

                        Case 0
                            .Type = "Ramp"
                        Case 1
                            .Type = "Ramp GA"
                        Case 2
                            .Type = "Ramp GA Small"
                        Case 3
                            .Type = "Ramp GA Medium"
                        Case 4
                            .Type = "Ramp GA Large"
                        Case 5
                            .Type = "Ramp Cargo"
                        Case 6
                            .Type = "Ramp Military Cargo"
                        Case 7
                            .Type = "Ramp Military Combat"
                        Case 8
                            .Type = "Gate Small"
                        Case 9
                            .Type = "Gate Medium"
                        Case 10
                            .Type = "Gate Large"
                        Case 11
                            .Type = "Dock GA"

                    End Select


                    ' Stores the DecimalPosToDegrees output for the latitude text alongside the
                    ' numeric value, with the same call for longitude next.
                    .RawLat = DecimalPosToDegrees(fieldsG(3), enumLongLat.Latitude, enumReturnformat.NMEA, 10)
                    .RawLon = DecimalPosToDegrees(fieldsG(4), enumLongLat.Longitude, enumReturnformat.NMEA, 10)
                End With

                gCount += 1
            End If

        End While

        Finally
        infileG.Dispose()
        End Try

        Dim infileR As New TextFieldParser(InstallLocation & "R5.csv")
        Dim fieldsR() As String
        infileR.TextFieldType = FieldType.Delimited
        infileR.SetDelimiters(",")
        ' gCount is reset here, but the runway loop counts with runCount.
        gCount = 0

        Try
        While Not infileR.EndOfData
            fieldsR = infileR.ReadFields
            If fieldsR IsNot Nothing Then
                ReDim Preserve RunwayData(runCount)
                With RunwayData(runCount)

                    Dim tmpS As String
                    .ICAO = fieldsR(0)
                    'River Hill Fix
                    If CInt(Strings.Left(fieldsR(1), 3)) > 36 Then
                        ' The first three characters of column 1, read as a number above 36, are
                        ' mapped through this fixed table, for example 38 becomes 9 and 50 becomes
                        ' 90; numbers up to 36 are kept as read.
                        Select Case CInt(Strings.Left(fieldsR(1), 3))

                            Case 37
                                .RunwayId = 0
                            Case 38
                                .RunwayId = 9
                            Case 39
                                .RunwayId = 315
                            Case 40
                                .RunwayId = 225
                            Case 41
                                .RunwayId = 180
                            Case 42
                                .RunwayId = 270
                            Case 43
                                .RunwayId = 135
                            Case 44
                                .RunwayId = 45
                            Case 45
                                .RunwayId = 0
                            Case 46
                                .RunwayId = 270
                            Case 47
                                .RunwayId = 315
                            Case 48
                                .RunwayId = 225
                            Case 49
                                .RunwayId = 180
                            Case 50
                                .RunwayId = 90
                            Case 51
                                .RunwayId = 135
                            Case 52
                                .RunwayId = 45

                        End Select

                    Else

                        .RunwayId = Strings.Left(fieldsR(1), 3)
                    End If


                    ' The last character selects the designator: a field of "0271" gives RunwayId
                    ' 27 and "L", while "0" or an unlisted character leaves RunwayDesignator
                    ' unset.
                    tmpS = Strings.Right(fieldsR(1), 1)

                    Select Case tmpS

                        Case "0"
                        Case "1"
                            .RunwayDesignator = "L"
                        Case "2"
                            .RunwayDesignator = "R"
                        Case "3"
                            .RunwayDesignator = "C"
                        Case "4"
                            .RunwayDesignator = "W"
                    End Select



                    ' The reciprocal is 18 away: 27 gives 9, 9 gives 27, and 18 gives 36.
                    If .RunwayId > 18 Then
                        .RunwayRecip = .RunwayId - 18
                    ElseIf .RunwayId <= 18 Then
                        .RunwayRecip = .RunwayId + 18
                    End If
                    .Lat = fieldsR(2)
                    .Lon = fieldsR(3)
                    .Alt = fieldsR(4)
                    .Heading = fieldsR(5)
                    ' Lengths and widths arrive in feet; metres are feet times 0.3048, rounded
                    ' with Math.Round's default to-even rule, so 5000 ft gives 1524 m.
                    .Length_Ft = Math.Round(CDbl(fieldsR(6)))
                    .Length_M = Math.Round(fieldsR(6) * 0.3048)
                    .Width_Ft = Math.Round(CDbl(fieldsR(7)))
                    .Width_M = Math.Round(fieldsR(7) * 0.3048)

                End With
                runCount += 1
            End If


        End While

        Finally
        infileR.Dispose()
        End Try

        Console.WriteLine("Write Data: " & Now.ToLongTimeString)
        Dim objConnection5 As New SQLiteConnection(myStaticConnectionString)
        objConnection5.Open()


        ' Rows with GateIsManual 0 or NULL are removed so repeated imports do not pile up, while
        ' manually entered gates survive; new rows are written with GateIsManual 0 so the next run
        ' replaces them again.
        Dim sqlCommand6 As New SQLiteCommand("DELETE FROM Gate WHERE (GateIsManual = 0 OR GateIsManual IS NULL)", objConnection5)
        sqlCommand6.ExecuteNonQuery()
        sqlCommand6.CommandText = "INSERT INTO Gate (GateICAO, GateType, GateNumber, GateLat, GateLon, GateHeading, GateRawLat, GateRawLon, GateIsManual) VALUES (@icao, @gateType, @number, @lat, @lon, @heading, @rawLat, @rawLon, 0)"


        gCount = 0

        ' One command is reused; parameters are cleared each pass so each row binds only its own
        ' eight values. Name and AirportID are not written.
        For gCount = 0 To GateData.Length - 1
            sqlCommand6.Parameters.Clear()
            sqlCommand6.Parameters.AddWithValue("@icao", GateData(gCount).ICAO)
            sqlCommand6.Parameters.AddWithValue("@gateType", GateData(gCount).Type)
            sqlCommand6.Parameters.AddWithValue("@number", GateData(gCount).Number)
            sqlCommand6.Parameters.AddWithValue("@lat", GateData(gCount).Lat)
            sqlCommand6.Parameters.AddWithValue("@lon", GateData(gCount).Lon)
            sqlCommand6.Parameters.AddWithValue("@heading", GateData(gCount).Heading)
            sqlCommand6.Parameters.AddWithValue("@rawLat", GateData(gCount).RawLat)
            sqlCommand6.Parameters.AddWithValue("@rawLon", GateData(gCount).RawLon)
            sqlCommand6.ExecuteNonQuery()
        Next

        objConnection5.Close()
        Console.WriteLine("Finished: " & Now.ToLongTimeString)

    End Sub


    ''' <summary>
    ''' Empty handler; the import only runs from the button.
    ''' </summary>
    Private Sub frmMakeRunwaysImporter_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Returns a sign, then two-digit degrees, minutes and seconds; for -12.5 with 2 decimals,
    ''' seconds are 45000, minutes 750, deg 30 and iDegrees 12, giving "-12°30'00.00''".
    ''' </summary>
    Public Function convert(ByVal decimalDegrees As Double, ByVal decimals As Integer) As String
        Dim bSign As Boolean = False
        Dim strSign As String = "+"
        If decimalDegrees < 0 Then
            bSign = True
            strSign = "-"
        End If
        'Convert decimal degrees to total seconds and round
        Dim iSeconds As Decimal = Math.Abs(decimalDegrees * 3600)
        ' Total seconds are rounded to dp places, clamped to 0 to 9, with midpoints going to the
        ' even digit; a carry into the next minute or degree is then absorbed by the divisions
        ' below.
        Dim dp As Integer = Math.Max(0, Math.Min(decimals, 9)) 'range of dp is 0-9
        Dim td As Decimal = Decimal.Round(iSeconds, dp, MidpointRounding.ToEven)
        ' A value that rounds to zero seconds gets no sign rather than "+" or "-".
        If td = 0 Then strSign = "" 'set sign to be blank for zero values

        'Calculate the total minutes
        Dim iMinutes As Integer = CInt(Math.Floor(td / 60))

        'Calculate the remaining seconds
        Dim sec As Decimal = td - (60 * iMinutes)

        'Calculate the minutes and degrees
        Dim deg As Integer = iMinutes Mod 60
        ' In this function deg holds the minutes left after whole degrees, and iDegrees holds the
        ' whole degrees.
        Dim iDegrees As Integer = iMinutes \ 60

        'Build cleared seconds string with leading zeros and with specified dec places for seconds
        Dim strSecondsFormat As String = "00." & New String("0", decimals)
        ' With zero decimals the seconds have no decimal point; otherwise the format pads seconds
        ' to two integer digits plus the requested number of decimal places.
        If decimals = 0 Then strSecondsFormat = "00"
        Dim strRemainingSeconds As String = sec.ToString(strSecondsFormat)

        'Finally build the result string
        Return strSign & iDegrees.ToString("00") & "°" & deg.ToString("00") & "'" & strRemainingSeconds & "''"

    End Function
End Class
