Imports Devart.Data.SQLite
Imports Devart.Common
Imports DevExpress.XtraEditors
Imports System.Threading
Imports System.Data

''' <summary>
''' Every opening path inserts a Base row in the player database, taking the airport's name,
''' location, rent and opening cost from the static Airport table.
''' </summary>
Module Module_Base_functions

    ' This module deals with base functions


    Function Base_check_base_owned(ByVal myICAO As String, Optional ByVal includeInactive As Boolean = False) As Boolean

        ' Checks against a base ICAO to see if we have that base in the Player database...

        Dim myreturn As Boolean = False ' Result of the query...
        Dim RecordCount As Integer = 0 ' Number of records returned

        ' See if that base is in the table...

        Dim connPlayer As New SQLiteConnection(myPlayerConnectionString)

        connPlayer.Open()
        ' By default only active bases count. includeInactive also counts bases still under
        ' construction.
        Dim SQL As String = "SELECT COUNT(BaseId) As NumBase FROM Base WHERE BaseInactive = 0 AND BaseICAO = @icao"
        If includeInactive Then
            SQL = "SELECT COUNT(BaseId) As NumBase FROM Base WHERE BaseICAO = @icao"
        End If

        Dim playerCommand As New SQLiteCommand(SQL, connPlayer)
        playerCommand.Parameters.AddWithValue("@icao", myICAO)
        Dim myresult = playerCommand.ExecuteScalar

        ' Read first (and only) record...

        If IsDBNull(myresult) Then
            RecordCount = 0
        Else
            RecordCount = CInt(myresult)
        End If

        ' If we have an active base by that name - bork....

        If RecordCount > 0 Then
            myreturn = True
        End If

        connPlayer.Close()

        connPlayer = Nothing

        Return myreturn

    End Function

    Function Base_Check_base_in_table(ByVal myICAO As String) As Boolean

        ' Checks base table to see if we have a base at a ICAO...

        Dim myreturn As Boolean = False ' Result of the query...
        Dim RecordCount As Integer = 0 ' Number of records returned

        ' See if that base is in the table...

        Dim connPlayer As New SQLiteConnection(myPlayerConnectionString)

        connPlayer.Open()
        ' Counts every row for the ICAO, whatever its BaseInactive value.
        Dim playerCommand As New SQLiteCommand("SELECT COUNT(BaseId) As NumBase FROM Base WHERE BaseICAO = @icao", connPlayer)
        playerCommand.Parameters.AddWithValue("@icao", myICAO)
        Dim myresult = playerCommand.ExecuteScalar

        ' Read first (and only) record...

        If IsDBNull(myresult) Then
            RecordCount = 0
        Else
            RecordCount = CInt(myresult)
        End If

        ' If we have an active base by that name - bork....

        If RecordCount > 0 Then
            myreturn = True
        End If

        connPlayer.Close()

        Return myreturn

    End Function

    Function Base_Get_Number(ByVal HideInactive As Boolean) As Integer

        ' Obvious...

        Dim mySQL As String = ""
        ' HideInactive leaves out rows with BaseInactive set, including bases still under
        ' construction.
        If HideInactive Then
            mySQL = "SELECT Count(BaseId) FROM Base WHERE BaseInactive = 0"
        Else
            mySQL = "SELECT Count(BaseId) FROM Base"
        End If

        Dim myDB As New SQLiteConnection(myPlayerConnectionString)
        myDB.Open()
        Dim myCommand As New SQLiteCommand(mySQL, myDB)

        Dim myResult As Object = myCommand.ExecuteScalar()

        myDB.Close()

        If IsDBNull(myResult) Then
            Return 0
        Else
            Return CInt(myResult)
        End If


    End Function

    Function base_get_first() As String

        ' Gets the first 3-letter ICAO base...

        Dim connPlayer As New SQLiteConnection(myPlayerConnectionString)
        connPlayer.Open()

        ' Ordering by BaseId returns the earliest inserted active base.
        Dim playerCommand As New SQLiteCommand("SELECT BaseICAO FROM Base WHERE BaseInactive = 0 ORDER BY BaseId LIMIT 1", connPlayer)

        Dim myICAO As String = CStr(playerCommand.ExecuteScalar())
        connPlayer.Close()

        Return myICAO

    End Function

    ' BASE STOCK FUNCTIONS

    Function base_get_commod_storage(ByVal myICAO) As Integer

        ' Returns the number of units of STORAGE for a base...

        Dim data As String = fn_GetDBVar("p", "Base", "BaseCommodStorage", "BaseICAO = '" & myICAO & "'")
        ' Empty text reads as zero storage.
        Dim myReturn As Integer = 0

        If IsDBNull(data) Then
            myReturn = 0
        Else
            If data = "" Then
                myReturn = 0
            Else
                myReturn = CInt(data)
            End If
        End If

        base_get_commod_storage = myReturn

    End Function

    Function base_get_avail_commod_storage(ByVal myICAO) As Integer

        ' Returns the AVAILABLE storage for commodities at a base...

        Dim storage As Integer = base_get_commod_storage(myICAO)

        ' Now query the PLayer database to see what is currently stored there...

        Dim connPlayer As New SQLiteConnection(myPlayerConnectionString)
        connPlayer.Open()

        Dim used As Integer = 0
        ' Only rows with BaseCargoJobId = 0 count as stored; cargo tied to a job is not counted
        ' against storage.
        Dim playerCommand As New SQLiteCommand("SELECT SUM(BaseCargoQuantity) FROM BaseCargo WHERE BaseCargoICAO = @icao AND BaseCargoJobId = 0", connPlayer)
        playerCommand.Parameters.AddWithValue("@icao", myICAO)

        Dim data As Object = playerCommand.ExecuteScalar
        If IsDBNull(data) Then
            used = 0
        Else
            used = CInt(data)
        End If
        connPlayer.Close()

        ' Not clamped, so this goes negative when stored cargo exceeds capacity, unlike
        ' base_get_fuel_Storage_AVAIL.
        Return storage - used

    End Function

    Function base_get_commod_used(ByVal myICAO) As Integer

        ' Returns the USED storage for commodities at a base...

        Dim storage As Integer = base_get_commod_storage(myICAO)

        ' Now query the PLayer database to see what is currently stored there...

        Dim connPlayer As New SQLiteConnection(myPlayerConnectionString)
        connPlayer.Open()

        Dim used As Integer = 0
        Dim playerCommand As New SQLiteCommand("SELECT SUM(BaseCargoQuantity) FROM BaseCargo WHERE BAseCargoICAO = @icao AND BaseCargoJobId = 0", connPlayer)
        playerCommand.Parameters.AddWithValue("@icao", myICAO)

        Dim data As Object = playerCommand.ExecuteScalar
        If IsDBNull(data) Then
            used = 0
        Else
            used = CInt(data)
        End If
        connPlayer.Close()

        Return used

    End Function

    Function base_percentage_stock(ByVal ICAO As String) As Double

        ' Gets the percentage stock storage used at a base...

        Dim storage As Double = base_get_commod_storage(ICAO)
        Dim avail As Double = base_get_avail_commod_storage(ICAO)

        Dim myReturn As Double = 0

        Dim used As Double
        ' Zero or negative storage returns 0 rather than dividing. With 5000 storage and 1250 used
        ' the result is 100 / 5000 * 1250 = 25.
        If storage = 0 Then

        ElseIf storage > 0 Then
            used = storage - avail
            Dim percent As Double = 100 / storage
            myReturn = percent * used
        End If

        Return myReturn

    End Function

    Function base_percentage_fuel(ByVal ICAO As String) As Double

        ' Gets the percentage fuel storage used at a base...

        Dim storage As Double = base_get_fuel_Storage(ICAO)
        Dim current As Double = base_get_fuel_current(ICAO, 1)
        current += base_get_fuel_current(ICAO, 2)

        Dim myreturn As Double = 0

        ' Both fuel types share one storage figure. 10000 storage holding 1500 of 100LL and 2500
        ' of JetA1 gives 40.
        If storage = 0 Then

        ElseIf storage > 0 Then
            Dim percent As Double = 100 / storage
            myreturn = percent * current
        End If


        Return myreturn

    End Function

    Function base_get_fuel_Storage(ByVal ICAO As String) As Double

        ' Returns the quantity of gal fuel a base can store...

        Dim data As String = fn_GetDBVar("p", "Base", "BaseFuelStorage", "BaseICAO = '" & ICAO & "'")

        Dim myReturn As Double = 0

        If IsDBNull(data) Then
            myReturn = 0
        Else
            If data = "" Then
                myReturn = 0
            Else
                ' CInt rounds the stored figure to whole gallons before it is returned as a
                ' Double.
                myReturn = CInt(data)
            End If
        End If

        Return myReturn

    End Function

    Function base_get_fuel_Storage_AVAIL(ByVal myICAO As String) As Double

        ' Gets the available fuel storage at a base and also subtracts any existing fuel stock...

        Dim myReturn As Double = base_get_fuel_Storage(myICAO)

        myReturn -= base_get_fuel_current(myICAO, 1)
        myReturn -= base_get_fuel_current(myICAO, 2)

        ' Stock above capacity reports 0 available rather than a negative figure.
        If myReturn < 0 Then
            myReturn = 0
        End If

        Return myReturn

    End Function

    Function base_get_fuel_current(ByVal ICAO As String, ByVal type As Integer) As Double

        ' Returns the current available gallons of a fuel type (1 = 100LL and 2 = JETA1) at a base...

        Dim fieldName As String
        ' Any type other than 1 reads the JetA1 column.
        If type = 1 Then
            fieldName = "BaseFuelCurrent_100LL"
        Else
            fieldName = "BaseFuelCurrent_JetA1"
        End If

        Dim data As String = fn_GetDBVar("p", "Base", fieldName, "BaseICAO = '" & ICAO & "'")

        Dim myReturn As Double = 0

        If IsDBNull(data) Then
            myReturn = 0
        Else
            If data = "" Then
                myReturn = 0
            Else
                myReturn = CInt(data)
            End If
        End If

        Return myReturn

    End Function

    ' NEW BUILD AND OPEN BASE FUNCTIONs

    Function base_build_new(Optional ICAO As String = "") As Boolean

        ' Create a brand new base in the Player database

        ' Can accept a blank ICAO var - if it does, the player chooses a current location...

        Dim myResult As Boolean = False 'Result of function...
        Dim myICAO As String = ""

        If ICAO = "" Then
            ' Get the ICAO for this base from the current locations...
            Dim myForm As New frmSD_CurrentLocations(False, True)
            myForm.lblTitle.Text = "You must have a pilot at an Airport to open a Base there"
            myForm.StartPosition = FormStartPosition.CenterParent
            Dim myFormResult As DialogResult = myForm.ShowDialog

            ' Closing the chooser without OK returns False with nothing written or charged.
            If myFormResult <> Windows.Forms.DialogResult.OK Then
                Return False
            End If

            myICAO = myForm.myICAO

            myForm.Dispose()
        Else
            myICAO = ICAO
        End If

        If myICAO = "" Then
            Return False
        End If

        ' Check to see if we already have a base there....

        If Base_check_base_owned(myICAO, True) = True Then
            ' Tell the player...
            MessageBox("You already have a base at " & myICAO & "!", "Base already exists!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        ' Check to see if the airport is free from humanitarian emergencys...

        If Humanitarian_Any_at_Icao(myICAO) Then
            MessageBox("You cannot open a base at " & myICAO & " as it is experiencing humanitarian issues!", "Can't open base!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        ' Get todays date - set as the opening date...

        Dim MyDay As Integer = Now.Day
        Dim MyMonth As Integer = Now.Month
        Dim myYear As Integer = Now.Year

        Dim myRent As Double = 0
        Dim myOpenCost As Double = 0
        Dim myDays As Double = 0


        ' Get and set the opening rental due on the base and rental date from the DAFIF database...

        Dim connStatic As New SQLiteConnection(myStaticConnectionString)
        connStatic.Open()
        Dim staticCommand As New SQLiteCommand("SELECT * FROM Airport WHERE AirportICAO = @icao", connStatic)
        staticCommand.Parameters.AddWithValue("@icao", myICAO)
        Dim staticReader As SQLiteDataReader = staticCommand.ExecuteReader
        staticReader.Read()

        ' CInt rounds rent and opening cost to whole units before they are shown and stored.
        ' base_open_by_ICAO reads them as Double instead.
        myRent = CInt(staticReader("AirportBaseMonthlyRental"))

        myOpenCost = CInt(staticReader("AirportBaseOpeningCost"))

        ' SET FUTURE COMPLETION DATE BASED ON NUMBER OF GATES...

        Dim numGates As Integer = CInt(staticReader("AirportGates"))
        If numGates > 50 Then
            numGates = 50
        End If
        If numGates = 0 Then
            numGates = 1
        End If
        Dim myPercent As Double = 2.4
        ' Build time is 2.4 hours per gate, with gates held to 1..50 and the result to at least 3.
        ' For example 10 gates give 24, 50 gates give 120, and 1 gate gives CInt(2.4) = 2, which
        ' is raised to 3.
        Dim days As Integer = CInt(myPercent * numGates)
        If days < 3 Then
            days = 3
        End If

        Dim MyCompleteDate As Date
        ' The value is added as hours, so a 10-gate airport finishes 24 hours after the build
        ' starts.
        MyCompleteDate = Now.AddHours(days)

        ' CONFIRMATION OF BUILD
        Dim myMessage As String = "Build a new base at " & myICAO & "?"
        myMessage &= vbCrLf & vbCrLf & "Building a base here will cost " & FormatCurrency(myOpenCost, 0) & " with a monthly rental of " & FormatCurrency(myRent, 0) & "."
        myMessage &= vbCrLf & vbCrLf & "The construction should be complete at: " & MyCompleteDate.ToString

        myMessage &= vbCrLf & vbCrLf & "Build this base?"
        Dim getResponse As DialogResult = XtraMessageBox.Show(myMessage, "Build New Base?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If getResponse <> Windows.Forms.DialogResult.Yes Then
            ' Bail out...
            staticReader.Close()
            connStatic.Close()
            Return False
        End If

        ' Check company has enough cash before opening the base...

        If Company_Can_Afford(myOpenCost) = False Then
            ' We do not have enough cash to open a base...
            MessageBox("You cannot afford to open this base!", "Not enough company cash!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            staticReader.Close()
            connStatic.Close()
            Return False
        End If

        ' If we get this far we must be good to open the base!

        Dim SQL As String = "INSERT INTO Base (BaseICAO, BaseName, BaseCity, BaseState, BaseCountry, BaseOpeningDate, BaseOpeningCost, BaseMonthlyRental, BaseNextRentDue, BaseInactive, BaseFuelStorage, BaseFuelCurrent_JetA1, BaseFuelCurrent_100LL, BaseCommodStorage, BaseStatus, BasePercentageComplete, BaseCompletionDate, BaseLastActivity)"
        SQL &= " VALUES (@myICAO, @myName, @myCity, @myState, @myCountry, @myOpenDate, @myOpenCost, @myRental, @myRentDue, 1,0,0,0,5000, @status, 0, @mydate, @myActDate)"

        Dim connPlayer As New SQLiteConnection(myPlayerConnectionString)
        connPlayer.Open()
        Dim playerCommand As New SQLiteCommand(SQL, connPlayer)
        playerCommand.Parameters.Add("@myICAO", DbType.String)
        playerCommand.Parameters.Add("@myName", DbType.String)
        playerCommand.Parameters.Add("@myCity", DbType.String)
        playerCommand.Parameters.Add("@myState", DbType.String)
        playerCommand.Parameters.Add("@myCountry", DbType.String)
        playerCommand.Parameters.Add("@myOpenDate", DbType.DateTime)
        playerCommand.Parameters.Add("@myOpenCost", DbType.Double)
        playerCommand.Parameters.Add("@myRental", DbType.Double)
        playerCommand.Parameters.Add("@myRentDue", DbType.DateTime)
        playerCommand.Parameters("@myICAO").Value = staticReader("AirportICAO")
        playerCommand.Parameters("@myName").Value = staticReader("AirportName")
        playerCommand.Parameters("@myCity").Value = staticReader("AirportCity")
        playerCommand.Parameters("@myState").Value = staticReader("AirportState")
        playerCommand.Parameters("@myCountry").Value = staticReader("AirportCountry")
        playerCommand.Parameters("@myOpenDate").Value = Now
        playerCommand.Parameters("@myOpenCost").Value = myOpenCost
        playerCommand.Parameters("@myRental").Value = myRent
        ' Rent first falls due one calendar month after opening.
        playerCommand.Parameters("@myRentDue").Value = Now.AddMonths(1)
        playerCommand.Parameters.AddWithValue("@status", "Under Construction")
        playerCommand.Parameters.AddWithValue("@mydate", MyCompleteDate)
        playerCommand.Parameters.AddWithValue("@myActDate", Now)

        ' The reader stays open until here because the parameter values above come from its
        ' current row.
        staticReader.Close()
        connStatic.Close()

        Dim RowsChanged As Integer = playerCommand.ExecuteNonQuery
        connPlayer.Close()

        If RowsChanged <> 0 Then
            ' SUCCESS!
            Company_Deduct_Cash(myOpenCost)
            ' The cost is entered as a negative amount so it books as an expense.
            finance_add_entry(myOpenCost * -1, 11, "Build Base at " & myICAO, Now, 0, False, 1)

            Fn_play_Sound("cashregister")

            XtraMessageBox.Show("Congratulations! You've started construction for your new base at " & myICAO, "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return True
        Else
            Return False
        End If

    End Function

    Function base_open_new() As Boolean

        ' Create a brand new base in the Player database

        Dim myResult As Boolean = False 'Result of function...
        Dim myICAO As String = ""

        ' Get the ICAO for this base from the current locations...
        Dim myForm As New frmSD_CurrentLocations(False, True)
        myForm.lblTitle.Text = "You must have an aircraft parked at an Airport to open a Base there"
        myForm.StartPosition = FormStartPosition.CenterParent
        Dim myFormResult As DialogResult = myForm.ShowDialog

        If myFormResult <> Windows.Forms.DialogResult.OK Then
            Return False
        End If

        myICAO = myForm.myICAO
        myForm.Dispose()

        If myICAO = "" Then
            Return False
        End If

        ' Get todays date - set as the opening date...

        Dim MyDay As Integer = Now.Day
        Dim MyMonth As Integer = Now.Month
        Dim myYear As Integer = Now.Year

        Dim myRent As Double = 0
        Dim myOpenCost As Double = 0
        Dim myDays As Double = 0


        ' Get and set the opening rental due on the base and rental date from the DAFIF database...

        Dim connStatic As New SQLiteConnection(myStaticConnectionString)
        connStatic.Open()
        Dim staticCommand As New SQLiteCommand("SELECT * FROM Airport WHERE AirportICAO = @icao", connStatic)
        staticCommand.Parameters.AddWithValue("@icao", myICAO)
        Dim staticReader As SQLiteDataReader = staticCommand.ExecuteReader
        staticReader.Read()

        myRent = CInt(staticReader("AirportBaseMonthlyRental"))

        myOpenCost = CInt(staticReader("AirportBaseOpeningCost"))

        ' CONFIRMATION OF BASE OPENING
        Dim myMessage As String = "Open a new base at " & myICAO & "?"
        myMessage &= vbCrLf & vbCrLf & "Opening a base here will cost " & FormatCurrency(myOpenCost, 0) & " with a monthly rental of " & FormatCurrency(myRent, 0) & "."
        myMessage &= vbCrLf & vbCrLf & "Open this base?"
        Dim getResponse As DialogResult = XtraMessageBox.Show(myMessage, "Open New Base?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If getResponse <> Windows.Forms.DialogResult.Yes Then
            ' Bail out...
            staticReader.Close()
            connStatic.Close()
            Return False
        End If

        ' Check company has enough cash before opening the base...

        If Company_Can_Afford(myOpenCost) = False Then
            MessageBox("You cannot afford to open this base!", "Not enough company cash!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            staticReader.Close()
            connStatic.Close()
            Return False
        End If

        Dim SQL As String = "INSERT INTO Base (BaseICAO, BaseName, BaseCity, BaseState, BaseCountry, BaseOpeningDate, BaseOpeningCost, BaseMonthlyRental, BaseNextRentDue, BaseInactive, BaseFuelStorage, BaseFuelCurrent_JetA1, BaseFuelCurrent_100LL, BaseCommodStorage, BaseStatus)"
        SQL &= " VALUES (@myICAO, @myName, @myCity, @myState, @myCountry, @myOpenDate, @myOpenCost, @myRental, @myRentDue, 0,0,0,0,5000, @status)"

        Dim connPlayer As New SQLiteConnection(myPlayerConnectionString)
        connPlayer.Open()
        Dim playerCommand As New SQLiteCommand(SQL, connPlayer)
        playerCommand.Parameters.Add("@myICAO", DbType.String)
        playerCommand.Parameters.Add("@myName", DbType.String)
        playerCommand.Parameters.Add("@myCity", DbType.String)
        playerCommand.Parameters.Add("@myState", DbType.String)
        playerCommand.Parameters.Add("@myCountry", DbType.String)
        playerCommand.Parameters.Add("@myOpenDate", DbType.DateTime)
        playerCommand.Parameters.Add("@myOpenCost", DbType.Double)
        playerCommand.Parameters.Add("@myRental", DbType.Double)
        playerCommand.Parameters.Add("@myRentDue", DbType.DateTime)
        playerCommand.Parameters("@myICAO").Value = staticReader("AirportICAO")
        playerCommand.Parameters("@myName").Value = staticReader("AirportName")
        playerCommand.Parameters("@myCity").Value = staticReader("AirportCity")
        playerCommand.Parameters("@myState").Value = staticReader("AirportState")
        playerCommand.Parameters("@myCountry").Value = staticReader("AirportCountry")
        playerCommand.Parameters("@myOpenDate").Value = Now
        playerCommand.Parameters("@myOpenCost").Value = myOpenCost
        playerCommand.Parameters("@myRental").Value = myRent
        playerCommand.Parameters("@myRentDue").Value = Now.AddMonths(1)
        playerCommand.Parameters.AddWithValue("@status", "Active")

        staticReader.Close()
        connStatic.Close()

        Dim RowsChanged As Integer = playerCommand.ExecuteNonQuery
        connPlayer.Close()

        If RowsChanged <> 0 Then
            ' SUCCESS!
            Company_Deduct_Cash(myOpenCost)
            finance_add_entry(myOpenCost * -1, 11, "Open Base at " & myICAO, Now, 0, False, 1)

            XtraMessageBox.Show("Congratulations! You've opened a base at " & myICAO, "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Generate some RANDOM jobs from this base...
            Dim CreateJobs As Integer = fn_getRandom(5, 15)
            Dim myCounter As Integer = 0
            ' 0 To CreateJobs is inclusive, so CreateJobs + 1 threads start, and nothing waits for
            ' them before returning.
            For myCounter = 0 To CreateJobs
                Dim myThread As System.Threading.Thread
                myThread = New Thread(AddressOf Base_initial_gen_async)
                myThread.Start(myICAO)
            Next

            Return True
        Else
            Return False
        End If

    End Function

    Function base_open_DIRECT() As Boolean

        ' Create a brand new base in the Player database

        Dim myResult As Boolean = False 'Result of function...
        Dim myICAO As String = ""

        ' Gets the user to chooose an airport...

        Dim airportForm As New frmSDAirportChooser(False, True, False, 0, 0, "", False)
        ' The player cannot cancel out here. Any result other than OK with a non-empty ICAO shows
        ' a warning and reopens the chooser.
        Do
            airportForm.StartPosition = FormStartPosition.CenterParent
            Dim myHsResult As System.Windows.Forms.DialogResult
            myHsResult = New System.Windows.Forms.DialogResult
            myHsResult = airportForm.ShowDialog
            If myHsResult <> Windows.Forms.DialogResult.OK Then
                XtraMessageBox.Show("You must select an airport for your  base!", "Please choose an Airport", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Continue Do
            Else : myICAO = airportForm.myICAO
                If myICAO = "" Then
                    XtraMessageBox.Show("You must select an airport for your base!", "Please choose an Airport", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Continue Do
                End If
                Exit Do
            End If
        Loop

        airportForm.Dispose()

        ' Check to see if the airport is free from humanitarian emergencys...

        If Humanitarian_Any_at_Icao(myICAO) Then
            MessageBox("You cannot open a base at " & myICAO & " as it is experiencing humanitarian issues!", "Can't open base!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If


        ' Get todays date - set as the opening date...

        Dim MyDay As Integer = Now.Day
        Dim MyMonth As Integer = Now.Month
        Dim myYear As Integer = Now.Year

        Dim myRent As Double = 0
        Dim myOpenCost As Double = 0
        Dim myDays As Double = 0


        ' Get and set the opening rental due on the base and rental date from the DAFIF database...

        Dim connStatic As New SQLiteConnection(myStaticConnectionString)
        connStatic.Open()
        Dim staticCommand As New SQLiteCommand("SELECT * FROM Airport WHERE AirportICAO = @icao", connStatic)
        staticCommand.Parameters.AddWithValue("@icao", myICAO)
        Dim staticReader As SQLiteDataReader = staticCommand.ExecuteReader
        staticReader.Read()

        myRent = CInt(staticReader("AirportBaseMonthlyRental"))

        myOpenCost = CInt(staticReader("AirportBaseOpeningCost"))

        ' CONFIRMATION OF BASE OPENING
        Dim myMessage As String = "Open a new base at " & myICAO & "?"
        myMessage &= vbCrLf & vbCrLf & "Opening a base here will cost " & FormatCurrency(myOpenCost, 0) & " with a monthly rental of " & FormatCurrency(myRent, 0) & "."
        myMessage &= vbCrLf & vbCrLf & "Open this base?"
        Dim getResponse As DialogResult = XtraMessageBox.Show(myMessage, "Open New Base?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If getResponse <> Windows.Forms.DialogResult.Yes Then
            ' Bail out...
            staticReader.Close()
            connStatic.Close()
            Return False
        End If

        ' If we get this far we must be good to open the base!

        Dim SQL As String = "INSERT INTO Base (BaseICAO, BaseName, BaseCity, BaseState, BaseCountry, BaseOpeningDate, BaseOpeningCost, BaseMonthlyRental, BaseNextRentDue, BaseInactive, BaseFuelStorage, BaseFuelCurrent_JetA1, BaseFuelCurrent_100LL, BaseCommodStorage, BaseStatus)"
        SQL &= " VALUES (@myICAO, @myName, @myCity, @myState, @myCountry, @myOpenDate, @myOpenCost, @myRental, @myRentDue, 0,0,0,0,5000, @status)"

        Dim connPlayer As New SQLiteConnection(myPlayerConnectionString)
        connPlayer.Open()
        Dim playerCommand As New SQLiteCommand(SQL, connPlayer)
        playerCommand.Parameters.Add("@myICAO", DbType.String)
        playerCommand.Parameters.Add("@myName", DbType.String)
        playerCommand.Parameters.Add("@myCity", DbType.String)
        playerCommand.Parameters.Add("@myState", DbType.String)
        playerCommand.Parameters.Add("@myCountry", DbType.String)
        playerCommand.Parameters.Add("@myOpenDate", DbType.DateTime)
        playerCommand.Parameters.Add("@myOpenCost", DbType.Double)
        playerCommand.Parameters.Add("@myRental", DbType.Double)
        playerCommand.Parameters.Add("@myRentDue", DbType.DateTime)
        playerCommand.Parameters("@myICAO").Value = staticReader("AirportICAO")
        playerCommand.Parameters("@myName").Value = staticReader("AirportName")
        playerCommand.Parameters("@myCity").Value = staticReader("AirportCity")
        playerCommand.Parameters("@myState").Value = staticReader("AirportState")
        playerCommand.Parameters("@myCountry").Value = staticReader("AirportCountry")
        playerCommand.Parameters("@myOpenDate").Value = Now
        playerCommand.Parameters("@myOpenCost").Value = myOpenCost
        playerCommand.Parameters("@myRental").Value = myRent
        playerCommand.Parameters("@myRentDue").Value = Now.AddMonths(1)
        playerCommand.Parameters.AddWithValue("@status", "Active")

        staticReader.Close()
        connStatic.Close()

        Dim RowsChanged As Integer = playerCommand.ExecuteNonQuery
        connPlayer.Close()

        If RowsChanged <> 0 Then
            ' SUCCESS!
            Company_Deduct_Cash(myOpenCost)
            finance_add_entry(myOpenCost * -1, 11, "Open Base at " & myICAO, Now, 0, False, 1)
            XtraMessageBox.Show("Congratulations! You've opened a base at " & myICAO, "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Generate some RANDOM jobs from this base...
            Dim CreateJobs As Integer = fn_getRandom(5, 15)
            Dim myCounter As Integer = 0
            For myCounter = 0 To CreateJobs
                Dim myThread As System.Threading.Thread
                myThread = New Thread(AddressOf Base_initial_gen_async)
                myThread.Start(myICAO)
            Next

            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Runs on its own thread, for the base ICAO it was started with.
    ''' </summary>
    Sub Base_initial_gen_async(ByVal icao As Object)

        ' Generates new jobs at a base asynchronously...
        NEW_generate_job_code(CStr(icao), 0, "", 0, True, 1.0F)

    End Sub

    ''' <summary>
    ''' silent defaults to True, so callers passing only an ICAO get no confirmation and no success
    ''' message.
    ''' </summary>
    Function base_open_by_ICAO(ByVal myICAO As String, Optional ByVal silent As Boolean = True, Optional ByVal isPersonal As Boolean = False, Optional ByVal bypassCost As Boolean = False) As Boolean

        ' Opens a base at a particular ICAO (usually found by logic)

        Dim myResult As Boolean = False 'Result of function...

        ' If we've not been given an ICAO to process, bail out...

        If myICAO = "" Then
            Return False
        End If

        ' Get todays date - set as the opening date...

        Dim MyDay As Integer = Now.Day
        Dim MyMonth As Integer = Now.Month
        Dim myYear As Integer = Now.Year

        Dim myRent As Double = 0
        Dim myOpenCost As Double = 0
        Dim myDays As Double = 0


        ' Get and set the opening rental due on the base and rental date from the DAFIF database...

        Dim connStatic As New SQLiteConnection(myStaticConnectionString)
        connStatic.Open()
        Dim staticCommand As New SQLiteCommand("SELECT * FROM Airport WHERE AirportICAO = @icao", connStatic)
        staticCommand.Parameters.AddWithValue("@icao", myICAO)
        Dim staticReader As SQLiteDataReader = staticCommand.ExecuteReader
        staticReader.Read()

        myRent = CDbl(staticReader("AirportBaseMonthlyRental"))

        myOpenCost = CDbl(staticReader("AirportBaseOpeningCost"))

        ' CONFIRMATION OF BASE OPENING

        If silent = False Then

            Dim myMessage As String = "Open a new base at " & myICAO & "?"
            myMessage &= vbCrLf & vbCrLf & "Opening a base here will cost " & FormatCurrency(myOpenCost, 2) & " with a monthly rental of " & FormatCurrency(myRent, 2) & "."
            myMessage &= vbCrLf & vbCrLf & "Open this base?"
            Dim getResponse As DialogResult = XtraMessageBox.Show(myMessage, "Open New Base?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If getResponse <> Windows.Forms.DialogResult.Yes Then
                ' Bail out...
                staticReader.Close()
                connStatic.Close()
                Return False
            End If
        End If

        ' On this path the cost is taken before the row is inserted. bypassCost skips charging
        ' altogether.
        If bypassCost = False Then

            ' Only the company path writes a finance entry. A personal payment comes from the
            ' player's cash with no ledger line.
            If isPersonal = True Then
                ' Personnel pay...
                If player_deduct_cash(CSng(myOpenCost)) = False Then
                    XtraMessageBox.Show("You do not have enough cash in your Personal Account to open this base!", "Not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' We do not have enough cash...
                    staticReader.Close()
                    connStatic.Close()
                    Return False
                End If
            Else
                If Company_Deduct_Cash(myOpenCost) = False Then
                    XtraMessageBox.Show("You do not have enough cash in your Company Account to open this base!", "Not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' We do not have enough cash...
                    staticReader.Close()
                    connStatic.Close()
                    Return False
                End If

                finance_add_entry(myOpenCost * -1, 11, "Open Base at " & myICAO, Now, 0, False, 1)
            End If
        Else
            ' No cost, free !
        End If

        ' If we get this far we must be good to open the base!

        Dim SQL As String = "INSERT INTO Base (BaseICAO, BaseName, BaseCity, BaseState, BaseCountry, BaseOpeningDate, BaseOpeningCost, BaseMonthlyRental, BaseNextRentDue, BaseInactive, BaseFuelStorage, BaseFuelCurrent_JetA1, BaseFuelCurrent_100LL, BaseCommodStorage, BaseStatus, BasePercentageComplete, BaseCompletionDate)"
        SQL &= " VALUES (@myICAO, @myName, @myCity, @myState, @myCountry, @myOpenDate, @myOpenCost, @myRental, @myRentDue, 0,0,0,0,5000, @status, @percentageComplete, @completionDate)"

        Dim connPlayer As New SQLiteConnection(myPlayerConnectionString)
        connPlayer.Open()
        Dim playerCommand As New SQLiteCommand(SQL, connPlayer)
        playerCommand.Parameters.Add("@myICAO", DbType.String)
        playerCommand.Parameters.Add("@myName", DbType.String)
        playerCommand.Parameters.Add("@myCity", DbType.String)
        playerCommand.Parameters.Add("@myState", DbType.String)
        playerCommand.Parameters.Add("@myCountry", DbType.String)
        playerCommand.Parameters.Add("@myOpenDate", DbType.DateTime)
        playerCommand.Parameters.Add("@myOpenCost", DbType.Double)
        playerCommand.Parameters.Add("@myRental", DbType.Double)
        playerCommand.Parameters.Add("@myRentDue", DbType.DateTime)
        playerCommand.Parameters("@myICAO").Value = staticReader("AirportICAO")
        playerCommand.Parameters("@myName").Value = staticReader("AirportName")
        playerCommand.Parameters("@myCity").Value = staticReader("AirportCity")
        playerCommand.Parameters("@myState").Value = staticReader("AirportState")
        playerCommand.Parameters("@myCountry").Value = staticReader("AirportCountry")
        playerCommand.Parameters("@myOpenDate").Value = Now
        ' Cost and rent were charged as Doubles but are stored rounded to whole units.
        playerCommand.Parameters("@myOpenCost").Value = CInt(myOpenCost)
        playerCommand.Parameters("@myRental").Value = CInt(myRent)
        playerCommand.Parameters("@myRentDue").Value = Now.AddMonths(1)
        ' Bases opened this way are active at once and 100 percent complete. No starter jobs are
        ' generated here.
        playerCommand.Parameters.AddWithValue("@status", "Active")
        playerCommand.Parameters.AddWithValue("@percentageComplete", 100)
        playerCommand.Parameters.AddWithValue("@completionDate", Now)

        playerCommand.ExecuteNonQuery()

        connPlayer.Close()

        staticReader.Close()
        connStatic.Close()

        If silent = False Then
            XtraMessageBox.Show("Congratulations! You've opened a base at " & myICAO, "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        Return True

    End Function

    ' NEW BASE CONSTRUCTION

    Function Airport_get_Size_modifier(ByVal myICAO) As Double

        ' Returns a double which is the cost modifier for airports depending on the size of the airport in question

        ' Factors used: RWY and Gates


        Dim myReturn As Double = 0

        Dim myGates As Integer = 0
        Dim myRWY As Integer = 0

        ' Modify by GATES ...
        myGates = CInt(fn_GetDBVar("s", "Airport", "AirportGates", "AirportICAO = '" & myICAO & "'"))
        myRWY = CInt(fn_GetDBVar("s", "Airport", "AirportRunways", "AirportICAO = '" & myICAO & "'"))

        ' Factors and calculations applied are found here:
        myReturn = CInt(myGates / 5) * 0.5
        myReturn += myRWY * 0.25

        Return myReturn

    End Function

    Function FormatRunway(ByVal myDes As String) As String

        ' Reformats the runway designation to the windows 360 degree equivalent

        Dim strRunway As String = ""

        ' A single-digit designation is zero-padded, and "00" becomes "36". So "9" gives "09" and
        ' "0" gives "36".
        If Len(myDes) = 1 Then
            myDes = "0" & myDes
        End If

        If myDes = "00" Then
            myDes = "36"
        End If

        strRunway = myDes

        FormatRunway = strRunway

        strRunway = strRunway

    End Function

    Function base_check_Construction() As Boolean

        ' This function tests to see if any bases are currently under construction and updates that percentage
        ' complete and completion state...

        Dim myReturn As Boolean = True '

        Dim connPlayer As New SQLiteConnection(myPlayerConnectionString)
        connPlayer.Open()
        Dim playerCommand As New SQLiteCommand("SELECT * FROM Base WHERE BaseStatus = 'Under Construction'", connPlayer)
        Dim playerReader As SQLiteDataReader = playerCommand.ExecuteReader

        ' Returns False only when no base is under construction, and True otherwise, even if none
        ' finished this time.
        If playerReader.HasRows = True Then
            Do While playerReader.Read
                If playerReader("BaseCompletionDate") < Now Then
                    ' REACHED COMPLETION DATE - BUILD COMPLETED - MARK AS ACTIVE
                    Dim [myBase] As New clsBase(CInt(playerReader("BaseId")))
                    [myBase].Inactive = False
                    [myBase].Status = "Active"
                    [myBase].Save()

                    ' Generate some RANDOM jobs from this base...

                    Dim CreateJobs As Integer = fn_getRandom(5, 15)
                    Dim myCounter As Integer = 0
                    For myCounter = 0 To CreateJobs
                        Dim myThread As System.Threading.Thread
                        myThread = New Thread(AddressOf Base_initial_gen_async)
                        myThread.Start([myBase].ICAO)
                    Next

                    ' CHECK ACHIEVEMENTS
                    Check_Achievements()

                Else

                    ' NOT FINISHED YET
                    Dim myPercentageComplete As Integer = 0

                    ' Bases inserted by base_build_new get a completion date at least three hours
                    ' after opening, so this span is not zero for them.
                    Dim CompletionDelta As Double = DateDiff(DateInterval.Minute, CDate(playerReader("BaseOpeningDate")), CDate(playerReader("BaseCompletionDate")))
                    Dim NowDelta As Double = DateDiff(DateInterval.Minute, CDate(playerReader("BaseOpeningDate")), Now)

                    ' Progress is elapsed minutes over total build minutes. A 1440-minute build
                    ' checked 360 minutes after opening gives 100 / 1440 * 360 = 25.
                    myPercentageComplete = CInt((100 / CompletionDelta) * NowDelta)

                    If myPercentageComplete < 100 Then
                        ' UPDATE - Save Data

                        Dim myBase2 As New clsBase(CInt(playerReader("BaseId")))
                        myBase2.PercentageComplete = myPercentageComplete
                        myBase2.Save()
                    Else
                        ' SWITCH TO ACTIVE
                        myPercentageComplete = 100

                        Dim [myBase] As New clsBase(CInt(playerReader("BaseId")))
                        ' Reaching 100 percent activates the base just as the completion-date
                        ' branch does, and also stores 100.
                        [myBase].Inactive = False
                        [myBase].Status = "Active"

                        [myBase].PercentageComplete = 100
                        [myBase].Save()

                        ' Generate some RANDOM jobs from this base...
                        Dim CreateJobs As Integer = fn_getRandom(5, 15)
                        Dim myCounter As Integer = 0
                        For myCounter = 0 To CreateJobs
                            Dim myThread As System.Threading.Thread
                            myThread = New Thread(AddressOf Base_initial_gen_async)
                            myThread.Start([myBase].ICAO)
                        Next
                    End If

                End If

            Loop
        Else
            myReturn = False
        End If

        playerReader.Close()
        connPlayer.Close()

        Return myReturn

    End Function

End Module
