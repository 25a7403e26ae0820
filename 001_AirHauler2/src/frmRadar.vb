' Shows a live radar of aircraft on a GMap.NET map. Load sets up the map with three overlays,
' draws the bases and the first base's airport, and opens a chat page for the current player's
' handle. It then polls once and starts the timer. Each tick fetches the radar text from the
' server and rebuilds the overlay at index 2 from it, one marker per aircraft line. A shared flag
' records whether the form is open: it is set on load and cleared on closing.
Imports System.IO
Imports System.Net
Public Class frmRadar

    ''' <summary>
    ''' Single-element array of RadarItem that check_is_new scans.
    ''' </summary>
    Dim myItems(0) As Helper_functions_fn.RadarItem

    Private Sub frmRadar_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing the shared flag lets other code reading it see that the radar is no longer
        ' open.
        isMyRadarOpen = False
    End Sub

    Private Sub frmRadar_Load(sender As Object, e As EventArgs) Handles Me.Load
        isMyRadarOpen = True

        With myMap
            .MapProvider = AHMapProvider
            .MinZoom = 3
            .MaxZoom = 17
            .Zoom = 8
            .Manager.Mode = GMap.NET.AccessMode.ServerAndCache

            Dim myMapOverlay As GMap.NET.WindowsForms.GMapOverlay = New GMap.NET.WindowsForms.GMapOverlay("overlayOne")
            .Overlays.Add(myMapOverlay)
            .DragButton = MouseButtons.Left

            Dim myMapOverlayTwo As GMap.NET.WindowsForms.GMapOverlay = New GMap.NET.WindowsForms.GMapOverlay("overlayTwo")
            .Overlays.Add(myMapOverlayTwo)
            .DragButton = MouseButtons.Left

            ' Order matters: do_Tick addresses markers by overlay index 2, which is this third
            ' overlay when these three are the map's only overlays.
            Dim myMapOverlayThree As GMap.NET.WindowsForms.GMapOverlay = New GMap.NET.WindowsForms.GMapOverlay("overlayThree")
            .Overlays.Add(myMapOverlayThree)
            .DragButton = MouseButtons.Left

        End With

        If ZoomButtons = True Then
            picZoomIn.Visible = True
            picZoomOut.Visible = True
        Else
            picZoomIn.Visible = False
            picZoomOut.Visible = False
        End If

        Gmap_Draw_Bases(myMap, False)
        Gmap_Draw_Airport(base_get_first(), myMap, "", "", "", False)
        GMap_Position_Airport(base_get_first(), myMap)

        'Lets fire up a chat for them
        Dim myPlayer As Player = New Player
        ' Escaping the handle keeps spaces or ampersands in it from breaking the query string.
        Dim myLocation As String = "http://radar-chat.example/AH2/chatroom/test.php?handle=" & Uri.EscapeDataString(myPlayer.Handle)
        Console.WriteLine(myLocation)
        WebBrowser1.Navigate(myLocation)

        ' Polling once before enabling the timer fills the radar without waiting a full interval.
        do_Tick()
        TimerUpdateRadar.Enabled = True

    End Sub

    Private Sub TimerUpdateRadar_Tick(sender As Object, e As EventArgs) Handles TimerUpdateRadar.Tick
        do_Tick()
    End Sub

    Function do_Tick()
        Try
            Dim url As String = VAURL & "VA/getRadar.aspx"
            Dim handle As String = ""

            Dim request As HttpWebRequest = HttpWebRequest.Create(url)
            ' With a 5000 ms timeout, a timeout or HTTP error jumps to the outer Catch before the
            ' markers are cleared, so the previous positions stay on screen.
            request.Timeout = 5000
            Using response As HttpWebResponse = request.GetResponse()
                Using reader As New StreamReader(response.GetResponseStream)
                    handle = reader.ReadToEnd
                End Using
            End Using

            Dim counter, index, L As Integer
            counter = 0
            index = 0
            L = 0

            ' Because the overlay is cleared first, the lookup below matches only markers added
            ' earlier in this same reply. A repeated key therefore moves the existing marker
            ' instead of adding a second one.
            myMap.Overlays(2).Markers.Clear()

            Dim myString = handle
            ' A trailing separator yields an empty final element, which the check below skips.
            Dim Lines As Array = Split(handle, "<BR>")

            Dim done As Boolean = False
            For counter = 0 To Lines.Length - 1
                Console.WriteLine(Lines(counter))
                If Lines(counter) <> "" Then
                    ' Fields 1 and 2 form the marker key, 3 joins 1 in the label, 5 and 6 are
                    ' latitude and longitude, 8 picks the image name, 9 is altitude and 10 is the
                    ' onboard value.
                    Dim tmp2 As Array = Split(Lines(counter), ";")
                    Dim MyLat As Double = 0.0
                    Dim MyLong As Double = 0.0
                    Dim MyAlt As Integer = 0

                    ' Invariant culture makes "51.5" parse as 51.5 even on comma-decimal systems.
                    ' A bad or missing field throws to the outer Catch, which ends the pass and
                    ' leaves the label unchanged.
                    MyLat = Convert.ToDouble(tmp2(5), Globalization.CultureInfo.InvariantCulture)
                    MyLong = Convert.ToDouble(tmp2(6), Globalization.CultureInfo.InvariantCulture)
                    Try
                        ' Implicit string-to-Integer conversion turns "35000" into 35000. A
                        ' non-numeric or missing value leaves MyAlt at 0.
                        MyAlt = tmp2(9)
                    Catch
                    End Try

                    Dim Found As Boolean = False

                    For Each aMarker In myMap.Overlays(2).Markers
                        If aMarker.Tag = tmp2(1) & tmp2(2) Then
                            aMarker.Position = New GMap.NET.PointLatLng(MyLat, MyLong)
                            aMarker.ToolTipText = "Alt: " & MyAlt.ToString & "ft  Onboard:" & tmp2(10)
                            Found = True
                            Exit For
                        End If
                    Next

                    If Found = False Then
                        ' With tmp2(8) = "3" the image name becomes "Aircraft3".
                        Dim MyNewMarker As New GMapMarker_Custom(New GMap.NET.PointLatLng(MyLat, MyLong), "Aircraft" & tmp2(8), tmp2(1) & ", " & tmp2(3), 0)
                        MyNewMarker.ToolTipText = "Alt: " & MyAlt.ToString & "ft  Onboard:" & tmp2(10)
                        MyNewMarker.Tag = tmp2(1) & tmp2(2)
                        myMap.Overlays(2).Markers.Add(MyNewMarker)
                    End If

                End If
            Next
            ' This counts the aircraft drawn, so "a<BR>b<BR>" shows 2.
            lblPilotsFlying.Text = myMap.Overlays(2).Markers.Count.ToString & " Pilots Flying"
        Catch
        End Try
    End Function

    Function check_is_new(ByVal pilot As String, ByVal company As String)
        Dim counter As Integer = 0
        For counter = 0 To myItems.Length - 1
            ' Both pilot and company must match, and And evaluates both sides. The first matching
            ' element returns False.
            If myItems(counter).Pilot = pilot And myItems(counter).Company = company Then
                Return False
            End If
        Next
        Return True
    End Function

    Private Sub chkChat_CheckedChanged(sender As Object, e As EventArgs) Handles chkChat.CheckedChanged
        If chkChat.Checked = True Then
            Dim myPlayer As Player = New Player
            Dim myLocation As String = "http://radar-chat.example/AH2/chatroom/test.php?handle=" & Uri.EscapeDataString(myPlayer.Handle)
            Console.WriteLine(myLocation)
            WebBrowser1.Navigate(myLocation)
            WebBrowser1.Visible = True
        Else
            ' Navigating to about:blank unloads the chat page instead of just hiding it.
            WebBrowser1.Navigate("about:blank")
            WebBrowser1.Visible = False
        End If
    End Sub

    Private Sub picZoomIn_EditValueChanged(sender As Object, e As EventArgs) Handles picZoomIn.EditValueChanged

    End Sub

    Private Sub picZoomIn_Click(sender As Object, e As EventArgs) Handles picZoomIn.Click
        ' Each click changes the view by one zoom level.
        myMap.Zoom = myMap.Zoom + 1
    End Sub

    Private Sub picZoomOut_Click(sender As Object, e As EventArgs) Handles picZoomOut.Click
        myMap.Zoom = myMap.Zoom - 1
    End Sub

    Private Sub myMap_Load(sender As Object, e As EventArgs) Handles myMap.Load

    End Sub

    Private Sub GroupControl3_Paint(sender As Object, e As PaintEventArgs) Handles GroupControl3.Paint

    End Sub
End Class
