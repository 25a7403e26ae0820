' Sells fuel from a base's depot stock at the airport's current per-gallon price. populate_numbers
' reloads the base stock and airport price for the chosen fuel type, sets the track bar range and
' caches the price in myPrice. The track bar handler then prices the chosen quantity from that
' cached value. The button asks for confirmation and calls do_sell_fuel, which deducts the stock,
' saves the base, adds the cash and records a finance entry.
Imports DevExpress.XtraEditors

Public Class frmSellFuelForDepot

    ''' <summary>
    ''' Identifies both the base and the airport, which are reloaded on each call; set once by the
    ''' constructor.
    ''' </summary>
    Private myICAO As String = ""
    ''' <summary>
    ''' Set only by populate_numbers; it is reused by the slider, the confirmation message and the
    ''' sale total.
    ''' </summary>
    Private myPrice As Double
    Private myTotal As Double
    Private myQuantity As Double
    ''' <summary>
    ''' 1 means 100LL and 2 means Jet A1.
    ''' </summary>
    Private myType As Integer = 1

    Public Sub New(ByVal ICAO)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myICAO = ICAO
    End Sub

    Private Sub frmSellFuelForDepot_Load(sender As Object, e As EventArgs) Handles Me.Load
        populate_numbers()
    End Sub

    Sub populate_numbers()
        Dim [myBase] As New clsBase(myICAO)
        Dim myAP As New Airport(myICAO)

        ' Both check handlers come here, and any state other than chk100LL checked selects Jet A1.
        If chk100LL.Checked = True Then myType = 1 Else myType = 2
        Dim myStock As Double = 0
        If myType = 1 Then myStock = [myBase].Current100LL Else myStock = [myBase].CurrentJetA1
        TrackBarControl1.Properties.Minimum = 0
        ' Only whole gallons can be chosen, so a stock of 152.7 USG gives a maximum of 152.
        TrackBarControl1.Properties.Maximum = Math.Floor(myStock)
        ' Switching fuel type resets the chosen quantity to zero.
        TrackBarControl1.EditValue = 0

        lblStock.Text = FormatNumber(myStock, 1) & " USG"

        Dim myPrice100 As Double = myAP.USG_100LL
        Dim myPriceJetA As Double = myAP.USG_JetA

        lblAmount.Text = CInt(TrackBarControl1.EditValue)
        If myType = 1 Then
            lblCost.Text = FormatCurrency(CInt(TrackBarControl1.EditValue) * myPrice100)
            myPrice = myPrice100
        Else
            lblCost.Text = FormatCurrency(CInt(TrackBarControl1.EditValue) * myPriceJetA)
            myPrice = myPriceJetA
        End If
    End Sub

    Private Sub TrackBarControl1_EditValueChanged(sender As Object, e As EventArgs) Handles TrackBarControl1.EditValueChanged
        lblAmount.Text = CInt(TrackBarControl1.EditValue)
        ' For example, 40 USG at 5.25 per gallon shows $210.00.
        lblCost.Text = FormatCurrency(CInt(TrackBarControl1.EditValue) * myPrice)
        myQuantity = CInt(TrackBarControl1.EditValue)
    End Sub

    Private Sub chk100LL_CheckedChanged(sender As Object, e As EventArgs) Handles chk100LL.CheckedChanged
        populate_numbers()
    End Sub

    Private Sub chkJetA_CheckedChanged(sender As Object, e As EventArgs) Handles chkJetA.CheckedChanged
        populate_numbers()
    End Sub

    Public Function do_sell_fuel() As Boolean
        Dim myAirport As New Airport(myICAO)

        Dim [myBase] As New clsBase(myICAO)
        Dim myFuelType As String = "100LL"
        Dim myFuelQuantity As Double = CInt(TrackBarControl1.EditValue)

        If myType = 1 Then
            [myBase].Current100LL = [myBase].Current100LL - CInt(TrackBarControl1.EditValue)
            ' Stock is clamped so it never goes negative.
            If [myBase].Current100LL < 0 Then [myBase].Current100LL = 0
        ElseIf myType = 2 Then
            myFuelType = "JetA"
            [myBase].CurrentJetA1 = [myBase].CurrentJetA1 - CInt(TrackBarControl1.EditValue)
            If [myBase].CurrentJetA1 < 0 Then [myBase].CurrentJetA1 = 0
        End If
        [myBase].Save()
        ' The total uses the price cached when the fuel type was last selected, not a fresh
        ' airport price.
        Dim myTotal As Double = myPrice * myFuelQuantity

        Company_Add_Cash(myTotal)
        finance_add_entry(myTotal, 2, "Sell " & myFuelQuantity.ToString & " USG of " & myFuelType & " from depot at " & myICAO, Now, 0, False, 1)

        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' A zero quantity does nothing and leaves the dialog open.
        If TrackBarControl1.EditValue = 0 Then Exit Sub
        If MessageBox("Sell " & CInt(TrackBarControl1.EditValue) & " USG of fuel for " & FormatCurrency((CInt(TrackBarControl1.EditValue) * myPrice)) & "?", "Sell Fuel?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            do_sell_fuel()
            ' Returning OK tells the caller that the sale went through.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
