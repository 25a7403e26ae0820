' Reads and changes the single Player row with PlayerId 1: cash, name and flags, plus a count of
' personal aircraft and the location held on pilot 1. Cash changes run as relative SQL updates and
' then refresh the main form's cash display, and additions also trigger Check_Achievements.
' player_deduct_cash checks the balance first and returns False without writing when cash is
' short.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors

Module Module_Player_Functions
    Function player_getCash() As Double
        'get player cash
        Try
            Dim myCash As Double = 0
            ' Any exception while reading or converting the value, such as a value that cannot
            ' become a Double, makes the function return 0.
            myCash = fn_GetDBVar("p", "Player", "PlayerCash", "PlayerId = 1")

            Return myCash
        Catch
            Return 0
        End Try
    End Function
    Function player_getName() As String
        'get player name
        Return fn_GetDBVar("p", "Player", "PlayerName", "PlayerId = 1")
    End Function
    ''' <summary>
    ''' Returns True when the update succeeded; a failure shows its message in a box and returns False.
    ''' </summary>
    Function player_set_company() As Boolean
        Try
            Dim myPlayerConn As New SQLiteConnection(myPlayerConnectionString)
            myPlayerConn.Open()
            Dim myPlayerComm As New SQLiteCommand("UPDATE Player SET PlayerHasCompany = 1 WHERE PlayerId = 1", myPlayerConn)
            myPlayerComm.ExecuteNonQuery()
            myPlayerConn.Close()
            myPlayerConn = Nothing
            myPlayerComm = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
        Return True
    End Function
    Function player_deduct_cash(ByVal amount As Single) As Boolean
        'SINGLEPERSONLOAN
        If amount <= player_getCash() Then
            'sufficient cash
        Else
            Return False 'operation failed
        End If
        Dim myPlayer_Conn As New SQLiteConnection(myPlayerConnectionString)
        myPlayer_Conn.Open()
        ' The subtraction happens inside SQL, so the stored total is changed without being read
        ' back and rewritten here.
        Dim myComm As New SQLiteCommand("UPDATE Player SET PlayerCash = (PlayerCash - @amount) WHERE PlayerId = 1", myPlayer_Conn)
        myComm.Parameters.AddWithValue("@amount", amount)
        myComm.ExecuteNonQuery()
        myPlayer_Conn.Close()
        myPlayer_Conn = Nothing
        myComm = Nothing
        myMainForm.populate_cash()
        Return True
    End Function
    Function player_add_cash(ByVal amount As Single) As Boolean
        ' There is no balance or sign check, so a negative amount lowers cash through the same
        ' update.
        Dim myPlayer_Conn As New SQLiteConnection(myPlayerConnectionString)
        myPlayer_Conn.Open()
        Dim myComm As New SQLiteCommand("UPDATE Player SET PlayerCash = (PlayerCash + @amount) WHERE PlayerId = 1", myPlayer_Conn)
        myComm.Parameters.AddWithValue("@amount", amount)
        myComm.ExecuteNonQuery()
        myPlayer_Conn.Close()
        myPlayer_Conn = Nothing
        myComm = Nothing
        myMainForm.populate_cash()
        Check_Achievements()
        Return True
    End Function
    Function player_has_company() As Boolean
        'gets player is PlayerHasCompany Flag in Player Table
        Dim myBool As Boolean = False
        Try
            ' If the read or the conversion to Boolean throws, the result stays False.
            myBool = fn_GetDBVar("p", "Player", "PlayerHasCompany", "PlayerId = 1")
        Catch
        End Try
        Return myBool
    End Function
    Function player_get_smuggler() As Boolean
        'gets player is PlayerSmuggler Flag in Player Table
        Dim mySmugBool As Boolean = False
        mySmugBool = fn_GetDBVar("p", "Player", "PlayerSmuggler", "PlayerId = 1")
        Return mySmugBool
    End Function
    Function player_has_aircraft(ByVal mode As Integer) As Boolean
        'player has aircraft? mode > 0 filters by FleetConfig
        Dim isTrue As Boolean = False
        Dim mySQLCMD As String = ""
        Dim myPlayerConn As New SQLiteConnection(myPlayerConnectionString)
        myPlayerConn.Open()
        Dim myPlayerComm As New SQLiteCommand("", myPlayerConn)
        mySQLCMD = "SELECT Count(FleetId) as CountOfFleetId FROM Fleet WHERE FleetPersonal <> 0"
        ' Mode 0 or below counts every personal aircraft; a positive mode counts only personal
        ' aircraft whose FleetConfig equals it.
        If mode > 0 Then
            mySQLCMD = mySQLCMD & " AND FleetConfig = @mode"
        End If
        myPlayerComm.Parameters.AddWithValue("@mode", mode)
        myPlayerComm.CommandText = mySQLCMD         'command text ready
        Dim myCount = myPlayerComm.ExecuteScalar
        ' Any count of one or more makes the result True.
        If myCount > 0 Then
            isTrue = True
        End If
        myPlayerComm = Nothing
        myPlayerConn.Close()
        myPlayerConn = Nothing
        Return isTrue
    End Function
    Function Player_Can_Afford(Amount As Double, Optional NotifyOnFalse As Boolean = False) As Boolean
        ' Rounding makes 99.996 compare as 100.00. A null stored cash is treated as 0, so any
        ' positive amount is then unaffordable.
        Amount = Math.Round(Amount, 2) 'round out a value to 2 decimals
        Dim myCanAfford As Boolean = False
        Dim myPlayerConn As New SQLiteConnection(myPlayerConnectionString)
        myPlayerConn.Open()
        Dim myPlayerComm As New SQLiteCommand("SELECT PlayerCash FROM Player WHERE PlayerId = 1", myPlayerConn)
        Dim myCash = myPlayerComm.ExecuteScalar
        Dim PlayerCash As Double
        If IsDBNull(myCash) Then
            PlayerCash = 0
        Else
            PlayerCash = CDbl(myCash)
        End If
        If Amount <= PlayerCash Then
            myCanAfford = True
        End If
        ' The warning box appears only when the check fails and the caller asked for notification.
        If myCanAfford = False And NotifyOnFalse = True Then XtraMessageBox.Show("You cannot afford to do that!", "Not enough Personal Funds", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        myPlayerConn.Close()
        Return myCanAfford
    End Function
    Function Player_getLocation() As String
        'returns the player ICAO
        ' The player's location is kept on the Pilot row with PilotId 1, not on the Player row.
        Return fn_GetDBVar("p", "Pilot", "PilotLocation", "PilotId = 1")
    End Function
End Module
