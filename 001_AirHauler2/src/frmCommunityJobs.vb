''' <summary>
''' Downloads a list of community delivery jobs from the service at VAURL and shows one job at a
''' time: its destination, unit price, expiry, progress bar and map position, plus a grid and
''' doughnut chart of per-company deliveries. Load sets the open flag, initialises the map, fills
''' myJobs, adds the table columns and then shows job currentJob. The previous and next buttons wrap
''' currentJob around myJobs and redraw. myTable feeds both the grid and the chart, and it is
''' refilled for each job shown.
''' </summary>
Public Class frmCommunityJobs
    ''' <summary>
    ''' Starts with one default element, so if no record is accepted the form still shows one empty
    ''' job and the counter reads "1 of 1".
    ''' </summary>
    Dim myJobs(0) As CommunityJob
    Dim currentJob As Integer = 0

    Private Sub frmCommunityJobs_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        isMyCommunityJobOpen = False

    End Sub
    ''' <summary>
    ''' Its columns are added once by setup_table, which must run before any populate_table call
    ''' fills rows.
    ''' </summary>
    Dim myTable As New DataTable
    Private Sub frmCommunityJobs_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        isMyCommunityJobOpen = True
        Gmap_INIT(myMap)
        'Fetch list of comm jobs
        download_jobs()

        'setup grid
        setup_table()

        'populate first Job
        populate_job(currentJob)
        lblMissionCount.Text = (currentJob + 1).ToString & " of " & myJobs.Count

    End Sub

    Sub setup_table()
        myTable.Columns.Add("Company Name")
        myTable.Columns.Add("Quantity", GetType(Double))
    End Sub

    Sub download_jobs()
        Dim myjoblist As String = ""
        Dim numjobs As Integer = 0
        Dim i As Integer = 0
        Dim temp As Array

        ' The response holds records separated by "<BR>", each with fields separated by ";".
        myjoblist = get_text_from_web(VAURL & "VA/getCommunityJobList.aspx")

        'itirate through list of jobs
        temp = Split(myjoblist, "<BR>")
        For i = 0 To temp.Length - 1

            If temp(i) <> "" Then
                Dim jobstring As Array = temp(i).ToString.Split(";")
                ' Records whose second field (the location) is empty are skipped. Every accepted
                ' record must have at least 12 fields, and each field is converted implicitly to
                ' the type of its structure member.
                If jobstring(1) <> "" Then

                    ' Grows the array by one slot per accepted record, so the first accepted
                    ' record fills the initial default slot at index 0.
                    ReDim Preserve myJobs(numjobs)
                    With myJobs(numjobs)
                        .ID = jobstring(0)
                        .Location = jobstring(1)
                        .Title = jobstring(2)
                        .Desc = jobstring(3)
                        .CommodDesc = jobstring(4)
                        .Commod = jobstring(5)
                        .UnitPrice = jobstring(6)
                        .Quantity = jobstring(7)
                        .QuantityDelivered = jobstring(8)
                        .expiry = jobstring(9)
                        .completed = jobstring(10)
                        ' An empty completion field leaves completedDate at its default Date.
                        If jobstring(11) <> "" Then .completedDate = jobstring(11)

                    End With
                    numjobs = numjobs + 1
                End If
            End If
        Next

    End Sub

    Sub populate_job(ByVal jobIndex)
        Dim myA As Airport
        With myJobs(jobIndex)
            'Draw airport details "Destination, Title Description, quantity delivered(Progress Bar), Expiry date"
            myA = New Airport(.Location)
            lblDest.Text = myA.ICAO & ", " & myA.Name & ", " & myA.City & ", " & myA.Country
            lblPrice.Text = FormatCurrency(.UnitPrice, 2)
            lblEnd.Text = .expiry.ToString
            lblCommod.Text = .CommodDesc

            'progress
            ProgressBarControl1.Properties.Minimum = 0
            ProgressBarControl1.Properties.Maximum = 100
            Dim pct As Double = 0
            ' Gives percent delivered. For example, Quantity 400 and QuantityDelivered 150 give
            ' 100 / 400 * 150 = 37.5. A zero Quantity keeps pct at 0 and avoids dividing by zero.
            If .Quantity <> 0 Then pct = 100 / .Quantity * .QuantityDelivered
            ProgressBarControl1.EditValue = pct

            lblProgressPercentage.Text = "Progress: " & FormatNumber(pct, 1)

            '"Title"
            lblTitle.Text = .Title

            '"Description"
            txtDesc.Text = .Desc


            'Draw city on map
            Gmap_Draw_Airport(.Location, myMap, "Red", "", "", False)
            ' The map is recentred only when the job has a location.
            If .Location <> "" Then
                Dim p As New GMap.NET.PointLatLng(Airport_Get_lat(.Location), Airport_Get_Lon(.Location))
                myMap.Position = p
                myMap.Refresh()
            End If
            populate_table(myJobs(jobIndex).ID)

        End With

    End Sub

    ''' <summary>
    ''' Each call fetches the deliveries for the job id again and rebuilds the grid and chart from
    ''' them.
    ''' </summary>
    Sub populate_table(ByVal myid As Integer)
        ' Clear removes the rows but keeps the columns from setup_table.
        myTable.Clear()
        Dim myjoblist As String = ""
        'itirate through list of deliveries
        myjoblist = get_text_from_web(VAURL & "VA/getCommunityDeliveries.aspx?job=" & myid.ToString)

        Dim temp() As String = Split(myjoblist, "<BR>")
        Dim i = 0
        For i = 0 To temp.Length - 1
            If temp(i) <> "" Then
                Dim deliverystring() As String = Split(temp(i), ";")
                ' Field 7 is the company name and field 3 the quantity, so every non-empty record
                ' needs at least 8 fields.
                If deliverystring(7) <> "" Then
                    Dim Tablerow As DataRow = myTable.NewRow
                    Tablerow("Company Name") = deliverystring(7)
                    Tablerow("Quantity") = CDbl(deliverystring(3))
                    myTable.Rows.Add(Tablerow)

                End If
            End If
        Next
        GridControl1.DataSource = myTable

        ' Removing the old series first stops series from piling up as the user pages through
        ' jobs.
        ChartControl1.Series.Clear()
        Dim mySeries1 As New DevExpress.XtraCharts.Series("Series1", DevExpress.XtraCharts.ViewType.Doughnut3D)
        ChartControl1.Series.Add(mySeries1)
        mySeries1.DataSource = myTable
        mySeries1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Auto
        mySeries1.ArgumentDataMember = "Company Name"
        mySeries1.ValueScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        mySeries1.ValueDataMembers.AddRange(New String() {"Quantity"})

    End Sub

    ''' <summary>
    ''' download_jobs fills these fields by position from each ";"-separated record.
    ''' </summary>
    Structure CommunityJob
        Dim ID As Integer
        Dim Title As String
        Dim Desc As String
        Dim CommodDesc As String
        Dim Commod As Integer
        Dim Location As String
        Dim UnitPrice As Double
        Dim Quantity As Double
        Dim QuantityDelivered As Double
        Dim expiry As Date
        Dim completed As Boolean
        Dim completedDate As Date

    End Structure


    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Next wraps from the last job to the first. With 3 jobs, index 2 goes to 0.
        If currentJob = myJobs.Count - 1 Then
            currentJob = 0
        Else
            currentJob += 1
        End If
        lblMissionCount.Text = (currentJob + 1).ToString & " of " & myJobs.Count
        populate_job(currentJob)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click


        ' Previous wraps from the first job to the last. With 3 jobs, index 0 goes to 2.
        If currentJob = 0 Then
            currentJob = myJobs.Count - 1
        Else
            currentJob -= 1
        End If
        lblMissionCount.Text = (currentJob + 1).ToString & " of " & myJobs.Count
        populate_job(currentJob)

    End Sub


End Class
