''' <summary>
''' The current weather report (METAR) for an airport, fetched as text from the program's web
''' files (AH2WebURL & "metar/" & ICAO & ".txt") and split into the groups the trackers pass on to
''' the simulator. Every group is a string in METAR notation ("" when the report has none);
''' RawMetar is "" when no report could be had.
''' </summary>
Public Class METAR
    Private _ICAO As String = ""
    Private _RawMetar As String = ""
    Private _Wind As String = ""
    Private _Vis As String = ""
    Private _Weather As String = ""
    Private _Clouds As String = ""
    Private _Temp As String = ""
    Private _Alt As String = ""

    Public Sub New()
        'no report yet
    End Sub

    ''' <summary>
    ''' Fetches and parses the report for icao. The request is made as the program's other web
    ''' files are (a GET with a 5 second timeout); no answer, an error or a reply without a report
    ''' leaves RawMetar empty, which callers take as "no live weather".
    ''' </summary>
    Public Sub New(ByVal icao As String)
        _ICAO = UCase(Trim(icao))
        If _ICAO = "" Then Return

        Dim myReply As String = ""
        Try
            Dim myReq As System.Net.HttpWebRequest
            myReq = System.Net.WebRequest.Create(AH2WebURL & "metar/" & _ICAO & ".txt")
            myReq.Timeout = 5000
            Dim myResp As System.Net.HttpWebResponse = myReq.GetResponse()
            Dim myStreamReader As New IO.StreamReader(myResp.GetResponseStream())
            myReply = myStreamReader.ReadToEnd()
            myStreamReader.Close()
            myResp.Close()
        Catch
            Return
        End Try

        Parse(myReply)
    End Sub

    ''' <summary>
    ''' Finds the report line in the reply (a line may be preceded by a date line, as in the
    ''' published station files) and splits it into its groups.
    ''' </summary>
    Private Sub Parse(ByVal reply As String)
        Dim myLine As String = ""
        For Each line As String In Split(Replace(reply, vbCr, ""), vbLf)
            Dim candidate As String = Text.RegularExpressions.Regex.Replace(Trim(line), "\s+", " ")
            If candidate = "" Then Continue For
            Dim words() As String = Split(candidate, " ")
            Dim first As Integer = 0
            If words(0) = "METAR" Or words(0) = "SPECI" Then first = 1
            ' A report line starts with a 4-letter station followed by its ddhhmmZ time group.
            If words.Length > first + 1 AndAlso Text.RegularExpressions.Regex.IsMatch(words(first), "^[A-Z][A-Z0-9]{3}$") AndAlso Text.RegularExpressions.Regex.IsMatch(words(first + 1), "^\d{6}Z$") Then
                myLine = candidate
            End If
        Next
        If myLine = "" Then Return

        _RawMetar = myLine
        Dim groups() As String = Split(myLine, " ")
        Dim i As Integer = 0
        If groups(0) = "METAR" Or groups(0) = "SPECI" Then i = 1
        _ICAO = groups(i)
        i += 2

        Dim myWind As New List(Of String)
        Dim myVis As New List(Of String)
        Dim myWeather As New List(Of String)
        Dim myClouds As New List(Of String)

        Do While i < groups.Length
            Dim g As String = groups(i)
            ' Remarks and trend forecasts follow the observation; they are not part of it.
            If g = "RMK" Or g = "NOSIG" Or g = "BECMG" Or g = "TEMPO" Then Exit Do

            If g = "AUTO" Or g = "COR" Then
                ' report modifiers
            ElseIf Text.RegularExpressions.Regex.IsMatch(g, "^(\d{3}|VRB)\d{2,3}(G\d{2,3})?(KT|MPS|KMH)$") Then
                myWind.Add(g)
            ElseIf Text.RegularExpressions.Regex.IsMatch(g, "^\d{3}V\d{3}$") And myWind.Count > 0 Then
                myWind.Add(g)
            ElseIf g = "CAVOK" Or Text.RegularExpressions.Regex.IsMatch(g, "^\d{4}(NDV|[NSEW]{1,2})?$") Then
                myVis.Add(g)
            ElseIf Text.RegularExpressions.Regex.IsMatch(g, "^\d+$") And i + 1 < groups.Length AndAlso Text.RegularExpressions.Regex.IsMatch(groups(i + 1), "^\d/\d+SM$") Then
                ' whole and fraction of statute miles: "1 1/2SM"
                myVis.Add(g & " " & groups(i + 1))
                i += 1
            ElseIf Text.RegularExpressions.Regex.IsMatch(g, "^[PM]?(\d+|\d+/\d+)SM$") Then
                myVis.Add(g)
            ElseIf Text.RegularExpressions.Regex.IsMatch(g, "^R\d{2}[LRC]?/") Then
                ' runway visual range
            ElseIf Text.RegularExpressions.Regex.IsMatch(g, "^(FEW|SCT|BKN|OVC)(\d{3}|///)(CB|TCU|///)?$") Or Text.RegularExpressions.Regex.IsMatch(g, "^VV(\d{3}|///)$") Or g = "SKC" Or g = "CLR" Or g = "NSC" Or g = "NCD" Then
                myClouds.Add(g)
            ElseIf Text.RegularExpressions.Regex.IsMatch(g, "^M?\d{2}/(M?\d{2})?$") Then
                _Temp = g
            ElseIf Text.RegularExpressions.Regex.IsMatch(g, "^[QA]\d{4}$") Then
                _Alt = g
            ElseIf Text.RegularExpressions.Regex.IsMatch(g, "^(\+|-|VC)?(MI|PR|BC|DR|BL|SH|TS|FZ)?(DZ|RA|SN|SG|IC|PL|GR|GS|UP|BR|FG|FU|VA|DU|SA|HZ|PY|PO|SQ|FC|SS|DS)*$") And g.Length >= 2 Then
                myWeather.Add(g)
            End If
            i += 1
        Loop

        _Wind = String.Join(" ", myWind)
        _Vis = String.Join(" ", myVis)
        _Weather = String.Join(" ", myWeather)
        _Clouds = String.Join(" ", myClouds)
    End Sub

    ''' <summary>
    ''' The reporting station.
    ''' </summary>
    Public ReadOnly Property ICAO() As String
        Get
            Return _ICAO
        End Get
    End Property

    Public ReadOnly Property RawMetar() As String
        Get
            Return _RawMetar
        End Get
    End Property

    ''' <summary>
    ''' "27015G25KT", with a variable-direction group after it when reported ("27015KT 240V300").
    ''' </summary>
    Public ReadOnly Property Wind() As String
        Get
            Return _Wind
        End Get
    End Property

    ''' <summary>
    ''' "9999", "CAVOK", "10SM" or "1 1/2SM".
    ''' </summary>
    Public ReadOnly Property Vis() As String
        Get
            Return _Vis
        End Get
    End Property

    ''' <summary>
    ''' Present weather groups, such as "-RA BR" or "+TSRA".
    ''' </summary>
    Public ReadOnly Property Weather() As String
        Get
            Return _Weather
        End Get
    End Property

    ''' <summary>
    ''' Cloud layers, such as "FEW020 BKN045CB".
    ''' </summary>
    Public ReadOnly Property Clouds() As String
        Get
            Return _Clouds
        End Get
    End Property

    ''' <summary>
    ''' Temperature and dew point, "15/08" or "M02/M05".
    ''' </summary>
    Public ReadOnly Property Temp() As String
        Get
            Return _Temp
        End Get
    End Property

    ''' <summary>
    ''' Altimeter setting, "Q1013" or "A2992".
    ''' </summary>
    Public ReadOnly Property Alt() As String
        Get
            Return _Alt
        End Get
    End Property

End Class
