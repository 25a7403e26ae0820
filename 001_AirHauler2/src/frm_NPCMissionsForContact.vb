' Shows one NPC contact's name, reputation and location above a grid of only that contact's
' missions, and lets the player accept or fly the selected mission. The constructor stores the NPC
' id; Load then reads it to fill the header and to filter and load the grid. Each change of
' focused row rebuilds the details pane: description with airport info, fee, a colour-coded expiry
' countdown and the button states. Accept reloads the grid afterward, while Fly accepts and then
' starts the flight.
Imports System.Math
Imports DevExpress.XtraEditors
Imports System.Drawing.Printing
Imports System.Data.SQLite
Imports System.Windows.Forms.MessageBox

Public Class frm_NPCMissionsForContact
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Set by the constructor before Load runs; both the header and the grid filter read it.
    ''' </summary>
    Dim myNPCId As Integer = 0
    Dim ExpiryDate As DateTime
    Dim ExpiryId As Integer = 0
    Dim ExpiryDateMission As DateTime
    Dim ExpiryIdMission As Integer = 0

    Private Sub frm_NPCMissionsForContact_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The NPC is built from the stored id; reputation is shown with no decimals and the
        ' airport by its long name.
        Dim myNPC As New NPC(myNPCId)
        lblContactName.Text = myNPC.Name
        lblRep.Text = FormatNumber(myNPC.Rep.ToString, 0)
        lblLocation.Text = Airport_Get_Long_Name(myNPC.ICAO)
        myNPC = Nothing
        Try
            If populate_missions() Then
            End If
        Catch ex As Exception

        End Try
    End Sub
    Function populate_missions() As Boolean
        Try
            ' The filter restricts the bound rows to this contact, so the later Fill can load
            ' every mission while the grid shows only these.
            MissionBindingSource.Filter = "MissionNPC = " & myNPCId.ToString
            'populate the mission data
            MissionTableAdapter.Connection.ConnectionString = myPlayerConnectionString
            ' Fill reloads the Mission table from the player database, so calling it again after
            ' an accept refreshes the grid. On any exception the message is shown and False is
            ' returned.
            MissionTableAdapter.Fill(PlayerDataSet.Mission)
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
            Return False
        End Try
        Return True
    End Function
    Sub New(NPCId As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Must be assigned here, because Load fires only once the form is shown and reads this
        ' value.
        myNPCId = NPCId
        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' With no focused row the cell value is Nothing, which converts to 0, so the details pane
        ' is cleared.
        populate_mission_details(GridView1.GetFocusedRowCellValue("MissionId"))
    End Sub
    Sub populate_mission_details(myid As Integer)
        ' Zero means no mission is selected; blank the details and leave before a Mission is loaded for it.
        If myid = 0 Then
            'blank
            txtMissionDesc.Text = ""
            lblMissionExpiry.Text = "00:00:00"
            lblMissionFee.Text = "0,000.00"
            btnFlyMission.Enabled = False
            btnAcceptMission.Enabled = False
            Exit Sub
        End If
        'load all the end details
        Dim myMission As New Mission(myid)
        Dim jobdescription As String = ""

        Dim StartICAO As String
        Dim EndICAO As String
        StartICAO = myMission.StartICAO
        EndICAO = myMission.EndICAO
        jobdescription = myMission.Description

        Dim DepartureAirport As New Airport(StartICAO)
        Dim arrivalAirport As New Airport(EndICAO)

        ' The text is built as the mission description, a blank line, a departure header with that
        ' airport's info, another blank line, then the arrival header and info.
        jobdescription = jobdescription & vbNewLine & vbNewLine
        jobdescription = jobdescription & "Departure Information: " & vbNewLine
        jobdescription = jobdescription & DepartureAirport.GetInfo(False, False)
        jobdescription = jobdescription & vbNewLine & vbNewLine
        jobdescription = jobdescription & "Arrival Information: " & vbNewLine
        jobdescription = jobdescription & arrivalAirport.GetInfo(False, False)

        txtMissionDesc.Text = jobdescription
        lblMissionFee.Text = FormatCurrency(myMission.Fee, 2)
        ' Records the selected mission's expiry and id in form fields alongside the label update.
        ExpiryDateMission = myMission.Expiry
        ExpiryIdMission = myid
        update_mission_expiry_value(ExpiryDateMission)
        ' Types 1 to 5 and 7 can be accepted or flown. Type 6 turns off both buttons.
        Select Case myMission.Type
            Case 1
                btnFlyMission.Enabled = True
                btnAcceptMission.Enabled = True
            Case 2
                btnFlyMission.Enabled = True
                btnAcceptMission.Enabled = True
            Case 3
                btnFlyMission.Enabled = True
                btnAcceptMission.Enabled = True
            Case 4
                btnFlyMission.Enabled = True
                btnAcceptMission.Enabled = True
            Case 5, 7
                btnFlyMission.Enabled = True
                btnAcceptMission.Enabled = True
            Case 6
                btnFlyMission.Enabled = False
                btnAcceptMission.Enabled = False
                Dim myamount As Double
                myamount = commod_Get_owned_stock_at_airport(myMission.Commodity, myMission.EndICAO, True, 0)
        End Select

    End Sub

    Sub update_mission_expiry_value(myDate As Date)

        ' Whole minutes from now until expiry, split below into days, hours and minutes; for
        ' example 1570 minutes gives floor(1570/1440)=1 day, floor(130/60)=2 hours and 10 minutes,
        ' shown as "1d 2h 10m".
        Dim DateDifferenceMinutes As Long = DateDiff(DateInterval.Minute, Now, myDate)

        'use minutes for the calculation

        Dim TimeMins As Object
        Dim TimeDays, TimeHours As Object

        'get the number of days
        TimeDays = Math.Floor(DateDifferenceMinutes / 1440)
        TimeHours = Math.Floor((DateDifferenceMinutes - (TimeDays * 1440)) / 60)
        TimeMins = Math.Floor(DateDifferenceMinutes - (TimeDays * 1440) - (TimeHours * 60))

        lblMissionExpiry.Text = TimeDays.ToString & "d " & TimeHours.ToString & "h " & TimeMins.ToString & "m"
        ' 720 minutes is twelve hours; less time left than that turns the label red, otherwise
        ' green.
        If DateDifferenceMinutes < 720 Then
            lblMissionExpiry.ForeColor = Color.Red
        Else
            lblMissionExpiry.ForeColor = Color.Green
        End If

    End Sub

    Private Sub btnAcceptMission_Click(sender As Object, e As EventArgs) Handles btnAcceptMission.Click
        'accept the mision
        Dim myMissionId As Integer = GridView1.GetFocusedRowCellValue("MissionId")
        Dim myMission As New Mission(myMissionId)
        myMission.Accept()
        myMission = Nothing
        ' Refills the grid so it reflects the accepted mission.
        populate_missions()
    End Sub

    Private Sub btnFlyMission_Click(sender As Object, e As EventArgs) Handles btnFlyMission.Click
        Dim myMissionId As Integer = GridView1.GetFocusedRowCellValue("MissionId")
        Dim myMission As New Mission(myMissionId)
        ' The mission is accepted first, and its ID is then handed to the flight routine; unlike
        ' accept, the grid is not refilled here.
        myMission.Accept()
        Call do_fly_MISSION_now(myMission.ID)

        myMission = Nothing
    End Sub
End Class
