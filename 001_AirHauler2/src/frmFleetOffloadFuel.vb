''' <summary>
''' Dialog that lets the player remove fuel from one fleet aircraft, either discarding it or moving
''' it into the fuel storage of the base at the given ICAO. The constructor stores the fleet id and
''' ICAO. Load reads the aircraft's fuel and enables the depot option only when that base is owned
''' and has storage. The slider handler previews the remaining and offloaded amounts in lbs, kg and
''' USG. The button saves the aircraft, and the base as well for depot offloads.
''' </summary>
Public Class frmFleetOffloadFuel

    Dim myFleetId As Integer
    ''' <summary>
    ''' Pounds chosen on the slider; only the slider handler sets it, so it stays 0 if the slider is
    ''' never moved.
    ''' </summary>
    Dim fuelToOffload As Double = 0
    ''' <summary>
    ''' Whole-pound fuel read at load; the preview and the saved amount are both computed from this
    ''' value rather than re-read.
    ''' </summary>
    Dim initialFuel As Double = 0
    Dim initialFuelUSG As Double = 0
    Dim hasDepot As Boolean = False
    Dim myICAO As String = ""
    ''' <summary>
    ''' A value of 1 selects 100LL at 6.0 lbs per gallon; any other value takes the JetA branch at
    ''' 6.7.
    ''' </summary>
    Dim myFuelType = 1

    Private Sub frmFleetOffloadFuel_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'check for base
        If (Module_Base_functions.Base_check_base_owned(myICAO, False)) Then
            Dim theBase As New clsBase(myICAO)
            ' Owning the base is not enough; the depot option needs a positive storage capacity.
            If (theBase.FuelStorage > 0) Then
                hasDepot = True
            End If

        End If

        If (hasDepot) Then
            chkDepot.Enabled = True
        Else
            chkDepot.Enabled = False
        End If

        Dim myFleet As New FleetAircraft(myFleetId)
        myFuelType = myFleet.FuelType
        trackFuel.Properties.Minimum = 0

        ' The slider counts pounds and is floored, so 1234.8 lbs aboard gives a maximum of 1234.
        trackFuel.Properties.Maximum = Math.Floor(myFleet.FuelCurrentLBS)
        lblCurrentFuel.Text = Math.Floor(myFleet.FuelCurrentLBS).ToString & " lbs / " & Math.Floor(myFleet.FuelCurrentUSG).ToString & " USG"

        initialFuel = Math.Floor(myFleet.FuelCurrentLBS)
        initialFuelUSG = Math.Floor(myFleet.FuelCurrentUSG)

    End Sub

    Public Sub New(FleetId As Integer, ICAO As String)

        ' This call is required by the designer.
        InitializeComponent()
        myFleetId = FleetId
        myICAO = ICAO

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub trackFuel_EditValueChanged(sender As Object, e As EventArgs) Handles trackFuel.EditValueChanged

        fuelToOffload = trackFuel.Value

        'get amount of fuel after offload
        Dim tempFuel As Double = fuelToOffload

        ' fuelcon is kilograms per gallon, the pounds per gallon times about 0.4536; offloading
        ' 600 lbs of 100LL shows 100 USG and 272.2 kg.
        Dim fuelcon = 0.0
        If (myFuelType = 1) Then
            tempFuel = tempFuel / 6.0  'lbs/gallon for 100LL
            fuelcon = 2.72155
        Else
            tempFuel = tempFuel / 6.7  'lbs/gallon for JetA
            fuelcon = 3.075356
        End If

        If (tempFuel < 0) Then tempFuel = 0

        Dim posFuel = (initialFuelUSG - tempFuel) * fuelcon
        Dim negFuel = tempFuel * fuelcon

        Dim posFuelLBS As Double = initialFuel - fuelToOffload 'lbs
        If (fuelToOffload <= 0) Then
            negFuel = 0
            tempFuel = 0
        End If
        If (posFuelLBS < 0) Then posFuelLBS = 0
        If (posFuel < 0) Then posFuel = 0

        Dim posUSG = initialFuelUSG - tempFuel
        If (posUSG < 0) Then posUSG = 0

        lblCurrentFuel.Text = FormatNumber(posFuelLBS, 1) & " lbs, " & FormatNumber(posFuel, 1) & " Kg, " & FormatNumber(posUSG, 1) & " USG"

        lblFuelToOffload.Text = FormatNumber(fuelToOffload, 1) & " lbs, " & FormatNumber(negFuel, 1) & " Kg, " & FormatNumber(tempFuel, 1) & " USG"

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        'get the fleet record
        Dim myFleet As New FleetAircraft(myFleetId)

        If (chkDepot.Checked) Then
            'offload into base depot

            'get the depot info
            Dim theBase As New clsBase(myICAO)

            ' The pounds are converted to USG so they can be compared with capacity minus the
            ' stock of the matching fuel type; 670 lbs of JetA needs 100 USG free.
            Dim fuelToStore As Double = Math.Floor(fuelToOffload)

            'convert to USG
            Dim fleet As New FleetAircraft(myFleetId)
            Dim spaceRemaining = 0.0
            If (fleet.FuelType = 1) Then
                fuelToStore = fuelToStore / 6.0  'lbs/gallon for 100LL
                spaceRemaining = theBase.FuelStorage - theBase.Current100LL
            Else
                fuelToStore = fuelToStore / 6.7  'lbs/gallon for JetA
                spaceRemaining = theBase.FuelStorage - theBase.CurrentJetA1
            End If

            ' Nothing is saved when room is short, and the early exit skips DialogResult, so the
            ' dialog stays open.
            If (spaceRemaining >= fuelToStore) Then
                'enough room
                myFleet.setFuelAmount(Math.Floor(initialFuel - fuelToOffload))

                'update the base depot
                If (fleet.FuelType = 1) Then
                    ' Gallons are floored before storing, so 100 lbs of 100LL (16.67 USG) adds 16.
                    theBase.Current100LL += Math.Floor(fuelToStore)
                    theBase.Save()
                Else
                    theBase.CurrentJetA1 += Math.Floor(fuelToStore)
                    theBase.Save()
                End If

                ' The aircraft is saved only after the base is saved.
                myFleet.setFuelAmount(Math.Floor(initialFuel - fuelToOffload))
                myFleet.Save()

                ' Refreshes the open bases screen so it shows the new depot level.
                If (isMyBasesOpen) Then
                    myBases.populate_base_Details()
                End If

                Helper_functions_fn.MessageBox("Fuel offloaded into Base storage!", "Fuel offload complete", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Else
                'no room = cannot offload
                Helper_functions_fn.MessageBox("There is not enough fuel storage remaining at this Base!  (Only " & spaceRemaining.ToString & " USG available)", "Not enough fuel storage capacity!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

        Else
            'off load and dispose

            myFleet.setFuelAmount(Math.Floor(initialFuel - fuelToOffload))
            myFleet.Save()
            Helper_functions_fn.MessageBox("Fuel offloaded!", "Fuel offload complete", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

        End If

        ' Setting DialogResult closes the modal dialog with OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub radioRecycle_CheckedChanged(sender As Object, e As EventArgs) Handles chkDepot.CheckedChanged

    End Sub

    Private Sub lblCurrentFuel_Click(sender As Object, e As EventArgs) Handles lblCurrentFuel.Click

    End Sub
End Class
