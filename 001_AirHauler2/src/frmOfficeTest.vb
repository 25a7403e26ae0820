' Shows an office picture with clickable zones, each of which opens or focuses another window of
' the application. A zipped template holds the picture (Office.png) and a zone list (Layout.xml);
' load_office unpacks it, reads the zones as BoxStruct values whose corners are fractions of the
' picture size, and keeps them twice, once as fractions and once scaled to pixels. Mouse moves
' hit-test the pixel zones to set currBox and the hover label, and a click hands that zone's type
' to open_form. Paint can outline every zone, and any size change rescales the pixel zones from
' the fractions.
Imports System.Xml.Serialization
Imports Ionic.Zip
Imports DevExpress.XtraEditors
Public Class frmOfficeTest
    ''' <summary>
    ''' Last cursor position, converted into PictureEdit1 client coordinates by the MouseMove
    ''' handler.
    ''' </summary>
    Private LocalMousePosition As Point
    Private mode As Integer = 0

    ''' <summary>
    ''' Zones in pixel coordinates for the current picture size; these are what the mouse and paint
    ''' handlers use.
    ''' </summary>
    Private myBoxes As New List(Of BoxStruct)
    ''' <summary>
    ''' The same zones as read from Layout.xml, with corners kept as fractions (0 to 1) of the
    ''' picture width and height, so they can be rescaled at any size.
    ''' </summary>
    Private myRefBoxes As New List(Of BoxStruct)
    ''' <summary>
    ''' Index into myBoxes of the zone under the cursor, or -1 when none; set by MouseMove and read
    ''' by Click.
    ''' </summary>
    Private currBox As Integer = -1
    ''' <summary>
    ''' One clickable zone. x1,y1 is the top-left corner and x2,y2 the bottom-right; hit-testing
    ''' only works when x1 &lt; x2 and y1 &lt; y2. This code reads only the corners and type.
    ''' </summary>
    Public Structure BoxStruct
        Public x1 As Single
        Public y1 As Single
        Public x2 As Single
        Public y2 As Single
        Public type As Integer ' type will determine the call and some of the display
        Public [float] As Boolean
        Public max As Boolean
        Public text As String
    End Structure

    ''' <summary>
    ''' Clears the shared flag that other code checks to see whether this form is open.
    ''' </summary>
    Private Sub frmOfficeTest_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        isMyOfficeOpen = False
    End Sub

    ''' <summary>
    ''' Handles Shown, not Load, so the template is loaded when the form is first displayed and
    ''' PictureEdit1 already has its size.
    ''' </summary>
    Private Sub frmOfficeTest_Load(sender As Object, e As EventArgs) Handles Me.Shown
        ' Writes the time to the console before and after loading.
        Console.WriteLine(Now.ToLongTimeString)
        isMyOfficeOpen = True
        ' Template name comes from settings; an empty value falls back to the default AH2.zip.
        Dim myTemplate As String = Env_Load_String("OfficeTemplate")
        If myTemplate = "" Then
            myTemplate = "AH2.zip"
        End If
        load_office(myTemplate)
        Console.WriteLine(Now.ToLongTimeString)
    End Sub

    ''' <summary>
    ''' Loads a template zip from myAppPath\Office and rebuilds both zone lists from it. Any
    ''' exception during unpacking or reading is ignored. If it happens before the lists are
    ''' cleared, the previous image and zones stay in place.
    ''' </summary>
    Sub load_office(myfilename)
        ' An empty name leaves the current image and zones unchanged.
        If myfilename = "" Then Exit Sub
        ' Removes files left by an earlier load first. With ExtractAll's default settings, an
        ' existing file of the same name makes the extraction throw.
        Try
            Kill(myAppPath + "\Office\Office.png")
        Catch ex As Exception

        End Try
        Try
            Kill(myAppPath + "\Office\Layout.xml")
        Catch ex As Exception

        End Try
        Try
            ' Extraction writes Office.png and Layout.xml next to the zip. Both are read back from
            ' those fixed paths below.
            Using zipArchive As ZipFile = ZipFile.Read(myAppPath + "\Office\" & myfilename)
                zipArchive.ExtractAll(myAppPath + "\Office\")
            End Using
            Dim objBoxes As BoxStruct() = Nothing
            Using myFS As New System.IO.FileStream(myAppPath + "\Office\Layout.xml", IO.FileMode.Open)
                Dim XmlSer As XmlSerializer = New XmlSerializer(GetType(BoxStruct()))
                ' Layout.xml must hold a serialized BoxStruct array. If it is missing or
                ' malformed, the exception skips the rest of the block.
                objBoxes = DirectCast(XmlSer.Deserialize(myFS), BoxStruct())
            End Using

            ' Read through the file API, which finds the backslash path here as elsewhere.
            Dim myImage As Bitmap = Bitmap.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(myAppPath + "\Office\Office.png")))
            ' The displayed image is a copy, so the bitmap read from Office.png can be disposed at
            ' once.
            PictureEdit1.Image = New Bitmap(myImage)

            myImage.Dispose()
            GC.Collect()
            ' Both lists are cleared and refilled in step, so index z in myBoxes always matches
            ' index z in myRefBoxes.
            myBoxes.Clear()
            myRefBoxes.Clear()
            Dim myBox As BoxStruct
            For Each myBox In objBoxes
                ' BoxStruct is a structure, so this adds a copy holding the unscaled fractions.
                ' The scaling below changes only the loop variable. Example: x1 = 0.25 at a width
                ' of 800 becomes 200 in myBoxes but stays 0.25 in myRefBoxes.
                myRefBoxes.Add(myBox)
                myBox.x1 = myBox.x1 * PictureEdit1.Width
                myBox.x2 = myBox.x2 * PictureEdit1.Width
                myBox.y1 = myBox.y1 * PictureEdit1.Height
                myBox.y2 = myBox.y2 * PictureEdit1.Height

                myBoxes.Add(myBox)
            Next
            ' Forces a repaint so the outlines, if enabled, match the new zones.
            PictureEdit1.Refresh()
        Catch ex As Exception

        End Try
        ' The extracted files are deleted again after use. Both deletions share one Try, so if the
        ' first throws, the second is skipped.
        Try
            Kill(myAppPath + "\Office\Office.png")
            Kill(myAppPath + "\Office\Layout.xml")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Finds the zone under the cursor and shows its name in LabelControl1.
    ''' </summary>
    Private Sub PictureEdit1_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureEdit1.MouseMove
        LocalMousePosition = PictureEdit1.PointToClient(Cursor.Position)
        Dim x = LocalMousePosition.X
        Dim y = LocalMousePosition.Y
        Dim w = PictureEdit1.Width
        Dim h = PictureEdit1.Height
        ' Reset on every move, so moving off all zones makes a later click do nothing.
        currBox = -1
        Dim z As Integer = 0
        For z = 0 To myBoxes.Count - 1
            ' Strict comparisons: a point exactly on a zone's edge is outside it. When zones
            ' overlap, the first in list order wins because of Exit For.
            If x > myBoxes(z).x1 And x < myBoxes(z).x2 And y > myBoxes(z).y1 And y < myBoxes(z).y2 Then
                currBox = z
                Exit For
            End If
        Next
        ' EnvOfficeHide hides only the label text. currBox has already been set, so clicking still
        ' opens the zone's window.
        If EnvOfficeHide = True Then
            LabelControl1.Text = ""
            Exit Sub
        End If
        If currBox > -1 Then
            Dim myText As String = ""
            ' This mapping matches get_click_zone_type except type 21, where && is used in the
            ' label text. Unknown types show an empty label.
            Select Case myBoxes(currBox).type
                Case 1 : myText = "Jobs Map"
                Case 2 : myText = "Bases"
                Case 3 : myText = "Finance"
                Case 4 : myText = "Fleet"
                Case 5 : myText = "Accepted Jobs"
                Case 6 : myText = "Pax Routes"
                Case 7 : myText = "Pax Ad-Hoc"
                Case 8 : myText = "Available Missions"
                Case 9 : myText = "Accepted Missions"
                Case 10 : myText = "Humanitarian Missions"
                Case 11 : myText = "AH2 Radar"
                Case 12 : myText = "Corporate Info"
                Case 13 : myText = "Personal Info"
                Case 14 : myText = "Virtual Airline"
                Case 15 : myText = "Factories"
                Case 16 : myText = "Items"
                Case 17 : myText = "Construction"
                Case 18 : myText = "Aircraft Marketplace"
                Case 19 : myText = "Crew Marketplace"
                Case 20 : myText = "Used Aircraft Market"
                Case 21 : myText = "Pilots && Ops"
                Case 22 : myText = "Personal Fleet"
                Case Else : myText = ""
            End Select
            LabelControl1.Text = myText
        Else
            LabelControl1.Text = ""
        End If
    End Sub

    Private Sub PictureEdit1_Click(sender As Object, e As EventArgs) Handles PictureEdit1.Click
        ' Uses the zone found by the last MouseMove rather than the click position.
        If currBox > -1 Then open_form(myBoxes(currBox).type)
    End Sub

    ''' <summary>
    ''' Opens the window for a zone type. Most cases follow one pattern: if the global open flag for
    ''' that window is set, the existing instance is brought to front; otherwise a new instance
    ''' becomes a maximized MDI child of myMainForm and is shown. The flags themselves are
    ''' maintained elsewhere. Types outside 1 to 22 do nothing.
    ''' </summary>
    Sub open_form(mytype)
        Select Case mytype
            Case 1
                If isMyOverviewOpen = False Then
                    myOverview = New frmAirportOverview
                    myOverview.MdiParent = myMainForm
                    myOverview.WindowState = FormWindowState.Maximized
                    myOverview.Show()
                Else
                    myOverview.BringToFront()
                End If
            Case 2
                If isMyBasesOpen = True Then
                    myBases.BringToFront()
                Else
                    myBases = New frmBases
                    myBases.StartPosition = FormStartPosition.CenterParent
                    myBases.MdiParent = myMainForm
                    myBases.WindowState = FormWindowState.Maximized
                    myBases.Show()
                End If
            Case 3
                If isMyCompanyFinanceOpen = True Then
                    myCompanyFinance.BringToFront()
                Else
                    myCompanyFinance = New frmCompanyFinance
                    myCompanyFinance.StartPosition = FormStartPosition.CenterParent
                    myCompanyFinance.MdiParent = myMainForm
                    myCompanyFinance.WindowState = FormWindowState.Maximized
                    myCompanyFinance.Show()
                End If
            Case 4
                If isMyFleetOpen = True Then
                    myFleetFrm.BringToFront()
                Else
                    myFleetFrm = New Fleet
                    myFleetFrm.StartPosition = FormStartPosition.CenterParent
                    myFleetFrm.MdiParent = myMainForm
                    myFleetFrm.WindowState = FormWindowState.Maximized
                    myFleetFrm.Show()
                End If
            Case 5
                If isMyCargoJobsOpen = True Then
                    myCargoJobs.BringToFront()
                Else
                    myCargoJobs = New frmAcceptedCargoJobs
                    myCargoJobs.MdiParent = myMainForm
                    myCargoJobs.StartPosition = FormStartPosition.CenterParent
                    myCargoJobs.WindowState = FormWindowState.Maximized
                    myCargoJobs.Show()
                End If
            Case 6
                ' Passenger routes need at least one aircraft counted by
                ' Fleet_Get_Num_Aircraft(2). At zero, a message is shown and no window opens.
                If Fleet_Get_Num_Aircraft(2) = 0 Then
                    XtraMessageBox.Show("You have no Aircraft which are configured for passenger flights!" + vbNewLine + vbNewLine + _
                                        "Please configure an aircraft as a Passenger aircraft first!", "No Passenger Aircraft!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
                If isMyPaxSectorListOpen = True Then
                    myPaxSectorList.BringToFront()
                Else
                    myPaxSectorList = New frmPaxSectorList
                    myPaxSectorList.MdiParent = myMainForm
                    myPaxSectorList.StartPosition = FormStartPosition.CenterParent
                    myPaxSectorList.WindowState = FormWindowState.Maximized
                    myPaxSectorList.Show()
                End If
            Case 7
                ' Types 7, 10 and 14 are delegated entirely to methods on the main form.
                myMainForm.mnu_do_pax_adhoc()
            Case 8
                If isMyMissionsOpen = True Then
                    myMissions.BringToFront()
                Else
                    myMissions = New frmMission
                    myMissions.StartPosition = FormStartPosition.CenterParent
                    myMissions.WindowState = FormWindowState.Maximized
                    myMissions.MdiParent = myMainForm
                    myMissions.Show()
                End If
            Case 9
                If isMyAcceptedMissionsOpen = True Then
                    myAcceptedMissions.BringToFront()
                Else
                    myAcceptedMissions = New frmAcceptedMissions
                    myAcceptedMissions.StartPosition = FormStartPosition.CenterParent
                    myAcceptedMissions.WindowState = FormWindowState.Maximized
                    myAcceptedMissions.MdiParent = myMainForm
                    myAcceptedMissions.Show()
                End If
            Case 10
                myMainForm.Do_Aid()
            Case 11
                If isMyRadarOpen = True Then
                    myRadar.BringToFront()
                Else
                    myRadar = New frmRadar
                    myRadar.StartPosition = FormStartPosition.CenterParent
                    myRadar.WindowState = FormWindowState.Maximized
                    myRadar.MdiParent = myMainForm
                    myRadar.Show()
                End If
            Case 12
                ' Corporate info requires a company. Without one, a message is shown and nothing
                ' opens.
                If player_has_company() = False Then
                    XtraMessageBox.Show("You need to start a company to use these functions!", "No current Company!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                Else
                    ' Drawing of this form is suspended while the other window is opened or
                    ' brought to front, and resumed afterwards. Every path between the two calls
                    ' reaches ResumeDrawing.
                    SuspendDrawing(Me)
                    If isMyCompanyInfoOpen = True Then
                        myCompanyInfo.BringToFront()
                    Else
                        myCompanyInfo = New CompanyInfo
                        myCompanyInfo.StartPosition = FormStartPosition.CenterParent
                        myCompanyInfo.MdiParent = myMainForm
                        myCompanyInfo.WindowState = FormWindowState.Maximized
                        myCompanyInfo.Show()
                    End If
                    ResumeDrawing(Me)
                End If
            Case 13
                If isMyPersonalOpen = True Then
                    myPersonalFrm.BringToFront()
                Else
                    myPersonalFrm = New frmPersonal
                    myPersonalFrm.StartPosition = FormStartPosition.CenterParent
                    myPersonalFrm.WindowState = FormWindowState.Maximized
                    myPersonalFrm.MdiParent = myMainForm
                    myPersonalFrm.Show()
                End If
            Case 14
                myMainForm.do_VA()
            Case 15
                ' Factories, like corporate info, are refused when the player has no company.
                If player_has_company() = False Then
                    XtraMessageBox.Show("You need to own a company to use Factories!", "No Company Owned", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                Else
                    SuspendDrawing(Me)
                    If isFactoriesOpen = True Then
                        myFactories.BringToFront()
                    Else
                        myFactories = New frmFactories
                        myFactories.MdiParent = myMainForm
                        myFactories.WindowState = FormWindowState.Maximized
                        myFactories.StartPosition = FormStartPosition.CenterParent
                        myFactories.Show()
                        ' pop_first is called only for a newly created Factories window, after
                        ' Show; an existing one is just brought to front.
                        myFactories.pop_first()
                    End If
                    ResumeDrawing(Me)
                End If
            Case 16
                ' Items has no open flag, so every click creates another item database window.
                Dim myItems As New frmItemDatabase
                myItems.MdiParent = myMainForm
                myItems.WindowState = FormWindowState.Maximized
                myItems.Show()
            Case 17
                If isMyConstructionOpen = True Then
                    myConstruction.BringToFront()
                Else
                    myConstruction = New frmConstruction
                    myConstruction.MdiParent = myMainForm
                    myConstruction.WindowState = FormWindowState.Maximized
                    myConstruction.StartPosition = FormStartPosition.CenterParent
                    myConstruction.Show()
                End If
            Case 18
                SuspendDrawing(Me)
                If isMyBuyAircraftOpen = True Then
                    myBuyAircraft.BringToFront()
                Else
                    ' The three False arguments are passed unchanged to the frmBuyAircraft
                    ' constructor.
                    myBuyAircraft = New frmBuyAircraft(False, False, False)
                    myBuyAircraft.MdiParent = myMainForm
                    myBuyAircraft.WindowState = FormWindowState.Maximized
                    myBuyAircraft.Show()
                End If
                ResumeDrawing(Me)
            Case 19
                SuspendDrawing(Me)
                If ismyAvailCrewOpen = True Then
                    MyAvailCrew.BringToFront()
                Else
                    MyAvailCrew = New frmAvailCrew
                    MyAvailCrew.MdiParent = myMainForm
                    MyAvailCrew.StartPosition = FormStartPosition.CenterParent
                    MyAvailCrew.WindowState = FormWindowState.Maximized
                    MyAvailCrew.Show()
                End If
                ResumeDrawing(Me)
            Case 20
                If isMyForSaleIsOpen = True Then
                    myForSaleForm.BringToFront()
                Else
                    myForSaleForm = New frmForSale
                    myForSaleForm.StartPosition = FormStartPosition.CenterParent
                    myForSaleForm.WindowState = FormWindowState.Maximized
                    myForSaleForm.MdiParent = myMainForm
                    myForSaleForm.Show()
                End If
            Case 21
                SuspendDrawing(Me)
                If isMyOpsOpen = True Then
                    myOps.BringToFront()
                Else
                    myOps = New frmOps
                    myOps.MdiParent = myMainForm
                    myOps.StartPosition = FormStartPosition.CenterParent
                    myOps.WindowState = FormWindowState.Maximized
                    myOps.Show()
                End If
                ResumeDrawing(Me)
            Case 22
                ' Type 22 opens the same personal window as type 13, then selects its second tab
                ' (index 1). Because the selection runs after either branch, it applies to new and
                ' existing windows.
                If isMyPersonalOpen = True Then
                    myPersonalFrm.BringToFront()
                Else
                    myPersonalFrm = New frmPersonal
                    myPersonalFrm.StartPosition = FormStartPosition.CenterParent
                    myPersonalFrm.WindowState = FormWindowState.Maximized
                    myPersonalFrm.MdiParent = myMainForm
                    myPersonalFrm.Show()
                End If
                myPersonalFrm.XtraTabControl1.TabPages.Item(1).Select()
        End Select
    End Sub

    Private Sub PictureEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles PictureEdit1.EditValueChanged

    End Sub

    Private Sub PictureEdit1_Paint(sender As Object, e As PaintEventArgs) Handles PictureEdit1.Paint
        ' Zone outlines and names are drawn only when EnvOfficeCheck is set. Otherwise the picture
        ' appears with no visible zones.
        If EnvOfficeCheck Then
            Dim g As Graphics = e.Graphics
            Using myPen As New Pen(Color.White)

                For Each mybox As BoxStruct In myBoxes
                    myPen.Width = 1
                    myPen.Color = Color.White
                    Dim x1 As Single = mybox.x1
                    Dim x2 As Single = mybox.x2
                    Dim y1 As Single = mybox.y1
                    Dim y2 As Single = mybox.y2
                    myPen.DashStyle = Drawing2D.DashStyle.Dash
                    ' Width and height are absolute differences, but the rectangle is still
                    ' anchored at x1,y1. A zone stored with reversed corners therefore draws away
                    ' from its real area.
                    g.DrawRectangle(myPen, x1, y1, Math.Abs(x2 - x1), Math.Abs(y2 - y1))
                    ' The name goes in a fixed 100 by 15 pixel box inset 5 pixels from the zone's
                    ' top-left corner. Longer names are clipped to that box.
                    Dim MyRect As Rectangle = New Rectangle(x1 + 5, y1 + 5, 100, 15)
                    ' Font, format and brush are created and disposed once per zone within this
                    ' loop. The pen is shared and disposed by the Using block.
                    Dim myFont As Font = New Font("Arial", 8)
                    Dim myStringFormat As StringFormat = New StringFormat()
                    myStringFormat.Alignment = StringAlignment.Near
                    Dim whiteBrush As SolidBrush = New SolidBrush(Color.White)
                    myPen.Color = Color.White
                    myPen.Width = 1
                    Dim myText As String = ""
                    ' Zone types without a name here give a Nothing string.
                    myText = get_click_zone_type(mybox.type)
                    g.DrawString(myText, myFont, whiteBrush, MyRect, myStringFormat)
                    myFont.Dispose()
                    myStringFormat.Dispose()
                    whiteBrush.Dispose()

                Next
            End Using
            g = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Returns the display name of a zone type, as used on the outlines. Types outside 1 to 22 fall
    ''' through the Select and return Nothing.
    ''' </summary>
    Public Function get_click_zone_type(i As Integer) As String
        Select Case i
            Case 1 : Return "Jobs Map"
            Case 2 : Return "Bases"
            Case 3 : Return "Finance"
            Case 4 : Return "Fleet"
            Case 5 : Return "Accepted Jobs"
            Case 6 : Return "Pax Routes"
            Case 7 : Return "Pax Ad-Hoc"
            Case 8 : Return "Available Missions"
            Case 9 : Return "Accepted Missions"
            Case 10 : Return "Humanitarian Missions"
            Case 11 : Return "AH2 Radar"
            Case 12 : Return "Corporate Info"
            Case 13 : Return "Personal Info"
            Case 14 : Return "Virtual Airline"
            Case 15 : Return "Factories"
            Case 16 : Return "Items"
            Case 17 : Return "Construction"
            Case 18 : Return "Aircraft Marketplace"
            Case 19 : Return "Crew Marketplace"
            Case 20 : Return "Used Aircraft Market"
            Case 21 : Return "Pilots & Ops"
            Case 22 : Return "Personal Fleet"
        End Select
    End Function

    ''' <summary>
    ''' Handles both the end of a form resize and every size change of PictureEdit1, so the zones
    ''' follow the picture, for example when its docked size changes.
    ''' </summary>
    Private Sub frmOfficeTest_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd, PictureEdit1.SizeChanged
        do_resize()
    End Sub
    ''' <summary>
    ''' Rebuilds the pixel zones from myRefBoxes at the current picture size. Called on ResizeEnd
    ''' and whenever PictureEdit1 changes size.
    ''' </summary>
    Sub do_resize()
        ' Rebuilding from myRefBoxes rather than rescaling myBoxes avoids accumulating rounding.
        ' Example: a fraction of 0.5 gives 300 at a width of 600 and 450 at a width of 900.
        myBoxes.Clear()
        Dim myRefBox As BoxStruct
        For Each myRefBox In myRefBoxes
            ' Copies the structure, so the scaling below leaves the stored fractions in myRefBoxes
            ' untouched.
            Dim myBox As BoxStruct = myRefBox
            myBox.x1 = myBox.x1 * PictureEdit1.Width
            myBox.x2 = myBox.x2 * PictureEdit1.Width
            myBox.y1 = myBox.y1 * PictureEdit1.Height
            myBox.y2 = myBox.y2 * PictureEdit1.Height

            myBoxes.Add(myBox)
        Next
        ' Repaints so outlines match the new sizes. MouseMove sees the new pixel zones on the next
        ' move.
        PictureEdit1.Refresh()
    End Sub

    Private Sub frmOfficeTest_Load_1(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
