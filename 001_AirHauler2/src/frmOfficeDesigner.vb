' Lets a user lay clickable zones over an office picture, drag them into place, and save or load
' picture and zones together as one zip template. Each zone is a BoxStruct held in myBoxes in
' pixel coordinates of PictureEdit1. The mouse handlers share MouseDownStage, BoxIndex and the
' x1..y2 fields: MouseDown records what was hit, MouseMove moves or resizes that box until MouseUp
' resets the stage, and Paint draws every box. Saving turns pixels into fractions of the control
' size, and loading turns them back, so zones keep their place if the control size changes between
' save and load.
Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports System.Drawing.Drawing2D

Imports Devart.Data.SQLite
Imports System.Xml
Imports Ionic.Zip
Imports System.IO
Imports System.IO.Compression
Imports System.Xml.Serialization
Imports System.Data.SqlTypes

Public Class frmOfficeDesigner
    ''' <summary>
    ''' One zone: corners (x1,y1) and (x2,y2), and a type from 1 to 22 that get_click_zone_type
    ''' names; text is set to the template name when saving.
    ''' </summary>
    Structure BoxStruct
        Dim x1 As Single
        Dim y1 As Single
        Dim x2 As Single
        Dim y2 As Single
        Dim type As Integer
        Dim float As Boolean
        Dim max As Boolean
        Dim text As String
    End Structure
    ''' <summary>
    ''' Scratch copies of one box's corners, rounded to whole pixels, overwritten by
    ''' MouseOverRectangle and Paint.
    ''' </summary>
    Dim x1, y1, x2, y2 As Integer
    ''' <summary>
    ''' 0 means not dragging, 1 means moving a whole box, 2 means resizing it from the bottom right
    ''' corner.
    ''' </summary>
    Dim MouseDownStage As Integer
    Dim MouseDownX, MouseDownY As Integer

    ''' <summary>
    ''' Index in myBoxes of the box found by the last hit test, used by MouseMove while dragging.
    ''' </summary>
    Dim BoxIndex As Integer = 0

    ''' <summary>
    ''' Empty until the first save picks a file; after that, saves go to the same file with no
    ''' dialog.
    ''' </summary>
    Dim CurrentFilename As String = ""

    Dim myBoxes As New List(Of BoxStruct)


    Private Sub BarButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        do_open_image()
    End Sub

    Sub do_open_image()
        OpenFileDialog1.Filter = "Image Files|*.bmp;*.jpg;*.png"
        Dim filename As String
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            filename = OpenFileDialog1.FileName
        End If
        If filename = "" Then Exit Sub
        ' Image.FromFile keeps the chosen file open for as long as the image is in use.
        PictureEdit1.Image = Image.FromFile(filename)
    End Sub

    Private Sub frmOfficeDesigner_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Double buffering is set on the form itself, not on PictureEdit1.
        Me.DoubleBuffered = True
        SaveFileDialog1.InitialDirectory = myAppPath & "\Office"
    End Sub

    Private Sub PictureEdit1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureEdit1.MouseDown
        ' The hit test also leaves x1 and y1 holding the top-left corner of the box it found, so
        ' the drag start is that corner and not the pointer.
        MouseDownStage = MouseOverRectangle(e.X, e.Y)
        MouseDownX = x1
        MouseDownY = y1

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        do_add_click_area()
    End Sub

    Sub do_add_click_area()
        Dim frm As New frmDesignerDialog
        frm.StartPosition = FormStartPosition.CenterParent

        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            'add a new box
            Dim eachBox As New BoxStruct
            'default to something
            eachBox.x1 = PictureEdit1.Width / 2
            ' A new 200 by 200 box starts at the centre of the control, e.g. 800 by 600 gives
            ' (400,300) to (600,500).
            eachBox.x2 = eachBox.x1 + 200
            eachBox.y1 = PictureEdit1.Height / 2
            eachBox.y2 = eachBox.y1 + 200
            ' The combo's first entry is type 1, matching the numbering in get_click_zone_type.
            eachBox.type = frm.ComboBoxEdit1.SelectedIndex + 1

            myBoxes.Add(eachBox)
            PictureEdit1.Refresh()
        Else
            'user pressed cancel. 
        End If
        frm.Dispose()
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick

        If TextEdit1.Text = "" Then
            MessageBox("Please enter a template name!", "AirHauler 2", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If


        do_save_template()

    End Sub


    Private Function do_save_template()
        SaveFileDialog1.InitialDirectory = Path.GetFullPath(myAppPath & "\Office\")

        If CurrentFilename = "" Then
            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                CurrentFilename = SaveFileDialog1.FileName
            Else
                Return False
            End If
        End If

        If CurrentFilename = "" Then Return False

        'create the archive
        Try
            ' Create writes a new, empty archive so the Open for writing below finds a file there;
            ' any error here is ignored.
            Dim zip5 As ZipStorer = ZipStorer.Create(CurrentFilename, "AH2 Office Template File")
            zip5.Close()
        Catch

        End Try


        Try
            ' Returning here happens before the archive is opened, so nothing is added to it. The
            ' image goes through a stream: the file calls resolve this path, the image library would
            ' take it as written.
            Using myStream As New FileStream(myAppPath & "\Office\Office.png", FileMode.Create)
                PictureEdit1.Image.Save(myStream, System.Drawing.Imaging.ImageFormat.Png)
            End Using
        Catch ex As Exception
            Return False
        End Try


        Dim zip As ZipStorer = ZipStorer.Open(CurrentFilename, IO.FileAccess.Write)
        zip.EncodeUTF8 = True

        zip.AddFile(ZipStorer.Compression.Deflate, myAppPath & "\Office\Office.png", "Office.png", "")


        'build an array which is just the same myBoxes, but with relative percentage co-ords not actual pixels
        Dim newBoxes As New List(Of BoxStruct)
        ' BoxStruct is a structure, so changing the copies below does not touch the pixel boxes in
        ' myBoxes.
        newBoxes.AddRange(myBoxes)
        Dim c As Integer = 0
        For c = 0 To newBoxes.Count - 1
            Dim hor As Double = PictureEdit1.Width
            Dim ver As Double = PictureEdit1.Height
            Dim thisbox As BoxStruct = newBoxes.Item(c)
            ' Each coordinate becomes a fraction of the control size, e.g. x1 = 400 on an 800
            ' pixel wide control is stored as 0.5.
            thisbox.x1 = 1.0 / hor * thisbox.x1
            thisbox.x2 = 1.0 / hor * thisbox.x2
            thisbox.y1 = 1.0 / ver * thisbox.y1
            thisbox.y2 = 1.0 / ver * thisbox.y2
            ' The template name is written into every box, because the layout file holds nothing
            ' but the box list.
            thisbox.text = TextEdit1.Text
            newBoxes.Item(c) = thisbox
        Next

        'save the xml file
        Try
            Dim Writer As XmlSerializer
            ' A List(Of BoxStruct) serializes with the same ArrayOfBoxStruct root that the loader
            ' reads back as a BoxStruct array.
            Writer = New XmlSerializer(newBoxes.GetType)
            Dim file As StreamWriter
            file = New StreamWriter(myAppPath & "\Office\Layout.xml")
            Writer.Serialize(file, newBoxes)
            file.Close()
        Catch
        End Try


        ' Layout.xml is added even if serializing failed above, so a stale file or an exception
        ' here is possible.
        zip.AddFile(ZipStorer.Compression.Deflate, myAppPath & "\Office\Layout.xml", "Layout.xml", "")


        zip.Close()

        ' Both files are only staging copies in the Office folder; the archive now holds the
        ' template.
        Kill(myAppPath & "\Office\Office.png")
        Kill(myAppPath & "\Office\Layout.xml")

    End Function

    Private Sub BarButtonItem4_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        OpenFileDialog1.Filter = "Zip Files|*.zip"
        Dim filename As String = ""
        OpenFileDialog1.InitialDirectory = myAppPath & "\Office\"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            filename = OpenFileDialog1.FileName
        End If
        If filename = "" Then Exit Sub

        ' Cleared before anything is read, so a failed load leaves no zones but keeps the old
        ' picture.
        myBoxes.Clear()

        Try
            ' Leftover staging files are removed first so that the extraction below does not run
            ' into existing files.
            Kill(myAppPath & "\Office\Office.png")
        Catch ex As Exception

        End Try

        Try
            Kill(myAppPath & "\Office\Layout.xml")
        Catch ex As Exception

        End Try


        Try

            Using zip1 As ZipFile = ZipFile.Read(filename)
                Dim extractRoot As String = Path.GetFullPath(myAppPath & "\Office\")
                For Each entry As ZipEntry In zip1
                    ' Each entry's path is resolved against the Office folder, and any entry that
                    ' would land outside it is skipped.
                    Dim target As String = Path.GetFullPath(Path.Combine(extractRoot, entry.FileName))
                    If target.StartsWith(extractRoot, StringComparison.OrdinalIgnoreCase) Then
                        entry.Extract(extractRoot)
                    End If
                Next
            End Using

            Dim XReader As FileStream
            XReader = New FileStream(myAppPath & "\Office\Layout.xml", FileMode.Open)
            ' Reads the array form of what the save wrote as a list; the root element is the same.
            Dim Reader As XmlSerializer = New XmlSerializer(GetType(BoxStruct()))
            Dim newBoxes() As BoxStruct
            newBoxes = Reader.Deserialize(XReader)
            XReader.Close()

            ' The bytes are read into memory first, so no file handle stays open on Office.png and
            ' it can be deleted afterwards.
            Dim myBitMap As Bitmap = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(myAppPath & "\Office\Office.png")))
            ' The loaded bitmap is copied and disposed; Office.png is deleted below.
            PictureEdit1.Image = New Bitmap(myBitMap)
            myBitMap.Dispose()
            GC.Collect()

            'convert the newBoxes into pixel co-ords
            myBoxes.Clear()
            For Each eachBox As BoxStruct In newBoxes
                ' Fractions are scaled by the control's current size, e.g. 0.5 on a 1000 pixel
                ' wide control becomes 500.
                eachBox.x1 = eachBox.x1 * PictureEdit1.Width
                eachBox.x2 = eachBox.x2 * PictureEdit1.Width
                eachBox.y1 = eachBox.y1 * PictureEdit1.Height
                eachBox.y2 = eachBox.y2 * PictureEdit1.Height
                myBoxes.Add(eachBox)
            Next

            PictureEdit1.Refresh()

        Catch ex As Exception

        End Try

        Try
            ' If the first Kill fails, the second is skipped, because both are in one Try.
            Kill(myAppPath & "\Office\Office.png")
            Kill(myAppPath & "\Office\Layout.xml")
        Catch ex As Exception

        End Try


    End Sub

    Private Sub PictureEdit1_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles PictureEdit1.EditValueChanged

    End Sub

    ''' <summary>
    ''' Returns 0, 1 or 2 as listed below and sets BoxIndex, checking boxes in list order and
    ''' stopping at the first hit. The corner test comes before the body test, so the corner wins
    ''' where they overlap. With no boxes it returns the default 0.
    ''' </summary>
    Private Function MouseOverRectangle(ByVal x As Integer, ByVal y As Integer) As Integer
        'return 0=no over anything
        'return 1=over the rectangle
        'return 2=over the bottom right corner
        BoxIndex = 0
        For Each eachBox As BoxStruct In myBoxes
            x1 = eachBox.x1
            x2 = eachBox.x2
            y1 = eachBox.y1
            y2 = eachBox.y2

            Dim CornerBorder As Integer = 5
            ' A 10 by 10 handle centred on (x2,y2), e.g. x2 = 600, y2 = 400 covers 595 to 604 on
            ' each axis, since Contains leaves out the right and bottom edges.
            Dim RectCorner As New Rectangle(x2 - CornerBorder, y2 - CornerBorder, 2 * CornerBorder, 2 * CornerBorder)
            Dim RectMain As New Rectangle(x1, y1, Math.Abs(x2 - x1), Math.Abs(y2 - y1))
            If RectCorner.Contains(x, y) = True Then
                MouseOverRectangle = 2
                ' IndexOf compares by value, so two boxes with equal fields give the first one's
                ' index.
                BoxIndex = myBoxes.IndexOf(eachBox)
                Exit Function
            End If
            If RectMain.Contains(x, y) = True Then
                MouseOverRectangle = 1
                BoxIndex = myBoxes.IndexOf(eachBox)
                Exit Function
            End If
            MouseOverRectangle = 0
            BoxIndex = 0
        Next

    End Function

    Private Sub PictureEdit1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureEdit1.MouseMove

        ' Stage is non-zero only between MouseDown on a box and MouseUp.
        If MouseDownStage > 0 Then
            'we are dragging the corner/whole lot around

            Dim myBox As BoxStruct = myBoxes.Item(BoxIndex)

            If MouseDownStage = 1 Then
                'dragging the main box
                Dim dx As Integer = e.X - MouseDownX
                Dim dy As Integer = e.Y - MouseDownY
                Dim width As Integer = Math.Abs(myBox.x2 - myBox.x1)
                Dim height As Integer = Math.Abs(myBox.y2 - myBox.y1)
                ' With dx = e.X - MouseDownX this sets x1 to e.X, so the top-left corner follows
                ' the pointer and width and height stay the same.
                myBox.x1 = MouseDownX + dx
                myBox.y1 = MouseDownY + dy
                myBox.x2 = myBox.x1 + width
                myBox.y2 = myBox.y1 + height
            Else
                'dragging the corner
                myBox.x2 = e.X
                myBox.y2 = e.Y
            End If

            ' The changed copy must be written back, since reading a structure from the list gives
            ' a copy.
            myBoxes.Item(BoxIndex) = myBox

        Else
            'all we are doing is moving the mouse over stuff
            Select Case MouseOverRectangle(e.X, e.Y)
                Case 1
                    Cursor.Current = Cursors.Hand
                Case 2
                    Cursor.Current = Cursors.SizeNESW
                Case Else
                    Cursor.Current = Cursors.Default
            End Select
        End If


        ' A repaint on every move redraws all boxes at their new positions.
        PictureEdit1.Refresh()

    End Sub

    Private Sub PictureEdit1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureEdit1.Paint
        Dim objGraphics As Graphics = e.Graphics

        Using myPen1 As New Pen(Color.White)

            For Each eachBox As BoxStruct In myBoxes

                myPen1.Width = 1
                myPen1.Color = Color.White
                ' Single to Integer conversion rounds each corner to the nearest pixel.
                x1 = eachBox.x1
                x2 = eachBox.x2
                y1 = eachBox.y1
                y2 = eachBox.y2

                myPen1.DashStyle = Drawing2D.DashStyle.Dash

                objGraphics.DrawRectangle(myPen1, x1, y1, Math.Abs(x2 - x1), Math.Abs(y2 - y1))

                myPen1.Width = 3
                myPen1.Color = Color.LimeGreen
                myPen1.DashStyle = Drawing2D.DashStyle.Solid
                Dim CornerBorder As Integer = 5
                ' Draws the same 10 by 10 handle that MouseOverRectangle tests for resizing.
                objGraphics.DrawRectangle(myPen1, x2 - CornerBorder, y2 - CornerBorder, 2 * CornerBorder, 2 * CornerBorder)

                'draw the text at the top left

                Dim RectCorner As New Rectangle(x1 + 5, y1 + 5, 100, 15)
                Dim objFont As New Font("Arial", 8)
                Dim objFormat As New StringFormat()
                objFormat.Alignment = StringAlignment.Near
                Dim objBrush As System.Drawing.SolidBrush = New SolidBrush(Color.White)
                myPen1.Color = Color.White
                myPen1.Width = 1
                Dim text As String = ""
                text = get_click_zone_type(eachBox.type)
                objGraphics.DrawString(text, objFont, objBrush, RectCorner, objFormat)

            Next
        End Using
        objGraphics = Nothing
    End Sub

    Private Sub PictureEdit1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureEdit1.MouseUp
        MouseDownStage = 0
    End Sub

    ''' <summary>
    ''' Maps a zone type to its label; a value outside 1 to 22 returns Nothing, and Paint then draws
    ''' no label.
    ''' </summary>
    Function get_click_zone_type(ByVal i As Integer) As String
        Select Case i
            Case 1
                Return "Jobs Map"
            Case 2
                Return "Bases"
            Case 3
                Return "Finance"
            Case 4
                Return "Fleet"
            Case 5
                Return "Accepted Jobs"
            Case 6
                Return "Pax Routes"
            Case 7
                Return "Pax Ad-Hoc"
            Case 8
                Return "Available Missions"
            Case 9
                Return "Accepted Missions"
            Case 10
                Return "Humanitarian Missions"
            Case 11
                Return "AH2 Radar"
            Case 12
                Return "Corporate Info"
            Case 13
                Return "Personal Info"
            Case 14
                Return "Virtual Airline"
            Case 15
                Return "Factories"
            Case 16
                Return "Items"
            Case 17
                Return "Construction"
            Case 18
                Return "Aircraft Marketplace"
            Case 19
                Return "Crew Marketplace"
            Case 20
                Return "Used Aircraft Market"
            Case 21
                Return "Pilots & Ops"
            Case 22
                Return "Personal Fleet"
        End Select

    End Function

End Class
