Module Module_ForSale_Functions
    Public Function populate_forSale()
        Dim myCompany As New clsCompany
        Dim myDB As New Devart.Data.SQLite.SQLiteConnection
        myDB.ConnectionString = myStaticConnectionString
        myDB.Open()

        ' Removes only expired listings for the current version. q is the number of rows removed.
        Dim sqls As String = "DELETE FROM ForSale WHERE FSExpiry < @mydate AND FSVersion = @ver"
        Dim sqlc As New Devart.Data.SQLite.SQLiteCommand(sqls, myDB)
        sqlc.Parameters.AddWithValue("@mydate", Now())
        sqlc.Parameters.AddWithValue("@ver", myFSVer)
        Dim q As Integer = sqlc.ExecuteNonQuery
        sqlc.Parameters.Clear()

        Dim ffs As Integer = 0
        Dim fn_count As Integer = 0

        sqlc.CommandText = "SELECT Count(FSid) FROM ForSale WHERE FSVersion = @ver"
        sqlc.Parameters.AddWithValue("@ver", myFSVer)
        fn_count = sqlc.ExecuteScalar
        myDB.Close()

        'Figure out how many to add to the list
        'Market doesn't need to be kept full of junk aircraft so don't always fill back up to base population

        If q = 0 And fn_count > 0 Then
            'DO NOTHING
        ElseIf fn_count = 0 Then
            ffs = fn_getRandom(10, 40)
        Else
            'There's at least 1 so add a few back
            ffs = fn_getRandom(Math.Abs(q - 2), q + 2)
        End If

        'Don't add stuff if count is greater than or equal to relevant fleet base
        Dim q_base As Integer = 0

        ' A higher reputation allows a larger market.
        If myCompany.Reputation < 50 Then
            q_base = 40
        ElseIf myCompany.Reputation < 75 Then
            q_base = 60
        ElseIf myCompany.Reputation < 85 Then
            q_base = 80
        ElseIf myCompany.Reputation >= 85 Then
            q_base = 100
        End If

        Dim aircraft_to_add As Integer = q_base - (fn_count - ffs)

        ' Adds 1 to 10 extra when the market would still be below its base.
        If q_base > fn_count + ffs Then
            'Market isn't full so throw in a couple more
            ffs = ffs + fn_getRandom(1, 10)
        End If

        ' If the total would go over the base, nothing is added at all; the amount is not trimmed
        ' to fit.
        If ffs + fn_count > q_base Then
            ffs = 0
        End If

        If ffs = 0 Then
            myDB.Close()
            Return True
        End If

        Dim f As Integer = 0

        For f = 0 To ffs - 1
            Dim a As New ForSale

            ' Each ForSale populates itself. A False result does not stop the loop.
            If a.Populate_New(True, "", 0) = False Then
                'GOT NO TYPES
            End If

        Next

        Return True

    End Function

End Module
