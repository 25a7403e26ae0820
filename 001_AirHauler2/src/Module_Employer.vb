''' <summary>
''' Builds employer data in the player SQLite database and offers jobs to the player.
''' Employer_populate_types walks every Employer row and passes its id and size to
''' Employer_add_type, which draws random aircraft types from the static database.
''' Employer_Offer_Job picks the employer's lightest listed type, asks the player through a message
''' box and records an Emp row if they accept. Generate_Employment_Oppertunites tops the AvailEmp
''' table up to ten random openings, each with a rank derived from the type's MTOW. Each routine
''' opens and closes its own connections from the shared connection-string variables.
''' </summary>
Module Module_Employer

    Public Function Employer_populate_types()
        'Conn to player database
        Dim myPlayerDS As New Devart.Data.SQLite.SQLiteConnection
        myPlayerDS.ConnectionString = myPlayerConnectionString
        myPlayerDS.Open()

        Dim Select_Command As New Devart.Data.SQLite.SQLiteCommand
        Dim Select_Reader As Devart.Data.SQLite.SQLiteDataReader
        Select_Command = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Employer", myPlayerDS)
        Select_Reader = Select_Command.ExecuteReader

        ' Rows are handled as they are read, so this reader and connection stay open while each
        ' Employer_add_type call opens its own connections.
        If Select_Reader.HasRows = True Then
            Do While Select_Reader.Read()
                Employer_add_type(Select_Reader.Item("EmployerId"), Select_Reader.Item("EmployerSize"))
            Loop
        End If

        Select_Reader.Close()
        myPlayerDS.Close()

        Return True
    End Function

    Public Function Employer_add_type(myid As Integer, mySize As Integer)

        ' CInt rounds halves to even: size 1 gives 0.5 → 0, which is lifted to 1 below; size 3
        ' gives 1.5 → 2; size 5 gives 2.5 → 2. At least one draw is always made.
        Dim myEmployerSize As Integer = CInt(mySize / 2)
        If myEmployerSize = 0 Then
            myEmployerSize = 1
        End If
        Dim q As Integer = 0

        Dim myPlayerDS As New Devart.Data.SQLite.SQLiteConnection

        myPlayerDS.ConnectionString = myPlayerConnectionString
        myPlayerDS.Open()

        ' Each pass opens a fresh static-database connection and lets SQLite pick one distinct
        ' aircraft type at random.
        For q = 0 To myEmployerSize - 1
            Dim myRandomType As String = ""

            Dim myADB As New Devart.Data.SQLite.SQLiteConnection
            myADB.ConnectionString = myStaticConnectionString
            myADB.Open()
            Dim asqlc As New Devart.Data.SQLite.SQLiteCommand
            asqlc = New Devart.Data.SQLite.SQLiteCommand("SELECT Distinct(AircraftType) FROM Aircraft ORDER BY Random() LIMIT 1", myADB)
            myRandomType = asqlc.ExecuteScalar
            myADB.Close()
        Next

        myPlayerDS.Close()
        Return True
    End Function

    Public Function Employer_Offer_Job_Setup()
        ' The employer id is always 2.
        Employer_Offer_Job(2)
        Return True
    End Function

    Public Function Employer_Offer_Job(CompanyRef As Integer)
        Dim myPlayerDS As New Devart.Data.SQLite.SQLiteConnection

        myPlayerDS.ConnectionString = myPlayerConnectionString
        myPlayerDS.Open()

        'Get the smallest ammount of aircraft the employer can use if they have more than one type to choose from

        Dim SqlCommand As New Devart.Data.SQLite.SQLiteCommand
        Dim sqlReader As Devart.Data.SQLite.SQLiteDataReader
        ' The loop below reads every type row for this employer.
        SqlCommand = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM EmployerType WHERE EmployerTypeEmployer = " & CompanyRef.ToString & " ORDER BY Random()", myPlayerDS)
        sqlReader = SqlCommand.ExecuteReader

        Dim st_Type As String

        ' st_Type starts as Nothing, which VB string comparison treats as equal to "", so the
        ' first row seeds it. A later row replaces it only when the current type's MTOW is larger,
        ' which leaves the lightest type. Rows arrive in random order, so ties go to whichever
        ' came first. With no type rows, st_Type stays Nothing and the message shows an empty
        ' type.
        Do While sqlReader.Read()
            If st_Type = "" Then
                st_Type = sqlReader.Item("EmployerTypeDesc")
            Else
                If aircraft_get_MTOW_from_type(st_Type) > aircraft_get_MTOW_from_type(sqlReader.Item("EmployerTypeDesc")) Then
                    'MTOW bigger
                    st_Type = sqlReader.Item("EmployerTypeDesc")
                End If
            End If
        Loop
        sqlReader.Close()
        'Name of employer
        SqlCommand.CommandText = "SELECT * FROM Employer WHERE EmployerId = " & CompanyRef
        sqlReader = SqlCommand.ExecuteReader
        ' The first matching row is taken without checking Read's result, so the employer id must
        ' exist.
        sqlReader.Read()
        Dim st_CompanyName As String = sqlReader.Item("EmployerName")
        sqlReader.Close()

        'Show option to accept
        Dim st_msg As String = st_CompanyName & " wants to offer you a job flying their '" & st_Type & "'. Do  you Accept?"
        Dim myres As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(st_msg, "Accept Job?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If myres = Windows.Forms.DialogResult.Yes Then
            Dim st_Insert As String
            Dim sqlComm As Devart.Data.SQLite.SQLiteCommand

            ' EmpId is the literal 1 and EmpCurrent is 1. The start date is the local time at
            ' acceptance, and the home base is the fixed code "EGPD".
            st_Insert = "INSERT INTO Emp (EmpId, EmpEmployerName, EmpHomeBaseICAO, EmpCurrent, EmpStartdate, EmpCurrentType) VALUES (1,@Name,@Base,1,@Date,@Type)"
            sqlComm = New Devart.Data.SQLite.SQLiteCommand(st_Insert, myPlayerDS)
            sqlComm.Parameters.Add("@Name", Devart.Data.SQLite.SQLiteType.Text).Value = st_CompanyName
            sqlComm.Parameters.Add("@Base", Devart.Data.SQLite.SQLiteType.Text).Value = "EGPD"
            sqlComm.Parameters.Add("@Date", Devart.Data.SQLite.SQLiteType.DateTime).Value = Now
            sqlComm.Parameters.Add("@Type", Devart.Data.SQLite.SQLiteType.Text).Value = st_Type

            sqlComm.ExecuteNonQuery()

            DevExpress.XtraEditors.XtraMessageBox.Show("Welcome aboard!", "Gainfully employed!", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

        myPlayerDS.Close()

        Return True

    End Function


    Function Generate_Employment_Oppertunites()
        Dim q As Integer = 0

        Dim myPlayerDS As New Devart.Data.SQLite.SQLiteConnection

        myPlayerDS.ConnectionString = myPlayerConnectionString
        myPlayerDS.Open()

        Dim AvailCount As Integer = 0
        Dim sqlComm1 As New Devart.Data.SQLite.SQLiteCommand
        Dim sqlReader1 As Devart.Data.SQLite.SQLiteDataReader
        sqlComm1 = New Devart.Data.SQLite.SQLiteCommand("SELECT COUNT(AvailEmpId) FROM AvailEmp", myPlayerDS)
        AvailCount = sqlComm1.ExecuteScalar

        ' The current count becomes the number of openings needed to reach ten: 7 existing rows
        ' gives 3 inserts. At exactly ten the function returns False. Above ten the result is
        ' negative, the loop does not run and True is returned.
        AvailCount = 10 - AvailCount

        If AvailCount = 0 Then
            myPlayerDS.Close()
            Return False
        End If

        For q = 0 To AvailCount - 1
            Dim nextPlayerDS As New Devart.Data.SQLite.SQLiteConnection
            nextPlayerDS.ConnectionString = myPlayerConnectionString
            nextPlayerDS.Open()

            ' Each opening gets its own connection, and the shared command is pointed at it. Its
            ' reader is closed before the same command runs the scalar type query.
            sqlComm1.Connection = nextPlayerDS
            sqlComm1.CommandText = "SELECT * FROM Employer ORDER BY Random() LIMIT 1"
            sqlReader1 = sqlComm1.ExecuteReader()
            sqlReader1.Read()
            Dim e_EmpName As String = sqlReader1.Item("EmployerName")
            Dim e_EmpSize As Integer = sqlReader1.Item("EmployerSize")
            Dim e_EmpId As Integer = sqlReader1.Item("EmployerId")
            Dim e_EmpLocation As String = sqlReader1.Item("EmployerLocation")
            sqlReader1.Close()

            sqlComm1.CommandText = "SELECT EmployerTypeDesc FROM EmployerType WHERE EmployerTypeEmployer = " & e_EmpId & " ORDER BY Random() LIMIT 1"
            Dim e_EmpType As String = sqlComm1.ExecuteScalar

            ' The MTOW of one randomly chosen type for this employer sets the rank band.
            Dim e_EmpMTOW As Double = aircraft_get_MTOW_from_type(e_EmpType)

            Dim e_PosRank As Integer = 0

            ' Bands include their lower bound: an MTOW of 12000 gives rank 2, exactly 5000 gives
            ' rank 1, and anything from 2000000 up gives 8.
            If e_EmpMTOW < 5000 Then
                e_PosRank = 0
            ElseIf e_EmpMTOW >= 5000 And e_EmpMTOW < 10000 Then
                e_PosRank = 1
            ElseIf e_EmpMTOW >= 10000 And e_EmpMTOW < 25000 Then
                e_PosRank = 2
            ElseIf e_EmpMTOW >= 25000 And e_EmpMTOW < 55000 Then
                e_PosRank = 3
            ElseIf e_EmpMTOW >= 55000 And e_EmpMTOW < 100000 Then
                e_PosRank = 4
            ElseIf e_EmpMTOW >= 100000 And e_EmpMTOW < 500000 Then
                e_PosRank = 5
            ElseIf e_EmpMTOW >= 500000 And e_EmpMTOW < 1000000 Then
                e_PosRank = 6
            ElseIf e_EmpMTOW >= 1000000 And e_EmpMTOW < 2000000 Then
                e_PosRank = 7
            ElseIf e_EmpMTOW >= 2000000 Then
                e_PosRank = 8
            End If

            Dim e_Sector As Double = 2000
            ' Each opening expires fn_getRandom(7, 14) days after now, while the sector value is a
            ' fixed 2000 for every row.
            Dim e_Expiry As Date = Now.AddDays(fn_getRandom(7, 14))

            Dim st_AddEmp As String = ""

            st_AddEmp = "INSERT INTO AvailEmp (AvailEmpEmployerName, AvailEmpType, AvailEmpPosition, AvailEmpSector, AvailEmpICAO, AvailEmpExpiry, AvailEmpRankRequired) "
            st_AddEmp = st_AddEmp + " VALUES (@Name, @Type, @Position, @Sector, @ICAO, @Expiry, @Rank)"

            Dim sqlCommand As New Devart.Data.SQLite.SQLiteCommand("", nextPlayerDS)
            sqlCommand.CommandText = st_AddEmp

            sqlCommand.Parameters.Add("@Name", Devart.Data.SQLite.SQLiteType.Text).Value = e_EmpName
            sqlCommand.Parameters.Add("@Type", Devart.Data.SQLite.SQLiteType.Text).Value = e_EmpType
            ' The same rank number supplies both the position text, through Pilot_Get_Rank_Text,
            ' and the integer rank requirement.
            sqlCommand.Parameters.Add("@Position", Devart.Data.SQLite.SQLiteType.Text).Value = Pilot_Get_Rank_Text(e_PosRank)
            sqlCommand.Parameters.Add("@Sector", Devart.Data.SQLite.SQLiteType.Float).Value = e_Sector
            sqlCommand.Parameters.Add("@ICAO", Devart.Data.SQLite.SQLiteType.Text).Value = e_EmpLocation
            sqlCommand.Parameters.Add("@Expiry", Devart.Data.SQLite.SQLiteType.DateTime).Value = e_Expiry
            sqlCommand.Parameters.Add("@Rank", Devart.Data.SQLite.SQLiteType.Integer).Value = e_PosRank
            sqlCommand.ExecuteNonQuery()
            sqlCommand = Nothing


            sqlReader1 = Nothing
            nextPlayerDS.Close()

        Next
        myPlayerDS.Close()
        Return True
    End Function

End Module
