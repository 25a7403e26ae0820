' Shows a grid of candidate pilots and reports the one the user picks. The constructor stores the
' aircraft, job, hide-assigned and excluded-pilot settings, and the Load handler then builds the
' grid columns and fills them. populate_pilots first gathers pilot ids to leave out: pilots on the
' job, pilots on aircraft if hide-assigned is set, and crew on any Sector row. It then appends one
' inequality per id to the candidate query and adds a row for each remaining pilot. The caller
' reads the choice through GetSelectedId or the OK button.
Imports Devart.Data.SQLite
Public Class frmSDAIPilotChooser
    Private Sub frmSDAIPilotChooser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Columns must exist before populate_pilots adds rows, so this order is required.
        setup_table()
        populate_pilots()
    End Sub

    ''' <summary>
    ''' Updated on focus changes and on OK. It stays 0 until a row is focused.
    ''' </summary>
    Dim selectedID As Integer = 0
    ''' <summary>
    ''' Set by the constructor. A value above 0 limits candidates to pilots rated for that fleet
    ''' aircraft's sim type.
    ''' </summary>
    Dim myAircraftID As Integer = 0
    ''' <summary>
    ''' Shared by setup_table and populate_pilots. It is created once and refilled on each populate.
    ''' </summary>
    Dim myPilotTable As New DataTable
    ''' <summary>
    ''' Set by the constructor. A value above 0 adds that job's AI_Job pilots to the exclusion list.
    ''' </summary>
    Dim myJobId As Integer = 0
    Dim myHideAssigned As Boolean = False
    ''' <summary>
    ''' A value of 0 means no single pilot is excluded beyond the lists built in populate_pilots.
    ''' </summary>
    Dim myExcludePilotId As Integer = 0

    ''' <summary>
    ''' Runs once per form from Load. A second call would add columns whose names already exist,
    ''' which DataTable rejects.
    ''' </summary>
    Public Sub setup_table()
        With myPilotTable
            .Columns.Add("ID")
            .Columns.Add("Name")

            .Columns.Add("Rank")
            .Columns.Add("Current Location")
            .Columns.Add("Status")
            .Columns.Add("Assigned To")
        End With
    End Sub

    ''' <summary>
    ''' Later steps append " AND PilotId &lt;&gt; n" clauses to mysql, so each base query must refer
    ''' to PilotId and already end inside a WHERE clause.
    ''' </summary>
    Public Sub populate_pilots()

        myPilotTable.Rows.Clear()
        ' Unbinds the grid while the table is cleared and refilled. It is rebound at the end of
        ' the method.
        GridControl1.DataSource = Nothing

        Dim mycon As New SQLiteConnection(Module_Setup_Environment.myPlayerConnectionString)
        mycon.Open()
        Dim mysql As New SQLiteCommand("", mycon)

        If myAircraftID > 0 Then
            ' Joins each pilot's type ratings to the fleet row's sim type. Only pilot ids above 1
            ' are kept, the same threshold the plain query uses.
            mysql.CommandText = "SELECT PilotTypeRating.PilotTypeRatingPilot AS PilotId FROM PilotTypeRating LEFT JOIN Fleet ON Fleet.FleetFlightSimType = PilotTypeRating.PilotTypeRatingType WHERE Fleet.FleetId = @fleetId AND PilotTypeRatingPilot > 1  "
            mysql.Parameters.AddWithValue("@fleetId", myAircraftID)
        Else
            mysql.CommandText = "SELECT PilotId FROM Pilot WHERE PilotId > 1 AND PilotDeleted = 0 "
        End If


        Dim pilotCounter As Integer = 0
        ' Holds distinct pilot ids gathered from the job, fleet and sector reads. Each id becomes
        ' one filter clause.
        Dim myPilotExcludeList As New List(Of Integer)

        Dim mywhere As String = ""

        ' Pilots already recorded against this job are dropped so they cannot be picked twice.
        If myJobId > 0 Then
            Dim mycon4 As New SQLiteConnection(Module_Setup_Environment.myPlayerConnectionString)
            mycon4.Open()
            Dim mysql4 As New SQLiteCommand("SELECT AI_Job_PilotId FROM AI_Job WHERE AI_Job_JobId = @jobid", mycon4)
            mysql4.Parameters.AddWithValue("@jobid", myJobId)
            Dim myread4 As SQLiteDataReader = mysql4.ExecuteReader
            If myread4.HasRows Then
                Do While myread4.Read
                    pilotCounter = 0
                    Dim Found4 As Boolean = False
                    ' Linear duplicate check that keeps the list distinct, so each id produces
                    ' only one clause later.
                    For pilotCounter = 0 To myPilotExcludeList.Count - 1
                        If myPilotExcludeList(pilotCounter) = myread4("AI_Job_PilotId") Then
                            Found4 = True
                            Exit For
                        End If
                    Next

                    If Found4 = False Then
                        myPilotExcludeList.Add(myread4("AI_Job_PilotId"))
                    End If
                Loop
            End If
            myread4.Close()
            mycon4.Close()
        End If

        ' Only when hideAssigned was requested: pilots in any of a fleet row's four current-pilot
        ' slots are excluded.
        If myHideAssigned = True Then
            Dim mycon5 As New SQLiteConnection(Module_Setup_Environment.myPlayerConnectionString)
            mycon5.Open()
            Dim mysql5 As New SQLiteCommand("SELECT * from Fleet", mycon5)
            Dim myread5 As SQLiteDataReader = mysql5.ExecuteReader
            If myread5.HasRows Then
                Do While myread5.Read
                    ' Each slot is checked separately, and only positive values are treated as
                    ' pilot ids.
                    If myread5("FleetCurrentPilot") > 0 Then
                        pilotCounter = 0
                        Dim Found5 As Boolean = False
                        For pilotCounter = 0 To myPilotExcludeList.Count - 1
                            If myPilotExcludeList(pilotCounter) = myread5("FleetCurrentPilot") Then
                                Found5 = True
                                Exit For
                            End If
                        Next

                        If Found5 = False Then
                            myPilotExcludeList.Add(myread5("FleetCurrentPilot"))
                        End If
                    End If

                    If myread5("FleetCurrentPilot2") > 0 Then
                        pilotCounter = 0
                        Dim Found5 As Boolean = False
                        For pilotCounter = 0 To myPilotExcludeList.Count - 1
                            If myPilotExcludeList(pilotCounter) = myread5("FleetCurrentPilot2") Then
                                Found5 = True
                                Exit For
                            End If
                        Next

                        If Found5 = False Then
                            myPilotExcludeList.Add(myread5("FleetCurrentPilot2"))
                        End If
                    End If

                    If myread5("FleetCurrentPilot3") > 0 Then
                        pilotCounter = 0
                        Dim Found5 As Boolean = False
                        For pilotCounter = 0 To myPilotExcludeList.Count - 1
                            If myPilotExcludeList(pilotCounter) = myread5("FleetCurrentPilot3") Then
                                Found5 = True
                                Exit For
                            End If
                        Next

                        If Found5 = False Then
                            myPilotExcludeList.Add(myread5("FleetCurrentPilot3"))
                        End If
                    End If

                    If myread5("FleetCurrentPilot4") > 0 Then
                        pilotCounter = 0
                        Dim Found5 As Boolean = False
                        For pilotCounter = 0 To myPilotExcludeList.Count - 1
                            If myPilotExcludeList(pilotCounter) = myread5("FleetCurrentPilot4") Then
                                Found5 = True
                                Exit For
                            End If
                        Next

                        If Found5 = False Then
                            myPilotExcludeList.Add(myread5("FleetCurrentPilot4"))
                        End If
                    End If
                Loop
            End If
            myread5.Close()
            mycon5.Close()
        End If

        ' Runs regardless of the constructor flags: every positive crew id in the four crew slots
        ' of each Sector row is excluded.
        Dim mycon2 As New SQLiteConnection(Module_Setup_Environment.myPlayerConnectionString)
        mycon2.Open()
        Dim mysql2 As New SQLiteCommand("SELECT * FROM Sector", mycon2)
        Dim myread2 As SQLiteDataReader = mysql2.ExecuteReader
        If myread2.HasRows Then
            Do While myread2.Read

                If myread2("SectorCrewId_1") > 0 Then
                    pilotCounter = 0
                    Dim Found2 As Boolean = False
                    For pilotCounter = 0 To myPilotExcludeList.Count - 1
                        If myPilotExcludeList(pilotCounter) = myread2("SectorCrewId_1") Then
                            Found2 = True
                            Exit For
                        End If
                    Next

                    If Found2 = False Then
                        myPilotExcludeList.Add(myread2("SectorCrewId_1"))
                    End If
                End If

                If myread2("SectorCrewId_2") > 0 Then
                    pilotCounter = 0
                    Dim Found2 As Boolean = False
                    For pilotCounter = 0 To myPilotExcludeList.Count - 1
                        If myPilotExcludeList(pilotCounter) = myread2("SectorCrewId_2") Then
                            Found2 = True
                            Exit For
                        End If
                    Next

                    If Found2 = False Then
                        myPilotExcludeList.Add(myread2("SectorCrewId_2"))
                    End If
                End If

                If myread2("SectorCrewId_3") > 0 Then
                    pilotCounter = 0
                    Dim Found2 As Boolean = False
                    For pilotCounter = 0 To myPilotExcludeList.Count - 1
                        If myPilotExcludeList(pilotCounter) = myread2("SectorCrewId_3") Then
                            Found2 = True
                            Exit For
                        End If
                    Next

                    If Found2 = False Then
                        myPilotExcludeList.Add(myread2("SectorCrewId_3"))
                    End If
                End If

                If myread2("SectorCrewId_4") > 0 Then
                    pilotCounter = 0
                    Dim Found2 As Boolean = False
                    For pilotCounter = 0 To myPilotExcludeList.Count - 1
                        If myPilotExcludeList(pilotCounter) = myread2("SectorCrewId_4") Then
                            Found2 = True
                            Exit For
                        End If
                    Next

                    If Found2 = False Then
                        myPilotExcludeList.Add(myread2("SectorCrewId_4"))
                    End If
                End If
            Loop
        End If
        myread2.Close()
        mycon2.Close()

        ' The ids are concatenated straight into the SQL text. Example: exclude id 9 with list [4,
        ' 7] yields "... AND PilotId <> 9 AND PilotId <> 4 AND PilotId <> 7".
        If myExcludePilotId > 0 Then
            mysql.CommandText = mysql.CommandText & " AND PilotId <> " & myExcludePilotId.ToString
        End If

        pilotCounter = 0
        For pilotCounter = 0 To myPilotExcludeList.Count - 1
            mysql.CommandText = mysql.CommandText & " AND PilotId <> " & myPilotExcludeList(pilotCounter).ToString
        Next

        ' A second connection is opened for the per-pilot fleet lookup while the main reader stays
        ' open on mycon.
        Dim mycon3 As New SQLiteConnection(Module_Setup_Environment.myPlayerConnectionString)
        mycon3.Open()
        Dim myread As SQLiteDataReader = mysql.ExecuteReader
        If myread.HasRows Then

            ' A row is added only when the Pilot object reports no sector and is not deleted. This
            ' rechecks per pilot on top of the SQL filters.
            Do While myread.Read

                Dim mypilot As New Pilot(myread("PilotId"))

                If mypilot.hasSector = False Then

                    If mypilot.Deleted = False Then
                        Dim myNewRow As DataRow = myPilotTable.NewRow

                        myNewRow("ID") = myread("PilotId")
                        myNewRow("Name") = mypilot.Name
                        ' Shown as the rank value and its text joined by " - ".
                        myNewRow("Rank") = mypilot.Rank & " - " & mypilot.RankText
                        myNewRow("Current Location") = mypilot.Location
                        myNewRow("Status") = mypilot.Status

                        Dim mystatus As String = ""

                        ' A pilot may match any of a fleet row's four slots. Only the first
                        ' matching row fills "Assigned To", and the cell is left empty when
                        ' nothing matches.
                        Dim mysqlb As New SQLiteCommand("SELECT FleetDesc, FleetRegistry FROM Fleet WHERE FleetCurrentPilot = @pilotId OR FleetCurrentPilot2 = @pilotId OR FleetCurrentPilot3 = @pilotId or FleetCurrentPilot4 = @pilotId", mycon3)
                        mysqlb.Parameters.AddWithValue("@pilotId", myread("PilotId"))
                        Dim myreadb As SQLiteDataReader = mysqlb.ExecuteReader
                        If myreadb.HasRows Then
                            myreadb.Read()
                            myNewRow("Assigned To") = myreadb("FleetDesc") & " (" & myreadb("FleetRegistry") & ")"
                        End If
                        myreadb.Close()

                        myPilotTable.Rows.Add(myNewRow)
                    End If
                End If
            Loop
        End If
        myread.Close()
        mycon3.Close()
        ' mycon carries the candidate query, so it is closed only after its reader.
        mycon.Close()

        GridControl1.DataSource = myPilotTable
        ' Grid columns exist only after binding, so the ID column is hidden after DataSource is
        ' set. The id stays readable from code.
        GridView1.Columns("ID").Visible = False
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Tracks the focused row's hidden ID as the user moves through the grid.
        selectedID = GridView1.GetFocusedRowCellValue("ID")
    End Sub

    Public Function GetSelectedId() As Integer
        ' Rereads the focused row instead of trusting the field, so the result matches the grid
        ' even if no focus event has fired.
        selectedID = GridView1.GetFocusedRowCellValue("ID")
        Return selectedID
    End Function

    ''' <summary>
    ''' Only stores the filter settings. The query itself runs later from the Load handler, so these
    ''' values must be set before the form is shown.
    ''' </summary>
    Public Sub New(ByVal myFleetId As Integer, ByVal jobId As Integer, Optional ByVal hideAssigned As Boolean = False, Optional ByVal ExcludePilotId As Integer = 0)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myAircraftID = myFleetId
        myJobId = jobId
        myHideAssigned = hideAssigned
        myExcludePilotId = ExcludePilotId
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        selectedID = GridView1.GetFocusedRowCellValue("Id")
        ' Setting DialogResult closes a form shown with ShowDialog and returns OK to the caller.
        ' The caller can then call GetSelectedId.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
