' Fetches per-airport pandemic figures from a web endpoint, parses them into a list of PanAir
' records and a DataTable bound to the grid, and draws one map marker per airport. On load,
' setup_tables must run before populate_airports, because the table's columns must exist before
' rows are added. myPan and panTable are shared state: both are cleared and rebuilt together on
' every populate. Focusing a grid row stores its ICAO in myICAO, and populate_details then looks
' that code up in myPan to fill the detail labels.
Imports BglAnalyser
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Public Class frmPanMap
    ''' <summary>
    ''' One parsed record. Pop, Infected and Delivered are absolute figures, and each percentage
    ''' shown is derived as 100 / Pop * Infected.
    ''' </summary>
    Public Structure PanAir
        Dim ID As Integer
        Dim ICAO As String
        Dim Pop As Double
        Dim Infected As Double
        Dim Delivered As Double
        Dim Size As Integer
        Dim HasInfection As Boolean
    End Structure
    ''' <summary>
    ''' Filled in the same loop and in the same order as panTable's rows.
    ''' </summary>
    Private myPan As New List(Of PanAir)
    Private panTable As New DataTable
    ''' <summary>
    ''' ICAO of the focused grid row, read by populate_details.
    ''' </summary>
    Private myICAO As String = ""

    Private Sub frmPanMap_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Cleared again in FormClosed.
        isMyPanMapOpen = True
        ' Runs only here, since adding the same column names a second time would throw.
        setup_tables()
        Gmap_INIT(Me.myMap)

        populate_airports()
        If chkBases.Checked = True Then Gmap_Draw_Bases(myMap, False)
        If chkVaxx.Checked = True Then
        End If

        ' Centres the map on the first airport only when data actually arrived.
        If myPan.Count > 0 AndAlso IsNothing(myPan(0).ICAO) = False Then
            GMap_Position_Airport(myPan(0).ICAO, myMap)
        End If
        GridView1.SelectRow(0)
    End Sub
    Public Sub setup_tables()
        With panTable
            .Columns.Add("ID")
            .Columns.Add("ICAO")
            .Columns.Add("Airport Name")
            .Columns.Add("City")
            .Columns.Add("Country")
            .Columns.Add("Infected %", GetType(Integer))
            .Columns.Add("Delivered", GetType(Integer))

        End With
    End Sub
    Public Function populate_airports()
        Dim StrURL As String
        myPan.Clear()
        panTable.Clear()
        Dim myIn As String = ""

        Try
            ' chkInfected chooses which endpoint is queried. On a timeout after 5 seconds or any
            ' other failure, the message is shown and the method returns with the list and table
            ' left empty, because both were cleared above.
            If chkInfected.Checked = True Then
                StrURL = VAURL & "Pan/getPanInf.aspx"
            Else
                StrURL = VAURL & "Pan/getPanAir.aspx"
            End If
            Dim HttpWReq As Net.HttpWebRequest = Net.WebRequest.Create(StrURL)
            HttpWReq.Timeout = 5000
            Using HttpWResp As Net.HttpWebResponse = HttpWReq.GetResponse
                Using myreader As New System.IO.StreamReader(HttpWResp.GetResponseStream)
                    myIn = myreader.ReadToEnd
                End Using
            End Using

        Catch ex As Exception
            MsgBox("Could not load airport data: " & ex.Message, MsgBoxStyle.Exclamation)
            Return True
        End Try

        myIn = Trim(myIn)
        ' Records are separated by "<BR>" and fields by ";" in this order: ID, ICAO, population,
        ' infected, delivered, size, flag. The loop stops at the first empty record, such as the
        ' one after a trailing "<BR>".
        Dim myData() As String = Split(myIn, "<BR>")
        Dim infCount As Integer = 0
        For xg = 0 To myData.Count - 1
            If myData(xg) = "" Then Exit For
            Dim tmp() As String = Split(myData(xg), ";")
            Dim tmpPan As PanAir
            tmpPan.ID = tmp(0)
            tmpPan.ICAO = Trim(tmp(1))
            tmpPan.Pop = CType(Trim(CType(tmp(2), Double)), Double)
            tmpPan.Infected = CType(Trim(CType(tmp(3), Double)), Double)
            tmpPan.Delivered = CType(Trim(CType(tmp(4), Double)), Double)
            tmpPan.Size = Trim(CInt(tmp(5)))
            ' Only the exact text "True" marks an airport as infected and adds it to infCount.
            If Trim(tmp(6)) = "True" Then
                tmpPan.HasInfection = True
                infCount += 1
            Else

                tmpPan.HasInfection = False
            End If

            myPan.Add(tmpPan)
            Dim myRow As DataRow = panTable.NewRow
            myRow("ID") = tmpPan.ID
            myRow("ICAO") = tmpPan.ICAO
            ' Name, city and country come from a separate Airport lookup for each row.
            Dim tmpAir As New Airport(tmpPan.ICAO)
            myRow("Airport Name") = tmpAir.Name
            myRow("City") = tmpAir.City
            myRow("Country") = tmpAir.Country
            ' For example, Pop 20000 and Infected 500 give 2.5, which the conversion to Integer
            ' rounds half to even, giving 2.
            myRow("Infected %") = CType(100 / tmpPan.Pop * tmpPan.Infected, Integer)
            myRow("Delivered") = CType(tmpPan.Delivered, Integer)
            panTable.Rows.Add(myRow)
        Next
        GridControl1.DataSource = panTable
        GridView1.Columns("ID").Visible = False
        GridView1.BestFitColumns()
        GridView1.OptionsBehavior.KeepFocusedRowOnUpdate = True
        Gmap_Draw_PanAir(myMap)
        ' For example, an infCount of 10 gives 0.2266, which is shown as 0.2%.
        Dim worldStat As Single = 0.022655188038060717 * infCount
        lblWorld.Text = "World Status: " & infCount.ToString & " Airports Infected (" & Math.Round(worldStat, 1) & "%)"
    End Function
    Public Function Gmap_Draw_PanAir(ByVal myMap As GMapControl)
        For Each pan As PanAir In myPan
            ' The tooltip keeps one decimal, unlike the whole number in the grid.
            Dim tmpInfPerc As Single = Math.Round(100 / pan.Pop * pan.Infected, 1)
            Dim tmpTT As String = "Infected: " & tmpInfPerc.ToString & "%, Deliveries: " & FormatNumber(pan.Delivered, 0)
            Gmap_Draw_PanAirport(pan.ICAO, myMap, pan.HasInfection, "", tmpTT, False)
        Next
        Return True
    End Function

    Private Sub frmPanMap_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        isMyPanMapOpen = False
    End Sub

    Private Sub chkInfected_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkInfected.CheckedChanged
        redraw_airports()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        redraw_airports()
    End Sub
    Public Sub redraw_airports()
        ' Old markers are removed first, because Gmap_Draw_PanAir only adds markers.
        myMap.Overlays(0).Markers.Clear()
        populate_airports()
        If chkBases.Checked = True Then Gmap_Draw_Bases(myMap, False)
        If chkVaxx.Checked = True Then
        End If

    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Dim row As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        ' The row is Nothing when there is no valid focused row, such as when the grid is empty.
        If row Is Nothing Then Exit Sub
        Dim myID As String = row("ICAO")
        myICAO = row("ICAO")
        populate_details()
    End Sub
    Public Sub populate_details()
        Dim cAir As New Airport(myICAO)
        txtBaseDetails.Text = cAir.GetInfo(False, False)
        ' FirstOrDefault on this structure yields a default PanAir whose ICAO is Nothing when no
        ' match exists, so the labels below are left unchanged.
        Dim mp As PanAir = myPan.FirstOrDefault(Function(i) i.ICAO = myICAO)
        If mp.ICAO <> Nothing Then
            Dim tmpPop As Single = mp.Pop
            lblPop.Text = FormatNumber(tmpPop, 0)
            Dim tmpInfec As Single = mp.Infected
            Dim tmpPerc As Single = 100 / mp.Pop * tmpInfec
            lblInf.Text = FormatNumber(tmpPerc, 1) & "%"
            Dim tmpDel As Single = mp.Delivered
            lblDel.Text = FormatNumber(tmpDel, 0) & " lbs"
        End If


    End Sub
End Class
