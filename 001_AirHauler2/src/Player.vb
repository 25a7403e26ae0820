''' <summary>
''' The player's own row of the Player table in the company save (always PlayerId 1): name,
''' handle, total flying time in minutes, rank, and the login of the player's Virtual Airline
''' account. The VA login is kept in the PlayerVA* columns and sent with every VA request.
''' </summary>
Public Class Player
    Private _Name As String = ""
    Private _Handle As String = ""
    Private _TotalTime As Integer
    Private _Rank As Integer
    Private _RankText As String = ""
    Private _VAUserId As Integer
    Private _VAUserName As String = ""
    Private _VAUserPassword As String = ""
    Private _VAEmailAddress As String = ""
    Private _VAName As String = ""
    Private _VACompanyID As Integer

    ''' <summary>
    ''' Loads PlayerId 1. As with clsCompany, a save without the row (or without a column) leaves
    ''' the fields at their defaults and no error reaches the caller.
    ''' </summary>
    Public Sub New()
        Try
            Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            myConnection.Open()

            Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Player WHERE PlayerId = 1", myConnection)
            Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader()

            If myReader.HasRows = True Then
                myReader.Read()

                _Name = myReader("PlayerName").ToString
                _Handle = myReader("PlayerHandle").ToString
                If IsDBNull(myReader("PlayerTT")) = False Then _TotalTime = CInt(myReader("PlayerTT"))
                If IsDBNull(myReader("PlayerRank")) = False Then _Rank = CInt(myReader("PlayerRank"))
                _RankText = myReader("PlayerRankText").ToString
                If IsDBNull(myReader("PlayerVAUserId")) = False Then _VAUserId = CInt(myReader("PlayerVAUserId"))
                _VAUserName = myReader("PlayerVAUserName").ToString
                _VAUserPassword = myReader("PlayerVAUserPassword").ToString
                _VAEmailAddress = myReader("PlayerVAEmailAddress").ToString
                _VAName = myReader("PlayerVAName").ToString
                If IsDBNull(myReader("PlayerVACompanyID")) = False Then _VACompanyID = CInt(myReader("PlayerVACompanyID"))
            End If

            myReader.Close()
            myConnection.Close()
        Catch
        End Try
    End Sub

    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            If _Name = value Then Return
            _Name = value
        End Set
    End Property

    Public Property Handle() As String
        Get
            Return _Handle
        End Get
        Set(value As String)
            If _Handle = value Then Return
            _Handle = value
        End Set
    End Property

    ''' <summary>
    ''' Total flying time in minutes (PlayerTT).
    ''' </summary>
    Public Property TotalTime() As Integer
        Get
            Return _TotalTime
        End Get
        Set(value As Integer)
            If _TotalTime = value Then Return
            _TotalTime = value
        End Set
    End Property

    Public ReadOnly Property Rank() As Integer
        Get
            Return _Rank
        End Get
    End Property

    Public ReadOnly Property RankText() As String
        Get
            Return _RankText
        End Get
    End Property

    ''' <summary>
    ''' The VA service's id for this login; 0 means the player is not logged in to the VA.
    ''' </summary>
    Public Property VAUserId() As Integer
        Get
            Return _VAUserId
        End Get
        Set(value As Integer)
            If _VAUserId = value Then Return
            _VAUserId = value
        End Set
    End Property

    Public Property VAUserName() As String
        Get
            Return _VAUserName
        End Get
        Set(value As String)
            If _VAUserName = value Then Return
            _VAUserName = value
        End Set
    End Property

    Public Property VAUserPassword() As String
        Get
            Return _VAUserPassword
        End Get
        Set(value As String)
            If _VAUserPassword = value Then Return
            _VAUserPassword = value
        End Set
    End Property

    Public Property VAEmailAddress() As String
        Get
            Return _VAEmailAddress
        End Get
        Set(value As String)
            If _VAEmailAddress = value Then Return
            _VAEmailAddress = value
        End Set
    End Property

    Public Property VAName() As String
        Get
            Return _VAName
        End Get
        Set(value As String)
            If _VAName = value Then Return
            _VAName = value
        End Set
    End Property

    ''' <summary>
    ''' The Virtual Airline company this login belongs to; 0 means none.
    ''' </summary>
    Public Property VACompanyID() As Integer
        Get
            Return _VACompanyID
        End Get
        Set(value As Integer)
            If _VACompanyID = value Then Return
            _VACompanyID = value
        End Set
    End Property

    ''' <summary>
    ''' Writes name, handle, total time and the VA login back to PlayerId 1. Rank is not written:
    ''' it is only read here.
    ''' </summary>
    Public Function Save() As Boolean
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("UPDATE Player SET PlayerName = @name, PlayerHandle = @handle, PlayerTT = @tt, PlayerVAUserId = @vaUserId, PlayerVAUserName = @vaUserName, PlayerVAUserPassword = @vaPassword, PlayerVAEmailAddress = @vaEmail, PlayerVAName = @vaName, PlayerVACompanyID = @vaCompanyId WHERE PlayerId = 1", myConnection)
        With myCommand.Parameters
            .AddWithValue("@name", _Name)
            .AddWithValue("@handle", _Handle)
            .AddWithValue("@tt", _TotalTime)
            .AddWithValue("@vaUserId", _VAUserId)
            .AddWithValue("@vaUserName", _VAUserName)
            .AddWithValue("@vaPassword", _VAUserPassword)
            .AddWithValue("@vaEmail", _VAEmailAddress)
            .AddWithValue("@vaName", _VAName)
            .AddWithValue("@vaCompanyId", _VACompanyID)
        End With
        myCommand.ExecuteNonQuery()

        myConnection.Close()
        myConnection = Nothing

        Return True
    End Function

    ''' <summary>
    ''' Asks the VA service how much pay is waiting in this pilot's VA holding account. Any reply
    ''' that is not a number (no answer, "ERROR", "LOCAL ERROR") counts as nothing waiting.
    ''' </summary>
    Public Function VA_CheckPay() As Double
        Return VA_Pay_Request("VA/POST/CheckPay.aspx")
    End Function

    ''' <summary>
    ''' Asks the VA service to pay out the holding account and returns the amount it released; 0
    ''' when nothing was released or the service did not answer with a number. Crediting the
    ''' money locally is the caller's job.
    ''' </summary>
    Public Function VA_Retrieve_Pay() As Double
        Return VA_Pay_Request("VA/POST/RetrievePay.aspx")
    End Function

    Private Function VA_Pay_Request(ByVal page As String) As Double
        If _VACompanyID = 0 Then Return 0

        ' Same field order as the other company requests: company id, user name, password, email.
        Dim myPost As String = _VACompanyID.ToString & ";" & _VAUserName & ";" & _VAUserPassword & ";" & _VAEmailAddress & ";"
        Dim myReply As String = CStr(post_text_to_web(VAURL & page, myPost))

        Dim myAmount As Double = 0
        If Double.TryParse(Trim(myReply), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, myAmount) = False Then
            Return 0
        End If
        If myAmount < 0 Then myAmount = 0
        Return myAmount
    End Function

End Class
