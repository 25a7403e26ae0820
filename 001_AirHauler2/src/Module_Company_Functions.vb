' Company-level game rules kept in a SQLite player database: starting a company, loading its
' identity, reputation, morale, cash, and counts of fleet, bases, pilots and factories. Most
' functions open their own connection from myPlayerConnectionString, run a query against the
' Company row with CompanyId = 1, and close it again; others load and save that record through
' clsCompany. Cash and reputation changes refresh open screens after writing: main form cash,
' finance overheads and company info. Company_do_start inserts the id 1 row that the other queries
' read and update.
#Region "Imports"
Imports Devart.Data.SQLite
Imports AirHauler2.Module_Window_Declarations
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraScheduler
#End Region

Module Module_Company_Functions

#Region "Company Start"


    ''' <summary>
    ''' Starts a company in this order: check the player's cash, show the start dialog, insert the
    ''' Company row, charge the 50000 fee to the player, try to open the chosen ICAO as the main
    ''' base, reload player company state, then show the cash transfer form. Any exception is shown
    ''' in a message box, and the function returns True whether or not a company was created.
    ''' </summary>
    Function Company_do_start()
        Try
            ' The test is "<=", so a player holding exactly 50000 is refused. For example, cash of
            ' 50000.01 passes and leaves 0.01 after the fee.
            If player_getCash() <= 50000 Then
                XtraMessageBox.Show("Incorporating a company costs " &
                    FormatCurrency(50000) &
                    ", and you do not have enough cash in the bank!",
                    "Not enough cash!",
                    MessageBoxButtons.OK,
                    MessageBoxIcon.Exclamation)
            Else
                'do company start
                Dim frmStartNewCompany As New frmStartCompany
                frmStartNewCompany.StartPosition = FormStartPosition.CenterParent
                If frmStartNewCompany.ShowDialog() = DialogResult.OK Then
                    Dim strCompanyName As String = frmStartNewCompany.txtCompanyName.Text
                    Dim strICAO As String = frmStartNewCompany.cboICAO.EditValue.ToString

                    'create company record
                    Using mySQLConnection As New SQLiteConnection(myPlayerConnectionString)
                    mySQLConnection.Open()
                    Dim myCommand As SQLiteCommand
                    ' Company id is fixed at 1 because every other query in this module targets
                    ' that row. Cash starts at zero, and reputation and morale both start at 50.
                    Dim myCommandString As String = "INSERT INTO Company (CompanyId, CompanyName, CompanyDesc, CompanyCash, CompanyRep, CompanyMorale) VALUES (1,@name,'',0,50,50)"
                    myCommand = New SQLiteCommand(myCommandString, mySQLConnection)
                    myCommand.Parameters.Add("@name", SQLiteType.Text).Value = strCompanyName
                    ' The insert runs before the fee is charged, so if the insert raises, the
                    ' player keeps their cash.
                    myCommand.ExecuteNonQuery()

                    'deduct fee
                    player_deduct_cash(50000)

                    'open main base
                    If base_open_by_ICAO(strICAO, False, True, False) Then
                        'main base opened
                    Else
                        ' A failed base opening does not undo the new company or refund the fee.
                        ' The player is pointed to the Bases screen instead.
                        XtraMessageBox.Show("Your first base wasn't opened yet - you can open a new base from the Company -> Bases screen",
                                            "Not enough cash!",
                                            MessageBoxButtons.OK,
                                            MessageBoxIcon.Warning)
                    End If

                    mySQLConnection.Close()
                    End Using

                    'reload player info
                    player_set_company()

                    ' This form opens only after player_set_company has reloaded player info, and
                    ' only on the OK path of the start dialog.
                    Dim myXferForm As New frmTransferPersonalCash
                    myXferForm.StartPosition = FormStartPosition.CenterParent
                    myXferForm.ShowDialog()
                End If
                ' Disposed on both the OK and cancel paths because the dialog was shown modally.
                frmStartNewCompany.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Loads the airline ident and company name into the globals companyAirlineIdent and
    ''' companyName. A NULL column falls back to "AH" or "". The Open call sits outside the Try, so
    ''' connection failures reach the caller. The function always returns True once it gets past
    ''' Open.
    ''' </summary>
    Function INI_load_company() As Boolean
        'This function loads airline ID (used to create flight numbers) and the name to the environment

        Dim mySQLConnection As New SQLiteConnection(myPlayerConnectionString)
        mySQLConnection.Open()

        Console.WriteLine("INI_load_Company")

        Try
            ' One command object is reused for both reads by swapping its CommandText.
            Dim mySQLCommand As New SQLiteCommand("SELECT CompanyAirlineID FROM Company WHERE CompanyId = 1", mySQLConnection)
            Dim myread As Object = mySQLCommand.ExecuteScalar
            If Not IsDBNull(myread) Then
                companyAirlineIdent = myread.ToString
            Else
                companyAirlineIdent = "AH" 'default
            End If

            mySQLCommand.CommandText = "SELECT CompanyName FROM Company WHERE CompanyId = 1"
            myread = mySQLCommand.ExecuteScalar
            If Not IsDBNull(myread) Then
                companyName = myread.ToString
            Else
                companyName = ""
            End If
        Catch
            companyAirlineIdent = "AH" 'default
            companyName = ""
        Finally
            mySQLConnection.Close()
        End Try

        Return True
    End Function

    Sub update_main_status()

    End Sub

    ''' <summary>
    ''' True when at least one non-personal Fleet row has FleetConfig equal to mode. The untyped
    ''' mode is passed straight through as the parameter value.
    ''' </summary>
    Function Company_Has_Fleet(mode) As Boolean

        Dim mySQLConnection As New SQLiteConnection(myPlayerConnectionString)

        mySQLConnection.Open()

        'all company aircraft are in the Fleet table
        Dim mySQLCommand As New SQLiteCommand("SELECT Count(FleetId) as CountOfFleetId FROM Fleet WHERE FleetPersonal = 0 AND FleetConfig = @mode", mySQLConnection)
        mySQLCommand.Parameters.AddWithValue("@mode", mode)
        Dim myread = mySQLCommand.ExecuteScalar
        mySQLConnection.Close()

        ' COUNT yields 0 rather than NULL when no rows match, so an empty fleet falls through to
        ' False.
        If IsDBNull(myread) Then
        Else
            If CInt(myread) > 0 Then
                Return True
            Else
            End If
        End If

        Return False

    End Function

