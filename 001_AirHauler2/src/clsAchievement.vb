' Loads one achievement row from the player database's Achievement table into private fields and
' can write its award back. The integer constructor opens its own connection, reads the first row
' whose AchRef matches, copies the columns into fields and closes. The parameterless constructor
' leaves every field at its default. The properties get and set those fields directly. MarkAwarded
' updates the row keyed by the Ref field, so Ref must be set, by loading or by the setter, before
' it is called.
Imports Devart.Data.SQLite

Public Class clsAchievement
    Private _ID As Integer
    Private _Ref As String
    Private _Type As String
    Private _Name As String
    Private _Description As String
    Private _Image As String
    Private _Awarded As Boolean
    Private _Timestamp As Date
    Private _RewardType As String
    Private _RewardAmount As Integer

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The key is passed as an integer and matched against AchRef. When no row matches, nothing is
    ''' assigned, so Ref stays Nothing, Timestamp stays Date.MinValue and RewardAmount stays 0. Only
    ''' the first matching row is read.
    ''' </summary>
    Public Sub New(myRef As Integer)
        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()

        Dim myComm As New SQLiteCommand("SELECT * FROM Achievement WHERE AchREf = @myref", myConn)
        myComm.Parameters.AddWithValue("@myref", myRef)
        Dim myReader As SQLiteDataReader = myComm.ExecuteReader

        If myReader.HasRows Then
            myReader.Read()
            _ID = myReader("AchId")
            _Ref = myReader("AchRef")
            _Type = myReader("AchType")
            _Name = myReader("AchName")
            _Description = myReader("AchDescription")
            ' AchImage, AchTimestamp, AchRewardType and AchRewardAmount may be NULL. For those
            ' columns the field keeps its default rather than receiving DBNull, which would fail
            ' the conversion to String, Date or Integer.
            If Not IsDBNull(myReader("AchImage")) Then
                _Image = myReader("AchImage")
            End If
            _Awarded = myReader("AchAwarded")
            If Not IsDBNull(myReader("AchTimestamp")) Then
                _Timestamp = myReader("AchTimestamp")
            End If
            If Not IsDBNull(myReader("AchRewardType")) Then
                _RewardType = myReader("AchRewardType")
            End If
            If Not IsDBNull(myReader("AchRewardAmount")) Then
                _RewardAmount = myReader("AchRewardAmount")
            End If
        End If
        myReader.Close()
        myConn.Close()
    End Sub
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Each setter assigns only when the new value differs and has no other effect, so
            ' setting an equal value does nothing.
            If (_ID <> value) Then
                _ID = value
            End If
        End Set
    End Property
    Public Property Ref As String
        Get
            Return _Ref
        End Get
        Set(ByVal value As String)
            If (_Ref <> value) Then
                _Ref = value
            End If
        End Set
    End Property
    Public Property Type As String
        Get
            Return _Type
        End Get
        Set(ByVal value As String)
            If (_Type <> value) Then
                _Type = value
            End If
        End Set
    End Property
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            If (_Name <> value) Then
                _Name = value
            End If
        End Set
    End Property
    Public Property Description As String
        Get
            Return _Description
        End Get
        Set(ByVal value As String)
            If (_Description <> value) Then
                _Description = value
            End If
        End Set
    End Property
    Public Property Image As String
        Get
            Return _Image
        End Get
        Set(ByVal value As String)
            ' VB's string <> treats Nothing and "" as equal, so assigning "" while _Image is
            ' Nothing leaves it Nothing. The same holds for the other string setters.
            If (_Image <> value) Then
                _Image = value
            End If
        End Set
    End Property
    Public Property Awarded As Boolean
        Get
            Return _Awarded
        End Get
        Set(ByVal value As Boolean)
            If (_Awarded <> value) Then
                _Awarded = value
            End If
        End Set
    End Property
    Public Property Timestamp As Date
        Get
            Return _Timestamp
        End Get
        Set(ByVal value As Date)
            If (_Timestamp <> value) Then
                _Timestamp = value
            End If
        End Set
    End Property
    Public Property RewardType As String
        Get
            Return _RewardType
        End Get
        Set(ByVal value As String)
            If (_RewardType <> value) Then
                _RewardType = value
            End If
        End Set
    End Property
    Public Property RewardAmount As Integer
        Get
            Return _RewardAmount
        End Get
        Set(ByVal value As Integer)
            If (_RewardAmount <> value) Then
                _RewardAmount = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Sets AchAwarded to 1 and stamps the current local time on the matching row. The in-memory
    ''' Awarded and Timestamp fields are left unchanged. The function returns True whatever number
    ''' of rows the update touched.
    ''' </summary>
    Public Function MarkAwarded() As Boolean
        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim mySQL As String = ""

        mySQL = "UPDATE Achievement SET AchAwarded = 1, AchTimestamp = @mydate WHERE AchRef = @myref"
        Dim myComm As New SQLiteCommand(mySQL, myConn)
        myComm.Parameters.AddWithValue("@mydate", Now)
        ' ToString is called on _Ref, so it must not be Nothing. That is the state after a
        ' constructor lookup that found no row.
        myComm.Parameters.AddWithValue("@myref", _Ref.ToString)
        myComm.ExecuteNonQuery()

        myConn.Close()
        Return True
    End Function
End Class
