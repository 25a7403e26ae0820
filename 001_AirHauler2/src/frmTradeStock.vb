' A trade dialog for one stock symbol that lets the player buy or sell shares, either by share
' count (CalcEdit1) or by cash amount (CalcEdit2). The constructor stores symbol, exchange and
' country, and Load uses them to fetch the current quote and the player's existing StockRecord.
' Each change to an input or mode checkbox calls recalc_cost to preview the price, which includes
' a 2% fee capped at 5000. The button handler repeats the same arithmetic, and on confirmation it
' saves the StockRecord, moves personal cash, writes a ledger entry and refreshes the personal
' form if it is open, then sets DialogResult to OK.
Imports DevExpress.XtraEditors

Public Class frmTradeStock
    Private mySymbol As String = ""
    Private myExchange As String = ""
    Private myCountry As String = ""
    ''' <summary>
    ''' Share count held when the form loaded; CalcEdit1_EditValueChanged uses it to cap sell
    ''' quantities, and nothing here refreshes it after a trade.
    ''' </summary>
    Private holding As Double
    ''' <summary>
    ''' Replaced by populate_stock_details on Load; every price calculation reads its Price, so Load
    ''' must run before any button or edit handler.
    ''' </summary>
    Dim myStock As New stockEntryTemplate
    Private Sub frmTradeStock_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.populate_stock_details()

    End Sub
    ''' <summary>
    ''' Pulls the live quote for the stored symbol and exchange, then stamps the constructor's
    ''' exchange and country onto it so later StockRecord saves carry them. Held value is position
    ''' times quote price, e.g. 10 shares at 25 shows 250.
    ''' </summary>
    Sub populate_stock_details()
        myStock = stock_get_price_for_symbol(mySymbol, myExchange)
        myStock.Exchange = myExchange
        myStock.Country = myCountry
        LabelControl9.Text = myStock.Name
        LabelControl1.Text = "Price: " + myStock.Price.ToString

        Dim myRecord As New StockRecord(mySymbol)
        LabelControl3.Text = "Currently Held: " & myRecord.Position & "   Value: " & FormatCurrency(myRecord.Position * myStock.Price)
        holding = myRecord.Position
    End Sub
    ''' <summary>
    ''' Only stores the identifiers; no lookup happens until Load, so the fields must be set before
    ''' the form is shown.
    ''' </summary>
    Sub New(symbol As String, exchange As String, country As String)
        InitializeComponent()
        mySymbol = symbol
        myExchange = exchange
        myCountry = country

    End Sub

    ''' <summary>
    ''' Dispatches on buy/sell and shares/amount mode; each of the four branches confirms with the
    ''' user before changing any state. Nothing is saved or paid if the user answers No.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If chkBuy.Checked = True Then
            If chkShares.Checked = True Then
                Dim numShares As Double = Convert.ToDouble(CalcEdit1.Value)
                ' Fee is 2% of the share cost, capped at 5000, which starts once cost exceeds
                ' 250000. Example: 100 shares at 50 gives cost 5000, fee 100, total 5100.
                Dim cost As Double = Convert.ToSingle(CalcEdit1.Value) * myStock.Price
                Dim fee As Double = cost * 0.02
                If fee > 5000 Then
                    fee = 5000.0
                End If
                Dim totalCost As Double = cost + fee
                Dim result As DialogResult = XtraMessageBox.Show("Buy " & numShares.ToString & " shares for " & FormatCurrency(totalCost, 2) & "?", "Buy Shares", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = DialogResult.Yes Then
                    ' The empty true branch just falls through to the purchase; only the shortfall
                    ' case returns early, after a warning.
                    If Player_Can_Afford(totalCost, False) Then

                    Else
                        MessageBox("You do not have enough cash in your Personal Account to buy these Shares!", "Not enough Personal Cash", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If

                    ' Built from the symbol, the record arrives with any existing Position and
                    ' Captial, which are added to here rather than overwritten. Captial
                    ' accumulates the total paid, fee included.
                    Dim myStockRecord As StockRecord = New StockRecord(myStock.Symbol)
                    myStockRecord.Symbol = myStock.Symbol
                    myStockRecord.Company = myStock.Name
                    myStockRecord.Exchange = myStock.Exchange
                    myStockRecord.Country = myStock.Country
                    myStockRecord.Position = myStockRecord.Position + numShares
                    myStockRecord.Captial = myStockRecord.Captial + totalCost
                    myStockRecord.Price = myStock.Price
                    myStockRecord.Value = myStockRecord.Position * myStockRecord.Price
                    myStockRecord.Timestamp = Now()
                    myStockRecord.Save()
                    ' Cash is deducted and the negative ledger entry written only after the record
                    ' is saved, so the holding and the payment are recorded in that order.
                    player_deduct_cash(totalCost)
                    Personal_finance_add_entry(totalCost * -1, 6, "Purchase Shares: " & myStock.Name & ", " & numShares & " @ " & FormatCurrency(myStock.Price), Now(), 1, 0.0)
                    XtraMessageBox.Show("Transaction Completed!", "Shares Purchased", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' The personal form's ledger and cash views are refreshed only when it is
                    ' open; otherwise they pick up the change on their own next load.
                    If isMyPersonalOpen Then myPersonalFrm.populate_ledger() : myPersonalFrm.populate_cash()
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                End If
            Else
                ' Buy by amount: with fees included, the fee is taken off the budget first so
                ' shares plus fee fit inside it. Shares are floored to whole units and the fee is
                ' added back. Example: 1020 at price 10 with fees gives 999.6, so 99 shares and a
                ' cost of 990 × 1.02 = 1009.80; without fees it is 102 shares for 1040.40.
                Dim totalCost As Double = Convert.ToDouble(CalcEdit2.Value)
                If chkIncFees.Checked = True Then
                    If ((totalCost * 0.02) > 5000) Then
                        totalCost = totalCost - 5000
                    Else
                        totalCost = totalCost - (totalCost * 0.02)
                    End If

                End If
                Dim numShares As Double = Math.Floor(totalCost / myStock.Price)
                Dim Cost As Double = 0
                Cost = numShares * myStock.Price
                If ((Cost * 0.02) > 5000) Then
                    Cost = Cost + 5000
                Else
                    Cost = Cost * 1.02
                End If
                Dim result As DialogResult = XtraMessageBox.Show("Buy " & numShares.ToString & " shares for " & FormatCurrency(Cost, 2) & "?", "Buy Shares", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = DialogResult.Yes Then
                    ' In this branch an unaffordable cost returns with no message.
                    If Player_Can_Afford(Cost, False) Then
                    Else
                        Exit Sub
                    End If
                    Dim myStockRecord As StockRecord = New StockRecord(myStock.Symbol)
                    myStockRecord.Symbol = myStock.Symbol
                    myStockRecord.Company = myStock.Name
                    myStockRecord.Exchange = myStock.Exchange
                    myStockRecord.Country = myStock.Country
                    myStockRecord.Position = myStockRecord.Position + numShares
                    myStockRecord.Captial = myStockRecord.Captial + Cost
                    myStockRecord.Price = myStock.Price
                    myStockRecord.Value = myStockRecord.Position * myStockRecord.Price
                    myStockRecord.Timestamp = Now()
                    myStockRecord.Save()
                    player_deduct_cash(Cost)
                    Personal_finance_add_entry(Cost * -1, 6, "Purchase Shares: " & myStock.Name & ", " & numShares & " @ " & FormatCurrency(myStock.Price), Now(), 1, 0.0)
                    XtraMessageBox.Show("Transaction Completed!", "Shares Purchased", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    If isMyPersonalOpen Then myPersonalFrm.populate_ledger() : myPersonalFrm.populate_cash()
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                End If

            End If
        ElseIf chkSell.Checked = True Then
            ' Sell by shares: the quantity is clamped to the stored position, and proceeds are
            ' value minus the capped fee. Example: 200 shares at 30 gives 6000 − 120 = 5880.
            If chkShares.Checked = True Then
                Dim numShares As Double = Convert.ToDouble(CalcEdit1.Value)
                Dim myStockRecord As StockRecord = New StockRecord(myStock.Symbol)
                If numShares > myStockRecord.Position Then
                    numShares = myStockRecord.Position
                End If
                Dim cost As Double = numShares * myStock.Price
                If cost * 0.02 > 5000 Then
                    cost = cost - 5000
                Else
                    cost = cost - (cost * 0.02)
                End If

                Dim result As DialogResult = XtraMessageBox.Show("Sell " & numShares.ToString & " shares for " & FormatCurrency(cost, 2) & "?", "Sell Shares", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = DialogResult.Yes Then
                    ' The record loaded above is reused, so Position is reduced from the stored
                    ' amount. Captial is left unchanged on a sale.
                    myStockRecord.Symbol = myStock.Symbol
                    myStockRecord.Company = myStock.Name
                    myStockRecord.Exchange = myStock.Exchange
                    myStockRecord.Country = myStock.Country
                    myStockRecord.Position = myStockRecord.Position - numShares

                    myStockRecord.Price = myStock.Price
                    myStockRecord.Value = myStockRecord.Position * myStockRecord.Price
                    myStockRecord.Timestamp = Now()
                    myStockRecord.Save()
                    ' The reduced record is saved first and then removed once the position reaches
                    ' zero or below.
                    If myStockRecord.Position <= 0.0 Then
                        myStockRecord.Delete()
                    End If
                    player_add_cash(cost)
                    Personal_finance_add_entry(cost, 6, "Sell Shares: " & myStock.Name & ", " & numShares & " @ " & FormatCurrency(myStock.Price), Now(), 1, 0.0)
                    XtraMessageBox.Show("Transaction Completed!", "Shares Purchased", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    If isMyPersonalOpen Then myPersonalFrm.populate_ledger() : myPersonalFrm.populate_cash()
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK

                End If
            Else
                ' Sell by amount: modCost is the requested amount less the fee when fees are
                ' included. Whole shares are derived from it and clamped to the position, then the
                ' proceeds are recomputed from those shares. Example: 1000 with fees at price 9
                ' gives 980, so 108 shares, 972, and proceeds 952.56.
                Dim Cost As Double = Convert.ToDouble(CalcEdit2.Value)
                Dim numShares As Double
                Dim modCost As Double = Cost
                If chkIncFees.Checked = True Then
                    If Cost * 0.02 > 5000 Then
                        modCost = Cost - 5000
                    Else
                        modCost = Cost - (Cost * 0.02)

                    End If
                End If
                numShares = Math.Floor(modCost / myStock.Price)
                Dim myStockRecord As StockRecord = New StockRecord(myStock.Symbol)
                If numShares > myStockRecord.Position Then
                    numShares = myStockRecord.Position
                End If
                Cost = numShares * myStock.Price
                If Cost * 0.02 > 5000 Then
                    Cost = Cost - 5000
                Else
                    Cost = Cost - (Cost * 0.02)
                End If

                Dim result As DialogResult = XtraMessageBox.Show("Sell " & numShares.ToString & " shares for " & FormatCurrency(Cost, 2) & "?", "Sell Shares", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = DialogResult.Yes Then
                    myStockRecord.Symbol = myStock.Symbol
                    myStockRecord.Company = myStock.Name
                    myStockRecord.Exchange = myStock.Exchange
                    myStockRecord.Country = myStock.Country
                    myStockRecord.Position = myStockRecord.Position - numShares

                    myStockRecord.Price = myStock.Price
                    myStockRecord.Value = myStockRecord.Position * myStockRecord.Price
                    myStockRecord.Timestamp = Now()
                    myStockRecord.Save()
                    ' Here cash and the ledger entry come before the zero-position delete, which
                    ' is the reverse of the sell-by-shares branch; the save still happens first in
                    ' both.
                    player_add_cash(Cost)
                    Personal_finance_add_entry(Cost, 6, "Sell Shares: " & myStock.Name & ", " & numShares & " @ " & FormatCurrency(myStock.Price), Now(), 1, 0.0)
                    If myStockRecord.Position <= 0.0 Then
                        myStockRecord.Delete()
                    End If
                    XtraMessageBox.Show("Transaction Completed!", "Shares Purchased", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    If isMyPersonalOpen Then myPersonalFrm.populate_ledger() : myPersonalFrm.populate_cash()
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' In sell mode the typed share count is pulled back to the holding captured at load before the
    ''' preview is recalculated.
    ''' </summary>
    Private Sub CalcEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEdit1.EditValueChanged

        If chkSell.Checked Then
            If Convert.ToDouble(CalcEdit1.Value) > holding Then
                CalcEdit1.Value = holding
            End If

        End If
        recalc_cost()
    End Sub
    ''' <summary>
    ''' Preview-only copy of the button handler's arithmetic, so the shown price matches what a
    ''' confirmed trade would charge or pay, and the two must be changed together. It writes only to
    ''' LabelControl2 and changes no records or cash.
    ''' </summary>
    Sub recalc_cost()
        If chkBuy.Checked = True Then
            If chkShares.Checked = True Then
                Dim numShares As Double = Convert.ToDouble(CalcEdit1.Value)
                Dim cost As Double = Convert.ToSingle(CalcEdit1.Value) * myStock.Price
                Dim fee As Double = cost * 0.02
                If fee > 5000 Then
                    fee = 5000.0
                End If
                Dim totalCost As Double = cost + fee
                LabelControl2.Text = "Buy Price: " & FormatCurrency(totalCost, 2)
                ' The buy label turns red when the total exceeds player_getCash and green
                ' otherwise. The check does not stop the trade; the button handler checks again
                ' through Player_Can_Afford.
                If totalCost > player_getCash() Then
                    LabelControl2.ForeColor = Color.Red
                Else
                    LabelControl2.ForeColor = Color.Green
                End If
            Else
                Dim totalCost As Double = Convert.ToDouble(CalcEdit2.Value)
                If chkIncFees.Checked = True Then
                    If ((totalCost * 0.02) > 5000) Then
                        totalCost = totalCost - 5000
                    Else
                        totalCost = totalCost - (totalCost * 0.02)
                    End If

                End If
                Dim numShares As Double = Math.Floor(totalCost / myStock.Price)
                Dim Cost As Double = 0
                Cost = numShares * myStock.Price
                If ((Cost * 0.02) > 5000) Then
                    Cost = Cost + 5000
                Else
                    Cost = Cost * 1.02
                End If
                LabelControl2.Text = "Buy Price: " & FormatCurrency(Cost, 2)
                If Cost > player_getCash() Then
                    LabelControl2.ForeColor = Color.Red
                Else
                    LabelControl2.ForeColor = Color.Green
                End If
            End If
        ElseIf chkSell.Checked = True Then
            If chkShares.Checked = True Then
                Dim numShares As Double = Convert.ToDouble(CalcEdit1.Value)
                ' The stored record is reloaded on every recalculation so the clamp uses the
                ' current position, not the holding field.
                Dim myStockRecord As StockRecord = New StockRecord(myStock.Symbol)
                If numShares > myStockRecord.Position Then
                    numShares = myStockRecord.Position
                End If
                Dim Cost As Double = numShares * myStock.Price
                If Cost * 0.02 > 5000 Then
                    Cost = Cost - 5000
                Else
                    Cost = Cost - (Cost * 0.02)
                End If
                LabelControl2.Text = "Sell Price: " & FormatCurrency(Cost, 2)
                ' Sell previews are always yellow, since a sale needs no affordability check.
                LabelControl2.ForeColor = Color.Yellow
            Else
                Dim Cost As Double = Convert.ToDouble(CalcEdit2.Value)
                If chkIncFees.Checked = True Then
                    If Cost * 0.02 > 5000 Then
                        Cost = Cost - 5000
                    Else
                        Cost = Cost - (Cost * 0.02)

                    End If
                End If
                ' Shares are floored from the fee-adjusted amount and clamped to the position,
                ' exactly as in the sell-by-amount button branch.
                Dim numShares As Double = Math.Floor(Cost / myStock.Price)
                Dim myStockRecord As StockRecord = New StockRecord(myStock.Symbol)
                If numShares > myStockRecord.Position Then
                    numShares = myStockRecord.Position
                End If

                Dim totalCost As Double = 0
                totalCost = numShares * myStock.Price
                If totalCost * 0.02 > 5000 Then
                    totalCost = totalCost - 5000
                Else
                    totalCost = totalCost - (totalCost * 0.02)
                End If
                LabelControl2.Text = "Sell Price: " & FormatCurrency(totalCost, 2)
                LabelControl2.ForeColor = Color.Yellow
            End If
        End If

    End Sub

    ''' <summary>
    ''' Keeps the amount-mode preview current as the cash amount is edited.
    ''' </summary>
    Private Sub CalcEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEdit2.EditValueChanged
        recalc_cost()
    End Sub

    ''' <summary>
    ''' Including or excluding fees changes the budget in amount mode, so the preview is
    ''' recalculated.
    ''' </summary>
    Private Sub chkIncFees_CheckedChanged(sender As Object, e As EventArgs) Handles chkIncFees.CheckedChanged
        recalc_cost()
    End Sub

    ''' <summary>
    ''' Switching between share and amount mode changes which editor drives the preview.
    ''' </summary>
    Private Sub chkShares_CheckedChanged(sender As Object, e As EventArgs) Handles chkShares.CheckedChanged
        recalc_cost()
    End Sub

    ''' <summary>
    ''' Only chkSell's change triggers a recalculation here; this file has no handler for chkBuy.
    ''' </summary>
    Private Sub chkSell_CheckedChanged(sender As Object, e As EventArgs) Handles chkSell.CheckedChanged
        recalc_cost()
    End Sub
End Class