#End Region

#Region "Company Reputation & Morale"

    ''' <summary>
    ''' Returns the stored overall reputation as an Integer, with NULL or negative values returned
    ''' as 0. CInt rounds halves to even, so 72.5 gives 72 and 73.5 gives 74. A missing row gives
    ''' Nothing, which CInt turns into 0.
    ''' </summary>
    Function Company_get_rep() As Integer

        Dim mySQLConnection As New SQLiteConnection(myPlayerConnectionString)
        mySQLConnection.Open()

        Dim mySQLCommand As New SQLiteCommand("SELECT CompanyRep FROM Company WHERE CompanyId = 1", mySQLConnection)
        Dim myread = mySQLCommand.ExecuteScalar
        mySQLConnection.Close()

        If IsDBNull(myread) Then
            Return 0
        Else
            If CInt(myread) < 0 Then
                Return 0
            Else
                Return CInt(myread)
            End If
        End If
    End Function

    Function Company_get_name() As String
        Return fn_GetDBVar("p", "Company", "CompanyName", "CompanyId = 1")
    End Function

    ''' <summary>
    ''' type picks a sub-rating: 1 is cargo, 2 is pax, 3 is mission. Positive amounts are damped by
    ''' adjust_rep using the current sub-rating; negative amounts apply in full. Any other type
    ''' changes no sub-rating, but the overall figure is still recomputed and saved. There is no
    ''' Return, so the result is 0.
    ''' </summary>
    Function Company_add_rep(amount As Double,
                             type As Integer,
                             timestamp As Date,
                             location As String,
                             Optional ByVal description As String = "",
                             Optional silent As Boolean = False) As Integer

        ' An unset Date parameter holds this minimum value, so callers that pass none get the
        ' current time.
        If timestamp = "0001-01-01 00:00:00.000000" Then
            timestamp = Now
        End If

        Dim mychange As Double

        Dim myCompanyRecord As New clsCompany

        Select Case type
            Case 1
                If amount > 0 Then
                    'reduce change if needed
                    mychange = adjust_rep(amount, myCompanyRecord.cargoRep)
                    myCompanyRecord.cargoRep = myCompanyRecord.cargoRep + mychange
                Else
                    myCompanyRecord.cargoRep = myCompanyRecord.cargoRep + amount
                End If
                ' Sub-ratings are capped at 100 here but have no lower bound. Only the overall
                ' figure is clamped at 0 further down.
                If myCompanyRecord.cargoRep > 100 Then myCompanyRecord.cargoRep = 100
            Case 2
                If amount > 0 Then
                    'reduce change if needed
                    mychange = adjust_rep(amount, myCompanyRecord.paxRep)
                    myCompanyRecord.paxRep = myCompanyRecord.paxRep + mychange
                Else
                    myCompanyRecord.paxRep = myCompanyRecord.paxRep + amount
                End If
                If myCompanyRecord.paxRep > 100 Then myCompanyRecord.paxRep = 100
            Case 3
                If amount > 0 Then
                    mychange = adjust_rep(amount, myCompanyRecord.missionRep)
                    myCompanyRecord.missionRep = myCompanyRecord.missionRep + mychange
                Else
                    myCompanyRecord.missionRep = myCompanyRecord.missionRep + amount
                End If
                If myCompanyRecord.missionRep > 100 Then myCompanyRecord.missionRep = 100
        End Select

        'calculate updated rep
        myCompanyRecord.reputation = Math.Round((myCompanyRecord.cargoRep + myCompanyRecord.paxRep + myCompanyRecord.missionRep) / 3, 2)

        If myCompanyRecord.reputation > 100 Then myCompanyRecord.reputation = 100

        If myCompanyRecord.reputation < 0 Then myCompanyRecord.reputation = 0

        ' Saved before the log entry and the screen refresh, so both of those see the new values.
        myCompanyRecord.Save()

        'add rep change record
        If Not silent Then
            Dim mySQLConnection As New SQLiteConnection(myPlayerConnectionString)
            mySQLConnection.Open()

            ' The log stores a snapshot of all four ratings after the change, not the delta. The
            ' description is the only per-change detail.
            Dim mySQLCommand As New SQLiteCommand("INSERT INTO RepLog (RepLogTimestamp, RepLogTotal, RepLogCargo, RepLogPax, RepLogMission, RepLogDesc) VALUES (@timestamp, @total, @cargo, @pax, @mission, @desc)", mySQLConnection)
            mySQLCommand.Parameters.AddWithValue("@timestamp", timestamp)
            mySQLCommand.Parameters.AddWithValue("@total", myCompanyRecord.reputation)
            mySQLCommand.Parameters.AddWithValue("@cargo", myCompanyRecord.cargoRep)
            mySQLCommand.Parameters.AddWithValue("@pax", myCompanyRecord.paxRep)
            mySQLCommand.Parameters.AddWithValue("@mission", myCompanyRecord.missionRep)
            mySQLCommand.Parameters.AddWithValue("@desc", description)
            mySQLCommand.ExecuteNonQuery()
            mySQLConnection.Close()
            mySQLConnection = Nothing
        End If

        ' The company info screen is repopulated only while it is open, which keeps it in step
        ' with the saved record.
        If isMyCompanyInfoOpen Then
            myCompanyInfo.populate_company_info()
        End If

        ' Only gains stamp a base, so losses never update LastActivity. The location must also be
        ' a base the company owns.
        If amount > 0 And location <> "" Then
            'tie rep change to a base (for base history chart)
            If Base_check_base_owned(location, False) Then
                Dim airportBase As New clsBase(location)

                airportBase.LastActivity = timestamp

                airportBase.Save()
            End If
        End If


    End Function

    ''' <summary>
    ''' Adds amount to morale, clamps the result to 0..100 and saves. For example, morale 95 plus 10
    ''' is stored as 100, and 5 minus 20 is stored as 0. Always returns True.
    ''' </summary>
    Function Company_Add_Morale(amount As Double)

        Dim myCompanyRecord As New clsCompany

        myCompanyRecord.Morale = myCompanyRecord.Morale + amount

        If myCompanyRecord.Morale > 100 Then myCompanyRecord.Morale = 100

        If myCompanyRecord.Morale < 0 Then myCompanyRecord.Morale = 0

        myCompanyRecord.Save()

        Return True
    End Function

    ''' <summary>
    ''' Damps positive reputation gains as the current rating rises. Below 75 the gain is kept
    ''' whole, from 75 to below 85 it is multiplied by 0.6, from 85 to below 95 by 0.3, and from 95
    ''' up by 0.15. Example: a gain of 10 at rating 90 becomes 3.
    ''' </summary>
    Function adjust_rep(amount, current) As Double

        If current < 75 Then
            'no adjustment
            Return amount
        ElseIf current >= 75 And current < 85 Then
            'shift rep by 40%
            Return amount * 0.6
        ElseIf current >= 85 And current < 95 Then
            'shift rep by 70%
            Return amount * 0.3
        ElseIf current >= 95 Then
            'shift rep by 85%
            Return amount * 0.15
        Else
            'just in case
            Return amount
        End If

    End Function

