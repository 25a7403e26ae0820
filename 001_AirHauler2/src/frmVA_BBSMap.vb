''' <summary>
''' Shows on a map the bases of the VA chosen on the hiring board (frmVA_BBS).
''' </summary>
Public Class frmVA_BBSMap
    Dim myAirlineId As Integer = 0

    Public Sub New(ByVal AirlineId As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Set before Load runs, which reads it to fetch the bases.
        myAirlineId = AirlineId

    End Sub

    Private Sub frmVA_BBSMap_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Gmap_INIT(myMap)

        ' The reply is one base per "<BR>" line, its first ";" field the ICAO, as
        ' frmSD_VAChooseBase reads it.
        Dim txt As String = get_text_from_web(VAURL & "VA/GetBaseList.aspx?co=" & myAirlineId)
        ' get_text_from_web answers "ERROR" when the request fails; there are no bases to draw then.
        If txt = "ERROR" Then Exit Sub
        Dim firstICAO As String = ""
        For Each txt_line As String In Split(txt, "<BR>")
            If txt_line <> "" Then
                Dim myICAO As String = Split(txt_line, ";")(0)
                Gmap_Draw_Airport(myICAO, myMap, "Blue", "", "", False)
                If firstICAO = "" Then firstICAO = myICAO
            End If
        Next

        If firstICAO <> "" Then
            myMap.Position = New GMap.NET.PointLatLng(Airport_Get_lat(firstICAO), Airport_Get_Lon(firstICAO))
            myMap.Refresh()
        End If
    End Sub
End Class
