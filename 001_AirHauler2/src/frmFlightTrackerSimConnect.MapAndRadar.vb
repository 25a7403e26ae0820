' Draws the user's aircraft, its breadcrumb trail and other pilots' aircraft on the map. While
' connected, a map timer records the simulator position from s1 in myBreadcrumbs, redraws the
' aircraft marker in overlay 1, extends route 0 of that overlay and can recentre the map. A radar
' timer calls do_tick, which downloads a text list of flying pilots, rebuilds the overlay 2
' markers from it and updates the pilot count label. Overlay 1 must exist when the map timer
' fires.
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET
Imports System.Net
Imports Devart.Data.SQLite

Partial Public Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm

    ' Check whether the plane on the map or the map postion is being followed
    Private Sub TimerUpdateMap_Tick(sender As Object, e As EventArgs) Handles TimerUpdateMap.Tick


        If Is_Connected = True Then

            'remove previous aircraft marker
            myMap.Overlays(1).Markers.Clear()

            ' Add current position to breadcrumb list
            If (s1.latitude <> 0 And s1.longitude <> 0) Then

                ' myBreadcrumbs must hold at least one element, since slot 0 is read. Example: a
                ' one-slot array with slot 0 at 0,0 gives index 0 and stays one long. Once that
                ' slot is filled, the next tick gets index 1, and ReDim Preserve grows the array
                ' to two.
                Dim iNextEmptyBreadcrumbIndex As Integer = myBreadcrumbs.Length
                If myBreadcrumbs(0).lat = 0 And myBreadcrumbs(0).lon = 0 Then
                    ' if the first breadcrumb is empty, fill it
                    iNextEmptyBreadcrumbIndex = 0
                End If

                ReDim Preserve myBreadcrumbs(iNextEmptyBreadcrumbIndex)
                myBreadcrumbs(iNextEmptyBreadcrumbIndex).lat = s1.latitude
                myBreadcrumbs(iNextEmptyBreadcrumbIndex).lon = s1.longitude
                myBreadcrumbs(iNextEmptyBreadcrumbIndex).alt = s1.AltAboveGround
                myBreadcrumbs(iNextEmptyBreadcrumbIndex).speed = s1.speed

            Else
                Exit Sub
            End If

            ' add new aircraft marker
            Dim marker As GMapMarker_Custom = New GMapMarker_Custom(New PointLatLng(s1.latitude, s1.longitude), "Aircraft" & s1.heading.ToString(), "Current Position", 0)
            ' Altitude and heading are rounded by CInt for display. The icon name built above
            ' joins "Aircraft" with the heading text.
            marker.ToolTipText = "Alt: " & CInt(s1.altitude).ToString() & ", Heading: " & CInt(s1.heading).ToString()
            marker.Tag = "F0"
            myMap.Overlays(1).Markers.Add(marker)
            ' add breadcrumbs
            Try



                ' Any failure here, such as overlay 1 having no route, is swallowed, so the map
                ' can still be centred.
                myMap.Overlays(1).Routes(0).Stroke.Width = 3
                CType(myMap.Overlays(1).Routes(0), GMapRoute).Points.Add(New PointLatLng(s1.latitude, s1.longitude))
            Catch ex As Exception

            End Try

            If chkMapCenter.Checked = True Then
                myMap.Position = New PointLatLng(s1.latitude, s1.longitude)
            End If

        End If


    End Sub
    ' Get Currently logged on users and plane positions

    Private Sub TimerUpdateRadar_Tick(sender As Object, e As EventArgs) Handles TimerUpdateRadar.Tick

        If chkShowRadar.Checked = True Then

        Else
            ' Unchecking only stops the timer; this last tick still refreshes the radar once.
            TimerUpdateRadar.Enabled = False
        End If

        do_tick()
    End Sub


    Public Function do_tick() As Object

        Try
            Dim sXMLUrl As String = VAURL & "VA/getRadar.aspx"
            Dim sXML As String = ""


            Dim httpRequest As HttpWebRequest = CType(WebRequest.Create(sXMLUrl), HttpWebRequest)
            ' A timeout or any other failure ends the whole update in the outer Catch without a
            ' message.
            httpRequest.Timeout = 5000
            Using httpResponse As HttpWebResponse = CType(httpRequest.GetResponse(), HttpWebResponse)

                Using reader As New System.IO.StreamReader(httpResponse.GetResponseStream())
                    sXML = reader.ReadToEnd()
                    reader.Close()
                End Using
            End Using


            Dim i As Integer = 0
            Dim l As Integer = 0
            Dim counter As Integer = 0

            'clear marker list

            myMap.Overlays(2).Markers.Clear()
            Dim sr As String = sXML

            ' Records are separated by "<BR>" and fields by ";". A non-empty record with fewer
            ' than seven fields throws on index 5 or 6 and ends the loop. Only the markers added
            ' so far stay, because overlay 2 has just been cleared.
            Dim sTextArray As Array = Split(sXML, "<BR>") ' split on line        
            Dim vbb As Boolean = False

            Dim sLineArray As Array

            For l = 0 To sTextArray.Length - 1

                If sTextArray(l) <> "" Then
                    sLineArray = Split(sTextArray(l), ";")
                    ' 5:latitude 6:longitude 9:altitude 10:text

                    Dim nLat As Double = 0
                    Dim nLon As Double = 0
                    Dim nAlt As Integer = 0

                    ' Invariant culture makes "51.5" parse with a dot whatever the Windows locale
                    ' is.
                    nLat = Convert.ToDouble(sLineArray(5), Globalization.CultureInfo.InvariantCulture)
                    nLon = Convert.ToDouble(sLineArray(6), Globalization.CultureInfo.InvariantCulture)

                    ' An altitude that CInt cannot convert stays 0 instead of dropping the record.
                    Try
                        nAlt = CInt(sLineArray(9))
                    Catch ex As Exception

                    End Try

                    ' This skips the record that matches this pilot and company, whose aircraft
                    ' the map timer already draws.
                    If sLineArray(1) = pilot_Get_name(1) And sLineArray(2) = Company_get_name() Then
                        '  They are the same do not write again

                    Else

                        'Plane string
                        'plane flying, if already present, update it, otherwise add it
                        Dim found As Boolean = False
                        For Each mP As GMapMarker In myMap.Overlays(2).Markers
                            ' Overlay 2 was cleared before the loop, so a match happens only when
                            ' a record repeats the name and company of an earlier record in the
                            ' same response. The later record then moves that marker.
                            If mP.Tag = sLineArray(1) & sLineArray(2) Then

                                'Just update plane position
                                mP.Position = New PointLatLng(nLat, nLon)
                                mP.ToolTipText = "Alt: " & nAlt.ToString() & "ft  " & "Onboard:" & sLineArray(10)
                                found = True
                                Exit For
                            End If
                        Next

                        If Not found Then
                            ' Field 8 picks the icon, and fields 1 and 3 form the title.
                            Dim fp As GMapMarker_Custom = New GMapMarker_Custom(New PointLatLng(nLat, nLon), "Aircraft" & sLineArray(8), sLineArray(1) & ", " & sLineArray(3), 0)
                            fp.ToolTipText = "Alt: " & nAlt.ToString() & "ft  " & "Onboard:" & sLineArray(10)
                            fp.Tag = sLineArray(1) & sLineArray(2)
                            myMap.Overlays(2).Markers.Add(fp)
                            ' Only newly added markers are counted, so a tag repeated within one
                            ' response counts once.
                            counter += 1
                        End If

                    End If

                End If

            Next

            ' This counts each other pilot added to the radar overlay, so
            ' "a<BR>b<BR>" shows 2.
            lblPilotsFlying.Text = counter.ToString & " Pilots Flying"

        Catch

        End Try

        ' The function returns True even when the update failed in the Catch.
        Return True
    End Function
End Class
