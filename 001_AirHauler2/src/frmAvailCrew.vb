' Lists crew candidates from the player database in a grid, shows the focused candidate's details,
' and turns a chosen candidate into a hired pilot. Focusing a row in GridView1 calls
' populate_crew_details, which fills the labels, the type-rating table and a circular portrait.
' Hiring runs a chain of checks (nomad mode, operational bases, confirmation, reputation, base
' choice). It then builds a Pilot from the CrewCandidate, saves it, copies type ratings and
' skills, deletes the candidate and refreshes the list. The shared myTRTable needs its columns
' from setup_TR_Table before any type-rating rows are added.
Imports System.Collections.Specialized
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors
Public Class frmAvailCrew
    ''' <summary>
    ''' Backs GridControl2; its columns are created once on load, and its rows are cleared and
    ''' refilled for each focused candidate.
    ''' </summary>
    Dim myTRTable As New DataTable
    Private Sub frmAvailCrew_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Reset on close; Load sets it to True only after the crew list has been filled.
        ismyAvailCrewOpen = False
    End Sub

    Private Sub frmAvailCrew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set again on load, as in New, so the adapter fill below uses the connection string
        ' current at load time.
        SqLiteConnection1.ConnectionString = myPlayerConnectionString
        lblName.Text = ""
        lblRank.Text = ""
        lblSal.Text = ""
        ' Must run before binding and before populate_type_ratings adds rows; a second call would
        ' throw, because DataTable rejects duplicate column names.
        setup_TR_Table()


        GridControl2.DataSource = myTRTable
        populate_crew()
        ismyAvailCrewOpen = True
    End Sub
    Public Sub setup_TR_Table()
        myTRTable.Columns.Add("Aircraft Type", GetType(String))
        myTRTable.Columns.Add("MTOW", GetType(Double))
    End Sub
    Public Sub populate_crew()
        ' Cleared before Fill so each refresh, after a hire or from the refresh button, replaces
        ' the rows instead of adding to the existing ones.
        DS_AvailCrew_GetCrew1.Clear()
        SDA_GetCrew.Fill(DS_AvailCrew_GetCrew1)
    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SqLiteConnection1.ConnectionString = myPlayerConnectionString
    End Sub

    Private Sub btnHire_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHire.ItemClick
        do_hire_pilot()
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        populate_crew_details()
    End Sub
    Public Sub do_hire_pilot()
        If isNomad = True Then
            MessageBox("You cannot hire pilots in Nomad Mode!", "Nomad Mode!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        ' A count of zero stops the hire before any dialog is shown to the player.
        Dim myOpBases As Integer = Base_Get_Number(True)
        If myOpBases = 0 Then
            XtraMessageBox.Show("You cannot hire pilots without at least one operational base!", "No operational bases!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If
        ' Read before the dialogs and reused later, both to reload the candidate and to look up
        ' its skills.
        Dim myCrewId As Integer = GridView1.GetFocusedRowCellValue("CrewId")
        ' The salary is formatted as currency with two decimals; only Cancel aborts, and OK falls
        ' through to the reputation check.
        Dim D As DialogResult = XtraMessageBox.Show("Do you want to hire " & GridView1.GetFocusedRowCellValue("CrewName") & " for " & FormatCurrency(GridView1.GetFocusedRowCellValue("CrewMonthlySalary"), 2) & " per month?", "Hire Crewmember?", MessageBoxButtons.OKCancel)
        If D = DialogResult.Cancel Then
            Return
        End If
        'Get Company Rep
        If Company_get_rep() < 20 Then
            ' Reached when Company_get_rep returns below 20, e.g. 19; a reputation of exactly 20
            ' passes.
            XtraMessageBox.Show(GridView1.GetFocusedRowCellValue("CrewName") & " declines your offer - your Company's reputation is to low!", "Offer Declined!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If
        'Choose Base
        Dim frmDep As New frmSDChooseBase
        frmDep.StartPosition = FormStartPosition.CenterParent
        frmDep.LabelControl1.Text = "Choose a Base to deploy this pilot to..."
        ' Modal base chooser; Cancel aborts, and an OK with no base selected is caught by the
        ' empty-ICAO check below.
        D = frmDep.ShowDialog()
        If D = DialogResult.Cancel Then
            Return
        End If
        Dim myICAO As String = frmDep.get_myICAO
        If myICAO = "" Then
            Return
        End If
        ' The candidate is reloaded from the database by id, and its fields are copied to the new
        ' Pilot, except Location, which takes the chosen base.
        Dim myAvailCrew As New CrewCandidate(myCrewId)
        Dim myPilot As New Pilot
        myPilot.Name = myAvailCrew.Name
        myPilot.Rank = myAvailCrew.Rank
        myPilot.Location = myICAO
        myPilot.MonthlySalary = myAvailCrew.MonthlySalary
        myPilot.PTime = myAvailCrew.PTime
        myPilot.PDamage = myAvailCrew.PDamage
        myPilot.PPay = myAvailCrew.PPay
        myPilot.PRepair = myAvailCrew.PRepair
        myPilot.CrewPic = myAvailCrew.CrewPic
        myPilot.CrewBack = myAvailCrew.CrewBack
        myPilot.HomeAirport = myAvailCrew.HomeAirport
        Dim jobReps As Integer = 0
        ' Seeds completed jobs from rank; e.g. rank 5 gets fn_getRandom(40, 60), and any rank
        ' outside 1 to 24 gets 0.
        Select Case myAvailCrew.Rank
            Case 1
                jobReps = fn_getRandom(0, 3)
            Case 2
                jobReps = fn_getRandom(5, 8)
            Case 3
                jobReps = fn_getRandom(10, 18)
            Case 4
                jobReps = fn_getRandom(20, 35)
            Case 5
                jobReps = fn_getRandom(40, 60)
            Case 6
                jobReps = fn_getRandom(70, 85)
            Case 7
                jobReps = fn_getRandom(100, 120)
            Case 8
                jobReps = fn_getRandom(130, 140)
            Case 9
                jobReps = fn_getRandom(160, 180)
            Case 10
                jobReps = fn_getRandom(220, 250)
            Case 11
                jobReps = fn_getRandom(280, 310)
            Case 12
                jobReps = fn_getRandom(340, 360)
            Case 13
                jobReps = fn_getRandom(400, 430)
            Case 14
                jobReps = fn_getRandom(480, 510)
            Case 15
                jobReps = fn_getRandom(560, 590)
            Case 16
                jobReps = fn_getRandom(650, 680)
            Case 17
                jobReps = fn_getRandom(750, 790)
            Case 18
                jobReps = fn_getRandom(900, 950)
            Case 19
                jobReps = fn_getRandom(1200, 1250)
            Case 20
                jobReps = fn_getRandom(1400, 1450)
            Case 21
                jobReps = fn_getRandom(1600, 1650)
            Case 22
                jobReps = fn_getRandom(1800, 1850)
            Case 23
                jobReps = fn_getRandom(2100, 2180)
            Case 24
                jobReps = fn_getRandom(2400, 2450)
            Case Else
                jobReps = 0
        End Select
        myPilot.JobsCompleted = jobReps
        myPilot.Deleted = False
        myPilot.Status = "Idle"
        myPilot.JoinDate = Now()
        myPilot.LastPayDay = Now()
        ' AddMonths keeps the day of month where it can and clamps to the last day of a shorter
        ' month.
        myPilot.NextPayDay = Now.AddMonths(1)
        Try
            ' Save must come before the type ratings and the skill insert, since both key on
            ' myPilot.ID; if it fails, the candidate is not deleted and stays in the list.
            myPilot.Save()
            Console.WriteLine("New Pilot Id: " + myPilot.ID.ToString())
        Catch E As Exception
            XtraMessageBox.Show("The new pilot could not be saved: " & E.Message, "An Error Occured!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End Try
        ' Blocks the UI thread for one second before the type ratings are written.
        Threading.Thread.Sleep(1000)
        Dim colTypes As New StringCollection
        ' The collection created on the line above is replaced by the one returned from GetTypes.
        colTypes = myAvailCrew.GetTypes
        For Each tr As String In colTypes
            ' Each copied rating is dated at the moment of hire.
            myPilot.Add_Type_Rating(tr, Now())


        Next

        'Check for Skills...
        Try
            Dim conn As New SQLiteConnection(myPlayerConnectionString)
            conn.Open()
            ' A second connection is opened so the insert can run while rdr1 still holds the first
            ' one.
            Dim conn2 As New SQLiteConnection(myPlayerConnectionString)
            conn2.Open()
            Dim cmd1 As New SQLiteCommand("SELECT * FROM CrewSkill WHERE CrewSkillPilotId = @myid", conn)
            cmd1.Parameters.AddWithValue("@myid", myCrewId)
            Dim rdr1 As SQLiteDataReader = cmd1.ExecuteReader()
            ' Only the first CrewSkill row is copied; a candidate with no row gets no PilotSkill
            ' row.
            If rdr1.HasRows Then
                rdr1.Read()
                Dim cmd2 As New SQLiteCommand("INSERT INTO PilotSkill (PilotSkillPilotId, PSM1, PSM2, PSM3, PSC1, PSC2, PSC3, PSC4, PSP1, PSP2, PSP3, PSP4, PSA1, PSA2, PSA3, PSA4, PST1, PST2, PST3) VALUES (@pilotId, @PSM1, @PSM2, @PSM3, @PSC1, @PSC2, @PSC3, @PSC4, @PSP1, @PSP2, @PSP3, @PSP4, @PSA1, @PSA2, @PSA3, @PSA4, @PST1, @PST2, @PST3)", conn2)
                ' The new pilot's database ID keys the skill row, while the lookup above used the
                ' candidate id.
                cmd2.Parameters.AddWithValue("@pilotId", myPilot.ID)
                cmd2.Parameters.AddWithValue("@PSM1", rdr1("PSM1"))
                cmd2.Parameters.AddWithValue("@PSM2", rdr1("PSM2"))
                cmd2.Parameters.AddWithValue("@PSM3", rdr1("PSM3"))

                cmd2.Parameters.AddWithValue("@PSC1", rdr1("PSC1"))
                cmd2.Parameters.AddWithValue("@PSC2", rdr1("PSC2"))
                cmd2.Parameters.AddWithValue("@PSC3", rdr1("PSC3"))
                cmd2.Parameters.AddWithValue("@PSC4", rdr1("PSC4"))

                cmd2.Parameters.AddWithValue("@PSP1", rdr1("PSP1"))
                cmd2.Parameters.AddWithValue("@PSP2", rdr1("PSP2"))
                cmd2.Parameters.AddWithValue("@PSP3", rdr1("PSP3"))
                cmd2.Parameters.AddWithValue("@PSP4", rdr1("PSP4"))

                cmd2.Parameters.AddWithValue("@PSA1", rdr1("PSA1"))
                cmd2.Parameters.AddWithValue("@PSA2", rdr1("PSA2"))
                cmd2.Parameters.AddWithValue("@PSA3", rdr1("PSA3"))
                cmd2.Parameters.AddWithValue("@PSA4", rdr1("PSA4"))

                cmd2.Parameters.AddWithValue("@PST1", rdr1("PST1"))
                cmd2.Parameters.AddWithValue("@PST2", rdr1("PST2"))
                cmd2.Parameters.AddWithValue("@PST3", rdr1("PST3"))
                cmd2.ExecuteNonQuery()

            End If
            rdr1.Close()
            conn2.Close()
            conn.Close()
        Catch ex As Exception
            ' By this point the pilot and its type ratings are already saved, and returning here
            ' skips deleting the candidate.
            MessageBox("Please post the following details on the AH2 forums as a bug report!" & vbCrLf & ex.ToString(), "An Error Occured!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End Try
        Fn_play_Sound("crowdcheer")
        Company_Add_Morale(1)
        XtraMessageBox.Show(myPilot.Name + " has joined your company!", "Pilot Hired!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' The candidate is removed only after the save and the skill copy succeed, then the grid
        ' is refilled.
        myAvailCrew.Delete()
        populate_crew()
        Check_Achievements()
        ' The operations window's pilot list is refreshed only when that window is open.
        If isMyOpsOpen = True Then
            myOps.populate_pilots()
        End If
    End Sub
    Public Sub populate_crew_details()
        Dim myCrew As Integer = GridView1.GetFocusedRowCellValue("CrewId")
        ' A missing or zero CrewId returns early and leaves the previous candidate's details on
        ' screen.
        If myCrew = 0 Then Return
        Dim myCrewCand As New CrewCandidate(myCrew)
        lblName.Text = myCrewCand.Name
        ' Shows the rank description followed by the number, e.g. rank 5 ends in " (5)".
        lblRank.Text = myCrewCand.Get_RankDesc(myCrewCand.Rank) + " (" + myCrewCand.Rank.ToString + ")"
        lblSal.Text = FormatCurrency(myCrewCand.MonthlySalary, 2)
        MemoEdit1.Text = myCrewCand.Description
        populate_type_ratings(myCrew)
        populate_crew_pic(myCrew)
    End Sub
    Public Sub populate_type_ratings(ByVal myCrewId)
        ' Clearing only the rows keeps the columns from setup_TR_Table.
        myTRTable.Rows.Clear()
        Dim conn As New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        ' Ascending MTOW order decides which duplicate survives in the check below.
        Dim cmd1 As New SQLiteCommand("Select * FROM CrewTR WHERE CrewTRCrewId = @crewId ORDER BY CrewTRMTOW ASC", conn)
        cmd1.Parameters.AddWithValue("@crewId", myCrewId)
        Dim rdr1 As SQLiteDataReader = cmd1.ExecuteReader
        If rdr1.HasRows Then
            While rdr1.Read()
                'Aircraft Type check
                Dim x As Integer = 0
                Dim bIsRowInTable As Boolean = False
                ' Linear search that keeps the first row for each aircraft type, which is the
                ' smallest MTOW; e.g. rows A/5000 and A/7000 leave only A/5000.
                For x = 0 To myTRTable.Rows.Count - 1 Step 1
                    Dim drRow As DataRow = myTRTable.Rows(x)
                    If drRow.Item("Aircraft Type") = rdr1("CrewTRAircraftType") Then
                        bIsRowInTable = True
                        Exit For
                    End If
                Next
                If bIsRowInTable = False Then
                    myTRTable.Rows.Add(rdr1("CrewTRAircraftType"), rdr1("CrewTRMTOW"))
                End If
            End While
        End If
        conn.Close()
        ' Rebinds the same table object that Load already bound.
        GridControl2.DataSource = myTRTable
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        do_skill()
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        do_hire_pilot()
    End Sub
    Public Sub do_skill()

        ' Guards against no focused candidate; the skill tree opens modally for the focused CrewId
        ' with True as its second argument.
        If GridView1.GetFocusedRowCellValue("CrewId") > 0 Then
            Dim frm As New frmSkillTree(GridView1.GetFocusedRowCellValue("CrewId"), True)
            frm.StartPosition = FormStartPosition.CenterParent
            frm.ShowDialog()
            ' A form shown with ShowDialog is not disposed on close, so it is disposed here.
            frm.Dispose()

        Else

        End If

    End Sub


    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        populate_crew()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        do_skill()
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ExportToExcel(GridControl1, "Crew")

    End Sub
    'Pilot Pic
    Public Sub populate_crew_pic(ByVal myid)


        Dim pbname As Bitmap
        Dim pbback As Bitmap
        ' The candidate is loaded only for CrewPic, an ID into the NPC table of a separate
        ' database.
        Dim myBack As New CrewCandidate(myid)
        'Fetch the Image from the DB
        Dim connNPC As New SQLiteConnection(myNPCConnectionString)
        connNPC.Open()
        '
        'Open NPC db and read image into pictureedit
        '
        Dim cmd1 As New SQLiteCommand("SELECT * FROM NPC WHERE ID = @id", connNPC)
        cmd1.Parameters.AddWithValue("@id", myBack.CrewPic)
        Dim rdr1 As SQLiteDataReader = cmd1.ExecuteReader()

        If rdr1.HasRows Then
            rdr1.Read()

            ' The Mugshot blob is turned into a bitmap; with no matching NPC row, pbname stays
            ' unassigned.
            pbname = BlobToImage(rdr1("Mugshot"))

        End If
        rdr1.Close()
        connNPC.Close()
        ' No portrait found, so any previous candidate's image is cleared.
        If pbname Is Nothing Then
            PictureEdit1.Image = Nothing
            Return
        End If

        ' A white canvas of the same size, so transparent pixels in the mugshot show as white once
        ' drawn over it.
        Dim backPic As New Bitmap(pbname.Width, pbname.Height)
        Dim g As Graphics = Graphics.FromImage(backPic)
        g.FillRectangle(Brushes.White, 0, 0, pbname.Width, pbname.Height)

        pbname.MakeTransparent(System.Drawing.Color.Transparent)  'Set as trans
        g.DrawImage(pbname, 0, 0)

        g.Dispose()


        ' The new bitmap starts fully transparent, and clipping to an ellipse inscribed in its
        ' bounds leaves the corners clear; e.g. a 100 by 120 image becomes a 100-wide, 120-tall
        ' oval.
        Dim bm As New Bitmap(backPic.Width, backPic.Height)
        Using g3 As Graphics = Graphics.FromImage(bm)
            Dim gp As New System.Drawing.Drawing2D.GraphicsPath()
            gp.AddEllipse(0, 0, bm.Width, bm.Height)
            Dim rg As New Region(gp)
            g3.Clip = rg

            g3.DrawImage(backPic, Point.Empty)
        End Using
        PictureEdit1.Image = bm

    End Sub
End Class
