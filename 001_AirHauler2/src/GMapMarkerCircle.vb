''' <summary>
''' Map marker drawn as a circle of Radius metres around its point, outlined, and filled when
''' isFilled is set. The circle is scaled to the map's zoom and the latitude of its point.
''' </summary>
Public Class GMapMarkerCircle
    Inherits GMap.NET.WindowsForms.GMapMarker

    ''' <summary>Radius in metres.</summary>
    Public Radius As Integer
    Public isFilled As Boolean = False

    Public Sub New(ByVal iPoint As GMap.NET.PointLatLng)
        MyBase.New(iPoint)
    End Sub

    Public Overrides Sub OnRender(ByVal g As System.Drawing.Graphics)
        ' A marker not yet on a map has no scale to draw at.
        If Me.Overlay Is Nothing OrElse Me.Overlay.Control Is Nothing Then Exit Sub

        Dim myMap As GMap.NET.WindowsForms.GMapControl = Me.Overlay.Control
        Dim metresPerPixel As Double = myMap.MapProvider.Projection.GetGroundResolution(CInt(myMap.Zoom), Me.Position.Lat)
        If metresPerPixel <= 0 Then Exit Sub

        ' Example: 158200 m at 1222 m per pixel (zoom 7, equator) gives a radius of 129 pixels.
        Dim myRadius As Integer = CInt(Me.Radius / metresPerPixel)
        Dim myCentre As Point = Me.LocalPosition
        Dim myRect As New Rectangle(myCentre.X - myRadius, myCentre.Y - myRadius, myRadius * 2, myRadius * 2)

        If isFilled Then
            Using myBrush As New SolidBrush(Color.FromArgb(60, Color.Blue))
                g.FillEllipse(myBrush, myRect)
            End Using
        End If
        Using myPen As New Pen(Color.FromArgb(160, Color.Blue), 2)
            g.DrawEllipse(myPen, myRect)
        End Using
    End Sub

End Class
