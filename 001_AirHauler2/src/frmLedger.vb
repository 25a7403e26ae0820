' Shows the company ledger from the player SQLite database in a grid, and lets the user refresh
' it, export it, clear it or move cash through the ATM dialogs. Loading sets the open flag, builds
' the table's columns once and then fills it. Every action that changes ledger data calls
' populate_Ledger again, so the grid follows the database. ledgerTable is reused across refreshes:
' its rows are cleared each time, but its columns are kept.
Imports Devart.Data.SQLite
Public Class frmLedger
    Inherits DevExpress.XtraEditors.XtraForm
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Only a Yes answer deletes. The statement has no filter, so it removes every
        ' CompanyLedger row, and the refill afterwards leaves the grid empty.
        Dim msgAns = MessageBox("Do you want to clear the historical transaction ledger?", "Clear All Ledger Entries?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If msgAns = Windows.Forms.DialogResult.Yes Then
            Using playerConn As New SQLiteConnection(myPlayerConnectionString)
            playerConn.Open()
            Dim deleteLedger As SQLiteCommand = New SQLiteCommand("DELETE FROM CompanyLedger", playerConn)
            deleteLedger.ExecuteNonQuery()
            playerConn.Close()
            End Using
            populate_Ledger()
            MessageBox("Company Ledger Cleared!", "Ledger Cleared", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ExportToExcel(GridControl1, "Company Ledger")
    End Sub

    ''' <summary>
    ''' Columns are added to this table only in setup_table, at load. Calling setup_table a second
    ''' time would try to add column names that already exist.
    ''' </summary>
    Dim ledgerTable As New DataTable
    Private Sub frmLedger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isMyLedgerOpen = True
        setup_table()
        populate_Ledger()
    End Sub

    Sub setup_table()
        With ledgerTable
            .Columns.Add("Type")
            .Columns.Add("Date/Time", GetType(Date))
            .Columns.Add("Pilot")
            .Columns.Add("Income", GetType(Double))
            .Columns.Add("Outgoing", GetType(Double))
            .Columns.Add("Description")
        End With
    End Sub
    Sub populate_Ledger()
        Dim dr As SQLiteDataReader
        ' Clearing the rows first keeps a refresh from appending duplicate entries to the previous
        ' ones.
        ledgerTable.Rows.Clear()
        ' EndUpdate sits in the Finally block, so the grid resumes redrawing even if the query or
        ' binding throws.
        GridControl1.BeginUpdate()
        Try
        Using playerConn As New SQLiteConnection(myPlayerConnectionString)
        playerConn.Open()
        ' Because of the INNER JOIN, a ledger row whose type has no matching L_Nominal entry is
        ' left out. The rows come back oldest first, but the grid later re-sorts them.
        Using selComm As SQLiteCommand = New SQLiteCommand("SELECT CompanyLedger.*, L_Nominal.L_NominalDesc FROM CompanyLedger INNER JOIN L_Nominal ON CompanyLedgerType = L_NominalId ORDER BY CompanyLedgerDate ASC", playerConn)
        dr = selComm.ExecuteReader
        Using dr
        If dr.HasRows Then
            Do While dr.Read = True
                Dim r As DataRow = ledgerTable.NewRow
                r("Type") = dr("L_NominalDesc")
                r("Date/Time") = dr("CompanyLedgerDate")
                r("Pilot") = dr("CompanyLedgerPilotName")
                r("Description") = dr("CompanyLedgerDescription")
                ' The sign picks the column. An amount of 250 goes to Income, while -80 goes to
                ' Outgoing and stays negative. The other column is left null for that row, and
                ' zero counts as income.
                If dr("CompanyLedgerAmount") >= 0 Then
                    r("Income") = dr("CompanyLedgerAmount")
                Else
                    r("Outgoing") = dr("CompanyLedgerAmount")
                End If
                ledgerTable.Rows.Add(r)
            Loop
        End If
        dr.Close()
        End Using
        End Using
        playerConn.Close()
        End Using
        GridControl1.DataSource = ledgerTable
        With GridView2
            .Columns("Date/Time").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
            ' The date format joins the ddMM prefix with the year and a 24-hour time.
            .Columns("Date/Time").DisplayFormat.FormatString = ddMM & "/yyyy HH:mm"
            .Columns("Income").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            .Columns("Income").DisplayFormat.FormatString = "c2"
            .Columns("Outgoing").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            .Columns("Outgoing").DisplayFormat.FormatString = "c2"
            ' A descending sort on Date/Time puts the newest entry at the top, whatever order the
            ' query used.
            .Columns("Date/Time").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            .BestFitColumns()
        End With
        Finally
        GridControl1.EndUpdate()
        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        populate_Ledger()
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        'ATM
        Dim frmAns As DialogResult
        Dim frmAtm As New frmATMDialog
        frmAtm.StartPosition = FormStartPosition.CenterParent
        ' Yes from the ATM dialog opens the personal transfer and No opens the company transfer.
        ' Any other result does nothing. Only the result is used, so the dialog is disposed at
        ' once.
        frmAns = frmAtm.ShowDialog()
        frmAtm.Dispose()
        If frmAns = Windows.Forms.DialogResult.Yes Then
            Using fTransferPersonalCash As New frmTransferPersonalCash
            fTransferPersonalCash.StartPosition = FormStartPosition.CenterParent
            If fTransferPersonalCash.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The finance form is refreshed only while its open flag is set.
                If isMyCompanyFinanceOpen Then myCompanyFinance.populate_all()
                populate_Ledger()
            End If
            End Using
        ElseIf frmAns = Windows.Forms.DialogResult.No Then
            ' A company withdrawal is blocked only when cash is below zero. A zero balance still
            ' opens the transfer dialog.
            If Company_get_cash() < 0 Then
                MessageBox("You cannot withdraw money from your bank account with a negative balance!", "No money to withdraw!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Using fTransferCompanyCash As New frmTransferCompanyCash
                fTransferCompanyCash.StartPosition = FormStartPosition.CenterParent
                If fTransferCompanyCash.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If isMyCompanyFinanceOpen Then myCompanyFinance.populate_all()
                    populate_Ledger()
                End If
                End Using
            End If
        End If
    End Sub

    Private Sub frmLedger_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Clears the flag that load set, so other code stops treating this form as open.
        isMyLedgerOpen = False
    End Sub
End Class
