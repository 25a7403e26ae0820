' Lets the user page through aid missions one at a time, showing each mission's destination,
' commodity, expiry, amount and description with a map. Load first collects the MissionAidRef of
' every mission with a nonzero MissionAid and a positive MissionAidRef into myArray, then draws
' bases, pilots and aircraft on the map. myArray and currentItem are shared by all methods. The
' array must be filled before the label and details read it. The two arrow buttons move
' currentItem with wraparound and then redraw the label and details.
Imports Devart.Data.SQLite
Imports GMap.NET
Imports DevExpress.XtraEditors

Public Class frmAidMissionBrowser
    ''' <summary>
    ''' ismyAidMissionOpen is set True in Load and False here, so it tracks whether this form is
    ''' open.
    ''' </summary>
    Private Sub frmAidMissionBrowser_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ismyAidMissionOpen = False
    End Sub
    ''' <summary>
    ''' Starts with a single element of 0, so when no aid missions match it keeps length 1 and the
    ''' label reads "1 of 1".
    ''' </summary>
    Dim myArray(0) As Integer
    ''' <summary>
    ''' Zero-based index into myArray of the mission on screen; the buttons keep it between 0 and
    ''' Length - 1.
    ''' </summary>
    Dim currentItem As Integer = 0
    Private Sub frmAidMissionBrowser_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ismyAidMissionOpen = True
        populate_mission_array()
        Gmap_INIT(myMap)
        Gmap_Draw_Bases(myMap, False)
        GMap_Draw_ALL_Pilots(myMap, 0, True)
        GMap_Draw_ALL_Aircraft(myMap, 0, False, 0, True)
        populate_number_label()
        populate_item_details()
    End Sub
    Sub populate_mission_array()
        Dim myconn As New SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim has_rows As Boolean = False
        Dim SQL_Query As New SQLiteCommand("SELECT * FROM Mission WHERE MissionAid <> 0 AND MissionAidRef > 0", myconn)
        Dim SQL_Reader As SQLiteDataReader
        SQL_Reader = SQL_Query.ExecuteReader
        Dim cntr As Integer = 0
        If SQL_Reader.HasRows Then
            has_rows = True
            While SQL_Reader.Read
                ' Grows the array by one per row, so the first row overwrites the initial 0 and
                ' three rows give length 3.
                ReDim Preserve myArray(cntr)
                myArray(cntr) = CInt(SQL_Reader("MissionAidRef"))
                cntr = cntr + 1
            End While
        Else

        End If
        SQL_Reader.Close()
        myconn.Close()
        myconn = Nothing
    End Sub
    Sub populate_number_label()
        ' For example, currentItem 0 with three references shows "1 of 3".
        lblMissionCount.Text = (currentItem + 1).ToString & " of " & myArray.Length
    End Sub
    Sub populate_item_details()
        Dim missionAidRef As Integer = myArray(currentItem)

        Dim myconn As New SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim SQL_Query As New SQLiteCommand("SELECT * FROM Mission WHERE MissionAidRef = " & missionAidRef.ToString, myconn)
        Dim SQL_Reader As SQLiteDataReader
        SQL_Reader = SQL_Query.ExecuteReader
        ' Only the first row with this reference is shown; if none matches, the labels and map
        ' keep their previous values.
        If SQL_Reader.HasRows = True Then
            SQL_Reader.Read()

            Dim this_ap As New Airport(SQL_Reader("MissionEndICAO").ToString)

            lblDest.Text = this_ap.ICAO & ", " & this_ap.Name & ", " & this_ap.City
            lblCommod.Text = com_get_name_for_commod(CInt(SQL_Reader("MissionCommodity")))
            lblEnd.Text = CDate(SQL_Reader("MissionExpiry")).ToShortDateString
            lblAmount.Text = "Up to " & FormatNumber(SQL_Reader("MissionCommodityLimit"), 0) & " Lbs"
            txtDesc.Text = CStr(SQL_Reader("MissionDescription"))
            Gmap_Draw_Airport(CStr(SQL_Reader("MissionEndICAO")), myMap, "", "", "", False)

            ' Centres the map on the destination airport that was just drawn.
            myMap.Position = New PointLatLng(Airport_Get_lat(CStr(SQL_Reader("MissionEndICAO"))), Airport_Get_Lon(CStr(SQL_Reader("MissionEndICAO"))))
        End If
        SQL_Reader.Close()
        myconn.Close()

    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        ' Wraps backwards: with three missions, Previous from index 0 goes to index 2.
        If currentItem = 0 Then
            currentItem = myArray.Length - 1
        Else
            currentItem = currentItem - 1
        End If
        populate_number_label()
        populate_item_details()
    End Sub

    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        ' Wraps forwards: Next from the last index returns to 0.
        If currentItem = myArray.Length - 1 Then
            currentItem = 0
        Else
            currentItem = currentItem + 1
        End If
        populate_number_label()
        populate_item_details()

    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub GroupControl1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles GroupControl1.Paint

    End Sub

    Private Sub lblDest_Click(sender As Object, e As EventArgs) Handles lblDest.Click

    End Sub
End Class
