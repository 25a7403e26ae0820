''' <summary>
''' Lets the player buy 100LL or Jet A fuel into the depot at the airport code given to the
''' constructor. On load, populate_numbers reads the base's free storage and the airport's
''' per-gallon prices, caps the track bar at the free gallons and caches the prices. update_nums
''' recalculates quantity, weight and cost whenever the track bar or fuel type changes. The purchase
''' button checks the company can pay, records a negative finance entry, deducts cash, adds the
''' gallons to the matching stock and saves the base.
''' </summary>
Public Class frmBuyFuelForDepot
    Dim myICAO As String = ""
    Dim myAvailableUSG As Double = 0
    ''' <summary>
    ''' 1 selects 100LL and 2 selects Jet A; this choice picks the weight factor, price and finance
    ''' label.
    ''' </summary>
    Dim myType As Integer = 1
    Dim my100LLCost As Double = 0.0
    Dim myJetACost As Double = 0.0
    Sub New(icao As Object)
        MyBase.New

        InitializeComponent()
        myICAO = CStr(icao)

    End Sub

    Private Sub frmBuyFuelForDepot_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load


        populate_numbers()

    End Sub

    Sub populate_numbers()
        Dim theBase As clsBase = New clsBase(myICAO)

        Dim myAirport As Airport = New Airport(Me.myICAO)

        ' Free space is storage less both stocks, e.g. 1000 - 300 - 200 = 500 USG, which also
        ' becomes the track bar maximum.
        myAvailableUSG = (theBase.FuelStorage - theBase.Current100LL - theBase.CurrentJetA1)

        'Quantity is..
        Dim myLbs As Double = 0
        If myType = 1 Then
            ' Weight uses 6 lbs per gallon for 100LL and 6.7 for Jet A, so 500 USG of Jet A shows
            ' as 3350 lbs.
            myLbs = (myAvailableUSG * 6)
        Else
            myLbs = (myAvailableUSG * 6.7)
        End If
        lblAvailCapacity.Text = FormatNumber(myAvailableUSG, 1) & " USG, " & FormatNumber(myLbs, 1) & " Lbs"

        Me.TrackBarControl1.Properties.Minimum = 0
        Me.TrackBarControl1.Properties.Maximum = CInt(myAvailableUSG)

        ' update_nums and the purchase read these cached prices, so populate_numbers must run
        ' first.
        my100LLCost = myAirport.USG_100LL
        myJetACost = myAirport.USG_JetA
        Me.lblAmount.Text = CStr(CInt(Me.TrackBarControl1.EditValue))


        If myType = 1 Then
            'lbs
            Me.lblCost.Text = CStr(CInt(Me.TrackBarControl1.EditValue) * my100LLCost)
        Else
            Me.lblCost.Text = CStr(CInt(Me.TrackBarControl1.EditValue) * myJetACost)
        End If

    End Sub

    Private Sub chkJetA_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkJetA.CheckedChanged

        If chkJetA.Checked Then
            myType = 2
        Else
            myType = 1
        End If
        ' Switching fuel type recalculates weight and cost for the current slider amount.
        update_nums()

    End Sub

    Private Sub TrackBarControl1_EditValueChanged(sender As Object, e As System.EventArgs) Handles TrackBarControl1.EditValueChanged
        update_nums()
    End Sub

    Sub update_nums()

        Dim myUSG As Double = CDbl(Me.TrackBarControl1.EditValue)

        'Quantity is..
        Dim myLbs As Double = 0
        If myType = 1 Then
            myLbs = (myUSG * 6)
        Else
            myLbs = (myUSG * 6.7)
        End If

        lblAmount.Text = FormatNumber(myUSG, 1) & " USG, " & FormatNumber(myLbs, 1) & " lbs"


        Dim cJetA100LL As Double = 0
        If myType = 1 Then
            cJetA100LL = (myUSG * my100LLCost)
        Else
            cJetA100LL = (myUSG * myJetACost)
        End If

        lblCost.Text = FormatCurrency(cJetA100LL, 2)

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As System.EventArgs) Handles SimpleButton1.Click

        Dim qty As Object = Me.TrackBarControl1.EditValue

        ' A zero quantity closes the dialog as OK without charging or changing the base.
        If qty = 0 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Exit Sub
        End If


        Dim myTotalCost As Double = 0
        Dim myFuelType As String = "100LL"
        If myType = 1 Then
            myTotalCost = CDbl(qty * my100LLCost)
        Else
            myTotalCost = CDbl(qty * myJetACost)
            myFuelType = "JetA"
        End If

        'Ok, see if we have enough money
        If Not Company_Can_Afford(myTotalCost) Then

            'Nope!
            Helper_functions_fn.MessageBox("You cannot afford to buy this amount of fuel!", "Not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' None keeps the modal dialog open so a smaller amount can be chosen.
            Me.DialogResult = Windows.Forms.DialogResult.None

        Else

            'Ok, yes we can..
            finance_add_entry(myTotalCost * -1, 2, "Fuel: " & myFuelType & " for Depot at " & myICAO & ", " & FormatNumber(qty, 0) & " USG", Now, 0, False, 1)

            'Deduct the cash
            Company_Deduct_Cash(myTotalCost)

            ' A new base instance receives the added gallons, and Save persists the new stock
            ' level.
            Dim theBase As clsBase = New clsBase(myICAO)

            If myType = 1 Then
                theBase.Current100LL = CDbl(theBase.Current100LL + qty)
            Else
                theBase.CurrentJetA1 = CDbl(theBase.CurrentJetA1 + qty)
            End If

            theBase.Save()

            Fn_play_Sound("cashregister")
            Helper_functions_fn.MessageBox("Fuel Purchased!", "Fuel Purchase Complete!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.DialogResult = Windows.Forms.DialogResult.OK

        End If

    End Sub
End Class
