' Models one row of the Overland table: a cargo shipment moving by road between two airports, with
' a charge and an arrival time. The constructor loads a record by id, Save writes it back, and
' Delete removes it. CARGO_Overland prices and times a road move for a base cargo item and asks
' the user to confirm. On confirmation it charges the company, saves a new record and marks the
' BaseCargo row as in transit using that record's id. Check_Arrived is called later; once the ETA
' has passed, it delivers the goods and deletes the record. Each method opens and closes its own
' connection to the player database.
Imports system.data
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors

Public Class clsOverland

#Region "Properties"
    Private _ID As Integer
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            If _ID = value Then Exit Property
            _ID = value
        End Set
    End Property

    ''' <summary>
    ''' A nonzero value makes Check_Arrived deliver through CargoJob; zero means the shipment is a
    ''' base cargo item identified by CargoItemId.
    ''' </summary>
    Private _JobId As Integer
    Public Property JobId() As Integer
        Get
            Return _JobId
        End Get
        Set(ByVal value As Integer)
            If _JobId = value Then Exit Property
            _JobId = value
        End Set
    End Property

    Private _FromICAO As String
    Public Property FromICAO() As String
        Get
            Return _FromICAO
        End Get
        Set(ByVal value As String)
            If _FromICAO = value Then Exit Property
            _FromICAO = value
        End Set
    End Property

    Private _ToICAO As String
    Public Property ToICAO() As String
        Get
            Return _ToICAO
        End Get
        Set(ByVal value As String)
            If _ToICAO = value Then Exit Property
            _ToICAO = value
        End Set
    End Property

    Private _CargoDesc As String
    Public Property CargoDesc() As String
        Get
            Return _CargoDesc
        End Get
        Set(ByVal value As String)
            If _CargoDesc = value Then Exit Property
            _CargoDesc = value
        End Set
    End Property

    Private _CargoId As String
    Public Property CargoId() As String
        Get
            Return _CargoId
        End Get
        Set(ByVal value As String)
            If _CargoId = value Then Exit Property
            _CargoId = value
        End Set
    End Property

    ''' <summary>
    ''' Passed to CargoJob.DeliverCargo on arrival; CARGO_Overland fills it with the shipped weight.
    ''' </summary>
    Private _Quantity As Double
    Public Property Quantity() As Double
        Get
            Return _Quantity
        End Get
        Set(ByVal value As Double)
            If _Quantity = value Then Exit Property
            _Quantity = value
        End Set
    End Property

    Private _Charge As Double
    Public Property Charge() As Double
        Get
            Return _Charge
        End Get
        Set(ByVal value As Double)
            If _Charge = value Then Exit Property
            _Charge = value
        End Set
    End Property

    ''' <summary>
    ''' Check_Arrived compares this against the current time to decide whether the shipment has
    ''' arrived.
    ''' </summary>
    Private _ETA As Date
    Public Property ETA() As Date
        Get
            Return _ETA
        End Get
        Set(ByVal value As Date)
            If _ETA = value Then Exit Property
            _ETA = value
        End Set
    End Property

    Private _MissionId As Integer
    Public Property MissionId() As Integer
        Get
            Return _MissionId
        End Get
        Set(ByVal value As Integer)
            If _MissionId = value Then Exit Property
            _MissionId = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other setters, this one has no equality check. When JobId is 0, Check_Arrived
    ''' uses this value as the BaseCargoId to relocate.
    ''' </summary>
    Private _CargoItemId As Integer
    Public Property CargoItemId() As Integer
        Get
            Return _CargoItemId
        End Get
        Set(ByVal value As Integer)
            _CargoItemId = value
        End Set
    End Property

#End Region


#Region "Public Methods"
    ''' <summary>
    ''' Leaves ID at 0, so the first Save inserts a new row.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' If no row matches, every field keeps its default and ID stays 0, so a later Save inserts a
    ''' new row.
    ''' </summary>
    Public Sub New(ByVal Id As Integer)
        Dim myPlayerConn As New SQLiteConnection(myPlayerConnectionString)
        myPlayerConn.Open()
        Dim sqlCmd As New SQLiteCommand("SELECT * FROM Overland WHERE OverlandId = @id", myPlayerConn)
        sqlCmd.Parameters.AddWithValue("@id", Id)
        Dim dr As SQLiteDataReader
        dr = sqlCmd.ExecuteReader
        If dr.HasRows Then
            dr.Read()
            _ID = dr("OverlandId")
            _JobId = dr("OverlandCargoJobId")
            _MissionId = dr("OverlandMissionId")
            ' This is the only column checked for DBNull; when it is null, _CargoItemId keeps its
            ' default of 0.
            If IsDBNull(dr("OverlandCargoItemId")) = False Then _CargoItemId = dr("OverlandCargoItemId")
            _FromICAO = dr("OverlandFromICAO")
            _ToICAO = dr("OverlandToICAO")
            _CargoDesc = dr("OverlandCargoDesc")
            _CargoId = dr("OverlandCargoId")
            _Quantity = dr("OverlandQuantity")
            _Charge = dr("OverlandCharge")
            _ETA = dr("OverlandETA")

        End If
        dr.Close()
        dr = Nothing
        myPlayerConn.Close()
        myPlayerConn = Nothing


    End Sub

    Public Function Save()
        Dim myPlayerConn As New SQLiteConnection(myPlayerConnectionString)
        myPlayerConn.Open()
        Dim sql As String = ""
        Dim sqlCmd As New SQLiteCommand("", myPlayerConn)
        ' A positive ID selects UPDATE of the existing row; otherwise a new row is inserted.
        If _ID > 0 Then
            sqlCmd.CommandText = "UPDATE Overland SET OverlandCargoJobId = @jobId, OverlandMissionId = @missionId, OverlandFromICAO = @fromICAO, OverlandToICAO = @toICAO, OverlandCargoDesc = @cargoDesc, OverlandCargoId = @cargoId, OverlandQuantity = @quantity, OverlandCharge = @charge, OverlandETA = @eta, OverlandCargoItemId = @CargoItemId WHERE OverlandId = @id"
            sqlCmd.Parameters.AddWithValue("@id", _ID)
        Else
            sqlCmd.CommandText = "INSERT INTO Overland (OverlandCargoJobId, OverlandMissionId, OverlandFromICAO, OverlandToICAO, OverlandCargoDesc, OverlandCargoId, OverlandQuantity, OverlandCharge, OverlandETA, OverlandCargoItemId) VALUES (@jobId, @missionId, @fromICAO, @toICAO, @cargoDesc, @cargoId, @quantity, @charge, @eta, @CargoItemId)"
        End If
        ' These parameters are added after the branch so both statements bind them; only the
        ' UPDATE uses @id.
        sqlCmd.Parameters.AddWithValue("@jobId", _JobId)
        sqlCmd.Parameters.AddWithValue("@missionId", _MissionId)
        sqlCmd.Parameters.AddWithValue("@fromICAO", _FromICAO)
        sqlCmd.Parameters.AddWithValue("@toICAO", _ToICAO)
        sqlCmd.Parameters.AddWithValue("@cargoDesc", _CargoDesc)
        sqlCmd.Parameters.AddWithValue("@cargoId", _CargoId)
        sqlCmd.Parameters.AddWithValue("@quantity", _Quantity)
        sqlCmd.Parameters.AddWithValue("@charge", _Charge)
        sqlCmd.Parameters.AddWithValue("@eta", _ETA)
        sqlCmd.Parameters.AddWithValue("@CargoItemId", _CargoItemId)
        sqlCmd.ExecuteNonQuery()
        ' last_insert_rowid runs on the same still-open connection, so it returns the id of the
        ' row just inserted. The parameters are cleared because the SELECT takes none.
        If _ID = 0 Then
            sqlCmd.Parameters.Clear()
            sqlCmd.CommandText = "SELECT last_insert_rowid()"
            _ID = sqlCmd.ExecuteScalar
        End If
        myPlayerConn.Close()
        myPlayerConn = Nothing
        ' Returns True whenever no exception is thrown; database errors propagate to the caller.
        Return True
    End Function

    Public Function Delete()
        Dim myPlayerConn As New SQLiteConnection(myPlayerConnectionString)
        myPlayerConn.Open()
        Dim sql As String = ""
        Dim sqlCmd As New SQLiteCommand("", myPlayerConn)
        sqlCmd.CommandText = "DELETE FROM Overland WHERE OverlandId = @id"
        ' Deletes by the current _ID, so the object must have been loaded or saved first.
        sqlCmd.Parameters.AddWithValue("@id", _ID)
        sqlCmd.ExecuteNonQuery()
        myPlayerConn.Close()
        myPlayerConn = Nothing
        Return True
    End Function

    Public Function Check_Arrived() As Boolean
        Dim Val As Boolean = False
        ' The comparison is strict: an ETA exactly equal to the current time is not yet treated as
        ' arrived.
        If _ETA < Now() Then
            'Cargo Has Arrived to the next station
            If _JobId > 0 Then
                'deliver as cargo job item from truck
                Dim cj As New CargoJob(_JobId)
                cj.DeliverCargo(_Quantity)
                ' The record is deleted after delivery so that a later check cannot deliver the
                ' same quantity twice.
                Delete()
                Val = True
            Else
                'deliver as base cargo item
                Dim myPlayerConn As New SQLiteConnection(myPlayerConnectionString)
                myPlayerConn.Open()
                ' Sets the location and both route ends to the destination, and resets
                ' BaseCargoInTransit from this record's id (set by CARGO_Overland) back to 0.
                Dim sqlCmd As New SQLiteCommand("UPDATE BaseCargo SET BaseCargoICAO = @icao, BaseCargoFromICAO = @icao, BaseCargoToICAO = @icao, BaseCargoInTransit = 0 WHERE BaseCargoId = @id", myPlayerConn)
                sqlCmd.Parameters.AddWithValue("@icao", _ToICAO)
                sqlCmd.Parameters.AddWithValue("@id", _CargoItemId)
                sqlCmd.ExecuteNonQuery()
                myPlayerConn.Close()
                Delete()
                ' Returns at once with the same result that Val would carry.
                Return True
            End If
        End If
        Return Val
    End Function

	''' <summary>
	''' Returns True only when the user confirms and the company can afford the fee. A cancelled
	''' dialog or an unaffordable fee returns False without saving or charging anything.
	''' </summary>
	Public Function CARGO_Overland(myfrom As String, myto As String, myCargoTypeId As Integer, myBaseCargoId As Integer, myWeight As Double) As Boolean
		Dim myPlayerConn As New SQLiteConnection(myPlayerConnectionString)
		myPlayerConn.Open()
		Dim sqlCmd As New SQLiteCommand("", myPlayerConn)
		Dim TempCommod As Commod = New Commod(myCargoTypeId, "")
		Dim mydistance As Integer = AirportDistance(myfrom, myto)
		Dim mycost As Double = 0
		Dim mytime As Double = 0
		' Worked example: NominalCost 2000 gives 2000/10/200 = 1 per unit of weight. With weight
		' 500 and a distance of 100 NM, the fee is CInt(500) × 100 = 50,000. CInt rounds the
		' weight product to a whole number before the distance is applied.
		mycost = TempCommod.NominalCost / 10 / 200
		mycost = CInt(mycost * myWeight) * AirportDistance(myfrom, myto)
		' Travel time in minutes is whole tens of NM times 60, plus 30. For example, 100 NM gives
		' 10×60+30 = 630 minutes. For 125 NM, 12.5 is rounded to the even number 12 by CInt,
		' giving 750 minutes.
		mytime = (CInt(AirportDistance(myfrom, myto) / 10) * 60) + 30
		Dim myDialog As New frmCargoOverland
		myDialog.StartPosition = FormStartPosition.CenterParent
		myDialog.lblCost.Text = FormatCurrency(mycost)
		myDialog.lblDesc.Text = "You are " & AirportDistance(myfrom, myto) & " NM from the destination airport."
		Dim myTimeStr As String = ""
		myDialog.lblTime.Text = Now.AddMinutes(mytime).ToString & "  " & myTimeStr
		If myDialog.ShowDialog = DialogResult.OK Then
			' Affordability is checked only after the user has confirmed the dialog.
			If Company_Can_Afford(mycost) Then
				Dim myNew As New clsOverland
				myNew.ETA = Now.AddMinutes(mytime)
				myNew.FromICAO = myfrom
				myNew.ToICAO = myto
				myNew.CargoDesc = TempCommod.Desc
				myNew.CargoId = TempCommod.ID
				myNew.Quantity = myWeight
				myNew.Charge = mycost
				myNew.MissionId = 0
				myNew.JobId = 0
				myNew.CargoItemId = myBaseCargoId
				' Saved before the BaseCargo update so that myNew.ID holds the new rowid to write
				' into BaseCargoInTransit.
				myNew.Save()

				Company_Deduct_Cash(mycost)

				' The negative amount records the fee as an outgoing entry in the finance log.
				finance_add_entry(mycost * -1, 19, "Overland transport fee for " & myNew.CargoDesc & " to " & myNew.ToICAO, Now(), 0, False, 1)
                ' A nonzero BaseCargoInTransit holds the id of the overland record carrying the
                ' item; Check_Arrived resets it to 0.
                sqlCmd.CommandText = "UPDATE BaseCargo SET BaseCargoInTransit = @recId WHERE BaseCargoId = @myid"
                sqlCmd.Parameters.Clear()
                sqlCmd.Parameters.AddWithValue("@recId", myNew.ID)
				sqlCmd.Parameters.AddWithValue("@myid", myBaseCargoId)
                sqlCmd.ExecuteNonQuery()
				myPlayerConn.Close()
				myDialog.Dispose()
				Return True
			Else
				' The dialog is disposed before the message box is shown.
				myDialog.Dispose()
				XtraMessageBox.Show("You cannot afford the transport fee!", "Pay for Road Tranport", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				myPlayerConn.Close()
				Return False
			End If
		End If
		myDialog.Dispose()
		myPlayerConn.Close()
		Return False
    End Function

#End Region

End Class
