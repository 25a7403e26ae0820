''' <summary>
''' The player's own virtual airline as the VA service holds it: id, name and cash, and the cash
''' movements the game makes on it. Each movement that the service accepts ("OK") is then logged
''' as a VA event (EventUp.aspx) with its description and signed amount, so the VA events page
''' shows it. A company that could not be loaded (ID 0) moves no cash.
''' </summary>
Public Class VA_OwnCompany
    Private _ID As Integer = 0
    Private _Name As String = ""
    Private _Cash As Double = 0

    ''' <summary>
    ''' Loads the company from getVADetails.aspx, whose reply is one record "id;name;cash;...".
    ''' A companyId of 0 or less makes no request. An empty, error or short reply leaves ID at 0.
    ''' </summary>
    Public Sub New(ByVal companyId As Integer)

        If companyId <= 0 Then Exit Sub

        Dim myPlayer As New Player
        ' Fields go in the order company id, email, password, as for getItemNums.aspx.
        Dim myPost As String = companyId.ToString & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/getVADetails.aspx", myPost)

        If s = "" Or s = "ERROR" Or s = "LOCAL ERROR" Or s = "FALSE" Then Exit Sub

        Dim myInfo() As String = Split(Split(s, "<BR>")(0), ";")
        If myInfo.Length < 3 OrElse Not IsNumeric(myInfo(0)) Then Exit Sub

        _ID = CInt(myInfo(0))
        _Name = myInfo(1)
        If IsNumeric(myInfo(2)) Then _Cash = CDbl(myInfo(2))

    End Sub

    Public ReadOnly Property ID() As Integer
        Get
            Return _ID
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return _Name
        End Get
    End Property

    ''' <summary>
    ''' The balance read when the object was made, moved by the calls below that succeed.
    ''' </summary>
    Public ReadOnly Property Cash() As Double
        Get
            Return _Cash
        End Get
    End Property

    ''' <summary>
    ''' Pays Amount into the company (a deposit from the player's personal account). True only when
    ''' the service answers "OK"; the caller refunds the player otherwise.
    ''' </summary>
    Public Function add_cash(ByVal Amount As Double, ByVal Desc As String) As Boolean

        If _ID = 0 Or Amount <= 0 Then Return False

        Dim myPlayer As New Player
        Dim myPost As String = _ID.ToString & ";" & myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & Amount.ToString & ";"
        If post_text_to_web(VAURL & "VA/POST/VACashIn.aspx", myPost) <> "OK" Then Return False

        _Cash = _Cash + Amount
        add_event(Desc, "", Amount)
        Return True

    End Function

    ''' <summary>
    ''' Takes Amount out of the company to the player's personal account. The service checks the
    ''' PIN, the player's permission and the balance; True only when it answers "OK".
    ''' </summary>
    Public Function deduct_cash(ByVal Amount As Double, ByVal Desc As String, ByVal ICAO As String, ByVal PIN As String) As Boolean

        If _ID = 0 Or Amount <= 0 Then Return False

        Dim myPlayer As New Player
        Dim myPost As String = _ID.ToString & ";" & myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & Amount.ToString & ";" & PIN & ";"
        If post_text_to_web(VAURL & "VA/POST/VACashOut.aspx", myPost) <> "OK" Then Return False

        _Cash = _Cash - Amount
        add_event(Desc, ICAO, Amount * -1)
        Return True

    End Function

    ''' <summary>
    ''' Pays for an aircraft bought for the VA fleet and delivered to ICAO. AircraftId is the
    ''' catalogue aircraft, named in the event as the company purchase names it in the ledger.
    ''' </summary>
    Public Function deduct_fleet_cash(ByVal Cost As Double, ByVal ICAO As String, ByVal AircraftId As Integer) As Boolean

        If _ID = 0 Or Cost <= 0 Then Return False

        Dim myPlayer As New Player
        Dim myPost As String = _ID.ToString & ";" & myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & Cost.ToString & ";"
        If post_text_to_web(VAURL & "VA/POST/VACashOutNoPIN.aspx", myPost) <> "OK" Then Return False

        _Cash = _Cash - Cost
        Dim myAircraft As New Aircraft(AircraftId)
        add_event("Purchase Aircraft: " & myAircraft.Type & " delivered to: " & ICAO, ICAO, Cost * -1)
        Return True

    End Function

    ''' <summary>
    ''' Charges a landing fee or a fuel purchase of a VA aircraft to the company. Amount is signed
    ''' as in the ledger, so a cost arrives negative.
    ''' </summary>
    Public Function deduct_landing_fuel_cash(ByVal Amount As Double, ByVal Desc As String, ByVal ICAO As String) As Boolean

        Dim myCost As Double = Amount * -1
        If _ID = 0 Or myCost <= 0 Then Return False

        Dim myPlayer As New Player
        Dim myPost As String = _ID.ToString & ";" & myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myCost.ToString & ";"
        If post_text_to_web(VAURL & "VA/POST/VACashOutNoPIN.aspx", myPost) <> "OK" Then Return False

        _Cash = _Cash - myCost
        add_event(Desc, ICAO, Amount)
        Return True

    End Function

    ''' <summary>
    ''' Logs a cash movement as a VA event. Same five fields as the arrival event the tracker
    ''' posts: airline id, description, pilot, location, amount.
    ''' </summary>
    Private Sub add_event(ByVal Desc As String, ByVal ICAO As String, ByVal Amount As Double)

        Dim myPlayer As New Player
        Dim myPost As String = _ID.ToString & ";" & Desc & ";" & myPlayer.VAUserName & ";" & ICAO & ";" & Amount.ToString
        post_text_to_web(VAURL & "VA/POST/EventUp.aspx", myPost)

    End Sub
End Class
