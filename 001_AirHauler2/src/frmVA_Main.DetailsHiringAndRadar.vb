Partial Public Class frmVA_Main
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list (the radar timer among them).
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub frmVA_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Some callers open the dashboard without keeping it in myVAMain, so the form registers
        ' itself with the flag the refreshing callers test.
        isMyVAMainOpen = True
        myVAMain = Me

        myRadarMap.MapProvider = AHMapProvider
        myRadarMap.Overlays.Add(New GMap.NET.WindowsForms.GMapOverlay("overlayRadar"))

        setup_apply_table()
        populate_all()
        populate_advert()
        refresh_radar()
    End Sub

    ''' <summary>
    ''' VA_CheckAdmin for the actions only an administrator may take; a player who is not one is
    ''' told so.
    ''' </summary>
    Private Function is_admin() As Boolean
        If VA_CheckAdmin() Then Return True
        MessageBox("You do not have Admin Permissions!", "No Permission!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return False
    End Function

#Region "Company details"

    ''' <summary>
    ''' Everything the flight trackers and cargo unloading change: the company's details and cash,
    ''' the pilot's held pay, the applications and the logo.
    ''' </summary>
    Public Sub populate_all()
        populate_VA_details()
        populate_applications()
        get_Image()
    End Sub

    ''' <summary>
    ''' The company's own record from getVADetails.aspx, one line "id;name;cash;founder;hiring
    ''' info;cargo rep;transport rep;overall rep;min rank;salary scheme;salary;payout %;hiring;cargo
    ''' jobs completed;pax flights flown". Nothing when the reply is an error or too short.
    ''' </summary>
    Private Function get_VA_details() As String()
        myPlayer = New Player
        myCompanyId = myPlayer.VACompanyID
        Dim myPost As String = myCompanyId.ToString & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/getVADetails.aspx", myPost)
        If s = "" Or s = "ERROR" Or s = "LOCAL ERROR" Or s = "FALSE" Then Return Nothing
        Dim myInfo() As String = Split(Split(s, "<BR>")(0), ";")
        If myInfo.Length < 15 OrElse Not IsNumeric(myInfo(0)) Then Return Nothing
        Return myInfo
    End Function

    ''' <summary>
    ''' Company name, cash, reputations, completed jobs and the salary settings from the company's
    ''' record; bases, pilots and fleet from getItemNums.aspx ("bases,pilots,fleet,cargo,pax"); the
    ''' pay held for this pilot from the holding account. Labels keep their text when a request
    ''' fails.
    ''' </summary>
    Public Sub populate_VA_details()
        Dim myInfo() As String = get_VA_details()
        If myInfo IsNot Nothing Then
            txtCompanyName.Text = myInfo(1)
            txtCompanyCash.Text = FormatCurrency(Val(myInfo(2)), 2)
            lblCargoRep.Text = myInfo(5) & "%"
            lblPaxRep.Text = myInfo(6) & "%"
            lblOverallRep.Text = myInfo(7) & "%"
            lblSalScheme.Text = myInfo(9)
            lblDefaultPay.Text = FormatNumber(Val(myInfo(10)), 2)
            lblPercentagePay.Text = myInfo(11) & "%"
            lblCargoJobs.Text = myInfo(13)
            lblPaxJobs.Text = myInfo(14)
        End If

        Dim myPost As String = myCompanyId.ToString & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";"
        Dim theReply As String = post_text_to_web(VAURL & "VA/getItemNums.aspx", myPost)
        Dim strArr() As String = Split(theReply, ",")
        If InStr(theReply, "ERROR") = 0 And strArr.Length >= 3 Then
            txtBases.Text = strArr(0)
            txtPilots.Text = strArr(1)
            txtFleet.Text = strArr(2)
        End If

        txtHolding.Text = FormatCurrency(myPlayer.VA_CheckPay, 2)
    End Sub

    ''' <summary>
    ''' The hiring board advert: its text, whether it is shown and the minimum rank. Kept apart from
    ''' populate_all so a refresh after a flight does not overwrite an advert being edited.
    ''' </summary>
    Private Sub populate_advert()
        Dim myInfo() As String = get_VA_details()
        If myInfo Is Nothing Then Exit Sub
        txtAdvert.Text = myInfo(4)
        chkAdvertising.Checked = (myInfo(12) = "True")
        spinMinRank.Value = CInt(Val(myInfo(8)))
        If spinMinRank.Value = 0 Then
            lblRankText.Text = "Any"
        Else
            lblRankText.Text = Pilot_Get_Rank_Text(CInt(spinMinRank.Value))
        End If
        txtAdvert.Enabled = chkAdvertising.Checked
        spinMinRank.Enabled = chkAdvertising.Checked
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' Refresh
        populate_all()
        populate_advert()
        refresh_radar()
    End Sub

    Private Sub BarButtonItem25_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem25.ItemClick
        ' Refresh (Advertising and Hiring)
        populate_advert()
        populate_applications()
        get_Image()
    End Sub

#End Region

#Region "Cash and pay"

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Make Payment to VA
        Dim Frm As New frmDepositIntoVA(myCompanyId)
        Frm.StartPosition = FormStartPosition.CenterParent
        Frm.ShowDialog()
        Frm.Dispose()
        populate_VA_details()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Withdraw cash from VA
        Dim Frm As New frmWithdrawFromVA(myCompanyId)
        Frm.StartPosition = FormStartPosition.CenterParent
        Frm.ShowDialog()
        Frm.Dispose()
        populate_VA_details()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Withdraw the pay held in the VA holding account
        If myPlayer.VA_CheckPay <= 0 Then
            MessageBox("There were no funds to retrieve at this time", "Nothing in VA Pay Holding Account!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        do_check_VA_Pay_pot()
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        ' Set the percentage of cargo/pax flight income paid out to the pilot
        If Not is_admin() Then Exit Sub
        Dim Frm As New frmSDText
        Frm.Text = "Pilot Renumeration"
        Frm.LabelControl1.Text = "Percentage Payout for Cargo/Pax Flights (0 - 100):"
        Frm.TextEdit1.Text = Trim(Replace(lblPercentagePay.Text, "%", ""))
        Frm.StartPosition = FormStartPosition.CenterParent
        If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim pct As String = Trim(Replace(Frm.TextEdit1.Text, "%", ""))
            If Not IsNumeric(pct) OrElse CDbl(pct) < 0 OrElse CDbl(pct) > 100 Then
                MessageBox("Please enter a percentage between 0 and 100!", "Invalid Percentage!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim myPost As String = myPlayer.VACompanyID & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";" & CDbl(pct).ToString & ";"
                If post_text_to_web(VAURL & "VA/POST/VAPaySet.aspx", myPost) = "OK" Then
                    lblPercentagePay.Text = CDbl(pct).ToString & "%"
                    MessageBox("Pilot Payout Percentage Updated!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox("Unable to set the Payout Percentage!", "Failed!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End If
        End If
        Frm.Dispose()
    End Sub

#End Region

#Region "Advertising and hiring"

    Private Sub chkAdvertising_CheckedChanged(sender As Object, e As EventArgs) Handles chkAdvertising.CheckedChanged
        ' The advert and its minimum rank are only edited while the VA is shown on the hiring board.
        txtAdvert.Enabled = chkAdvertising.Checked
        spinMinRank.Enabled = chkAdvertising.Checked
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' Save Advertising Description
        If Not is_admin() Then Exit Sub
        ' The advert goes last, so it may itself hold ";".
        Dim myPost As String = myPlayer.VACompanyID & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";" & chkAdvertising.Checked.ToString & ";" & CInt(spinMinRank.Value).ToString & ";" & txtAdvert.Text
        If post_text_to_web(VAURL & "VA/POST/VAAdvert.aspx", myPost) = "OK" Then
            MessageBox("Advertising Details Saved!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            populate_advert()
        Else
            MessageBox("Unable to save the Advertising Details!", "Failed!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Upload Image (the VA logo that the hiring board shows)
        If Not is_admin() Then Exit Sub
        If OpenFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
        Dim myBytes() As Byte
        Dim myImage As Image
        Try
            myBytes = System.IO.File.ReadAllBytes(OpenFileDialog1.FileName)
            myImage = New Bitmap(New System.IO.MemoryStream(myBytes))
        Catch ex As Exception
            MessageBox("That file is not an image that can be read!", "Invalid Image!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try
        Dim myPost As String = myPlayer.VACompanyID & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";" & Convert.ToBase64String(myBytes) & ";"
        If post_text_to_web(VAURL & "VA/POST/UploadFile.aspx", myPost) = "OK" Then
            PictureEdit1.Image = myImage
            MessageBox("VA Logo Uploaded!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox("Unable to upload the image!", "Failed!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub setup_apply_table()
        myApplyTable = New DataTable
        With myApplyTable.Columns
            .Add("ApplyId", GetType(Integer))
            .Add("Pilot")
            .Add("Rank")
            .Add("Status")
            .Add("Applied")
            .Add("Last Update")
            .Add("Ignored", GetType(Boolean))
            .Add("Response")
            .Add("Application Text")
        End With
    End Sub

    ''' <summary>
    ''' The applications to this VA, in the layout of the pilot's own list (VAApplications.aspx)
    ''' with the applicant's name, rank and rank text in fields 10 to 12. Hidden applications and
    ''' decided ones (Approved, Rejected) are left out unless "Show Hidden/Complete?" is ticked.
    ''' </summary>
    Public Sub populate_applications()
        myApplyTable.Rows.Clear()
        Dim myPost As String = myPlayer.VACompanyID & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/POST/VACompanyApplications.aspx", myPost)
        If s <> "ERROR" And s <> "LOCAL ERROR" Then
            For Each myLine As String In Split(s, "<BR>")
                Dim f() As String = Split(myLine, ";")
                If f.Length >= 13 AndAlso IsNumeric(f(0)) Then
                    Dim isHidden As Boolean = (f(9) = "True")
                    Dim isDecided As Boolean = (f(4) = "Approved" Or f(4) = "Rejected")
                    If chkHidden.Checked Or Not (isHidden Or isDecided) Then
                        Dim myRow As DataRow = myApplyTable.NewRow
                        myRow("ApplyId") = CInt(f(0))
                        myRow("Pilot") = f(10)
                        myRow("Rank") = f(12)
                        myRow("Status") = f(4)
                        myRow("Applied") = f(3)
                        myRow("Last Update") = f(6)
                        myRow("Ignored") = isHidden
                        myRow("Response") = f(5)
                        myRow("Application Text") = f(7)
                        myApplyTable.Rows.Add(myRow)
                    End If
                End If
            Next
        End If

        gridApply.DataSource = myApplyTable
        gridViewApply.Columns("ApplyId").Visible = False
        gridViewApply.Columns("Ignored").Visible = False
        gridViewApply.Columns("Response").Visible = False
        gridViewApply.Columns("Application Text").Visible = False
        gridViewApply.BestFitColumns()
        show_application()
    End Sub

    Private Sub show_application()
        If gridViewApply.FocusedRowHandle > -1 AndAlso myApplyTable.Rows.Count > 0 Then
            CurrentApplicationId = gridViewApply.GetFocusedRowCellValue("ApplyId")
            lblApplyPilot.Text = gridViewApply.GetFocusedRowCellValue("Pilot").ToString
            lblApplyRank.Text = gridViewApply.GetFocusedRowCellValue("Rank").ToString
            txtApplication.Text = gridViewApply.GetFocusedRowCellValue("Application Text").ToString
            txtReject.Text = gridViewApply.GetFocusedRowCellValue("Response").ToString
        Else
            CurrentApplicationId = 0
            lblApplyPilot.Text = ""
            lblApplyRank.Text = ""
            txtApplication.Text = ""
            txtReject.Text = ""
        End If
    End Sub

    Private Sub gridViewApply_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gridViewApply.FocusedRowChanged
        show_application()
    End Sub

    Private Sub chkHidden_CheckedChanged(sender As Object, e As EventArgs) Handles chkHidden.CheckedChanged
        populate_applications()
    End Sub

    ''' <summary>
    ''' Sets the selected application's status, with the response notes in txtReject, or (with an
    ''' empty status) only hides it. An applicant whose application is Approved can then join from
    ''' the hiring board.
    ''' </summary>
    Private Sub set_application_status(ByVal myStatus As String, ByVal myHide As Boolean)
        If CurrentApplicationId = 0 Then Exit Sub
        ' The notes go last, so they may themselves hold ";".
        Dim myPost As String = myPlayer.VACompanyID & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";" & CurrentApplicationId.ToString & ";" & myStatus & ";" & myHide.ToString & ";" & txtReject.Text
        Dim s As String = post_text_to_web(VAURL & "VA/POST/VAAppStatus.aspx", myPost)
        If s = "OK" Then
            populate_applications()
        ElseIf s = "ERROR - PERMISSION" Then
            MessageBox("You do not have permission to manage applications!", "No permission!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            MessageBox("Unable to update this application at the moment! Please try again later!", "A problem occured!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click, ApproveToolStripMenuItem.Click
        set_application_status("Approved", False)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click, RejectToolStripMenuItem.Click
        set_application_status("Rejected", False)
    End Sub

    Private Sub UnderReviewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnderReviewToolStripMenuItem.Click
        set_application_status("Under Review", False)
    End Sub

    Private Sub MoreInfoRequiredToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MoreInfoRequiredToolStripMenuItem.Click
        set_application_status("Awaiting Info", False)
    End Sub

    Private Sub OnHoldToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnHoldToolStripMenuItem.Click
        set_application_status("On Hold", False)
    End Sub

    Private Sub HideToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HideToolStripMenuItem.Click
        set_application_status("", True)
    End Sub

#End Region

#Region "Join code, leaving and deleting"

    Private Sub show_join_code(ByVal myPage As String)
        If Not is_admin() Then Exit Sub
        Dim myPost As String = myPlayer.VACompanyID & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";"
        Dim s As String = post_text_to_web(VAURL & myPage, myPost)
        If s = "" Or s = "LOCAL ERROR" Or s.StartsWith("ERROR") Then
            MessageBox("Unable to get the Join Code at the moment! Please try again later!", "A problem occured!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            MessageBox("The Join Code for this Virtual Airline is: " & s & vbCrLf & vbCrLf & "Pilots can join the VA by entering this code.", "VA Join Code", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        ' Get Join Code
        show_join_code("VA/POST/VAGetJoinCode.aspx")
    End Sub

    Private Sub E_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles E.ItemClick
        ' Reset Join Code: the old code no longer lets anyone join
        If MessageBox("Reset the Join Code?  The current code will stop working.", "Reset Join Code?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        show_join_code("VA/POST/VAResetJoinCode.aspx")
    End Sub

    ''' <summary>
    ''' After leaving or deleting the VA: the save no longer names a VA, and its local copies of
    ''' the VA's aircraft go (the VA has booked them in), which VA_Check_Bookout cannot do once
    ''' there is no VA.
    ''' </summary>
    Private Sub leave_local_VA()
        myPlayer.VACompanyID = 0
        myPlayer.Save()

        For Each myVAId As Integer In VA_local_aircraft_ids()
            VA_remove_local_aircraft(myVAId)
        Next

        If myMainForm IsNot Nothing Then myMainForm.populate_VA_numbers()
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        ' Leave VA
        If MessageBox("Do you really want to leave " & txtCompanyName.Text & "?  Any VA aircraft you have booked out are returned to the VA.", "Leave VA?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Dim myPost As String = myPlayer.VACompanyID & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";"
        If post_text_to_web(VAURL & "VA/POST/VALeave.aspx", myPost) = "OK" Then
            leave_local_VA()
            MessageBox("You have left the Virtual Airline!", "Left VA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Else
            MessageBox("Unable to leave the VA at the moment! Please try again later!", "A problem occured!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem13.ItemClick
        ' Delete VA
        If Not is_admin() Then Exit Sub
        If MessageBox("Do you really want to delete " & txtCompanyName.Text & "?  Its bases, fleet, jobs and pilots all go with it.", "Delete VA?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        If MessageBox("Really sure????", "Really Delete VA?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Dim myPost As String = myPlayer.VACompanyID & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/POST/VADelete.aspx", myPost)
        If s = "OK" Then
            leave_local_VA()
            MessageBox("The Virtual Airline has been deleted!", "VA Deleted", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        ElseIf s = "ERROR - PERMISSION" Then
            MessageBox("You do not have permission to delete this VA!", "No permission!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            MessageBox("Unable to delete the VA at the moment! Please try again later!", "A problem occured!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

#End Region

#Region "Radar and ACARS"

    ''' <summary>
    ''' The VA's own pilots on the radar (getRadar.aspx records whose field 12, the VA company id,
    ''' is this VA): markers on myRadarMap and one line each in listPilotsFlying, in the order of
    ''' myItems.
    ''' </summary>
    Private Sub refresh_radar()
        Dim s As String = get_text_from_web(VAURL & "VA/getRadar.aspx")
        If s = "ERROR" Then Exit Sub

        myItems = New List(Of Helper_functions_fn.RadarItem)
        For Each myLine As String In Split(s, "<BR>")
            ' 1 name, 2 VA user, 3 aircraft, 4 type, 5 lat, 6 lon, 7 speed, 8 heading, 9 alt,
            ' 10 cargo, 11 route, 12 VA company id
            Dim f() As String = Split(myLine, ";")
            If f.Length > 12 AndAlso f(12) = myCompanyId.ToString AndAlso IsNumeric(f(5)) AndAlso IsNumeric(f(6)) Then
                Dim myItem As New Helper_functions_fn.RadarItem
                myItem.Pilot = f(2)
                myItem.Company = f(1)
                myItem.AircraftName = f(3)
                myItem.AircraftType = f(4)
                myItem.Lat = Val(f(5))
                myItem.lon = Val(f(6))
                myItem.speed = CInt(Val(f(7)))
                myItem.heading = CInt(Val(f(8)))
                myItem.alt = CInt(Val(f(9)))
                myItem.Cargo = f(10)
                myItem.Route = f(11)
                myItem.VAId = myCompanyId
                myItem.timestamp = Now
                myItems.Add(myItem)
            End If
        Next

        myRadarMap.Overlays(0).Markers.Clear()
        listPilotsFlying.Items.Clear()
        For Each myItem As Helper_functions_fn.RadarItem In myItems
            Dim myMarker As New GMapMarker_Custom(New GMap.NET.PointLatLng(myItem.Lat, myItem.lon), "Aircraft" & myItem.heading.ToString, myItem.Pilot & ", " & myItem.AircraftName, 0)
            myMarker.ToolTipText = "Alt: " & myItem.alt.ToString & "ft  Onboard:" & myItem.Cargo
            myMarker.Tag = myItem.Pilot
            myRadarMap.Overlays(0).Markers.Add(myMarker)
            listPilotsFlying.Items.Add(myItem.Pilot & "  (" & myItem.Route & ")")
        Next
        txtCurrentFlying.Text = myItems.Count.ToString
        listPilotsFlying.Invalidate()
    End Sub

    Private Sub RadarTimer_Tick(sender As Object, e As EventArgs) Handles RadarTimer.Tick
        If chkShowRadar.Checked Then refresh_radar()
    End Sub

    Private Sub listPilotsFlying_SelectedIndexChanged(sender As Object, e As EventArgs) Handles listPilotsFlying.SelectedIndexChanged
        ' Centre the radar on the selected pilot.
        Dim i As Integer = listPilotsFlying.SelectedIndex
        If myItems Is Nothing OrElse i < 0 OrElse i >= myItems.Count Then Exit Sub
        myRadarMap.Position = New GMap.NET.PointLatLng(myItems(i).Lat, myItems(i).lon)
    End Sub

    Private Sub listPilotsFlying_Click(sender As Object, e As EventArgs) Handles listPilotsFlying.Click
        ' A click on a pilot offers the ACARS menu.
        If listPilotsFlying.SelectedIndex < 0 Then Exit Sub
        ACARSStrip.Show(System.Windows.Forms.Cursor.Position)
    End Sub

    Private Sub listPilotsFlying_Paint(sender As Object, e As PaintEventArgs) Handles listPilotsFlying.Paint
        If listPilotsFlying.Items.Count = 0 Then
            e.Graphics.DrawString("No pilots flying", listPilotsFlying.Font, Brushes.Gray, 4, 4)
        End If
    End Sub

    Private Sub SendACARSMessageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SendACARSMessageToolStripMenuItem.Click
        ' The message goes into the VA's event log (EventUp.aspx), which the pilots' VA events
        ' screen shows.
        Dim i As Integer = listPilotsFlying.SelectedIndex
        If myItems Is Nothing OrElse i < 0 OrElse i >= myItems.Count Then Exit Sub
        Dim myPilot As String = myItems(i).Pilot
        Dim Frm As New frmSDText
        Frm.Text = "Send ACARS Message"
        Frm.LabelControl1.Text = "Message to " & myPilot & ":"
        Frm.TextEdit1.Text = ""
        Frm.StartPosition = FormStartPosition.CenterParent
        If Frm.ShowDialog = Windows.Forms.DialogResult.OK AndAlso Trim(Frm.TextEdit1.Text) <> "" Then
            ' The event's fields are separated by ";", so none may appear in the message.
            Dim myPost As String = myCompanyId.ToString & ";" & "ACARS to " & myPilot & ": " & Replace(Frm.TextEdit1.Text, ";", ",") & ";" & myPlayer.VAUserName & ";;0"
            If post_text_to_web(VAURL & "VA/POST/EventUp.aspx", myPost) = "OK" Then
                MessageBox("ACARS Message Sent!", "Sent", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox("Unable to send the message!", "Failed!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
        Frm.Dispose()
    End Sub

#End Region

End Class