#End Region

#Region "Company Finances"

    ''' <summary>
    ''' Math.Round with no digit count rounds to a whole amount, halves to even, so 10.5 gives 10
    ''' and 11.5 gives 12.
    ''' </summary>
    Function Company_get_cash() As Double

        Dim myCompanyRecord As New clsCompany

        Return Math.Round(myCompanyRecord.Cash)

    End Function

    ''' <summary>
    ''' Rounds to two decimals before clsCompany.CanAfford decides.
    ''' </summary>
    Function Company_Can_Afford(Amount As Double) As Boolean
        Amount = Math.Round(Amount, 2)

        Dim myCompanyRecord As New clsCompany

        Return myCompanyRecord.CanAfford(Amount)

    End Function

    ''' <summary>
    ''' Reads cash, where NULL counts as 0, and refuses with False and no change unless Amount &lt;=
    ''' cash + CompanyOverdraftLimit. Example: cash 1000 and a limit of 5000 allow up to 6000,
    ''' leaving -5000. The update subtracts inside SQL from the stored value rather than writing
    ''' back the value read here.
    ''' </summary>
    Function Company_Deduct_Cash(Amount As Double) As Boolean

        Dim mySQLConnection As New SQLiteConnection(myPlayerConnectionString)
        Dim mySQLCommand As SQLiteCommand
        Dim cash As Double
        Dim myval

        Company_Deduct_Cash = False
        Amount = Math.Round(Amount, 2)

        mySQLConnection.Open()

        'find cash
        mySQLCommand = New SQLiteCommand("SELECT CompanyCash FROM Company WHERE CompanyId = 1", mySQLConnection)
        myval = mySQLCommand.ExecuteScalar
        If IsDBNull(myval) Then
            cash = 0
        Else
            cash = myval
        End If

        'enough cash?
        If Amount <= cash + CompanyOverdraftLimit Then
            'ok
        Else
            mySQLConnection.Close()
            Return False
        End If

        'deduct cash amount
        mySQLCommand.CommandText = "UPDATE Company SET CompanyCash = (CompanyCash - @amount) WHERE CompanyId = 1"
        mySQLCommand.Parameters.Clear()
        mySQLCommand.Parameters.AddWithValue("@amount", Amount)
        mySQLCommand.ExecuteNonQuery()

        ' The result is set before the UI refresh, so a refresh exception, which is swallowed,
        ' still returns True.
        Company_Deduct_Cash = True

        Try
            'update cash on main form
            myMainForm.populate_cash()

            'update overheads on finance screen (if open)
            If isMyCompanyFinanceOpen Then
                myCompanyFinance.populate_overheads()
            End If
        Catch ex As Exception
        End Try

        mySQLConnection.Close()

    End Function

    ''' <summary>
    ''' Cash is added through clsCompany before the screens refresh. False means only that a refresh
    ''' threw; the cash has already been added. Check_Achievements runs either way.
    ''' </summary>
    Function Company_Add_Cash(Amount As Double) As Boolean

        Company_Add_Cash = True
        Amount = Math.Round(Amount, 2)

        Dim myCompanyRecord As New clsCompany

        myCompanyRecord.AddCash(Amount)

        Try
            'update cash on main form
            myMainForm.populate_cash()

            'update overheads on finance screen (if open)
            If isMyCompanyFinanceOpen Then
                myCompanyFinance.populate_overheads()
            End If
        Catch ex As Exception
            Company_Add_Cash = False
        End Try

        Check_Achievements()

    End Function

    ''' <summary>
    ''' Returns True if the id 1 row was updated, or False when no such row exists.
    ''' </summary>
    Function Company_Add_Pax_Carried(mypax As Integer)

        Dim mySQLConnection As New SQLiteConnection(myPlayerConnectionString)
        Dim myrowsupdated As Integer

        mySQLConnection.Open()

        Dim mySQLCommand As New SQLiteCommand("UPDATE Company SET CompanyPaxCarried = (CompanyPaxCarried + @pax) WHERE CompanyId = 1", mySQLConnection)
        mySQLCommand.Parameters.AddWithValue("@pax", mypax)
        myrowsupdated = mySQLCommand.ExecuteNonQuery()
        mySQLConnection.Close()

        If myrowsupdated = 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Counts company aircraft, leaving out personal and FleetIsVA rows. excludeLeased also drops
    ''' leased rows. The integer count converts implicitly to Double on return.
    ''' </summary>
    Function Company_Get_Fleet_Count(excludeLeased As Boolean) As Double

        Dim mySQLConnection As New SQLiteConnection(myPlayerConnectionString)
        mySQLConnection.Open()

        Dim sqlStr As String = "SELECT COUNT(FleetId) FROM Fleet WHERE FleetPersonal = 0 AND FleetIsVA = 0"
        If excludeLeased Then
            sqlStr = sqlStr + " AND FleetLeased = 0"
        End If

        Dim mySQLCommand As New SQLiteCommand(sqlStr, mySQLConnection)
        Dim myval = mySQLCommand.ExecuteScalar
        mySQLConnection.Close()

        Return myval
    End Function

    Function Company_Get_Base_Count() As Double

        Dim myCompanyRecord As New clsCompany

        Return myCompanyRecord.GetBaseCount()

    End Function

    Function Company_Get_Pilot_Count() As Double

        Dim mySQLConnection As New SQLiteConnection(myPlayerConnectionString)
        mySQLConnection.Open()

        ' Rows with PilotId of 1 or less are left out of the count.
        Dim mySQLCommand As New SQLiteCommand("SELECT COUNT(PilotId) FROM Pilot WHERE PilotId > 1", mySQLConnection)
        Dim myval = mySQLCommand.ExecuteScalar
        mySQLConnection.Close()

        Return myval
    End Function

    Function Company_Get_Factory_Count() As Double

        Dim mySQLConnection As New SQLiteConnection(myPlayerConnectionString)
        mySQLConnection.Open()

        ' Only factories with FactoryDefault = 0 are counted.
        Dim mySQLCommand As New SQLiteCommand("SELECT COUNT(FactoryId) FROM Factory WHERE FactoryDefault = 0", mySQLConnection)
        Dim myval = mySQLCommand.ExecuteScalar
        mySQLConnection.Close()

        Return myval
    End Function

    ''' <summary>
    ''' Returns amount unchanged; no adjustment is applied.
    ''' </summary>
    Function Company_rep_adjust(amount As Double)

        Return amount

    End Function

    ''' <summary>
    ''' Copies the four cabin-class multipliers into globals. Each NULL column falls back to its own
    ''' default: economy 1, premium 2, business 4, first 8. Always returns True.
    ''' </summary>
    Function Company_Load_Pax_Multipliers()
        'gets pax multiplication factors from company record (stored in environment for performance)

        Dim mySQLConnection As New SQLiteConnection(myPlayerConnectionString)
        mySQLConnection.Open()

        Dim mySQLCommand As New SQLiteCommand("SELECT * FROM Company WHERE CompanyId = 1", mySQLConnection)
        Dim myread = mySQLCommand.ExecuteReader
        myread.Read()

        If Not IsDBNull(myread("CompanyPaxMultipleEcon")) Then
            PricingEconomyRatio = myread("CompanyPaxMultipleEcon")
        Else
            PricingEconomyRatio = 1
        End If
        If Not IsDBNull(myread("CompanyPaxMultiplePrem")) Then
            PricingPremiumRatio = myread("CompanyPaxMultiplePrem")
        Else
            PricingPremiumRatio = 2
        End If
        If Not IsDBNull(myread("CompanyPaxMultipleBus")) Then
            PricingBusinessRatio = myread("CompanyPaxMultipleBus")
        Else
            PricingBusinessRatio = 4
        End If
        If Not IsDBNull(myread("CompanyPaxMultipleFirst")) Then
            PricingFirstRatio = myread("CompanyPaxMultipleFirst")
        Else
            PricingFirstRatio = 8
        End If

        ' The reader is closed before the connection that it reads from.
        myread.Close()
        mySQLCommand = Nothing
        myread = Nothing

        mySQLConnection.Close()

        Return True

    End Function

#End Region

End Module
