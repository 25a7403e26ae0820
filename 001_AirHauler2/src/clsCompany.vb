' Holds the player's company record from the SQLite Company table. The constructor reads the first
' row into private fields, the properties expose them, and Save writes selected fields back to the
' row with CompanyID 1. AddCash and UpdateRep change a field and then call Save, so each of them
' persists the whole set of saved columns at once. CanAfford checks an amount against cash plus
' the shared CompanyOverdraftLimit, and GetBaseCount counts active bases in the Base table.
Imports Devart.Data.SQLite

Public Class clsCompany
    Private _ID As Integer
    Private _Name As String
    Private _Desc As String
    Private _Cash As Double
    Private _Reputation As Double
    Private _Morale As Double
    Private _AirlineID As String
    Private _CargoRep As Double
    Private _PaxRep As Double
    Private _MissionRep As Double

    ''' <summary>
    ''' Any failure while loading is caught and discarded. Fields assigned before the failure keep
    ''' their values and the rest keep their defaults, while Finally closes the reader and
    ''' connection if they were created.
    ''' </summary>
    Public Sub New()
        Dim myConnection As SQLiteConnection = Nothing
        Dim myReader As SQLiteDataReader = Nothing
        Try
            myConnection = New SQLiteConnection(myPlayerConnectionString)
            myConnection.Open()

            'Get Company Information
            Dim myCommand As New SQLiteCommand("SELECT * FROM Company", myConnection)
            myReader = myCommand.ExecuteReader()
            ' The query has no WHERE clause, so only the first row returned is read. With an empty
            ' table, the reads that follow fail and fall into the Catch.
            myReader.Read()

            _Name = CStr(myReader("CompanyName"))
            _ID = CInt(myReader("CompanyId"))
            _Cash = CDbl(myReader("CompanyCash"))
            _Reputation = CDbl(myReader("CompanyRep"))
            _CargoRep = CDbl(myReader("CompanyCargoRep"))
            _PaxRep = CDbl(myReader("CompanyPaxRep"))
            _MissionRep = CDbl(myReader("CompanyMissionRep"))
            _Morale = CDbl(myReader("CompanyMorale"))
            If IsDBNull(myReader("CompanyAirlineID")) = False Then _AirlineID = CStr(myReader("CompanyAirlineID"))
        Catch
        Finally
            If myReader IsNot Nothing Then myReader.Close()
            If myConnection IsNot Nothing Then myConnection.Close()
        End Try
    End Sub

    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            If _ID = value Then Return
            _ID = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            If _Name = value Then Return
            _Name = value
        End Set
    End Property

    Public Property Desc() As String
        Get
            Return _Desc
        End Get
        Set(value As String)
            If _Desc = value Then Return
            _Desc = value
        End Set
    End Property

    Public Property Cash() As Double
        Get
            Return _Cash
        End Get
        Set(value As Double)
            If _Cash = value Then Return
            _Cash = value
        End Set
    End Property

    Public Property Reputation() As Double
        Get
            Return _Reputation
        End Get
        Set(value As Double)
            If _Reputation = value Then Return
            _Reputation = value
        End Set
    End Property

    Public Property Morale() As Double
        Get
            Return _Morale
        End Get
        Set(value As Double)
            If _Morale = value Then Return
            _Morale = value
        End Set
    End Property

    Public Property AirlineID() As String
        Get
            Return _AirlineID
        End Get
        Set(value As String)
            If _AirlineID = value Then Return
            _AirlineID = value
        End Set
    End Property

    Public Property CargoRep() As Double
        Get
            Return _CargoRep
        End Get
        Set(value As Double)
            If _CargoRep = value Then Return
            _CargoRep = value
        End Set
    End Property

    Public Property PaxRep() As Double
        Get
            Return _PaxRep
        End Get
        Set(value As Double)
            If _PaxRep = value Then Return
            _PaxRep = value
        End Set
    End Property

    Public Property MissionRep() As Double
        Get
            Return _MissionRep
        End Get
        Set(value As Double)
            If _MissionRep = value Then Return
            _MissionRep = value
        End Set
    End Property

    ''' <summary>
    ''' Writes the name, the four reputation values, the airline id and cash to the row with
    ''' CompanyID 1, whatever _ID holds. Desc and Morale are not written. No return type is
    ''' declared, so the True comes back as Object.
    ''' </summary>
    Public Function Save()
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim myCommand As New SQLiteCommand("UPDATE Company SET CompanyName = @name, CompanyRep = @rep, CompanyCargoRep = @cargo, CompanyPaxRep = @pax, CompanyMissionRep = @mission, CompanyAirlineId = @ident, CompanyCash = @cash WHERE CompanyID = 1", myConnection)
        myCommand.Parameters.AddWithValue("@name", _Name)
        myCommand.Parameters.AddWithValue("@rep", _Reputation)
        myCommand.Parameters.AddWithValue("@cargo", _CargoRep)
        myCommand.Parameters.AddWithValue("@pax", _PaxRep)
        myCommand.Parameters.AddWithValue("@mission", _MissionRep)
        myCommand.Parameters.AddWithValue("@ident", _AirlineID)
        myCommand.Parameters.AddWithValue("@cash", _Cash)
        myCommand.ExecuteNonQuery()

        myConnection.Close()
        myConnection = Nothing

        Return True
    End Function

    ''' <summary>
    ''' An amount equal to cash plus the limit is allowed: with cash of 1000 and a limit of 5000,
    ''' 6000 is accepted but 6000.01 is not.
    ''' </summary>
    Public Function CanAfford(ByVal Amount As Double) As Boolean

        'If the player is in Nomad mode, ignore the overdraft limit
        If isNomad = True Then
            ' This assignment changes the shared limit itself, so the limit stays 0 for every
            ' later caller once a Nomad check has run.
            CompanyOverdraftLimit = 0
        End If

        If Amount <= _Cash + CompanyOverdraftLimit Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' A negative amount deducts cash. The new cash is saved at once, and Save's result is returned
    ''' as the Boolean.
    ''' </summary>
    Public Function AddCash(ByVal Amount As Double) As Boolean
        _Cash = _Cash + Amount

        Return Save()
    End Function

    Public Function GetBaseCount() As Double
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        ' Counts bases whose BaseInactive is 0 and whose status differs from 'UnderConstruction'.
        ' In SQL a null BaseStatus fails the <> test, so those rows are not counted either.
        Dim myCommand As New SQLiteCommand("SELECT COUNT(BaseId) FROM Base WHERE BaseStatus <> 'UnderConstruction' AND BaseInactive = 0", myConnection)
        Dim Result As Object = myCommand.ExecuteScalar()

        myConnection.Close()

        Return CDbl(Result)
    End Function

    Public Function UpdateRep()
        ' Overall reputation is the plain mean of the three parts when any part is positive: cargo
        ' 60, mission 30 and pax 0 give 30. When no part is positive it is set to 0, even if the
        ' parts are negative. Both branches save the record.
        If _CargoRep > 0 Or _MissionRep > 0 Or _PaxRep > 0 Then
            _Reputation = (_CargoRep + _MissionRep + _PaxRep) / 3
            Save()
        Else
            _Reputation = 0
            Save()
        End If

        Return True
    End Function

End Class
