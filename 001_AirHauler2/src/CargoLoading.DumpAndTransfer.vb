' Handles three actions on the aircraft's on-board cargo list and one flight-planning action.
' Dumping deletes a cargo row from the player database and, for VA job cargo, posts a notice to
' the VA web service. Transferring moves a cargo row to another fleet aircraft. The
' flight-planning action builds a SimBrief dispatch address from the current leg, payload and
' aircraft. After dumping or transferring, populate_all and the refresh calls on any open forms
' keep the shown lists in step with the database.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors
Imports System.Text
Imports System.Net

Partial Public Class CargoLoading
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Global Variables"

	'For do_simbrief
#End Region

#Region "Public Functions"
    ''' <summary>
    ''' myitem indexes myOnBoardItems. If the FleetCargo row is found, a VA job id above zero
    ''' triggers a confirmation, and answering No leaves everything untouched. Commodity id 1001
    ''' also deletes the OwnedPart row named by FleetCargoOtherId before the cargo row itself is
    ''' removed.
    ''' </summary>
    Public Sub do_dump_cargo(myitem)
		Dim response As DialogResult
		Dim myVAJobId As Integer = 0

        Dim conn = New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim comm2 As New SQLiteCommand("SELECT * FROM FleetCargo WHERE FLeetCargoId = @id", conn)

        comm2.Parameters.AddWithValue("@id", myOnBoardItems(myitem).CargoId)
        Dim read2 As SQLiteDataReader = comm2.ExecuteReader()
        If read2.HasRows Then
            read2.Read()
            Dim vaJobId As Integer = 0
            If Not IsDBNull(read2("FleetCargoVAJobId")) Then vaJobId = read2("FleetCargoVAJobId")


            If vaJobId > 0 Then
                response = MessageBox("This cargo is part of a VA Cargo Job!  Dumping it will mean that you fail the VA job!  Proceed?", "Dump VA Cargo?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                myVAJobId = read2("FleetCargoVAJobId")
                If response = Windows.Forms.DialogResult.No Then
                    read2.Close()
                    conn.Close()
                    Exit Sub
                End If
            End If

            If read2("FleetCargoCommodId") = 1001 Then
                comm2.CommandText = "DELETE FROM OwnedPart WHERE OwnedPartId = @partId"
                comm2.Parameters.Clear()
                comm2.Parameters.AddWithValue("@partId", read2("FleetCargoOtherId"))
                comm2.ExecuteNonQuery()
            End If

        End If
        ' The reader is closed before comm2 is reused for the final DELETE. That DELETE runs even
        ' when no matching row was read.
        read2.Close()

        comm2.Parameters.Clear()
        comm2.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoId = @id"
        comm2.Parameters.AddWithValue("@id", myOnBoardItems(myitem).CargoId)
        comm2.ExecuteNonQuery()
        conn.Close()

        ' Player and FleetAircraft are loaded after the connection is closed, and only the VA post
        ' uses them.
        Dim myPlayer As New Player
        Dim myFleet As New FleetAircraft(myFleetId)

        'Do VA Call
        If myVAJobId > 0 Then
            ' The VA job id, company id, quantity, current ICAO, user details, cargo type,
            ' aircraft id and a final "1" are joined with semicolons, each field followed by ";".
            Dim myPostString As String = myOnBoardItems(myitem).CargoVAJobId.ToString & ";" &
                                                    myPlayer.VACompanyID.ToString & ";" &
                                                    myOnBoardItems(myitem).CargoQuantity.ToString & ";" &
                                                    myICAO & ";" &
                                                    myPlayer.VAUserName & ";" &
                                                    myOnBoardItems(myitem).CargoTypeDesc & ";" &
                                                    myPlayer.VAEmailAddress & ";" &
                                                    myPlayer.VAUserPassword & ";" &
                                                    myFleet.VAAircraftID & ";" &
                                                    "1;"

            Console.WriteLine(VAURL & "VA/POST/CargoUnloadDump.aspx")

            Dim myres As String = post_text_to_web(VAURL & "VA/POST/CargoUnloadDump.aspx", myPostString)
            Console.WriteLine(myres)
            If myres = "OK" Then
            End If

        End If

		' Every form that may show this cargo or the removed part is refreshed, but only if it is
		' currently open.
		MessageBox("Cargo Item dumped!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
		populate_all()
		If isMyFleetOpen Then myFleetFrm.refresh_details()
        If isMyBasesOpen Then myBases.populate_base_Details()
        If isMyConstructionOpen Then myConstruction.populate_owned_parts()
		If isMyVAEventsOpen Then myVAEvents.populate_VA_Events()
    End Sub

    Private Sub chkShowVA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowVA.CheckedChanged
        populate_all()
    End Sub

    Private Sub chkShowParts_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowParts.CheckedChanged
		populate_all()
    End Sub

	''' <summary>
	''' The True/False result of do_transfer is ignored here, and the list is repopulated either
	''' way.
	''' </summary>
	Private Sub btnTransfer_Click(sender As System.Object, e As System.EventArgs) Handles btnTransfer.Click
		do_transfer(ListBoxControl2.SelectedIndex)
		populate_all()
	End Sub

    ''' <summary>
    ''' -1 means nothing is selected in the list. Any dialog result other than OK also returns False
    ''' without touching the database.
    ''' </summary>
    Public Function do_transfer(myitem)
        If myitem = -1 Then Return False


        Dim frm As New frmCargoTransfer(myICAO, myFleetId, myOnBoardItems(myitem).CargoQuantity)
        frm.StartPosition = FormStartPosition.CenterParent

        Dim response As DialogResult = frm.ShowDialog()

        'Process response;
        If response <> Windows.Forms.DialogResult.OK Then

            frm.Dispose()
            Return False
        End If

        Dim TransferId As Integer = frm.getTransferId

        Dim conn = New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        ' Matching on the old fleet id as well as the cargo id means the row only moves if it is
        ' still assigned to this aircraft. True is returned whatever the number of rows updated.
        Dim comm2 As New SQLiteCommand("UPDATE FleetCargo SET FleetCargoFleetId = @newId WHERE FleetCargoFleetId = @oldId AND FleetCargoId = @myId", conn)

        comm2.Parameters.AddWithValue("@newId", TransferId)
        comm2.Parameters.AddWithValue("@oldId", myFleetId)
        comm2.Parameters.AddWithValue("@myId", myOnBoardItems(myitem).CargoId)
        comm2.ExecuteNonQuery()
        conn.Close()

        frm.Dispose()
        MessageBox("Cargo Transferred!", "Transfer Complete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return True


    End Function

    ''' <summary>
    ''' The fuel cost label and its caption are visible only while the airport option is checked.
    ''' </summary>
    Private Sub radioAirport_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radioAirport.CheckedChanged
        If radioAirport.Checked = True Then
            LabelControl11.Visible = True
            lblFuelCost.Visible = True

        Else
            LabelControl11.Visible = False
            lblFuelCost.Visible = False
        End If
    End Sub
    Private Sub ctxOnBoard_Opening(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles ctxOnBoard.Opening

    End Sub

    Private Sub SimpleButton9_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton9.Click
        do_SimBrief()
    End Sub
    ''' <summary>
    ''' Optional fields such as captain, airline and registration are added only when they are
    ''' non-empty, and each text value is URL-encoded. Any exception while building or opening the
    ''' address is shown in a message box instead of propagating.
    ''' </summary>
    Public Sub do_SimBrief()
        Try

            Dim myPlayer As New Player
            Dim myCompany As New clsCompany
            Dim myFleet As New FleetAircraft(myFleetId)

            Dim mybrief As New StringBuilder


            mybrief.Append("https://dispatch.simbrief.com/options/custom?units=" & mySBUnit)
            If myPlayer.Name <> "" Then mybrief.Append("&cpt=" & WebUtility.UrlEncode(myPlayer.Name))
            If myCompany.AirlineID <> "" Then mybrief.Append("&airline=" & WebUtility.UrlEncode(myCompany.AirlineID))

            Dim mysbType As String = ""

            ' The aircraft type is chosen in order: the stored SBType, then check_brief_type of
            ' the simulator type, then the simulator type text itself.
            mysbType = myFleet.SBType

            If mysbType = "" Then
                'Might be from an older file
                mysbType = check_brief_type(myFleet.FlightSimType.ToString)
            End If
            If mysbType = "" Then mysbType = myFleet.FlightSimType.ToString
            mybrief.Append("&type=" & mysbType)

            mybrief.Append("&orig=" & WebUtility.UrlEncode(myICAO))
            mybrief.Append("&dest=" & WebUtility.UrlEncode(myToICAO))


            Dim myDateDep As Date = Now
            Dim myTimeDep As Date = Now

            ' When no passenger departure time is set, the current time supplies both the date and
            ' the hour and minute.
            If myPaxDepart = Nothing Then
                'Do nothing, will use now!
            Else
                myDateDep = myPaxDepart
                myTimeDep = myPaxDepart
            End If

            ' The month abbreviation follows the invariant culture.
            mybrief.Append("&date=" & myDateDep.ToString("ddMMMyy", System.Globalization.CultureInfo.InvariantCulture))
            ' Hours and minutes are written without zero padding, so a 14:05 departure gives
            ' deph=14 and depm=5.
            mybrief.Append("&deph=" & myTimeDep.TimeOfDay.Hours.ToString)
            mybrief.Append("&depm=" & myTimeDep.TimeOfDay.Minutes.ToString)

            mybrief.Append("&pax=" & myNumPax.ToString)

            ' Cargo and luggage are summed and sent in thousands of the chosen unit. In KGS mode
            ' the sum is treated as pounds and converted, so 2000 becomes 2000 × 0.453592 / 1000 =
            ' 0.907. Otherwise 2000 is sent as 2.000. A zero total omits the cargo field.
            If myCargoWeight + myLuggage > 0 Then
                Dim myZFW As Double = myCargoWeight + myLuggage
                If mySBUnit = "KGS" Then
                    mybrief.Append("&cargo=" & (myZFW * 0.453592 / 1000).ToString("0.000", System.Globalization.CultureInfo.InvariantCulture))
                Else
                    mybrief.Append("&cargo=" & (myZFW / 1000).ToString("0.000", System.Globalization.CultureInfo.InvariantCulture))
                End If

            End If

            If myFleet.Registry <> "" Then mybrief.Append("&reg=" & WebUtility.UrlEncode(myFleet.Registry))

            ' Process.Start is given the finished address so the shell opens it with the default
            ' handler.
            Process.Start(mybrief.ToString)

        Catch ex As Exception
            MessageBox("Could not open the flight plan briefing: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
#End Region

#Region "getter/setters"
    ''' <summary>
    ''' Returns the luggage weight that do_SimBrief adds to myCargoWeight when it computes the cargo
    ''' figure.
    ''' </summary>
    Public Function get_Luggage() As Double
        Return myLuggage
    End Function
#End Region

End Class
