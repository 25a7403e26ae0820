''' <summary>Seed records for the online-service stand-in, sign-in and the dashboard for the VA tests.</summary>
Public Module VASetup
    ' The seeded pilot: user 1 (ann, ann@example.com, password pw), founder and admin of VA 1
    ' "Ann Air" (cash 100,000, PIN 1234, home KAWO). User 2 (bob, bob@example.com, pw) is seeded
    ' where a test needs a second pilot.
    Public Const SeedUser As String = "1;ann;ann@example.com;pw;Seattle;Cadet;1"
    Public Const SeedBob As String = "2;bob;bob@example.com;pw;Spokane;Cadet;1"
    Public Const SeedCompany As String = "1;Ann Air;100000;ann;1;KAWO;1234;;0;0;0;0;None;0;;0;True"
    Public Const SeedBase As String = "KAWO;0;1000;5000;1"

    ''' <summary>A pilot record of a VA: all permissions True or all False, with the pay held.</summary>
    Public Function SeedPilot(userId As Integer, name As String, company As Integer, admin As Boolean, Optional payHeld As Double = 0) As String
        Dim flag As String = If(admin, "True", "False")
        Return userId & ";" & name & ";1;0;0;0;0;2024-01-01 00:00:00;;" & String.Join(";", Enumerable.Repeat(flag, 3)) &
            ";0;2024-01-01 00:00:00;" & String.Join(";", Enumerable.Repeat(flag, 10)) & ";" & company & ";" & payHeld
    End Function

    ''' <summary>A VA aircraft record (47 fields) of VA 1 at KAWO, free or booked out to a user.</summary>
    Public Function SeedAircraft(id As Integer, registry As String, Optional bookedTo As Integer = 0) As String
        Dim f(46) As String
        For i As Integer = 0 To 46
            f(i) = ""
        Next
        f(0) = id.ToString : f(1) = "1" : f(2) = "Caravan " & registry : f(3) = registry : f(4) = "C208" : f(6) = "Cessna Caravan"
        f(7) = "8000" : f(8) = "4500" : f(9) = "2200" : f(10) = "900" : f(12) = "3000" : f(13) = "3000" : f(14) = "100" : f(15) = "1000"
        f(17) = If(bookedTo > 0, "True", "False") : f(18) = bookedTo.ToString : f(21) = "1500000" : f(23) = "1" : f(24) = "KAWO" : f(46) = "FSX"
        Return String.Join(";", f)
    End Function

    ''' <summary>The seed of VA 1 with ann as its founder, plus the records given.</summary>
    Public Function AnnAirSeed(ParamArray more() As KeyValuePair(Of String, String())) As Dictionary(Of String, String())
        Dim seed As New Dictionary(Of String, String()) From {
            {"users", {SeedUser}},
            {"companies", {SeedCompany}},
            {"pilots", {SeedPilot(1, "ann", 1, True)}},
            {"bases", {SeedBase}}}
        For Each t In more
            If seed.ContainsKey(t.Key) Then seed(t.Key) = seed(t.Key).Concat(t.Value).ToArray() Else seed(t.Key) = t.Value
        Next
        Return seed
    End Function

    ''' <summary>As AnnAirSeed, with bob (user 2) a pilot of VA 1 without permissions.</summary>
    Public Function AnnAirWithBobSeed(ParamArray more() As KeyValuePair(Of String, String())) As Dictionary(Of String, String())
        Return AnnAirSeed({SeedTable("users", SeedBob), SeedTable("pilots", SeedPilot(2, "bob", 1, False))}.Concat(more).ToArray())
    End Function

    Public Function SeedTable(name As String, ParamArray records() As String) As KeyValuePair(Of String, String())
        Return New KeyValuePair(Of String, String())(name, records)
    End Function

    ''' <summary>Stores a VA login (and company) in the open save, as frmLogin and a join do.</summary>
    Public Sub SignIn(userId As Integer, user As String, company As Integer)
        Dim p As New Player
        p.VAUserId = userId
        p.VAUserName = user
        p.VAEmailAddress = user & "@example.com"
        p.VAUserPassword = "pw"
        p.VACompanyID = company
        p.Save()
    End Sub

    ''' <summary>The reply of a VA server route, through the program's own poster.</summary>
    Public Function VAPost(route As String, data As String) As String
        Return CStr(post_text_to_web(VAURL & route, data))
    End Function

    ''' <summary>Field i of VA 1's details record as ann reads it (1 name, 2 cash, 4 advert, 8 min
    ''' rank, 11 payout %, 12 hiring); "ERROR" when there is no such VA.</summary>
    Public Function AnnAirDetail(i As Integer) As String
        Dim s As String = VAPost("VA/getVADetails.aspx", "1;ann@example.com;pw;")
        If s = "ERROR" Then Return s
        Return Split(s, ";")(i)
    End Function

    ''' <summary>The VA dashboard as the Company Info button opens it for a signed-in member.</summary>
    Public Function OpenDashboard() As frmVA_Main
        ShowMain().Do_VA_Company()
        Return OpenWindow(Of frmVA_Main)()
    End Function
End Module
