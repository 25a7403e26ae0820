' Represents one cargo job row in the player's SQLite CargoJobs table, and lets the job be loaded
' by id, inserted and marked in progress, updated with status and delivered quantity, cancelled,
' deleted, or finished by road transport. Every method opens its own connection from
' myPlayerConnectionString and closes it before returning, so an instance holds no connection
' between calls. _ID is the key each method uses: a job built with the empty constructor has _ID 0
' until AddInProgress inserts it and reads back the generated row id. Cancel and Overland also
' change the FleetCargo, BaseCargo and Overland tables and show dialogs to the player before they
' write anything.
Imports System.Data.SqlClient
Imports Devart.Data.SQLite
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting.Native.ExportOptionsPropertiesNames
Imports DevExpress.XtraWizard.ViewInfo

Public Class CargoJob
    Private _ID As Integer
    Private _ToICAO As String
    Private _FromICAO As String
    Private _ToCity As String
    Private _FromCity As String
    Private _Distance As Double
    Private _CargoType As Integer
    Private _CargoDesc As String
    Private _TASRequired As Double
    Private _WeightLBS As Double
    Private _Fee As Double
    Private _Expiry As Date
    Private _TimeAllowed As Integer
    Private _InProgress As Boolean
    Private _IsAI As Boolean
    Private _StartLat As Double
    Private _StartLon As Double
    Private _EndLat As Double
    Private _EndLon As Double
    Private _Completed As Boolean
    Private _CompletedBy As String
    Private _Delivered As Double
    Private _Condition As Integer
    Private _FeePaid As Double
    Private _CompletedAt As Date
    Private _SuggestedAC As String
    Private _Status As Integer
    Private _Fragile As String
    Private _WrongDelivery As String
    Private _CurrentPilot As Integer
    Private _AntiMeridian As String
    Private _OriginalFee As Double
    Private _IsPersonal As String
    Private _UD1 As String
    Private _UD2 As String
    Private _UD3 As Integer
    Private _UD4 As Integer
    Private _UD5 As String

    ''' <summary>
    ''' Leaves every field at its default, including _ID 0, which AddInProgress reads as a job that
    ''' is not yet stored.
    ''' </summary>
    Sub New()

    End Sub

    ''' <summary>
    ''' Fills the fields from the row with this JobId. If there is no such row, every field keeps
    ''' its default and _ID stays 0, so a later AddInProgress would insert a new row.
    ''' </summary>
    Sub New(ByVal jobID As Integer)
        Dim myDBConnection As SQLiteConnection = New SQLiteConnection(myPlayerConnectionString)
        myDBConnection.Open()

        ' jobID is an Integer, so the concatenation adds only digits and an optional minus sign to
        ' the query.
        Dim readerCommand As SQLiteCommand = New SQLiteCommand("SELECT * FROM CargoJobs WHERE JobId = " & jobID.ToString, myDBConnection)
        Dim readerJob As SQLiteDataReader = readerCommand.ExecuteReader()

        ' Only the first returned row is read.
        If readerJob.HasRows Then
            readerJob.Read()
            _ID = readerJob("JobId")

            ' Columns read here without an IsDBNull check must be non-null in the table, because a
            ' DBNull value cannot be converted to these field types and the assignment would
            ' throw.
            _ToICAO = readerJob("JobToICAO")
            _FromICAO = readerJob("JobFromICAO")
            If Not IsDBNull(readerJob("JobToCity")) Then _ToCity = readerJob("JobToCity")
            If Not IsDBNull(readerJob("JobFromCity")) Then _FromCity = readerJob("JobFromCity")
            _Distance = readerJob("JobDistance")
            _CargoType = readerJob("JobCargo")
            _CargoDesc = readerJob("JobCargoDesc")
            If Not IsDBNull(readerJob("JobTASRequired")) Then _TASRequired = readerJob("JobTASRequired")
            _WeightLBS = readerJob("JobWeightLBS")
            _Fee = readerJob("JobFee")
            _Expiry = readerJob("JobExpiry")
            If Not IsDBNull(readerJob("JobTime")) Then _TimeAllowed = readerJob("JobTime")
            ' The stored integer flags convert to Boolean, so 0 gives False and any other number
            ' gives True.
            _InProgress = readerJob("JobInProgress")
            _IsAI = readerJob("JobIsAI")
            _StartLat = readerJob("JobStartLat")
            _StartLon = readerJob("JobStartLon")
            _EndLat = readerJob("JobEndLat")
            _EndLon = readerJob("JobEndLon")
            _Completed = readerJob("JobCompleted")
            If Not IsDBNull(readerJob("JobCompletedBy")) Then _CompletedBy = readerJob("JobCompletedBy")
            _Delivered = readerJob("JobDelivered")
            _Condition = readerJob("JobCondition")
            _FeePaid = readerJob("JobFeePaid")
            If Not IsDBNull(readerJob("JobCompletedAt")) Then _CompletedAt = readerJob("JobCompletedAt")
            _SuggestedAC = readerJob("JobSuggestedAC")
            ' Assigned through the Status property rather than the field, so the value is turned
            ' into text and then back into the Integer field.
            If Not IsDBNull(readerJob("JobStatus")) Then Status = readerJob("JobStatus")
            _Fragile = readerJob("JobFragile")
            _WrongDelivery = readerJob("JobWrongDelivery")
            If Not IsDBNull(readerJob("JobCurrentPilot")) Then _CurrentPilot = readerJob("JobCurrentPilot")
            _AntiMeridian = readerJob("JobIsAntiMeridian")
            _OriginalFee = readerJob("JobOriginalFee")
            If Not IsDBNull(readerJob("JobUD1")) Then _UD1 = readerJob("JobUD1")
            If Not IsDBNull(readerJob("JobUD2")) Then _UD2 = readerJob("JobUD2")
            If Not IsDBNull(readerJob("JobUD3")) Then _UD3 = readerJob("JobUD3")
            If Not IsDBNull(readerJob("JobUD4")) Then _UD4 = readerJob("JobUD4")
            If Not IsDBNull(readerJob("JobUD5")) Then _UD5 = readerJob("JobUD5")

        End If

        readerJob.Close()
        myDBConnection.Close()
        myDBConnection = Nothing
    End Sub
    ''' <summary>
    ''' Every property follows this pattern: the setter returns early when the value is unchanged
    ''' and otherwise stores it. No event is raised, so the result is the same as a plain
    ''' assignment.
    ''' </summary>
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If Me._ID = value Then Exit Property
            Me._ID = value
        End Set
    End Property
    ''' <summary>
    ''' VB string "=" treats Nothing and "" as equal, so setting "" on a string property whose field
    ''' is Nothing leaves it as Nothing. The same holds for every String property here.
    ''' </summary>
    Public Property ToICAO As String
        Get
            Return Me._ToICAO
        End Get
        Set(ByVal value As String)
            If Me._ToICAO = value Then Exit Property
            Me._ToICAO = value
        End Set
    End Property
    Public Property FromICAO As String
        Get
            Return Me._FromICAO
        End Get
        Set(ByVal value As String)
            If Me._FromICAO = value Then Exit Property
            Me._FromICAO = value
        End Set
    End Property
    Public Property ToCity As String
        Get
            Return Me._ToCity
        End Get
        Set(ByVal value As String)
            If Me._ToCity = value Then Exit Property
            Me._ToCity = value
        End Set
    End Property
    Public Property FromCity As String
        Get
            Return Me._FromCity
        End Get
        Set(ByVal value As String)
            If Me._FromCity = value Then Exit Property
            Me._FromCity = value
        End Set
    End Property
    Public Property Distance As Double
        Get
            Return Me._Distance
        End Get
        Set(ByVal value As Double)
            If Me._Distance = value Then Exit Property
            Me._Distance = value
        End Set
    End Property
    Public Property CargoType As Integer
        Get
            Return Me._CargoType
        End Get
        Set(ByVal value As Integer)
            If Me._CargoType = value Then Exit Property
            Me._CargoType = value
        End Set
    End Property
    Public Property CargoDesc As String
        Get
            Return Me._CargoDesc
        End Get
        Set(ByVal value As String)
            If Me._CargoDesc = value Then Exit Property
            Me._CargoDesc = value
        End Set
    End Property
    Public Property TASRequired As Double
        Get
            Return Me._TASRequired
        End Get
        Set(ByVal value As Double)
            If Me._TASRequired = value Then Exit Property
            Me._TASRequired = value
        End Set
    End Property
    Public Property WeightLBS As Double
        Get
            Return Me._WeightLBS
        End Get
        Set(ByVal value As Double)
            If Me._WeightLBS = value Then Exit Property
            Me._WeightLBS = value
        End Set
    End Property
    Public Property Fee As Double
        Get
            Return Me._Fee
        End Get
        Set(ByVal value As Double)
            If Me._Fee = value Then Exit Property
            Me._Fee = value
        End Set
    End Property
    Public Property Expiry As Date
        Get
            Return Me._Expiry
        End Get
        Set(ByVal value As Date)
            If Me._Expiry = value Then Exit Property
            Me._Expiry = value
        End Set
    End Property
    Public Property TimeAllowed As Integer
        Get
            Return Me._TimeAllowed
        End Get
        Set(ByVal value As Integer)
            If Me._TimeAllowed = value Then Exit Property
            Me._TimeAllowed = value
        End Set
    End Property
    ''' <summary>
    ''' Exposed as String but stored as Boolean. The getter returns "True" or "False", and the
    ''' setter accepts those words or numeric text. Any other text fails to convert and throws. IsAI
    ''' and Completed behave the same way.
    ''' </summary>
    Public Property InProgress As String
        Get
            Return Me._InProgress
        End Get
        Set(ByVal value As String)
            If Me._InProgress = value Then Exit Property
            Me._InProgress = value
        End Set
    End Property
    Public Property IsAI As String
        Get
            Return Me._IsAI
        End Get
        Set(ByVal value As String)
            If Me._IsAI = value Then Exit Property
            Me._IsAI = value
        End Set
    End Property
    Public Property StartLat As Double
        Get
            Return Me._StartLat
        End Get
        Set(ByVal value As Double)
            If Me._StartLat = value Then Exit Property
            Me._StartLat = value
        End Set
    End Property
    Public Property StartLon As Double
        Get
            Return Me._StartLon
        End Get
        Set(ByVal value As Double)
            If Me._StartLon = value Then Exit Property
            Me._StartLon = value
        End Set
    End Property
    Public Property EndLat As Double
        Get
            Return Me._EndLat
        End Get
        Set(ByVal value As Double)
            If Me._EndLat = value Then Exit Property
            Me._EndLat = value
        End Set
    End Property
    Public Property EndLon As Double
        Get
            Return Me._EndLon
        End Get
        Set(ByVal value As Double)
            If Me._EndLon = value Then Exit Property
            Me._EndLon = value
        End Set
    End Property
    Public Property Completed As String
        Get
            Return Me._Completed
        End Get
        Set(ByVal value As String)
            If Me._Completed = value Then Exit Property
            Me._Completed = value
        End Set
    End Property
    Public Property CompletedBy As String
        Get
            Return Me._CompletedBy
        End Get
        Set(ByVal value As String)
            If Me._CompletedBy = value Then Exit Property
            Me._CompletedBy = value
        End Set
    End Property
    Public Property Delivered As Double
        Get
            Return Me._Delivered
        End Get
        Set(ByVal value As Double)
            If Me._Delivered = value Then Exit Property
            Me._Delivered = value
        End Set
    End Property
    Public Property Condition As Integer
        Get
            Return Me._Condition
        End Get
        Set(ByVal value As Integer)
            If Me._Condition = value Then Exit Property
            Me._Condition = value
        End Set
    End Property
    Public Property FeePaid As Double
        Get
            Return Me._FeePaid
        End Get
        Set(ByVal value As Double)
            If Me._FeePaid = value Then Exit Property
            Me._FeePaid = value
        End Set
    End Property
    Public Property CompletedAt As Date
        Get
            Return Me._CompletedAt
        End Get
        Set(ByVal value As Date)
            If Me._CompletedAt = value Then Exit Property
            Me._CompletedAt = value
        End Set
    End Property
    Public Property SuggestedAC As String
        Get
            Return Me._SuggestedAC
        End Get
        Set(ByVal value As String)
            If Me._SuggestedAC = value Then Exit Property
            Me._SuggestedAC = value
        End Set
    End Property
    ''' <summary>
    ''' Exposed as String but stored as Integer, so the text assigned must convert to a whole
    ''' number. For example "3" stores 3, and the getter returns "3".
    ''' </summary>
    Public Property Status As String
        Get
            Return Me._Status
        End Get
        Set(ByVal value As String)
            If Me._Status = value Then Exit Property
            Me._Status = value
        End Set
    End Property
    Public Property Fragile As String
        Get
            Return Me._Fragile
        End Get
        Set(ByVal value As String)
            If Me._Fragile = value Then Exit Property
            Me._Fragile = value
        End Set
    End Property
    Public Property WrongDelivery As String
        Get
            Return Me._WrongDelivery
        End Get
        Set(ByVal value As String)
            If Me._WrongDelivery = value Then Exit Property
            Me._WrongDelivery = value
        End Set
    End Property
    Public Property CurrentPilot As Integer
        Get
            Return Me._CurrentPilot
        End Get
        Set(ByVal value As Integer)
            If Me._CurrentPilot = value Then Exit Property
            Me._CurrentPilot = value
        End Set
    End Property
    Public Property AntiMeridian As String
        Get
            Return Me._AntiMeridian
        End Get
        Set(ByVal value As String)
            If Me._AntiMeridian = value Then Exit Property
            Me._AntiMeridian = value
        End Set
    End Property
    Public Property OriginalFee As Double
        Get
            Return Me._OriginalFee
        End Get
        Set(ByVal value As Double)
            If Me._OriginalFee = value Then Exit Property
            Me._OriginalFee = value
        End Set
    End Property
    Public Property IsPersonal As String
        Get
            Return Me._IsPersonal
        End Get
        Set(ByVal value As String)
            If Me._IsPersonal = value Then Exit Property
            Me._IsPersonal = value
        End Set
    End Property
    Public Property UD1 As String
        Get
            Return Me._UD1
        End Get
        Set(ByVal value As String)
            If Me._UD1 = value Then Exit Property
            Me._UD1 = value
        End Set
    End Property
    Public Property UD2 As String
        Get
            Return Me._UD2
        End Get
        Set(ByVal value As String)
            If Me._UD2 = value Then Exit Property
            Me._UD2 = value
        End Set
    End Property
    Public Property UD3 As Integer
        Get
            Return Me._UD3
        End Get
        Set(ByVal value As Integer)
            If Me._UD3 = value Then Exit Property
            Me._UD3 = value
        End Set
    End Property
    Public Property UD4 As Integer
        Get
            Return Me._UD4
        End Get
        Set(ByVal value As Integer)
            If Me._UD4 = value Then Exit Property
            Me._UD4 = value
        End Set
    End Property
    Public Property UD5 As String
        Get
            Return Me._UD5
        End Get
        Set(ByVal value As String)
            If Me._UD5 = value Then Exit Property
            Me._UD5 = value
        End Set
    End Property

    ''' <summary>
    ''' When _ID is 0, inserts the job with fixed starting values (nothing delivered, condition 100,
    ''' nothing paid, empty suggested aircraft) and copies the new row id into _ID. In every case it
    ''' then sets JobInProgress to 1 for that id. It has no As clause, so the result is an Object,
    ''' and that Object is always True.
    ''' </summary>
    Public Function AddInProgress()
        '===================================================
        'Name: CargoJob_Add_InProgress
        'Purpose: Add the current cargo job (the Me instance) to the DB as In Progress (if it is not added already)
        'Date Modified: 31-Jul-2018
        '===================================================
        Dim myDBConnection As SQLiteConnection = New SQLiteConnection(myPlayerConnectionString)
        myDBConnection.Open()

        Dim insertCommand As SQLiteCommand = New SQLiteCommand("", myDBConnection)
        Dim SQL As String = ""

        ' With a nonzero _ID the SQL stays empty. The parameters below are still bound, but
        ' nothing runs until the UPDATE.
        If _ID = 0 Then

            'Add the job to the database
            SQL = "INSERT INTO CargoJobs (JobToICAO, JobToCity, JobFromICAO, JobFromCity, JobDistance, JobCargo, JobCargoDesc, JobWeightLBS, JobFee, JobExpiry, JobInProgress, JobIsAI, JobStartLat, JobStartLon, JobEndLat, JobEndLon, JobCompleted, JobDelivered, JobCondition, JobWrongDelivery, JobFeePaid, JobSuggestedAC, JobFragile, JobIsAntiMeridian, JobOriginalFee, JobUD5, JobInProgress)"
            SQL &= " VALUES (@toICAO,@toCity,@fromICAO,@fromCity,@distance,@cargo,@cargoDesc,@weight,@fee,@expiry,0,0,@startLat,@startLon,@endLat,@endLon,0,0,100,0,0,@aircraftDesc,@fragile,@meridian,@originalFee, @UD5, 1)"
        End If


        insertCommand.CommandText = SQL
        insertCommand.Parameters.Add("@toICAO", SQLiteType.Text).Value = _ToICAO
        insertCommand.Parameters.Add("@toCity", SQLiteType.Text).Value = _ToCity
        insertCommand.Parameters.Add("@fromICAO", SQLiteType.Text).Value = _FromICAO
        insertCommand.Parameters.Add("@fromCity", SQLiteType.Text).Value = _FromCity
        insertCommand.Parameters.Add("@distance", SQLiteType.Double).Value = _Distance
        insertCommand.Parameters.Add("@cargo", SQLiteType.Int32).Value = _CargoType
        insertCommand.Parameters.Add("@cargoDesc", SQLiteType.Text).Value = _CargoDesc
        insertCommand.Parameters.Add("@weight", SQLiteType.Double).Value = _WeightLBS
        ' CInt rounds to the nearest whole number, with halves going to the even neighbour: 1234.5
        ' gives 1234 and 1235.5 gives 1236. The same conversion feeds @originalFee, so both
        ' columns start equal while _Fee itself stays unrounded.
        insertCommand.Parameters.Add("@fee", SQLiteType.Double).Value = CInt(_Fee)
        insertCommand.Parameters.Add("@expiry", SQLiteType.DateTime).Value = _Expiry
        insertCommand.Parameters.AddWithValue("@UD5", _UD5)
        insertCommand.Parameters.Add("@aircraftDesc", SQLiteType.Text).Value = ""
        ' The fragile flag is derived from the cargo type through commod_is_fragile, not taken
        ' from the _Fragile field.
        insertCommand.Parameters.Add("@fragile", DbType.Boolean).Value = commod_is_fragile(_CargoType) ' True is 1 in DB
        insertCommand.Parameters.Add("@meridian", DbType.Boolean).Value = False ' True is 1 in DB
        insertCommand.Parameters.Add("@originalFee", SQLiteType.Double).Value = CInt(_Fee)
        ' The stored coordinates come from Airport_Get_lat and Airport_Get_Lon for the two codes,
        ' not from _StartLat and the other coordinate fields, which this method leaves unchanged.
        insertCommand.Parameters.Add("@startLat", SQLiteType.Double).Value = Airport_Get_lat(_FromICAO)
        insertCommand.Parameters.Add("@startLon", SQLiteType.Double).Value = Airport_Get_Lon(_FromICAO)
        insertCommand.Parameters.Add("@endLat", SQLiteType.Double).Value = Airport_Get_lat(_ToICAO)
        insertCommand.Parameters.Add("@endLon", SQLiteType.Double).Value = Airport_Get_Lon(_ToICAO)

        If _ID = 0 Then insertCommand.ExecuteNonQuery()

        'Get the ID
        If _ID = 0 Then
            ' last_insert_rowid() reports the last insert on the current connection, so it must
            ' run on this command's connection after the INSERT and before the connection closes.
            insertCommand.CommandText = "SELECT last_insert_rowid()"
            _ID = CInt(insertCommand.ExecuteScalar())
        End If

        'Set it as in progress
        insertCommand.Parameters.Clear()
        ' The parameters are cleared first because this statement puts the id in as literal digits
        ' and needs none of the insert's bindings.
        insertCommand.CommandText = "UPDATE CargoJobs SET JobInProgress = 1 WHERE JobId = " & _ID.ToString
        insertCommand.ExecuteNonQuery()

        insertCommand = Nothing

        myDBConnection.Close()
        myDBConnection = Nothing

        Return True
    End Function

    ''' <summary>
    ''' Writes only JobStatus and JobCompleted for _ID. Other properties changed in memory are not
    ''' saved here. The result is an Object that is always True.
    ''' </summary>
    Public Function SaveStatus()
        '===================================================
        'Name: CargoJob_Save_status
        'Purpose: Saves the current job status to the DB
        'Date Created: 21-Sep-2018
        '===================================================
        Dim myDBConnection As SQLiteConnection = New SQLiteConnection(myPlayerConnectionString)
        myDBConnection.Open()

        Dim SQL As String = "UPDATE CargoJobs SET JobStatus = @status, JobCompleted = @completed WHERE JobId = @id"
        Dim myCommand As SQLiteCommand = New SQLiteCommand(SQL, myDBConnection)
        myCommand.Parameters.AddWithValue("@status", _Status)
        myCommand.Parameters.AddWithValue("@completed", _Completed)
        myCommand.Parameters.AddWithValue("@id", _ID)
        myCommand.ExecuteNonQuery()

        myDBConnection.Close()
        Return True
    End Function

    ''' <summary>
    ''' Adds myAmount to the job's delivered total and returns True in an Object when the in-memory
    ''' total reaches WeightLBS, after asking CargoJob_check_job_completed to close the job.
    ''' </summary>
    Public Function DeliverCargo(ByVal myAmount As Double)
        '===================================================
        'Name: CargoJob_Deliver_Cargo
        'Purpose: Set a certain amount of cargo as delivered for the job ID
        'Date Created: 31-Jul-2018
        '===================================================
        Dim isComplete As Boolean = False

        Dim myDBConnection As SQLiteConnection = New SQLiteConnection(myPlayerConnectionString)
        myDBConnection.Open()

        ' The increment is done in SQL on the stored value, so the row keeps every delivery. The
        ' completion check below uses _Delivered after this amount has been added to it in
        ' memory. Example: WeightLBS 1000, _Delivered 600 and myAmount 400
        ' reach 1000 and close the job.
        Dim myCommand As SQLiteCommand = New SQLiteCommand("UPDATE CargoJobs SET JobDelivered = (JobDelivered + @myamount) WHERE JobId = @id", myDBConnection)
        myCommand.Parameters.AddWithValue("@myamount", myAmount)
        myCommand.Parameters.AddWithValue("@id", _ID)
        myCommand.ExecuteNonQuery()
        ' Keeps the in-memory total in step with the row, because the completion test reads this
        ' field and not the database.
        _Delivered += myAmount

        'Check completion
        If _Delivered >= WeightLBS Then
            'Close job
            CargoJob_check_job_completed(_ID, 0, 0, Now, True, 0)
            ' An overshoot also completes the job: 600 + 500 against a weight of 1000 gives 1100,
            ' which passes the >= test.
            isComplete = True
        End If

        myDBConnection.Close()
        myDBConnection = Nothing

        Return isComplete

    End Function

    ''' <summary>
    ''' Returns False and changes nothing when the job still has blocking cargo or the player
    ''' declines. Otherwise it logs a reputation entry, unlinks or removes every cargo row tied to
    ''' the job, and deletes the job row. Silent = True skips only the confirmation and the success
    ''' message.
    ''' </summary>
    Public Function Cancel(Optional Silent As Boolean = False) As Boolean
        '===================================================
        'Name: mnu_cancel_job_Click
        'Purpose: Cancels the current Job if none of its cargo is at a Base or onboard an Aircraft
        'Date Created: 18-Sep-2016
        '===================================================
        Dim myDBConnection As SQLiteConnection = New SQLiteConnection(myPlayerConnectionString)
        myDBConnection.Open()

        'First check that there is no cargo on board or in the destination base
        Dim hasCargo As Boolean = False
        ' Only fleet rows with a positive quantity block the cancel. Rows with zero quantity do
        ' not, and they are later unlinked from the job.
        Dim mycommand As SQLiteCommand = New SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoJobId = @id AND FleetCargoQuantity > 0", myDBConnection)
        mycommand.Parameters.AddWithValue("@id", _ID)
        Dim myReader As SQLiteDataReader = mycommand.ExecuteReader
        If myReader.HasRows Then hasCargo = True
        myReader.Close()

        ' The command still carries @id from the first query. Base cargo sitting at the job's
        ' origin or destination does not block the cancel; cargo at any other base does.
        mycommand.CommandText = "SELECT * FROM BaseCargo WHERE BaseCargoJobId = @id AND (BaseCargoICAO <> @fromICAO AND BaseCargoICAO <> @toICAO)"
        mycommand.Parameters.AddWithValue("@fromICAO", _FromICAO)
        mycommand.Parameters.AddWithValue("@toICAO", _ToICAO)
        myReader = mycommand.ExecuteReader
        If myReader.HasRows Then hasCargo = True
        myReader.Close()

        ' The connection is closed before any dialog, so none is open while the program waits on
        ' the player.
        myDBConnection.Close()

        If hasCargo Then
            ' This warning is shown even when Silent is True.
            MessageBox("You cannot cancel a job while you have cargo for it at a Base or onboard an Aircraft!", "Cannot cancel job!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If

        If Silent = False Then
            Dim createResult As DialogResult = XtraMessageBox.Show("Do you really want to cancel the job for " & _CargoDesc & " to " & _ToICAO & "?", "Cancel Job?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If createResult <> DialogResult.Yes Then Return False
        End If

        myDBConnection = New SQLiteConnection(myPlayerConnectionString)
        myDBConnection.Open()

        mycommand = New SQLiteCommand("", myDBConnection)

        mycommand.Parameters.AddWithValue("@id", _ID)
        ' The reputation entry is recorded before any cargo row is changed.
        Company_add_rep(Rep_CargoJobCancel, 1, Now, "", "Cancelled Job: " & CStr(_WeightLBS) & " lbs " & _CargoDesc & " from " & _FromICAO & " to " & _ToICAO, False)
        ' The single @id binding serves all three statements. Fleet cargo is kept and only loses
        ' its job link, while base cargo and overland rows are deleted.
        mycommand.CommandText = "UPDATE FleetCargo SET FleetCargoJobId = 0 WHERE FleetCargoJobId = @id"
        mycommand.ExecuteNonQuery()
        mycommand.CommandText = "DELETE FROM BaseCargo WHERE BaseCargoJobId = @id"
        mycommand.ExecuteNonQuery()
        mycommand.CommandText = "DELETE FROM Overland WHERE OverlandCargoJobId = @id"
        mycommand.ExecuteNonQuery()
        myDBConnection.Close()
        ' Delete opens its own connection, so the job row is removed only after the cargo
        ' statements above have run and their connection is closed.
        Me.Delete()
        If Silent = False Then XtraMessageBox.Show("Job Cancelled!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return True
    End Function

    ''' <summary>
    ''' Removes the CargoJobs row for _ID and nothing else. With no Return statement the function
    ''' yields the Boolean default, False, even when the delete succeeds.
    ''' </summary>
    Public Function Delete() As Boolean
        Dim myDBConnection As SQLiteConnection = New SQLiteConnection(myPlayerConnectionString)
        myDBConnection.Open()
        Dim cmd As SQLiteCommand = New SQLiteCommand("DELETE FROM CargoJobs WHERE JobId = @id", myDBConnection)
        cmd.Parameters.AddWithValue("@id", _ID)
        cmd.ExecuteNonQuery()

        myDBConnection.Close()
        myDBConnection = Nothing
    End Function

    ''' <summary>
    ''' Offers road delivery of onboard cargo when myicao is within 200 NM of the destination. If
    ''' the player accepts and can afford the price, it saves a clsOverland record, deducts the
    ''' cash, records the expense and deletes the onboard FleetCargo row. It returns True only on
    ''' that path, and any refusal or check that fails returns False without writing.
    ''' </summary>
    Public Function Overland(ByVal myicao As String, ByVal myAmount As Double, ByVal OnboardQuantity As Double, ByVal OnboardId As Integer) As Boolean
        Dim myDBConnection As SQLiteConnection = New SQLiteConnection(myPlayerConnectionString)
        myDBConnection.Open()
        Dim myCommand As SQLiteCommand = New SQLiteCommand("", myDBConnection)

        ' More than 200 NM away ends the method at once, with no dialog and no charge. Exactly 200
        ' still continues.
        If AirportDistance(myicao, _ToICAO) > 200 Then
            myDBConnection.Close()
            Return False
        End If

        'Calculate the price using the job
        Dim myPrice As Double = 0
        Dim myETA As Double = 0

        ' Example of the price: Fee 10000 and Distance 500 give CInt(10000/200) = 50. With
        ' WeightLBS 1000 and OnboardQuantity 500 the scaled value is CInt(25) = 25, and at 80 NM
        ' from the destination the price is 25 * 80 = 2000. A short job with Fee 3000 and Distance
        ' 150 starts from 3000/75 = 40. The scaled value is rounded before it is multiplied by the
        ' distance, so a small load can round down to a price of 0.
        If _Distance >= 200 Then
            myPrice = CInt(_Fee / 200)
        Else
            myPrice = CInt(_Fee / (_Distance / 2))
        End If
        'Adjust to the quantity left if you drop half
        myPrice = CInt((myPrice / _WeightLBS) * OnboardQuantity) * AirportDistance(myicao, _ToICAO)

        ' ETA in minutes: at 80 NM, 80/17 is about 4.7, CInt makes it 5, and 5 * 60 + 30 gives 330
        ' minutes from now.
        myETA = CInt(AirportDistance(myicao, _ToICAO) / 17) * 60 + 30

        Dim myForm As New frmCargoOverland
        myForm.StartPosition = FormStartPosition.CenterParent
        myForm.lblCost.Text = FormatCurrency(myPrice, 2)
        myForm.lblDesc.Text = "You are " & AirportDistance(myicao, _ToICAO) & " NM from the destination!"

        Dim ETAMessage As String = ""
        ' The trip is marked late only when the arrival time is strictly after _Expiry.
        If Now.AddMinutes(myETA) > _Expiry Then
            ETAMessage = " (Late)"
            myForm.lblTime.ForeColor = Color.DarkRed
        Else
            ETAMessage = " (On time)"
            myForm.lblTime.ForeColor = Color.DarkGreen
        End If
        myForm.lblTime.Text = Now.AddMinutes(myETA).ToString & "  " & ETAMessage

        ' Closing the dialog with anything other than OK returns False with no record saved and no
        ' cash taken.
        If myForm.ShowDialog() = DialogResult.OK Then

            ' Affordability is checked before anything is written, so a refusal leaves the cargo,
            ' the cash and the tables unchanged.
            If Company_Can_Afford(myPrice) Then
                'Create the Overland object
                Dim myOverland As New clsOverland
                myOverland.ETA = Now.AddMinutes(myETA)
                ' The overland record carries the job's own origin and destination codes, not
                ' myicao.
                myOverland.FromICAO = _FromICAO
                myOverland.ToICAO = _ToICAO
                myOverland.CargoDesc = _CargoDesc
                myOverland.CargoId = _CargoType
                ' The record's quantity is myAmount, while the price above was scaled by
                ' OnboardQuantity.
                myOverland.Quantity = myAmount
                myOverland.Charge = myPrice
                myOverland.MissionId = 0
                myOverland.JobId = _ID
                myOverland.Save()

                'Remove the money 
                Company_Deduct_Cash(myPrice)
                finance_add_entry(myPrice * -1, 19, "Overland transport fee for " & _CargoDesc & " to " & _ToICAO, Now, 0, False, 1)

                'Empty the onboard cargo
                myCommand.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoId = " & OnboardId.ToString
                ' The whole onboard row is deleted by its FleetCargoId, whatever myAmount was.
                myCommand.ExecuteNonQuery()
                myDBConnection.Close()
                myForm.Dispose()
                Return True
            Else
                myForm.Dispose()
                XtraMessageBox.Show("You cannot afford the transport fee!", "Pay for Road Tranport", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                myDBConnection.Close()
                Return False
            End If
        Else
            myForm.Dispose()
            myDBConnection.Close()
            Return False
        End If

    End Function

End Class
