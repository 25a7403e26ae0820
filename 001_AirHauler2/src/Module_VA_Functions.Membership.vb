Partial Module Module_VA_Functions
    ''' <summary>
    ''' Asks the service whether the player is an administrator of the linked company. Only the
    ''' exact reply "TRUE" counts; no company, an error or any other reply gives False.
    ''' </summary>
    Public Function VA_CheckAdmin() As Boolean

        Dim myPlayer As New Player

        If myPlayer.VACompanyID = 0 Then
            Return False
        End If

        ' Same fields and order as CheckPermissions.aspx: user name, password, email, company id.
        Dim myPost As String = myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VACompanyID.ToString & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/POST/CheckAdmin.aspx", myPost)

        Return s = "TRUE"

    End Function
    ''' <summary>
    ''' Run with the monthly processing at start-up. Every local Fleet copy of a VA aircraft
    ''' (FleetIsVA set) must still be booked out to this player in the VA fleet list: field 17 (in
    ''' use) true and field 18 (assigned to) equal to VAUserId. A copy that is not, because an
    ''' administrator booked it back in or the aircraft has gone, is removed here. Returns True when
    ''' at least one copy was removed. With no answer from the service nothing is removed.
    ''' </summary>
    Public Function VA_Check_Bookout() As Boolean

        Dim myPlayer As New Player

        If myPlayer.VACompanyID = 0 Or myPlayer.VAUserId = 0 Then
            Return False
        End If

        Dim myLocal As List(Of Integer) = VA_local_aircraft_ids()

        If myLocal.Count = 0 Then
            Return False
        End If

        Dim s As String = get_text_from_web(VAURL & "VA/GetFleetList.aspx?co=" & myPlayer.VACompanyID.ToString)
        If s = "" Or s = "ERROR" Then
            Return False
        End If

        Dim myBooked As New List(Of Integer)
        Dim FleetArray As String() = Split(s, "<BR>")
        For Each myRecord As String In FleetArray
            If myRecord <> "" Then
                Dim FleetInfo As String() = Split(myRecord, ";")
                If FleetInfo.Length > 18 AndAlso IsNumeric(FleetInfo(0)) Then
                    If FleetInfo(17) = "" Then FleetInfo(17) = "0"
                    If FleetInfo(18) = "" Then FleetInfo(18) = "0"
                    If CBool(FleetInfo(17)) = True And CInt(FleetInfo(18)) = myPlayer.VAUserId Then
                        myBooked.Add(CInt(FleetInfo(0)))
                    End If
                End If
            End If
        Next

        Dim myERtn As Boolean = False
        For Each myVAId As Integer In myLocal
            If Not myBooked.Contains(myVAId) Then
                VA_remove_local_aircraft(myVAId)
                myERtn = True
            End If
        Next

        Return myERtn

    End Function
    ''' <summary>
    ''' The VA aircraft ids (FleetVAAircraftId) of the local Fleet copies of VA aircraft.
    ''' </summary>
    Friend Function VA_local_aircraft_ids() As List(Of Integer)

        Dim myLocal As New List(Of Integer)
        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCMD As New Devart.Data.SQLite.SQLiteCommand("SELECT FleetVAAircraftId FROM Fleet WHERE FleetIsVA <> 0 AND FleetVAAircraftId > 0", myConn)
        Dim myR As Devart.Data.SQLite.SQLiteDataReader = myCMD.ExecuteReader
        While myR.Read
            myLocal.Add(CInt(myR("FleetVAAircraftId")))
        End While
        myR.Close()
        myConn.Close()
        Return myLocal

    End Function
    ''' <summary>
    ''' Deletes the local Fleet copy of a VA aircraft with the cargo and passengers on it. The VA
    ''' keeps its own record; only this player's copy goes.
    ''' </summary>
    Friend Sub VA_remove_local_aircraft(ByVal VAAircraftId As Integer)

        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCMD As New Devart.Data.SQLite.SQLiteCommand("", myConn)
        myCMD.Parameters.AddWithValue("@vaid", VAAircraftId)
        myCMD.CommandText = "DELETE FROM FleetCargo WHERE FleetCargoFleetId IN (SELECT FleetId FROM Fleet WHERE FleetVAAircraftId = @vaid)"
        myCMD.ExecuteNonQuery()
        myCMD.CommandText = "DELETE FROM FleetPax WHERE FleetPaxFleetId IN (SELECT FleetId FROM Fleet WHERE FleetVAAircraftId = @vaid)"
        myCMD.ExecuteNonQuery()
        myCMD.CommandText = "DELETE FROM Fleet WHERE FleetVAAircraftId = @vaid"
        myCMD.ExecuteNonQuery()
        myConn.Close()

    End Sub
    ''' <summary>
    ''' Cancels a VA cargo job after the player confirms. True only when the service answers "OK";
    ''' cargo of the job already on an aircraft is then refused at unloading ("Invalid Job") and
    ''' dumped there.
    ''' </summary>
    Public Function VA_Cancel_Job(ByVal JobId As Integer) As Boolean

        If JobId = 0 Then
            Return False
        End If

        Dim reply As DialogResult = MessageBox("Are you sure you want to cancel this VA job?", "Cancel VA Job?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If reply <> Windows.Forms.DialogResult.Yes Then
            Return False
        End If

        Dim myPlayer As New Player

        ' Fields go in the order company id, email, password, job id.
        Dim myPost As String = myPlayer.VACompanyID.ToString & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";" & JobId.ToString & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/POST/JobCancel.aspx", myPost)

        If s = "OK" Then
            MessageBox("VA Job Cancelled!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return True
        ElseIf s = "ERROR - PERMISSION" Then
            MessageBox("You do not have permission to cancel VA jobs!", "No permission!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            MessageBox("Unable to cancel this job at the moment! Please try again later!", "A problem occured!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        Return False

    End Function
    ''' <summary>
    ''' Removes a pilot from the linked company after the player confirms. True only when the
    ''' service answers "OK".
    ''' </summary>
    Public Function VA_RemovePilot(ByVal PilotId As Integer) As Boolean

        If PilotId = 0 Then
            Return False
        End If

        Dim reply As DialogResult = MessageBox("Do you really want to remove this pilot from the Virtual Airline?", "Remove Pilot?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If reply <> Windows.Forms.DialogResult.Yes Then
            Return False
        End If

        Dim myPlayer As New Player

        Dim myPost As String = myPlayer.VACompanyID.ToString & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";" & PilotId.ToString & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/POST/VARemovePilot.aspx", myPost)

        If s = "OK" Then
            MessageBox("Pilot removed from the Virtual Airline!", "Pilot Removed", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return True
        ElseIf s = "ERROR - PERMISSION" Then
            MessageBox("You do not have permission to remove pilots!", "No permission!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            MessageBox("Unable to remove this pilot at the moment! Please try again later!", "A problem occured!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        Return False

    End Function
    ''' <summary>
    ''' The storage capacity of the company's base at ICAO: field 3 of its line in the base list
    ''' (ICAO;opening cost;monthly rental;storage capacity;...). 0 when the base is not listed or
    ''' the reply is empty or "ERROR".
    ''' </summary>
    Public Function VA_get_base_current_capacity(ByVal ICAO As String) As Double

        Dim myERtn As Double = 0
        Dim myPlayer As New Player

        Dim myPost As String = myPlayer.VACompanyID & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/GetBaseList.aspx", myPost)

        If s <> "ERROR" And s <> "" And s <> "LOCAL ERROR" Then
            Dim BaseArray As String() = Split(s, "<BR>")
            For i As Integer = 0 To BaseArray.Count - 1
                If BaseArray(i) <> "" Then
                    Dim BaseInfo As String() = Split(BaseArray(i), ";")
                    If BaseInfo.Length > 3 AndAlso ICAO = BaseInfo(0) Then
                        If IsNumeric(BaseInfo(3)) Then myERtn = CDbl(BaseInfo(3))
                        Exit For
                    End If
                End If
            Next
        End If

        Return myERtn

    End Function
    ''' <summary>
    ''' Joins the company that a join code belongs to. As with joining through an approved
    ''' application, the reply is the company id, which is saved as VACompanyID.
    ''' </summary>
    Public Function do_VA_join(ByVal code As String) As Boolean

        If Trim(code) = "" Then
            Return False
        End If

        Dim myPlayer As New Player

        ' Payload format is user;password;email;code; with a trailing separator.
        Dim myPost As String = myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";" & Trim(code) & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/POST/VAJoinCode.aspx", myPost)

        If s = "" Or s = "ERROR" Or s = "LOCAL ERROR" Then
            MessageBox("Unable to join this VA!", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        ElseIf s = "ALREADY JOINED" Then
            MessageBox("You are already a member of this VA!", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        ElseIf Not IsNumeric(s) Then
            MessageBox("That join code is not valid!", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        myPlayer.VACompanyID = CInt(s)
        myPlayer.Save()
        MessageBox("You are now a member of this VA!", "Join successful!", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Return True

    End Function
End Module
