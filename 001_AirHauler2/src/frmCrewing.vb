''' <summary>
''' Lets the user fill up to four crew seats for one crew of one fleet aircraft, choosing from
''' pilots who are free and can fly that aircraft's sim type. Each seat has a combo box whose items
''' run in step with an id array arrayIDn and a count an, so item k names the pilot whose id is
''' arrayIDn(k). pop_combos fills the lists from the Pilot table, and pop_initial_assignments reads
''' the crew's Sector row, puts each seated pilot back into the lists and records them in sel_n.
''' Picking a seat writes it to the database at once through pop_n, then the other lists are
''' rebuilt, and Check_save decides whether Save is enabled. Save rewrites every selected seat and
''' returns OK, while SimpleButton1 wipes the crew and returns Cancel.
''' </summary>
Public Class frmCrewing
    ''' <summary>
    ''' Crew number within the fleet aircraft; together with myFleetId it selects the Sector row and
    ''' is written into each seated Pilot record.
    ''' </summary>
    Private myCrewId As Integer
    ''' <summary>
    ''' Number of seats required; values 1 to 4 decide which combo boxes are enabled and which seats
    ''' Check_save needs filled.
    ''' </summary>
    Private myCrewReq As Integer
    Private myFleetId As Integer
    ''' <summary>
    ''' myNum and myCurrent only feed the heading, for example "Assign Crew 2/3".
    ''' </summary>
    Private myNum As Integer
    Private myCurrent As Integer

    ''' <summary>
    ''' Pilot id held in each seat, with 0 meaning empty; only pop_initial_assignments sets these,
    ''' and nothing here sets them back to 0.
    ''' </summary>
    Private sel_1 As Integer = 0
    Private sel_2 As Integer = 0
    Private sel_3 As Integer = 0
    Private sel_4 As Integer = 0

    Private seltxt_1 As String = ""
    Private seltxt_2 As String = ""
    Private seltxt_3 As String = ""
    Private seltxt_4 As String = ""

    ''' <summary>
    ''' Each array maps a combo box index to a PilotId, so arrayID1(ComboBoxEdit1.SelectedIndex) is
    ''' the chosen pilot's id.
    ''' </summary>
    Dim arrayID1(0) As Integer
    Dim arrayID2(0) As Integer
    Dim arrayID3(0) As Integer
    Dim arrayID4(0) As Integer

    ''' <summary>
    ''' Number of entries in the matching array and list, which is also the index the next added
    ''' pilot takes.
    ''' </summary>
    Dim a1 As Integer = 0
    Dim a2 As Integer = 0
    Dim a3 As Integer = 0
    Dim a4 As Integer = 0

    Private isLoading As Boolean = True

    Private Sub frmCrewing_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = "Assign Crew " & myCurrent.ToString & "/" & myNum.ToString
        LabelControl6.Text = "Crew members required: " & myCrewReq.ToString

        ' A requirement outside 1 to 4 matches no case and leaves the combo boxes enabled as the
        ' designer set them.
        Select Case myCrewReq
            Case 1
                ComboBoxEdit1.Enabled = True
                ComboBoxEdit2.Enabled = False
                ComboBoxEdit3.Enabled = False
                ComboBoxEdit4.Enabled = False
            Case 2
                ComboBoxEdit1.Enabled = True
                ComboBoxEdit2.Enabled = True
                ComboBoxEdit3.Enabled = False
                ComboBoxEdit4.Enabled = False
            Case 3
                ComboBoxEdit1.Enabled = True
                ComboBoxEdit2.Enabled = True
                ComboBoxEdit3.Enabled = True
                ComboBoxEdit4.Enabled = False
            Case 4
                ComboBoxEdit1.Enabled = True
                ComboBoxEdit2.Enabled = True
                ComboBoxEdit3.Enabled = True
                ComboBoxEdit4.Enabled = True
        End Select

        ' The lists must be filled first so pop_initial_assignments can tell whether a seated
        ' pilot's name is already listed; Check_save comes last because it reads the sel_n values
        ' that call sets.
        pop_combos()
        pop_initial_assignments()
        Application.DoEvents()
        isLoading = False
        Check_save()
    End Sub
    ''' <summary>
    ''' Each flag that is True rebuilds that seat's list from scratch; a False flag keeps that list
    ''' and its selection as they are and keeps its selected pilot out of the rebuilt lists.
    ''' </summary>
    Public Sub pop_combos(Optional ByVal pop1 As Boolean = True,
                          Optional ByVal pop2 As Boolean = True,
                          Optional ByVal pop3 As Boolean = True,
                          Optional ByVal pop4 As Boolean = True)

        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        Dim comm As Devart.Data.SQLite.SQLiteCommand
        Dim reader As Devart.Data.SQLite.SQLiteDataReader
        conn.Open()

        If pop1 = True Then
            ComboBoxEdit1.Properties.Items.Clear()
            a1 = 0
            ' The array shrinks to a single slot; each add below grows it with ReDim Preserve to
            ' exactly a1 + 1 entries.
            ReDim arrayID1(a1)
        End If
        If pop2 = True Then
            ComboBoxEdit2.Properties.Items.Clear()
            ' The size given here lasts only until the first add, which resizes the array to a2 +
            ' 1 entries, so lookups stay in step with the list.
            ReDim arrayID2(a2)
            a2 = 0
        End If
        If pop3 = True Then
            ComboBoxEdit3.Properties.Items.Clear()
            ReDim arrayID3(a3)
            a3 = 0
        End If
        If pop4 = True Then
            ComboBoxEdit4.Properties.Items.Clear()
            ReDim arrayID4(a4)
            a4 = 0
        End If

        ' Only free pilots are listed: not busy, not deleted, on no fleet and no crew, and with an
        ' id above 1. A pilot already seated has fleet and crew ids set, so that pilot drops out
        ' here, and pop_initial_assignments adds them back.
        comm = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Pilot WHERE PilotBusy = 0 AND PilotDeleted = 0 AND PilotFleetId = 0 AND PilotCrewId = 0 AND PilotId > 1 ORDER BY PilotName ASC", conn)
        reader = comm.ExecuteReader
        Dim count As Integer = 0
        ' The aircraft is loaded once, and its FlightSimType is checked against every pilot row.
        Dim tpFleet As New FleetAircraft(myFleetId)
        If reader.HasRows = True Then
            While reader.Read()
                Dim skip As Boolean = False
                'Dont add the pilot to the dropdown if they are already assigned somewhere else
                If pop1 = False Then
                    If reader("PilotId") = arrayID1(ComboBoxEdit1.SelectedIndex) Then skip = True
                End If
                If pop2 = False Then
                    If reader("PilotId") = arrayID2(ComboBoxEdit2.SelectedIndex) Then skip = True
                End If
                If pop3 = False Then
                    If reader("PilotId") = arrayID3(ComboBoxEdit3.SelectedIndex) Then skip = True
                End If
                If pop4 = False Then
                    If reader("PilotId") = arrayID4(ComboBoxEdit4.SelectedIndex) Then skip = True
                End If

                If skip = False Then
                    Dim allow_add As Boolean = False
                    ' A pilot who passes the skip test is listed only if CanFly accepts the
                    ' aircraft's sim type.
                    Dim tpPilot As New Pilot(reader("PilotId"))

                    If tpPilot.CanFly(tpFleet.FlightSimType) = True Then allow_add = True
                    If allow_add = True Then
                        ' Every list being rebuilt gets the same pilot at the same index. For
                        ' example, with three qualifying pilots and all flags True, a1 ends at 3
                        ' and arrayID1 holds their ids at indexes 0 to 2, in name order.
                        If pop1 = True Then
                            ReDim Preserve arrayID1(a1)
                            arrayID1(a1) = reader("PilotId")
                            ComboBoxEdit1.Properties.Items.Add(reader("PilotName"))
                            a1 += 1
                        End If
                        If pop2 = True Then
                            ReDim Preserve arrayID2(a2)
                            arrayID2(a2) = reader("PilotId")
                            ComboBoxEdit2.Properties.Items.Add(reader("PilotName"))
                            a2 += 1
                        End If
                        If pop3 = True Then
                            ReDim Preserve arrayID3(a3)
                            arrayID3(a3) = reader("PilotId")
                            ComboBoxEdit3.Properties.Items.Add(reader("PilotName"))
                            a3 += 1
                        End If
                        If pop4 = True Then
                            ReDim Preserve arrayID4(a4)
                            arrayID4(a4) = reader("PilotId")
                            ComboBoxEdit4.Properties.Items.Add(reader("PilotName"))
                            a4 += 1
                        End If
                        count += 1
                    End If
                End If
            End While
        End If
        reader.Close()
        conn.Close()
    End Sub
    ''' <summary>
    ''' Restores the current seat holders from the Sector row into sel_n, seltxt_n and the combo
    ''' boxes, appending any holder missing from a list so each array stays aligned with its items.
    ''' </summary>
    Public Sub pop_initial_assignments()
        Dim id1 As Integer = 0
        Dim id2 As Integer = 0
        Dim id3 As Integer = 0
        Dim id4 As Integer = 0

        Dim id1t As String = ""
        Dim id2t As String = ""
        Dim id3t As String = ""
        Dim id4t As String = ""

        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        Dim comm As Devart.Data.SQLite.SQLiteCommand
        Dim reader As Devart.Data.SQLite.SQLiteDataReader
        conn.Open()

        ' If several rows match, later rows overwrite earlier seat values; if none match, every id
        ' stays 0 and nothing is restored.
        comm = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Sector WHERE SectorFleetId = @fleetId AND sectorCrewId = @crewId", conn)
        comm.Parameters.AddWithValue("@fleetId", myFleetId)
        comm.Parameters.AddWithValue("@crewId", myCrewId)
        reader = comm.ExecuteReader
        If reader.HasRows = True Then
            While reader.Read()
                ' A seat counts as filled only when its id is non-null and above 0; a null name
                ' then leaves the text as "".
                If IsDBNull(reader("SectorCrewId_1")) = False Then
                    If reader("SectorCrewId_1") > 0 Then
                        id1 = reader("SectorCrewId_1")
                        If IsDBNull(reader("SectorCrewName_1")) = False Then
                            id1t = reader("SectorCrewName_1")
                        End If
                    End If
                End If
                If IsDBNull(reader("SectorCrewId_2")) = False Then
                    If reader("SectorCrewId_2") > 0 Then
                        id2 = reader("SectorCrewId_2")
                        If IsDBNull(reader("SectorCrewName_2")) = False Then
                            id2t = reader("SectorCrewName_2")
                        End If
                    End If
                End If
                If IsDBNull(reader("SectorCrewId_3")) = False Then
                    If reader("SectorCrewId_3") > 0 Then
                        id3 = reader("SectorCrewId_3")
                        If IsDBNull(reader("SectorCrewName_3")) = False Then
                            id3t = reader("SectorCrewName_3")
                        End If
                    End If
                End If
                If IsDBNull(reader("SectorCrewId_4")) = False Then
                    If reader("SectorCrewId_4") > 0 Then
                        id4 = reader("SectorCrewId_4")
                        If IsDBNull(reader("SectorCrewName_4")) = False Then
                            id4t = reader("SectorCrewName_4")
                        End If
                    End If
                End If
            End While
        End If
        reader.Close()
        conn.Close()

        ' An empty seat leaves sel_1 and the combo box untouched, so a value set earlier stays.
        If id1 > 0 Then
            sel_1 = id1
            seltxt_1 = id1t
            ComboBoxEdit1.Text = id1t
            Dim x As Integer = 0
            Dim y As Boolean = False
            ' Matching is by name text. After a seat-1 pick, combo box 1 is kept and already lists
            ' the new pilot, so no duplicate is added.
            For x = 0 To ComboBoxEdit1.Properties.Items.Count - 1
                If ComboBoxEdit1.Properties.Items(x) = id1t Then
                    y = True
                End If
            Next
            ' The holder is absent from a freshly built list because the query above excludes
            ' seated pilots. Appending uses index a1; for example, with 3 free pilots listed, the
            ' holder becomes item 3 and arrayID1(3) = sel_1.
            If y = False Then
                ComboBoxEdit1.Properties.Items.Add(id1t)
                ReDim Preserve arrayID1(a1)
                arrayID1(a1) = sel_1
                a1 += 1
            End If
        End If

        If id2 > 0 Then
            sel_2 = id2
            seltxt_2 = id2t
            ComboBoxEdit2.Text = id2t
            Dim x As Integer = 0
            Dim y As Boolean = False
            For x = 0 To ComboBoxEdit2.Properties.Items.Count - 1
                If ComboBoxEdit2.Properties.Items(x) = id2t Then
                    y = True
                End If
            Next
            If y = False Then
                ComboBoxEdit2.Properties.Items.Add(id2t)
                ReDim Preserve arrayID2(a2)
                arrayID2(a2) = sel_2
                a2 += 1
            End If
        End If

        If id3 > 0 Then
            sel_3 = id3
            seltxt_3 = id3t
            ComboBoxEdit3.Text = id3t
            Dim x As Integer = 0
            Dim y As Boolean = False
            For x = 0 To ComboBoxEdit3.Properties.Items.Count - 1
                If ComboBoxEdit3.Properties.Items(x) = id3t Then
                    y = True
                End If
            Next
            If y = False Then
                ComboBoxEdit3.Properties.Items.Add(id3t)
                ReDim Preserve arrayID3(a3)
                arrayID3(a3) = sel_3
                a3 += 1
            End If
        End If

        If id4 > 0 Then
            sel_4 = id4
            seltxt_4 = id4t
            ComboBoxEdit4.Text = id4t
            Dim x As Integer = 0
            Dim y As Boolean = False
            For x = 0 To ComboBoxEdit4.Properties.Items.Count - 1
                If ComboBoxEdit4.Properties.Items(x) = id4t Then
                    y = True
                End If
            Next
            If y = False Then
                ComboBoxEdit4.Properties.Items.Add(id4t)
                ReDim Preserve arrayID4(a4)
                arrayID4(a4) = sel_4
                a4 += 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the context before the Load handler uses it; NumCrews and CurrentCrew only appear in
    ''' the heading.
    ''' </summary>
    Public Sub New(ByVal Fleetid As Integer, ByVal CrewId As Integer, ByVal CrewReq As Integer, ByVal NumCrews As Integer, ByVal CurrentCrew As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myCrewId = CrewId
        myCrewReq = CrewReq
        myFleetId = Fleetid
        myNum = NumCrews
        myCurrent = CurrentCrew
    End Sub

    ''' <summary>
    ''' The order is needed: pop_1 saves the pick first, so the rebuilt lists 2 to 4 leave that
    ''' pilot out. pop_initial_assignments then puts the other seats' holders back into those lists,
    ''' and Check_save re-evaluates.
    ''' </summary>
    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        ' An empty selection, such as an empty list, does nothing.
        If ComboBoxEdit1.SelectedIndex < 0 Then Exit Sub
        pop_1()
        pop_combos(False, True, True, True)
        pop_initial_assignments()
        Check_save()
    End Sub
    ''' <summary>
    ''' Moves seat 1 to the selected pilot: the pilot recorded in the Sector row loses fleet and
    ''' crew, the new pilot gets this fleet and crew, and the seat's id and name columns are
    ''' overwritten.
    ''' </summary>
    Public Sub pop_1()
        If ComboBoxEdit1.SelectedIndex < 0 Then Exit Sub
        Dim sel As Integer = 0

        sel = arrayID1(ComboBoxEdit1.SelectedIndex)

        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        Dim comm As Devart.Data.SQLite.SQLiteCommand
        Dim reader As Devart.Data.SQLite.SQLiteDataReader
        conn.Open()

        comm = New Devart.Data.SQLite.SQLiteCommand("SELECT SectorCrewId_1 FROM Sector WHERE SectorFleetId = @fleetId AND SectorCrewId = @crewId", conn)
        comm.Parameters.AddWithValue("@fleetId", myFleetId)
        comm.Parameters.AddWithValue("@crewId", myCrewId)
        reader = comm.ExecuteReader
        If reader.HasRows = True Then
            reader.Read()
            If IsDBNull(reader("SectorCrewId_1")) = False Then
                'Unassign the current pilot from this slot
                Dim unassign As Integer = reader("SectorCrewId_1")
                ' The reader is closed before the Pilot objects save and before comm2 runs on the
                ' same connection.
                reader.Close()
                comm.Parameters.Clear()

                ' The previous holder goes back to fleet 0 and crew 0, which makes them eligible
                ' again in pop_combos.
                Dim tpPilot_unassign As New Pilot(unassign)
                tpPilot_unassign.CrewId = 0
                tpPilot_unassign.FleetId = 0
                tpPilot_unassign.Save()
                tpPilot_unassign = Nothing
            End If
        End If
        reader.Close()

        ' If the same pilot is picked again, this step reassigns the pilot just released.
        Dim tpPilot As New Pilot(sel)
        tpPilot.FleetId = myFleetId
        tpPilot.CrewId = myCrewId
        tpPilot.Save()

        ' The seat keeps both id and display name, so pop_initial_assignments can restore the text
        ' without loading the pilot.
        Dim comm2 As New Devart.Data.SQLite.SQLiteCommand("UPDATE Sector Set SectorCrewId_1 = @myId, SectorCrewName_1 = @myName WHERE SectorFleetId = @fleetId And SEctorCrewId = @crewId", conn)
        comm2.Parameters.AddWithValue("@myId", sel)
        comm2.Parameters.AddWithValue("@myName", tpPilot.Name)
        comm2.Parameters.AddWithValue("@fleetId", myFleetId)
        comm2.Parameters.AddWithValue("@crewId", myCrewId)
        comm2.ExecuteNonQuery()
        conn.Close()

    End Sub

    ''' <summary>
    ''' Same sequence as for seat 1, with list 2 kept and the other three rebuilt.
    ''' </summary>
    Private Sub ComboBoxEdit2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit2.SelectedIndexChanged
        If ComboBoxEdit2.SelectedIndex < 0 Then Exit Sub
        pop_2()
        pop_combos(True, False, True, True)
        pop_initial_assignments()
        Check_save()
    End Sub
    ''' <summary>
    ''' Seat-2 version of pop_1, but it reads the old holder with ExecuteScalar instead of a reader.
    ''' </summary>
    Public Sub pop_2()
        If ComboBoxEdit2.SelectedIndex < 0 Then Exit Sub
        Dim sel As Integer = 0

        sel = arrayID2(ComboBoxEdit2.SelectedIndex)

        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        Dim comm As Devart.Data.SQLite.SQLiteCommand
        conn.Open()

        'Unassign the current pilot from this slot
        comm = New Devart.Data.SQLite.SQLiteCommand("SELECT SectorCrewId_2 FROM Sector WHERE SectorFleetId = @fleetId And SectorCrewId = @crewId", conn)
        comm.Parameters.AddWithValue("@fleetId", myFleetId)
        comm.Parameters.AddWithValue("@crewId", myCrewId)
        ' With no matching Sector row, ExecuteScalar gives Nothing, which is not DBNull;
        ' converting it to Integer gives 0, so no one is released.
        Dim id As Object = comm.ExecuteScalar
        If IsDBNull(id) = False Then
            Dim tpId As Integer = id
            If tpId > 0 Then
                Dim tpPilot As New Pilot(tpId)
                tpPilot.CrewId = 0
                tpPilot.FleetId = 0
                tpPilot.Save()
                tpPilot = Nothing
            End If
        End If
        comm.Parameters.Clear()

        Dim tpPilotNew As New Pilot(sel)
        tpPilotNew.FleetId = myFleetId
        tpPilotNew.CrewId = myCrewId
        tpPilotNew.Save()

        Dim comm2 As New Devart.Data.SQLite.SQLiteCommand("UPDATE Sector SET SectorCrewId_2 = @myId, SectorCrewName_2 = @myName WHERE SectorFleetId = @fleetId And SEctorCrewId = @crewId", conn)
        comm2.Parameters.AddWithValue("@myId", sel)
        comm2.Parameters.AddWithValue("@myName", tpPilotNew.Name)
        comm2.Parameters.AddWithValue("@fleetId", myFleetId)
        comm2.Parameters.AddWithValue("@crewId", myCrewId)
        comm2.ExecuteNonQuery()
        conn.Close()
    End Sub
    ''' <summary>
    ''' Same sequence as for seat 1, with list 3 kept.
    ''' </summary>
    Private Sub ComboBoxEdit3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit3.SelectedIndexChanged
        If ComboBoxEdit3.SelectedIndex < 0 Then Exit Sub
        pop_3()
        pop_combos(True, True, False, True)
        pop_initial_assignments()
        Check_save()
    End Sub
    ''' <summary>
    ''' Seat-3 version of pop_1.
    ''' </summary>
    Public Sub pop_3()
        If ComboBoxEdit3.SelectedIndex < 0 Then Exit Sub
        Dim sel As Integer = 0

        sel = arrayID3(ComboBoxEdit3.SelectedIndex)

        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        Dim comm As Devart.Data.SQLite.SQLiteCommand
        Dim reader As Devart.Data.SQLite.SQLiteDataReader
        conn.Open()

        comm = New Devart.Data.SQLite.SQLiteCommand("SELECT SectorCrewId_3 FROM Sector WHERE SectorFleetId = @fleetId And SectorCrewId = @crewId", conn)
        comm.Parameters.AddWithValue("@fleetId", myFleetId)
        comm.Parameters.AddWithValue("@crewId", myCrewId)
        reader = comm.ExecuteReader
        If reader.HasRows = True Then
            reader.Read()
            ' A null seat is read as 0. Whenever the row exists, the release step runs with
            ' whatever id was read.
            Dim unassign As Integer = If(IsDBNull(reader("SectorCrewId_3")), 0, reader("SectorCrewId_3"))
            reader.Close()
            comm.Parameters.Clear()
            Dim tpPilotUnassign As New Pilot(unassign)
            tpPilotUnassign.CrewId = 0
            tpPilotUnassign.FleetId = 0
            tpPilotUnassign.Save()
            tpPilotUnassign = Nothing
        End If

        Dim tpPilotNew As New Pilot(sel)
        tpPilotNew.FleetId = myFleetId
        tpPilotNew.CrewId = myCrewId
        tpPilotNew.Save()

        Dim comm2 As New Devart.Data.SQLite.SQLiteCommand("UPDATE Sector SET SectorCrewId_3 = @myId, SectorCrewName_3 = @myName WHERE SectorFleetId = @fleetId And SEctorCrewId = @crewId", conn)
        comm2.Parameters.AddWithValue("@myId", sel)
        comm2.Parameters.AddWithValue("@myName", tpPilotNew.Name)
        comm2.Parameters.AddWithValue("@fleetId", myFleetId)
        comm2.Parameters.AddWithValue("@crewId", myCrewId)
        comm2.ExecuteNonQuery()
        conn.Close()
    End Sub
    ''' <summary>
    ''' Same sequence as for seat 1, with list 4 kept.
    ''' </summary>
    Private Sub ComboBoxEdit4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit4.SelectedIndexChanged
        If ComboBoxEdit4.SelectedIndex < 0 Then Exit Sub
        pop_4()
        pop_combos(True, True, True, False)
        pop_initial_assignments()
        Check_save()
    End Sub
    ''' <summary>
    ''' Seat-4 version of pop_3, with the same null-to-0 handling.
    ''' </summary>
    Public Sub pop_4()
        If ComboBoxEdit4.SelectedIndex < 0 Then Exit Sub
        Dim sel As Integer = 0

        sel = arrayID4(ComboBoxEdit4.SelectedIndex)

        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        Dim comm As Devart.Data.SQLite.SQLiteCommand
        Dim reader As Devart.Data.SQLite.SQLiteDataReader
        conn.Open()

        comm = New Devart.Data.SQLite.SQLiteCommand("SELECT SectorCrewId_4 FROM Sector WHERE SectorFleetId = @fleetId And SectorCrewId = @crewId", conn)
        comm.Parameters.AddWithValue("@fleetId", myFleetId)
        comm.Parameters.AddWithValue("@crewId", myCrewId)
        reader = comm.ExecuteReader
        If reader.HasRows = True Then
            reader.Read()
            Dim unassign As Integer = If(IsDBNull(reader("SectorCrewId_4")), 0, reader("SectorCrewId_4"))
            reader.Close()
            comm.Parameters.Clear()
            Dim tpPilotUnassign As New Pilot(unassign)
            tpPilotUnassign.CrewId = 0
            tpPilotUnassign.FleetId = 0
            tpPilotUnassign.Save()
            tpPilotUnassign = Nothing
        End If
        Dim tpPilotNew As New Pilot(sel)
        tpPilotNew.FleetId = myFleetId
        tpPilotNew.CrewId = myCrewId
        tpPilotNew.Save()

        Dim comm2 As New Devart.Data.SQLite.SQLiteCommand("UPDATE Sector SET SectorCrewId_4 = @myId, SectorCrewName_4 = @myName WHERE SectorFleetId = @fleetId And SEctorCrewId = @crewId", conn)
        comm2.Parameters.AddWithValue("@myId", sel)
        comm2.Parameters.AddWithValue("@myName", tpPilotNew.Name)
        comm2.Parameters.AddWithValue("@fleetId", myFleetId)
        comm2.Parameters.AddWithValue("@crewId", myCrewId)
        comm2.ExecuteNonQuery()
        conn.Close()
    End Sub
    ''' <summary>
    ''' Enables Save once each required seat has an id above 0; for 1 to 4 it only ever enables. For
    ''' example, with myCrewReq = 2, sel_1 = 5 and sel_2 = 0, the button is left as it was. Any
    ''' other requirement disables it.
    ''' </summary>
    Public Sub Check_save()
        If myCrewReq = 1 Then
            If sel_1 > 0 Then btnSave.Enabled = True
        ElseIf myCrewReq = 2 Then
            If sel_1 > 0 And sel_2 > 0 Then btnSave.Enabled = True
        ElseIf myCrewReq = 3 Then
            If sel_1 > 0 And sel_2 > 0 And sel_3 > 0 Then btnSave.Enabled = True
        ElseIf myCrewReq = 4 Then
            If sel_1 > 0 And sel_2 > 0 And sel_3 > 0 And sel_4 > 0 Then btnSave.Enabled = True
        Else
            btnSave.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each pop_n writes its seat again from the current selection, and seats without a selection
    ''' return early. Setting DialogResult closes the form when it is shown as a dialog.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        pop_1()
        pop_2()
        pop_3()
        pop_4()
        pop_all()
        DialogResult = DialogResult.OK
    End Sub

    Public Sub pop_all()

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

    End Sub

    ''' <summary>
    ''' Releases the whole crew: first every pilot carrying this fleet and crew id, whether or not a
    ''' seat lists them, then all four seat ids and names in the Sector row.
    ''' </summary>
    Public Sub clear_Crew()

        'Open database connection
        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        conn.Open()

        'Clear the crew from the Pilot record
        Dim comm As New Devart.Data.SQLite.SQLiteCommand("UPDATE Pilot SET PilotFleetId = 0, PilotCrewId = 0 WHERE PilotFleetId = @fleetId And PilotCrewId = @crewId", conn)
        comm.Parameters.AddWithValue("@fleetId", myFleetId)
        comm.Parameters.AddWithValue("@crewId", myCrewId)
        ' This runs before the Sector update because that update wipes the seat ids that point at
        ' these pilots.
        comm.ExecuteNonQuery()

        'Remove the crew from the sector record
        comm.CommandText = "UPDATE Sector Set SectorCrewId_1 = 0, SectorCrewId_2 = 0, SectorCrewId_3 = 0, SectorCrewId_4 = 0, SectorCrewName_1 = '', SectorCrewName_2 = '', SectorCrewName_3 = '', SectorCrewName_4 = '' WHERE SectorFleetId = @fleetId AND SectorCrewId = @crewId"
        ' The text just set filters on fleet and crew, so only this crew's Sector row is reset.
        ' Ids become 0, which pop_initial_assignments reads as an empty seat.
        comm.ExecuteNonQuery()

        'Close database connection
        conn.Close()
    End Sub

    ''' <summary>
    ''' The crew is cleared in the database before the dialog closes with Cancel, so cancelling also
    ''' undoes seats already saved by the pickers.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        clear_Crew()
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
