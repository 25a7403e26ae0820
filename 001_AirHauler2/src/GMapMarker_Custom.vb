' Draws a GMap.NET map marker whose picture is chosen from a type string, with an optional text
' caption next to it. The constructor calls ChangeImage, which loads the bitmap, sets the marker's
' Size and sets its Offset so the picture is centred on the coordinate. Each OnRender call draws
' the picture and caption onto a fresh 150x50 bitmap and paints that at the marker's
' LocalPosition, raised by the vertical offset. Types starting with "Aircraft" carry a heading
' after the prefix, which rotates the picture.
Imports GMap.NET.WindowsForms
Imports GMap.NET

Public Class GMapMarker_Custom
    Inherits GMapMarker

    Private _image As Image
    Private _point As GMap.NET.PointLatLng
    Private _caption As String
    ''' <summary>
    ''' Set only in the constructor, so calling ChangeImage later changes the picture but not how
    ''' OnRender places the caption.
    ''' </summary>
    Private _type As String
    ''' <summary>
    ''' Number of pixels the finished picture is drawn above LocalPosition.
    ''' </summary>
    Private _yoffset As Integer

    Public Sub New(ByVal iPoint As PointLatLng, ByVal discipline As String, Optional ByVal Caption As String = "", Optional Y_offset As Integer = 0)
        MyBase.New(iPoint)
        _point = iPoint
        ' ChangeImage runs before _type is stored, so it must not depend on _type.
        ChangeImage(discipline)
        _type = discipline
        _caption = Caption
        _yoffset = Y_offset
    End Sub

    Public Overrides Sub OnRender(ByVal g As System.Drawing.Graphics)

        Dim _font As _
            New System.Drawing.Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

        ' The canvas is fixed at 150x50; image or caption parts beyond it are clipped. It is
        ' rebuilt on every render and disposed at the end.
        Dim bmpImage As New Bitmap(150, 50, System.Drawing.Imaging.PixelFormat.Format16bppRgb555)
        bmpImage.MakeTransparent()

        Dim gr As Graphics = Graphics.FromImage(bmpImage)
        gr.DrawImage(_image, 0, 0)
        gr.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        gr.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        gr.CompositingQuality = Drawing2D.CompositingQuality.HighQuality

        ' Draw string to screen.
        With gr
            ' The caption normally starts 10 px to the right of the canvas's top-left corner.
            ' Waypoints put it at x 0, y 30, below the icon.
            Dim myX As Integer = 10
            Dim myY As Integer = 0

            If _type = "WAYPOINT" Then
                myX = 0
                myY = 30
            End If

            gr.DrawString(_caption, _font, System.Drawing.Brushes.Black, myX, myY)
        End With

        MyBase.OnRender(g)
        ' The base marker renders first, then the composed bitmap is painted over it.
        g.DrawImageUnscaled(bmpImage, Convert.ToInt32(Me.LocalPosition.X), Convert.ToInt32(Me.LocalPosition.Y) - _yoffset)
        gr.Dispose()
        bmpImage.Dispose()
        _font.Dispose()
    End Sub

    ''' <summary>
    ''' Each case sets _image, then Size to the image size, then Offset. A negative half-size Offset
    ''' centres the picture on the point. A type that matches no case and does not start with
    ''' "Aircraft" leaves the previous image, Size and Offset unchanged.
    ''' </summary>
    Public Sub ChangeImage(ByVal Type As String)
        Select Case Type

            Case Is = "Green"
                _image = My.Resources.Resources.green_dot

                Me.Size = New Size(_image.Size.Width, _image.Size.Height)
                ' The / operator gives a Double, and converting it to Integer for Point rounds to
                ' even. For a 15x15 image, -7.5 becomes -8, so Offset is (-8, -8).
                Me.Offset = New Point(-(_image.Size.Width / 2), -(_image.Size.Height / 2))

            Case Is = "GreenBig"
                _image = My.Resources.Resources.green_dot_big
                Me.Size = New Size(_image.Size.Width, _image.Size.Height)
                Me.Offset = New Point(-(_image.Size.Width / 2), -(_image.Size.Height / 2))

            Case Is = "Red"
                _image = My.Resources.Resources.red_dot
                Me.Size = New Size(_image.Size.Width, _image.Size.Height)
                Me.Offset = New Point(-(_image.Size.Width / 2), -(_image.Size.Height / 2))

            Case Is = "RedBig"
                _image = My.Resources.Resources.red_dot_big
                Me.Size = New Size(_image.Size.Width, _image.Size.Height)
                Me.Offset = New Point(-(_image.Size.Width / 2), -(_image.Size.Height / 2))

            Case Is = "Blue"
                _image = My.Resources.Resources.blue_dot
                Me.Size = New Size(_image.Size.Width, _image.Size.Height)
                Me.Offset = New Point(-(_image.Size.Width / 2), -(_image.Size.Height / 2))

            Case Is = "BlueBig"
                _image = My.Resources.Resources.blue_dot_big
                Me.Size = New Size(_image.Size.Width, _image.Size.Height)
                Me.Offset = New Point(-(_image.Size.Width / 2), -(_image.Size.Height / 2))

            Case Is = "Yellow"
                _image = My.Resources.Resources.yellow_dot
                Me.Size = New Size(_image.Size.Width, _image.Size.Height)
                Me.Offset = New Point(-(_image.Size.Width / 2), -(_image.Size.Height / 2))

            Case Is = "YellowBig"
                _image = My.Resources.Resources.yellow_dot_big
                Me.Size = New Size(_image.Size.Width, _image.Size.Height)
                Me.Offset = New Point(-(_image.Size.Width / 2), -(_image.Size.Height / 2))


            Case Is = "Pilot"
                _image = My.Resources.Resources.pilot
                Me.Size = New Size(_image.Size.Width, _image.Size.Height)
                ' Pilot is raised a further 16 px above centre.
                Me.Offset = New Point(-(_image.Size.Width / 2), -(_image.Size.Height / 2) - 16)

            Case Is = "VOR"
                _image = My.Resources.Resources.VOR
                Me.Size = New Size(_image.Size.Width, _image.Size.Height)
                ' VOR, NDB, WAYPOINT and Factory are moved 4 px further left and up than a plain
                ' centre.
                Me.Offset = New Point(-(_image.Size.Width / 2) - 4, -(_image.Size.Height / 2) - 4)

            Case Is = "NDB"
                _image = My.Resources.Resources.NDB
                Me.Size = New Size(_image.Size.Width, _image.Size.Height)
                Me.Offset = New Point(-(_image.Size.Width / 2) - 4, -(_image.Size.Height / 2) - 4)

            Case Is = "WAYPOINT"
                _image = My.Resources.Resources.Waypoint
                Me.Size = New Size(_image.Size.Width, _image.Size.Height)
                Me.Offset = New Point(-(_image.Size.Width / 2) - 4, -(_image.Size.Height / 2) - 4)

            Case Is = "Factory"
                _image = My.Resources.Resources.factory
                Me.Size = New Size(_image.Size.Width, _image.Size.Height)
                Me.Offset = New Point(-(_image.Size.Width / 2) - 4, -(_image.Size.Height / 2) - 4)

            Case Is = "AirSmall"
                _image = My.Resources.Resources.aircraft
                ' Only Size is set here, so Offset keeps whatever value it had before.
                Me.Size = New Size(_image.Size.Width, _image.Size.Height)

        End Select

        ' This is checked after the Select and independently of it. For "Aircraft270", Mid takes
        ' from character 9 for Len-8 characters, giving "270", so the rotation is 270 degrees. A
        ' bare "Aircraft" or a non-numeric suffix gives an empty or non-numeric string, so the
        ' heading stays 0.
        If Left(Type, 8) = "Aircraft" Then

            Dim myICAO = 0
            Dim myHeading = Mid(Type, 9, Len(Type) - 8)
            Dim myHead = 0
            If IsNumeric(myHeading) Then myHead = CInt(myHeading)


            _image = RotateImage(My.Resources.Resources.Air_N, myHead)
            Me.Size = New Size(_image.Size.Width, _image.Size.Height)
            ' The offset is a quarter of the size, not half, to match the quarter-size pivot used
            ' in RotateImage.
            Me.Offset = New Point(-((_image.Size.Width / 4)), -((_image.Size.Height / 4)))

        End If

    End Sub

    ''' <summary>
    ''' Draws the bitmap onto a new canvas of the same size, rotated clockwise by angle degrees
    ''' about the point (Width/4, Height/4). For a 64x64 image the pivot is (16, 16). Corners that
    ''' rotate outside the canvas are clipped.
    ''' </summary>
    Private Function RotateImage(ByVal b As Bitmap, ByVal angle As Single) As Bitmap
        Dim myBitmap As New Bitmap(b.Width, b.Height)
        Dim g As Graphics = Graphics.FromImage(myBitmap)
        Dim cx As Single = b.Width / 4
        Dim cy As Single = b.Height / 4
        g.TranslateTransform(cx, cy)
        g.RotateTransform(angle)
        ' Translate, rotate, translate back: this pivots the rotation about (cx, cy) instead of
        ' the canvas origin.
        g.TranslateTransform(-cx, -cy)
        g.DrawImage(b, New Point(0, 0))
        g.Dispose()
        RotateImage = myBitmap
    End Function

End Class
