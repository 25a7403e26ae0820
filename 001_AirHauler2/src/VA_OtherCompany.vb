''' <summary>
''' Another player's virtual airline as the hiring board shows it, and this player's application
''' to it. The details come from getVAInfo.aspx?co=id, one record
''' "id;name;min rank;bases;pilots;hiring description;type,type,...".
''' </summary>
Public Class VA_OtherCompany
    Private _AirlineId As Integer = 0
    Private _Name As String = ""
    Private _MinRank As Integer = 0
    Private _NumBases As Integer = 0
    Private _NumPilots As Integer = 0
    Private _HiringDescription As String = ""
    Private _Types As New List(Of String)

    ''' <summary>
    ''' An id of 0 or less, or an empty, error or short reply, leaves every detail empty. The id is
    ''' kept either way, so an application can still be sent.
    ''' </summary>
    Public Sub New(ByVal airlineId As Integer)

        _AirlineId = airlineId
        If airlineId <= 0 Then Exit Sub

        Dim s As String = get_text_from_web(VAURL & "VA/getVAInfo.aspx?co=" & airlineId.ToString)
        If s = "" Or s = "ERROR" Then Exit Sub

        Dim myInfo() As String = Split(Split(s, "<BR>")(0), ";")
        If myInfo.Length < 7 Then Exit Sub

        _Name = myInfo(1)
        If IsNumeric(myInfo(2)) Then _MinRank = CInt(myInfo(2))
        If IsNumeric(myInfo(3)) Then _NumBases = CInt(myInfo(3))
        If IsNumeric(myInfo(4)) Then _NumPilots = CInt(myInfo(4))
        _HiringDescription = myInfo(5)
        For Each myType As String In Split(myInfo(6), ",")
            If Trim(myType) <> "" Then _Types.Add(Trim(myType))
        Next

    End Sub

    Public ReadOnly Property Name() As String
        Get
            Return _Name
        End Get
    End Property

    Public ReadOnly Property MinRank() As Integer
        Get
            Return _MinRank
        End Get
    End Property

    Public ReadOnly Property NumBases() As Integer
        Get
            Return _NumBases
        End Get
    End Property

    Public ReadOnly Property NumPilots() As Integer
        Get
            Return _NumPilots
        End Get
    End Property

    Public ReadOnly Property HiringDescription() As String
        Get
            Return _HiringDescription
        End Get
    End Property

    ''' <summary>
    ''' The aircraft types the airline flies.
    ''' </summary>
    Public ReadOnly Property Types() As List(Of String)
        Get
            Return _Types
        End Get
    End Property

    ''' <summary>
    ''' Sends this player's application to the airline. Status is the new application's status
    ''' ("Pending"); the update button passes True instead, which sends an empty status so the
    ''' service keeps the application's status and replaces its text. The text goes last and may
    ''' itself hold ";". True only when the service answers "OK".
    ''' </summary>
    Public Function ApplyToVa(ByVal ApplicationText As String, ByVal Ignored As Boolean, ByVal Status As Object) As Boolean

        If _AirlineId <= 0 Then Return False

        Dim myStatus As String = ""
        If TypeOf Status Is String Then myStatus = Status

        Dim myPlayer As New Player
        Dim myPost As String = myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";" & _AirlineId.ToString & ";" & Ignored.ToString & ";" & myStatus & ";" & ApplicationText
        Dim s As String = post_text_to_web(VAURL & "VA/POST/VAApply.aspx", myPost)

        If s = "OK" Then Return True

        MessageBox("Unable to send the application at the moment! Please try again later!", "A problem occured!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Return False

    End Function

    ''' <summary>
    ''' Withdraws one of this player's applications. True only when the service answers "OK".
    ''' </summary>
    Public Function DeleteApplicationToVa(ByVal ApplicationId As Integer) As Boolean

        If ApplicationId <= 0 Then Return False

        Dim myPlayer As New Player
        ' Same fields as VAAppJoin.aspx: user name, password, email, application id.
        Dim myPost As String = myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";" & ApplicationId.ToString & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/POST/VAAppDelete.aspx", myPost)

        If s = "OK" Then Return True

        MessageBox("Unable to delete the application at the moment! Please try again later!", "A problem occured!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Return False

    End Function
End Class
