' Lets the user pick an aircraft type to add as a type rating for one pilot, and shows its price
' and training time. The pilot id comes in through the constructor, and populate_combo fills the
' type list. Setting the list's selection fires populate_pricing, which stores the chosen type,
' charge, training days and raw MTOW in the form fields. The OK button reads those fields to check
' funds and rank, then assigns the rating. Toggling the fleet-only checkbox rebuilds the list,
' which refreshes the pricing in turn.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors
Imports System.Collections.Specialized
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid


Public Class frmSDAddTypeRating
  ''' <summary>
  ''' Pilot whose ratings are excluded from the list and who receives the new rating. Set only by
  ''' the constructor.
  ''' </summary>
  Dim myPilotId As Integer = 0
  ''' <summary>
  ''' lastCharge, lastType and TrainingTime are written by populate_pricing and read by the OK
  ''' button.
  ''' </summary>
  Dim lastCharge As Double = 0
  Dim lastType As String = ""
  Dim TrainingTime As Double = 0
  ''' <summary>
  ''' Raw AircraftMaxWeight before unit conversion, compared against the pilot's rank limit on OK.
  ''' </summary>
  Dim myLastMTOW As Double = 0

  Private Sub frmAddTypeRating_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
    populate_combo()
  End Sub

  ''' <summary>
  ''' Builds the choices as candidate types minus the types the pilot already holds, so a pilot
  ''' cannot be offered a rating they have.
  ''' </summary>
  Sub populate_combo()
    Dim myPilotTypes = New StringCollection
    Dim myOptions = New StringCollection

    Me.cboType.Properties.Items.Clear()

    Dim myCon As SQLiteConnection
    myCon = New SQLiteConnection(myPlayerConnectionString)
    myCon.Open()

    Dim myCmd As SQLiteCommand = New SQLiteCommand("SELECT DISTINCT(PilotTypeRatingType) FROM PIlotTypeRating WHERE PilotTypeRatingPilot = @pilotId", myCon)
    myCmd.Parameters.AddWithValue("@pilotId", myPilotId)
    Dim rdr As SQLiteDataReader = myCmd.ExecuteReader

    If rdr.HasRows = True Then
      Do While rdr.Read()
        myPilotTypes.Add(rdr("PilotTypeRatingType"))
      Loop
    End If

    rdr.Close()
    myCon.Close()

    ' Checked means only types present in the player's Fleet table. Otherwise every type in the
    ' static Aircraft table is offered.
    If chkFleetOnly.Checked Then
      myCon = New SQLiteConnection(myPlayerConnectionString)
      myCon.Open()
      myCmd = New SQLiteCommand("SELECT DISTINCT(FleetFlightSimType) FROM Fleet ORDER BY FleetFlightSimType ASC", myCon)
      rdr = myCmd.ExecuteReader
      If rdr.HasRows = True Then
        Do While rdr.Read()
          Dim myKnown As Boolean = False
          For Each str As String In myPilotTypes
            If rdr("FleetFlightSimType") = str Then
              myKnown = True
              Exit For
            End If
          Next

          If myKnown = False Then
            myOptions.Add(rdr("FleetFlightSimType"))
          End If
        Loop
      End If
      rdr.Close()
      myCon.Close()
    Else
      myCon = New SQLiteConnection(myStaticConnectionString)
      myCon.Open()
      myCmd = New SQLiteCommand("SELECT DISTINCT(AircraftType) FROM Aircraft ORDER BY AircraftType ASC", myCon)
      rdr = myCmd.ExecuteReader
      If rdr.HasRows = True Then
        Do While rdr.Read()
          Dim myKnown As Boolean = False
          For Each str As String In myPilotTypes
            If rdr("AircraftType") = str Then
              myKnown = True
              Exit For
            End If
          Next

          If myKnown = False Then
            myOptions.Add(rdr("AircraftType"))
          End If
        Loop
      End If
      rdr.Close()
      myCon.Close()
    End If
    For Each str As String In myOptions
      Me.cboType.Properties.Items.Add(str)
    Next

    ' Selecting the first entry raises SelectedIndexChanged, so pricing and the stored fields are
    ' recalculated for it.
    Me.cboType.SelectedIndex = 0

  End Sub

  Public Sub New(ByVal PilotId As Integer)


    ' This call is required by the designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.
    myPilotId = PilotId
  End Sub

  Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton1.Click
    ' No type has been priced, so the dialog closes as OK without charging or assigning anything.
    If lastType = "" Then
      Me.DialogResult = DialogResult.OK
      Return
    End If
    'Is this overdrawing?
    If Not Company_Can_Afford(lastCharge) Then
      XtraMessageBox.Show("You cannot afford this type rating!", "Can't Afford!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
      Return
    End If
    ' The rank check runs only for ids above 1. It blocks the rating when the aircraft's raw MTOW
    ' exceeds what the pilot's rank permits.
    If myPilotId > 1 Then
      Dim myP As Pilot = New Pilot(myPilotId)
      If (myLastMTOW > myP.Get_MTOW_for_Rank()) Then
        MessageBox("This pilot has too low a rank to be Type Rated in this aircraft!  Level them up first!", "Rank to low!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Return
      End If
    End If
    Pilot_assign_type_rating(myPilotId, lastType, lastCharge, TrainingTime, 0)

    Me.DialogResult = DialogResult.OK
  End Sub


  Private Sub cboType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboType.SelectedIndexChanged
    populate_pricing()
  End Sub


  ''' <summary>
  ''' Price is 283 × tonnes × factor. For MTOW 22000: 22000/2.2/1000 = 10 tonnes, giving 2830 when
  ''' the fleet owns the type, or 14150 with the ×5 factor when it does not.
  ''' </summary>
  Sub populate_pricing()

    'base price
    Dim base_price As Double = 283
    Dim myMTOW As Double = 10000
    Dim TrainingTimeFactor As Double = 1

    Dim myThroughput As Double = 0

    Dim myCon As SQLiteConnection

    Dim myOwn As Boolean = False

    myCon = New SQLiteConnection(myStaticConnectionString)   'get the MTOW of this model
    myCon.Open()

    Dim myCon2 As SQLiteConnection

    myCon2 = New SQLiteConnection(myPlayerConnectionString)   'find out if the user has an aircraft of this type. (affects training times)
    myCon2.Open()

    Dim cmd = New SQLiteCommand("SELECT FleetId FROM Fleet WHERE FleetFlightSimType = @myType", myCon2)
    cmd.Parameters.AddWithValue("@myType", cboType.Text)
    Dim rdr = cmd.ExecuteReader

    ' Only the first matching fleet row is read. Any positive FleetId there counts as owning the
    ' type.
    If rdr.HasRows Then
      rdr.Read()
      If rdr("FleetId") > 0 Then
        myOwn = True
      End If
    End If

    rdr.Close()
    myCon2.Close()

    If myOwn = False Then
      lblFleetWarn.Visible = True
    Else
      lblFleetWarn.Visible = False
    End If

    ' Not owning the type multiplies both the price and the training time by 5.
    If myOwn = False Then
      TrainingTimeFactor = 5
    End If

    cmd = New SQLiteCommand("SELECT AircraftMaxWeight FROM Aircraft WHERE AircraftType = @myType", myCon)
    cmd.Parameters.AddWithValue("@myType", cboType.Text)
    Dim oOI = cmd.ExecuteScalar

    myMTOW = 0

    ' A type with no weight row or a NULL weight prices at 0 and trains at the 0.5-day minimum.
    If Not IsDBNull(oOI) Then
      myMTOW = oOI
    End If
    myLastMTOW = myMTOW

    Dim myTrainingTime As Double = myMTOW

    myMTOW = myMTOW / 2.2 / 1000

    'Calculate the charge for the necessary % of a larger aircraft License to fly this aircraft
    Dim nPrice As Double = 0
    nPrice = base_price * myMTOW * TrainingTimeFactor

    lblCost.Text = FormatCurrency(nPrice, 2)

    lastType = cboType.Text
    lastCharge = nPrice

    'Calculate the default training time for this aircraft type
    myThroughput = 0
    ' Base days are the weight divided by 45000, rounded to 2 places, then multiplied by AIFactor
    ' and by a weight-band multiplier. For 22000 that is 0.49 × AIFactor. Bands below 50000 use
    ' ×1, 50000–100000 use ×0.8, 100000–300000 use ×0.4, and 300000 and above use ×0.3.
    If myTrainingTime < 10000 Then
      TrainingTime = Math.Round(myTrainingTime / 45000, 2) * AIFactor
    ElseIf myTrainingTime >= 10000 And myTrainingTime < 50000 Then
      TrainingTime = Math.Round(myTrainingTime / 45000, 2) * AIFactor  'days
    ElseIf myTrainingTime >= 50000 And myTrainingTime < 100000 Then
      TrainingTime = Math.Round(myTrainingTime / 45000, 2) * AIFactor * 0.8  'days
    ElseIf myTrainingTime >= 100000 And myTrainingTime < 300000 Then
      TrainingTime = Math.Round(myTrainingTime / 45000, 2) * AIFactor * 0.4  'days
    ElseIf myTrainingTime >= 300000 And myTrainingTime < 600000 Then
      TrainingTime = Math.Round(myTrainingTime / 45000, 2) * AIFactor * 0.3  'days
    Else
      TrainingTime = Math.Round(myTrainingTime / 45000, 2) * AIFactor * 0.3  'days
    End If

    ' Ownership is applied after the banding, then the result is rounded to one decimal and
    ' floored at 0.5 days.
    TrainingTime = TrainingTime * TrainingTimeFactor
    TrainingTime = Math.Round(TrainingTime, 1)
    Dim myDesc = "day"
    If TrainingTime < 0.5 Then
      TrainingTime = 0.5
    End If

    ' Exactly 1.0 and the 0.5 minimum both display the singular "day".
    If TrainingTime > 1 Then
      myDesc = "days"
    End If

    lblTrainingTime.Text = FormatNumber(TrainingTime, 1) & " " & myDesc & ": (" & DateAdd(DateInterval.Day, TrainingTime, Now).ToString & ")"

    myCon.Close()
  End Sub

  Private Sub chkFleetOnly_CheckedChanged(sender As Object, e As EventArgs) Handles chkFleetOnly.CheckedChanged
    ' Clears the list before rebuilding, because the fleet-only setting changes which source table
    ' supplies the types.
    cboType.Properties.Items.Clear()
    populate_combo()
  End Sub
End Class
