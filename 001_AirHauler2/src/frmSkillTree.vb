' Shows a skill tree dialog for a company pilot or a crew member, and lets a company pilot buy
' skill levels with points earned by rank. On load, populate_skills reads the skill row, sets each
' rating control, unlocks the next group in each branch and works out the points left.
' Cache_previous then copies the pilot's row into previousSkills. Each upgrade button checks
' pointsRemaining and calls AddItem, which raises one column by one in the database and redraws
' the form through populate_skills. OK keeps the saved upgrades, Cancel writes the copy back, and
' in crew mode no points are available and PilotSkill is neither copied nor restored.
Imports Devart.Data.SQLite
Imports System.Drawing.Drawing2D
Public Class frmSkillTree
    ''' <summary>
    ''' Pilot id in company mode. In crew mode the same value is used as the CrewSkill pilot id and
    ''' as the Crew table's CrewId.
    ''' </summary>
    Dim myPilotId As Integer = 0
    ''' <summary>
    ''' Sum of all 18 skill levels from the last populate_skills read. It is assigned only when a
    ''' skill row exists.
    ''' </summary>
    Dim skillsSpent As Integer = 0
    Dim isCrew As Boolean = False

    ''' <summary>
    ''' Gate read by every upgrade button. It is recomputed on each populate_skills call, so it
    ''' drops after each successful AddItem.
    ''' </summary>
    Dim pointsRemaining As Integer = 0

    ''' <summary>
    ''' Load-time copy of the PilotSkill row. It keeps its zero defaults when Cache_previous found
    ''' no row, and in crew mode.
    ''' </summary>
    Private previousSkills As SkillCache
    ''' <summary>
    ''' One field per PilotSkill skill column, named like the columns: three M, four C, four P, four
    ''' A and three T levels.
    ''' </summary>
    Public Structure SkillCache
        Dim PSM1 As Integer
        Dim PSM2 As Integer
        Dim PSM3 As Integer
        Dim PSC1 As Integer
        Dim PSC2 As Integer
        Dim PSC3 As Integer
        Dim PSC4 As Integer
        Dim PSP1 As Integer
        Dim PSP2 As Integer
        Dim PSP3 As Integer
        Dim PSP4 As Integer
        Dim PSA1 As Integer
        Dim PSA2 As Integer
        Dim PSA3 As Integer
        Dim PSA4 As Integer
        Dim PST1 As Integer
        Dim PST2 As Integer
        Dim PST3 As Integer
    End Structure

    ''' <summary>
    ''' forCrew defaults to False, so a caller that passes only an id opens the company-pilot view.
    ''' </summary>
    Public Sub New(ByVal pilotId As Integer, Optional ByVal forCrew As Boolean = False)
        InitializeComponent()
        myPilotId = pilotId
        isCrew = forCrew
    End Sub

    ''' <summary>
    ''' Despite its name, this handles MyBase.Load. Populate runs first to draw the levels.
    ''' Cache_previous then takes a company pilot's snapshot, and if he has no PilotSkill row yet
    ''' it inserts one so later updates have a row to change.
    ''' </summary>
    Private Sub grpA2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        populate_skills()
        Cache_previous()
    End Sub

    ''' <summary>
    ''' Takes the snapshot that Cancel restores. A crew candidate's id is no pilot id, so in crew
    ''' mode PilotSkill is left alone.
    ''' </summary>
    Public Sub Cache_previous()
        If isCrew Then Exit Sub
        Dim connection As New SQLiteConnection(myPlayerConnectionString)
        connection.Open()
        Dim command As New SQLiteCommand("SELECT * FROM PilotSkill WHERE PilotSkillPilotId = @id", connection)

        command.Parameters.AddWithValue("@id", myPilotId)
        Dim _reader As SQLiteDataReader = command.ExecuteReader

        ' With a row, all 18 columns are copied for Cancel. Without one, no field is assigned, so
        ' the snapshot stays at zero for every skill.
        If _reader.HasRows Then
            _reader.Read()
            With previousSkills
                .PSM1 = _reader("PSM1")
                .PSM2 = _reader("PSM2")
                .PSM3 = _reader("PSM3")
                .PSC1 = _reader("PSC1")
                .PSC2 = _reader("PSC2")
                .PSC3 = _reader("PSC3")
                .PSC4 = _reader("PSC4")
                .PSP1 = _reader("PSP1")
                .PSP2 = _reader("PSP2")
                .PSP3 = _reader("PSP3")
                .PSP4 = _reader("PSP4")
                .PSA1 = _reader("PSA1")
                .PSA2 = _reader("PSA2")
                .PSA3 = _reader("PSA3")
                .PSA4 = _reader("PSA4")
                .PST1 = _reader("PST1")
                .PST2 = _reader("PST2")
                .PST3 = _reader("PST3")
            End With

            _reader.Close()
        Else
            ' The reader is closed before the same command object and its @id parameter are reused
            ' for the insert.
            _reader.Close()
            command.CommandText = "INSERT INTO PilotSkill (PilotSkillPilotId) VALUES (@id)"
            command.ExecuteNonQuery()
        End If
        connection.Close()
        connection = Nothing

    End Sub

    Public Sub populate_skills()
        Dim connection As New SQLiteConnection(myPlayerConnectionString)
        connection.Open()
        Dim query As String = "SELECT * FROM PilotSkill WHERE PilotSkillPilotId = @pilotId"
        ' Crew mode reads CrewSkill but keeps the same PS column names for the reads below.
        If isCrew Then
            query = "SELECT * FROM CrewSkill WHERE CrewSkillPilotId = @pilotId"
        End If
        Dim command As New SQLiteCommand(query, connection)
        command.Parameters.AddWithValue("@pilotId", myPilotId)
        Dim _reader As SQLiteDataReader = command.ExecuteReader()
        ' With no row, every rating control and group stays as the designer set it, and
        ' skillsSpent keeps its earlier value.
        If _reader.HasRows Then
            _reader.Read()
            pop_M1(_reader("PSM1"))
            pop_M2(_reader("PSM2"))
            pop_M3(_reader("PSM3"))
            pop_C1(_reader("PSC1"))
            pop_C2(_reader("PSC2"))
            pop_C3(_reader("PSC3"))
            pop_C4(_reader("PSC4"))
            pop_P1(_reader("PSP1"))
            pop_P2(_reader("PSP2"))
            pop_P3(_reader("PSP3"))
            pop_P4(_reader("PSP4"))
            pop_A1(_reader("PSA1"))
            pop_A2(_reader("PSA2"))
            pop_A3(_reader("PSA3"))
            pop_A4(_reader("PSA4"))
            pop_T1(_reader("PST1"))
            pop_T2(_reader("PST2"))
            pop_T3(_reader("PST3"))

            ' Example: levels 2, 1 and 1 in three columns, with every other column 0, give
            ' skillsSpent = 4.
            skillsSpent = _reader("PSM1") + _reader("PSM2") + _reader("PSM3") + _reader("PSC1") + _reader("PSC2") + _reader("PSC3") + _reader("PSC4") + _reader("PSP1") + _reader("PSP2") + _reader("PSP3") + _reader("PSP4") + _reader("PSA1") + _reader("PSA2") + _reader("PSA3") + _reader("PSA4") + _reader("PST1") + _reader("PST2") + _reader("PST3")
        End If
        _reader.Close()

        connection.Close()
        connection = Nothing

        If Not isCrew Then

            Dim _myPilot As New Pilot(myPilotId)
            lblName.Text = _myPilot.Name
            lblRank.Text = "Rank: " & _myPilot.Rank.ToString & " - " & _myPilot.RankText.ToString
            ' Each rank is worth two points. Example: rank 3 gives 6, and with 4 spent that leaves
            ' 2. Rank 2 with 5 spent gives -1, which is clamped to 0 so the label never shows a
            ' negative.
            pointsRemaining = _myPilot.Rank * 2 - skillsSpent
            If pointsRemaining < 0 Then pointsRemaining = 0
        Else
            ' With zero points, every upgrade handler in crew mode returns without calling
            ' AddItem, so crew skills can only be viewed here.
            pointsRemaining = 0
            Dim connection2 As New SQLiteConnection(myPlayerConnectionString)
            connection2.Open()
            Dim command2 As New SQLiteCommand("SELECT * FROM Crew WHERE CrewId = @myId", connection2)
            command2.Parameters.AddWithValue("@myId", myPilotId)
            Dim _reader2 As SQLiteDataReader = command2.ExecuteReader
            If _reader2.HasRows Then
                _reader2.Read()
                lblName.Text = _reader2("CrewName")
                lblRank.Text = _reader2("CrewRank") & " - " & Pilot_Get_Rank_Text(_reader2("CrewRank"))

            End If
            _reader2.Close()
            connection2.Close()

        End If

        lblPoints.Text = "Points to Spend: " & pointsRemaining.ToString

    End Sub

    ''' <summary>
    ''' Each pop_ method sets one rating and, for a positive level, enables the next group in its
    ''' branch, so a tier unlocks only once the tier before it has a level. A zero returns early and
    ''' leaves the next group untouched. Only pop_M1 also enables grpM1a.
    ''' </summary>
    Public Sub pop_M1(ByVal value As Integer)
        If value = 0 Then Exit Sub
        grpM1a.Enabled = True
        rM1.Rating = value
        If value > 0 Then grpM2.Enabled = True
    End Sub

    Public Sub pop_M2(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rM2.Rating = value
        If value > 0 Then grpM3.Enabled = True
    End Sub

    ''' <summary>
    ''' M3, C4, P4, A4 and T3 end their branches, so their pop_ methods unlock nothing.
    ''' </summary>
    Public Sub pop_M3(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rM3.Rating = value
    End Sub

    Public Sub pop_C1(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rC1.Rating = value
        If value > 0 Then grpC2.Enabled = True
    End Sub

    Public Sub pop_C2(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rC2.Rating = value
        If value > 0 Then grpC3.Enabled = True
    End Sub

    Public Sub pop_C3(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rC3.Rating = value
        If value > 0 Then grpC4.Enabled = True
    End Sub

    Public Sub pop_C4(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rC4.Rating = value

    End Sub

    Public Sub pop_P1(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rP1.Rating = value
        If value > 0 Then grpP2.Enabled = True
    End Sub

    Public Sub pop_P2(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rP2.Rating = value
        If value > 0 Then grpP3.Enabled = True
    End Sub

    Public Sub pop_P3(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rP3.Rating = value
        If value > 0 Then grpP4.Enabled = True
    End Sub

    Public Sub pop_P4(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rP4.Rating = value

    End Sub

    Public Sub pop_A1(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rA1.Rating = value
        If value > 0 Then grpA2.Enabled = True
    End Sub

    Public Sub pop_A2(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rA2.Rating = value
        If value > 0 Then grpA3.Enabled = True
    End Sub

    Public Sub pop_A3(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rA3.Rating = value
        If value > 0 Then grpA4.Enabled = True
    End Sub

    Public Sub pop_A4(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rA4.Rating = value
    End Sub

    Public Sub pop_T1(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rT1.Rating = value
        If value > 0 Then grpT2.Enabled = True
    End Sub

    Public Sub pop_T2(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rT2.Rating = value
        If value > 0 Then grpT3.Enabled = True
    End Sub

    Public Sub pop_T3(ByVal value As Integer)
        If value = 0 Then Exit Sub
        rT3.Rating = value
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Upgrades were already written by AddItem, so OK only closes the dialog with them kept.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Every upgrade handler checks points first, because AddItem itself does not look at
        ' pointsRemaining.
        If pointsRemaining > 0 Then AddItem("PSM1")
    End Sub

    ''' <summary>
    ''' Raises one skill column by one level, capped at 5, then reloads the form so the ratings,
    ''' unlocked groups and points match the stored row.
    ''' </summary>
    Public Function AddItem(ByVal fieldName As String)
        Dim allowedFields As String() = {"PSM1", "PSM2", "PSM3", "PSC1", "PSC2", "PSC3", "PSC4", "PSP1", "PSP2", "PSP3", "PSP4", "PSA1", "PSA2", "PSA3", "PSA4", "PST1", "PST2", "PST3"}
        ' The column name is concatenated into the SQL below, so only these 18 names get that far.
        ' Any other name returns Nothing before a connection opens.
        If Array.IndexOf(allowedFields, fieldName) < 0 Then Return Nothing

        Dim connection As New SQLiteConnection(myPlayerConnectionString)
        connection.Open()

        Dim _value As Integer
        Dim command As New SQLiteCommand("SELECT " & fieldName & " FROM PilotSkill WHERE PilotSkillPilotId = @myid", connection)
        command.Parameters.AddWithValue("@myid", myPilotId)

        Dim _reader As SQLiteDataReader = command.ExecuteReader
        If _reader.HasRows Then
            _reader.Read()
            _value = _reader(fieldName)
            _reader.Close()
        Else
            ' With no row, a row is inserted and _value keeps its default 0, so the update below
            ' still runs against the new row.
            _reader.Close()
            command.CommandText = "INSERT INTO PilotSkill (PilotSkillPilotId) VALUES (@myid)"
            command.ExecuteNonQuery()
        End If

        ' Example: a level of 4 becomes 5. At 5 no update runs and no point is spent, yet
        ' populate_skills still redraws the form.
        If _value < 5 Then
            command.CommandText = "UPDATE PilotSkill SET " & fieldName & " = (" & fieldName & " + 1) WHERE PilotSkillPilotId = @myid"
            command.ExecuteNonQuery()
        End If
        connection.Close()
        ' This recomputes pointsRemaining, which the next button click checks.
        populate_skills()
    End Function

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        If pointsRemaining > 0 Then AddItem("PSM2")
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        If pointsRemaining > 0 Then AddItem("PSM3")
    End Sub

    Private Sub SimpleButton6_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton6.Click
        If pointsRemaining > 0 Then AddItem("PSC1")
    End Sub

    Private Sub SimpleButton7_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton7.Click
        If pointsRemaining > 0 Then AddItem("PSC2")
    End Sub

    Private Sub SimpleButton8_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton8.Click
        If pointsRemaining > 0 Then AddItem("PSC3")
    End Sub

    Private Sub SimpleButton9_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton9.Click
        If pointsRemaining > 0 Then AddItem("PSC4")
    End Sub

    Private Sub SimpleButton10_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton10.Click
        If pointsRemaining > 0 Then AddItem("PSP1")
    End Sub

    Private Sub SimpleButton11_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton11.Click
        If pointsRemaining > 0 Then AddItem("PSP2")
    End Sub

    Private Sub SimpleButton12_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton12.Click
        If pointsRemaining > 0 Then AddItem("PSP3")
    End Sub

    Private Sub SimpleButton13_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton13.Click
        If pointsRemaining > 0 Then AddItem("PSP4")
    End Sub

    Private Sub SimpleButton14_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton14.Click
        If pointsRemaining > 0 Then AddItem("PSA1")
    End Sub

    Private Sub SimpleButton15_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton15.Click
        If pointsRemaining > 0 Then AddItem("PSA2")
    End Sub

    Private Sub SimpleButton16_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton16.Click
        If pointsRemaining > 0 Then AddItem("PSA3")
    End Sub

    Private Sub SimpleButton17_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton17.Click
        If pointsRemaining > 0 Then AddItem("PSA4")
    End Sub

    Private Sub SimpleButton18_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton18.Click
        If pointsRemaining > 0 Then AddItem("PST1")
    End Sub

    Private Sub SimpleButton19_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton19.Click
        If pointsRemaining > 0 Then AddItem("PST2")
    End Sub

    Private Sub SimpleButton20_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton20.Click
        If pointsRemaining > 0 Then AddItem("PST3")
    End Sub

    ''' <summary>
    ''' For a company pilot, Cancel writes the load-time snapshot over all 18 skill columns. Each
    ''' upgrade click was already saved, so this undoes every upgrade made since the dialog opened.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        ' DialogResult is set first so the dialog still closes as Cancel in crew mode, where no
        ' restore runs.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        If isCrew Then Exit Sub
        Dim connection As New SQLiteConnection(myPlayerConnectionString)
        connection.Open()
        ' If Cache_previous found no row, previousSkills holds zeros, and those zeros are what
        ' this update writes back.
        Dim command As New SQLiteCommand("UPDATE PilotSkill SET PSM1 = @psm1, PSM2 = @psm2, PSM3 = @psm3, PSC1 = @psc1, PSC2 = @psc2, PSC3 = @psc3, PSC4 = @psc4, PSP1 = @psp1, PSP2 = @psp2, PSP3 = @psp3, PSP4 = @psp4, PSA1 = @psa1, PSA2 = @psa2, PSA3 = @psa3, PSA4 = @psa4, PST1 = @pst1, PST2 = @pst2, PST3 = @pst3 WHERE PilotSkillPilotId = @id", connection)
        With previousSkills
            command.Parameters.AddWithValue("@psm1", .PSM1)
            command.Parameters.AddWithValue("@psm2", .PSM2)
            command.Parameters.AddWithValue("@psm3", .PSM3)
            command.Parameters.AddWithValue("@psc1", .PSC1)
            command.Parameters.AddWithValue("@psc2", .PSC2)
            command.Parameters.AddWithValue("@psc3", .PSC3)
            command.Parameters.AddWithValue("@psc4", .PSC4)
            command.Parameters.AddWithValue("@psp1", .PSP1)
            command.Parameters.AddWithValue("@psp2", .PSP2)
            command.Parameters.AddWithValue("@psp3", .PSP3)
            command.Parameters.AddWithValue("@psp4", .PSP4)
            command.Parameters.AddWithValue("@psa1", .PSA1)
            command.Parameters.AddWithValue("@psa2", .PSA2)
            command.Parameters.AddWithValue("@psa3", .PSA3)
            command.Parameters.AddWithValue("@psa4", .PSA4)
            command.Parameters.AddWithValue("@pst1", .PST1)
            command.Parameters.AddWithValue("@pst2", .PST2)
            command.Parameters.AddWithValue("@pst3", .PST3)
        End With
        command.Parameters.AddWithValue("@id", myPilotId)
        command.ExecuteNonQuery()
        connection.Close()
    End Sub

    ''' <summary>
    ''' The body is empty, so rating edits store nothing here. Levels are stored only through
    ''' AddItem.
    ''' </summary>
    Private Sub rM1_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles rM1.EditValueChanged

    End Sub

    ''' <summary>
    ''' The body is empty, so grpA2 is drawn only by its default painting.
    ''' </summary>
    Private Sub grpA2_Paint(sender As Object, e As PaintEventArgs) Handles grpA2.Paint

    End Sub
End Class
