''' <summary>
''' Shows the pilot roster of the player's virtual airline and lets an administrator change a
''' pilot's rank and permissions. populate_VA_Pilots fills myPilotTable from the getPilotList.aspx
''' reply and then posts to tick.aspx. do_pilot_details opens frmPilotDetails for the focused row;
''' after an OK it reloads the roster and hands the still-open form to save_pilot, which posts its
''' fields to VAPilotSet.aspx. isMyVAPilotsOpen is True from Load until FormClosed.
''' </summary>
Public Class frmVAPilots

    ''' <summary>
    ''' All columns hold text. Each populate clears only the rows, so the columns set up once at
    ''' Load stay in place.
    ''' </summary>
    Private myPilotTable As New DataTable

    Private Sub frmVAPilots_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set while the form is open and reset in FormClosed.
        isMyVAPilotsOpen = True
        setup_tables()
        populate_VA_Pilots()
    End Sub

    ''' <summary>
    ''' Adding these column names a second time would throw, so only Load calls this, and it runs
    ''' before the first populate.
    ''' </summary>
    Sub setup_tables()
        With myPilotTable
            .Columns.Add("ID")
            .Columns.Add("Name")
            .Columns.Add("Rank")
            .Columns.Add("Cargo Flights")
            .Columns.Add("Pax Flights")
            .Columns.Add("Cargo Delivered")
            .Columns.Add("Pax Delivered")
            .Columns.Add("Last Login")
            .Columns.Add("Last Flight")
            .Columns.Add("Joined")
            .Columns.Add("Admin")
        End With
    End Sub

    Public Sub populate_VA_Pilots()
        myPilotTable.Clear()

        Dim myPlayer As New Player
        ' Fields go in the order company id, email, password, email, as for the base and job lists.
        Dim myPost As String = myPlayer.VACompanyID & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";"
        Dim recstring As String = post_text_to_web(VAURL & "VA/getPilotList.aspx", myPost)

        If recstring <> "ERROR" And recstring <> "LOCAL ERROR" And recstring <> "" Then
            ' One pilot a record, split on "<BR>", in the getPilotDetails layout.
            Dim recArray() As String = Split(recstring, "<BR>")
            For t As Integer = 0 To recArray.Count - 1
                If recArray(t) <> "" Then
                    ' Joined is read from field 13, so each record needs at least 14 fields.
                    ' Fields 10 to 12 are not shown.
                    Dim pilotinfo() As String = Split(recArray(t), ";")
                    Dim myrow As DataRow = myPilotTable.NewRow
                    ' ID keeps the pilot id as text. do_pilot_details reads it back from the
                    ' focused row.
                    myrow("ID") = CInt(pilotinfo(0))
                    myrow("Name") = pilotinfo(1)
                    myrow("Rank") = pilotinfo(2)
                    myrow("Cargo Flights") = pilotinfo(3)
                    myrow("Pax Flights") = pilotinfo(4)
                    myrow("Cargo Delivered") = pilotinfo(5)
                    myrow("Pax Delivered") = pilotinfo(6)
                    myrow("Last Login") = pilotinfo(7)
                    myrow("Last Flight") = pilotinfo(8)
                    myrow("Joined") = pilotinfo(13)
                    myrow("Admin") = pilotinfo(9)
                    myPilotTable.Rows.Add(myrow)
                End If
            Next
        End If

        gridPilots.DataSource = myPilotTable
        ' ID is hidden but stays in the table, so the focused pilot's id can still be read.
        GridView1.Columns("ID").Visible = False
        GridView1.BestFitColumns()

        ' The tick post sends its fields in a different order: user name, password, email, company
        ' id. Its reply overwrites myPost and is not read.
        myPost = myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VACompanyID.ToString & ";"
        myPost = post_text_to_web(VAURL & "VA/POST/tick.aspx", myPost)
    End Sub

    Sub do_pilot_details()
        ' With no focused row the value converts to 0, so nothing is opened.
        Dim myid As Integer = GridView1.GetFocusedRowCellValue("ID")
        If myid = 0 Then Exit Sub

        Dim myfrm As New frmPilotDetails(myid)
        myfrm.StartPosition = FormStartPosition.CenterParent
        If myfrm.ShowDialog() = DialogResult.OK Then
            ' OK comes from the Ok button or from a removal, so the roster is read again first:
            ' edits are saved only for a pilot who is still listed.
            populate_VA_Pilots()
            ' ID is a text column, so the filter quotes the id. For pilot 42 the filter is "ID =
            ' '42'", which matches only a row whose ID text is "42".
            If myfrm.isDirty = True And myPilotTable.Select("ID = '" & myid.ToString & "'").Length > 0 Then
                ' A saved change reloads the roster again so the grid shows the new rank.
                If save_pilot(myfrm, myid) = True Then populate_VA_Pilots()
            End If
        End If
        ' The form is disposed only after save_pilot has read its controls.
        myfrm.Dispose()
    End Sub

    ''' <summary>
    ''' Returns True only when the reply is exactly "OK". A permission refusal and any other reply
    ''' each show a message and return False, so the caller does not reload.
    ''' </summary>
    Function save_pilot(ByVal myfrm As frmPilotDetails, ByVal myid As Integer) As Boolean
        Dim myPlayer As New Player
        ' Fields go in the order company id, email, password, pilot id, rank, then the flags in
        ' the order getPilotDetails sends them.
        Dim myPost As String = myPlayer.VACompanyID & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";" & myid.ToString & ";" & _
            myfrm.txtRank.Text.Replace(";", ",") & ";" & _
            myfrm.chKAdmin.Checked.ToString & ";" & myfrm.chkCash.Checked.ToString & ";" & myfrm.chkRepair.Checked.ToString & ";" & _
            myfrm.chkUploadJobs.Checked.ToString & ";" & myfrm.chkCancelJobs.Checked.ToString & ";" & myfrm.chkAcceptUJ.Checked.ToString & ";" & _
            myfrm.chkCanPax.Checked.ToString & ";" & myfrm.chkBuyAircraft.Checked.ToString & ";" & myfrm.chkSellAircraft.Checked.ToString & ";" & _
            myfrm.chkTransferAircraft.Checked.ToString & ";" & myfrm.chkDonateFunds.Checked.ToString & ";" & _
            myfrm.chkCommodUp.Checked.ToString & ";" & myfrm.chkCommodDown.Checked.ToString & ";"
        ' Semicolons in the rank become commas, so the rank stays one field. Each flag is sent as
        ' its True or False text.
        Dim s As String = post_text_to_web(VAURL & "VA/POST/VAPilotSet.aspx", myPost)

        If s = "OK" Then
            Return True
        ElseIf s = "ERROR - PERMISSION" Then
            ' This reply means the player's VA account lacks Admin permission for pilot changes.
            MessageBox("You do not have permission to change pilot details - requires Admin permission", "No permission!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            MessageBox("Unable to save the pilot details at the moment! Please try again later!", "A problem occured!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        Return False
    End Function

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        populate_VA_Pilots()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        do_pilot_details()
    End Sub

    ''' <summary>
    ''' A double-click on the grid does the same as the details button.
    ''' </summary>
    Private Sub gridPilots_DoubleClick(sender As Object, e As EventArgs) Handles gridPilots.DoubleClick
        do_pilot_details()
    End Sub

    Private Sub frmVAPilots_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        isMyVAPilotsOpen = False
    End Sub

End Class
