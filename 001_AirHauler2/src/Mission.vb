' Represents one row of the player database's Mission table and the actions a player takes on it.
' The ID constructor loads every column into private fields, the properties expose those fields
' (most setters update them in memory), and Save writes them all back, inserting when the ID is 0
' and updating otherwise. Accept and Cancel combine a database change with game effects: Accept
' sets the accepted flag after asking the user and may move goods into base cargo, while Cancel
' applies reputation penalties and then either deletes the mission or, for type 6, un-accepts and
' saves it. Each database method opens and closes its own connection on myPlayerConnectionString.
Imports Devart.Data.SQLite

Public Class Mission

    Private _ID As Integer = 0
    Private _Type As Integer = 0 '1 = Courier, 2 = Smuggling, 3 = Air Taxi, 4 = Charter, 5 = Photo Op, 6 = Commodity Wanted
    Private _StartICAO As String = ""
    Private _EndICAO As String = ""
    ''' <summary>
    ''' Loaded from and saved to MissionDistance with the row, but no property exposes it.
    ''' </summary>
    Private _Distance As Double = 0
    Private _Name As String = ""
    Private _Description As String = ""
    ''' <summary>
    ''' Holds DateTime's default value until the constructor loads MissionExpiry.
    ''' </summary>
    Private _Expiry As DateTime
    Private _TimeLimit As Integer = 0 'Minutes
    Private _Fee As Double
    Private _PercentComplete As Double
    Private _Result As Integer = 0  'Mission result as a percentage out of 100
    Private _Commodity As Integer = 0  'The commodity ID in the Commodities table
    Private _CommodityPrice As Double = 0  'Rating price (fee) for mission
    Private _CommodityLimit As Double = 0  'Enforced limit price for mission
    Private _MissionQuantity As Double = 0  'Number of units of commodity
    Private _MissionMaxAlt As Double = 0  'Maximum FL that passengers are happy to fly
    Private _MissionLightsOff As Boolean  'True if passengers would prefer to fly at night
    Private _MissionAid As Integer = 0  'If a humanitarian mission, the number of aid packages to be delivered
    Private _MissionAidRef As Integer = 0  'ID of the tag attached to the Base Cargo for this mission
    Private _MissionRepAward As Double = 0  'Amount of NPC rep gained for delivery
    Private _MissionRepPenalty As Double = 0
    Private _Accepted As Integer = 0  '0 = Not accepted, 1 = Accepted
    Private _AmountDone As Double = 0 'Represents the amount to date (for percentage complete)
    Private _NPC As Integer = 0 'The ID of the linked NPC
    Private _MissionPax As Integer = 0 'Non-revenue pax that must be taken on this mission
    Private _MissionSuggestedAC As Integer = 0 'Value to store the ID of a suggested aircraft for the mission

    Private _TimeElapsed As Integer = 0  'The time elapsed since a time-sensitive mission was accepted

    Public Sub New()

        'Return a new, empty Mission object
    End Sub

    ''' <summary>
    ''' Loads the mission whose MissionId equals ID; only the first row returned is read.
    ''' </summary>
    Public Sub New(ID As Integer)
        Dim conn As New SQLiteConnection(myPlayerConnectionString)
        Dim comm As SQLiteCommand
        Dim missionList As SQLiteDataReader

        conn.Open()
        comm = New SQLiteCommand("SELECT * FROM Mission WHERE MissionId = " & ID.ToString, conn)
        missionList = comm.ExecuteReader()

        ' When no row matches, every field keeps its default and ID stays 0, so a later Save on
        ' this object inserts a new row instead of updating.
        If missionList.HasRows = True Then
            missionList.Read()
            ' Columns read here without an IsDBNull check must be non-null in the table; assigning
            ' DBNull to these typed fields throws an InvalidCastException, while the guarded
            ' columns simply keep their field defaults.
            Me._ID = missionList("MissionID")
            If IsDBNull(missionList("MissionNPC")) = False Then Me._NPC = missionList("MissionNPC")
            Me._Type = missionList("MissionType")
            Me._StartICAO = missionList("MissionStartICAO")
            If IsDBNull(missionList("MissionEndICAO")) = False Then Me._EndICAO = missionList("MissionEndICAO")
            Me._Distance = missionList("MissionDistance")
            Me._Name = missionList("MissionName")
            Me._Description = missionList("MissionDescription")
            Me._Expiry = missionList("MissionExpiry")
            Me._TimeLimit = missionList("MissionTimeLimit")
            Me._Fee = missionList("MissionFee")
            Me._PercentComplete = missionList("MissionPercentComplete")
            If IsDBNull(missionList("MissionResult")) = False Then Me._Result = missionList("MissionResult")
            Me._Commodity = missionList("MissionCommodity")
            Me._CommodityPrice = missionList("MissionCommodityPrice")
            Me._CommodityLimit = missionList("MissionCommodityLimit")
            Me._MissionQuantity = missionList("MissionQuantity")
            If IsDBNull(missionList("MissionMaxAlt")) = False Then Me._MissionMaxAlt = missionList("MissionMaxAlt")
            If IsDBNull(missionList("MissionLightsOff")) = False Then Me._MissionLightsOff = missionList("MissionLightsOff")
            Me._MissionAid = missionList("MissionAid")
            Me._MissionAidRef = missionList("MissionAidRef")
            Me._MissionRepAward = missionList("MissionRepAward")
            Me._MissionRepPenalty = missionList("MissionRepPenalty")
            Me._AmountDone = missionList("MissionAmountDone")
            Me._Accepted = missionList("MissionAccepted")
            If IsDBNull(missionList("MissionPax")) = False Then Me._MissionPax = missionList("MissionPax")
            If IsDBNull(missionList("MissionSuggestedAC")) = False Then Me._MissionSuggestedAC = missionList("MissionSuggestedAC")
            If IsDBNull(missionList("MissionNPC")) = False Then Me._NPC = missionList("MissionNPC")
            ' A null MissionTimeElapsed resets the field to 0 explicitly instead of leaving the
            ' previous value.
            If IsDBNull(missionList("MissionTimeElapsed")) = False Then Me._TimeElapsed = missionList("MissionTimeElapsed") Else Me._TimeElapsed = 0

        End If

        ' The reader is closed before its connection, which it needs while open.
        missionList.Close()
        missionList = Nothing
        conn.Close()
        conn = Nothing
    End Sub

    Public ReadOnly Property ID As Integer
        Get
            Return Me._ID
        End Get
    End Property

    Public ReadOnly Property Name As String
        Get
            Return Me._Name
        End Get
    End Property

    Public ReadOnly Property Description As String
        Get
            Return Me._Description
        End Get
    End Property

    Public Property StartICAO As String
        Get
            Return Me._StartICAO
        End Get
        Set(value As String)

        End Set
    End Property

    Public Property EndICAO As String
        Get
            Return Me._EndICAO
        End Get
        Set(value As String)

        End Set
    End Property

    Public Property Type As Integer
        Get
            Return Me._Type
        End Get
        Set(value As Integer)

        End Set
    End Property

    ''' <summary>
    ''' Maps the numeric _Type to a display name; for example, 4 gives "Charter", while 0 or any
    ''' value outside 1–6, including the 7 that Cancel checks for, gives an empty string.
    ''' </summary>
    Public ReadOnly Property TypeString As String
        Get
            Dim str As String = ""
            Select Case Me._Type
                Case 1
                    str = "Courier"
                Case 2
                    str = "Smuggling"
                Case 3
                    str = "Air Taxi"
                Case 4
                    str = "Charter"
                Case 5
                    str = "Photo Op"
                Case 6
                    str = "Commodity Wanted"
            End Select
            Return str
        End Get
    End Property

    Public Property Commodity As Integer
        Get
            Return Me._Commodity
        End Get
        Set(value As Integer)

        End Set
    End Property

    Public Property Expiry As DateTime
        Get
            Return Me._Expiry
        End Get
        Set(value As DateTime)

        End Set
    End Property

    Public Property Fee As Double
        Get
            Return Me._Fee
        End Get
        Set(value As Double)

        End Set
    End Property

    Public Property TimeLimit As Integer
        Get
            Return Me._TimeLimit
        End Get
        Set(value As Integer)
            ' This and the other guarded setters below leave the field untouched when the new
            ' value equals the current one; they have no other effect, so the guard changes
            ' nothing observable.
            If Me._TimeLimit = value Then Exit Property

            Me._TimeLimit = value
        End Set
    End Property

    Public Property PercentComplete As Double
        Get
            Return Me._PercentComplete
        End Get
        Set(value As Double)
            If Me._PercentComplete = value Then Exit Property

            Me._PercentComplete = value
        End Set
    End Property

    Public Property Result As Integer
        Get
            Return Me._Result
        End Get
        Set(value As Integer)
            If Me._Result = value Then Exit Property

            Me._Result = value
        End Set
    End Property

    Public Property CommodityPrice As Double
        Get
            Return Me._CommodityPrice
        End Get
        Set(value As Double)
            If Me._CommodityPrice = value Then Exit Property

            Me._CommodityPrice = value
        End Set
    End Property

    Public Property CommodityLimit As Double
        Get
            Return Me._CommodityLimit
        End Get
        Set(value As Double)
            If Me._CommodityLimit = value Then Exit Property

            Me._CommodityLimit = value
        End Set
    End Property

    Public Property MissionQuantity As Double
        Get
            Return Me._MissionQuantity
        End Get
        Set(value As Double)
            If Me._MissionQuantity = value Then Exit Property

            Me._MissionQuantity = value
        End Set
    End Property

    Public Property MissionMaxAlt As Double
        Get
            Return Me._MissionMaxAlt
        End Get
        Set(value As Double)
            If Me._MissionMaxAlt = value Then Exit Property

            Me._MissionMaxAlt = value
        End Set
    End Property

    Public Property MissionLightsOff As Boolean
        Get
            Return Me._MissionLightsOff
        End Get
        Set(value As Boolean)
            If Me._MissionLightsOff = value Then Exit Property

            Me._MissionLightsOff = value
        End Set
    End Property

    Public Property Accepted As Integer
        Get
            Return Me._Accepted
        End Get
        Set(value As Integer)
            If Me._Accepted = value Then Exit Property

            Me._Accepted = value
        End Set
    End Property

    Public Property AmountDone As Double
        Get
            Return Me._AmountDone
        End Get
        Set(value As Double)
            If Me._AmountDone = value Then Exit Property

            Me._AmountDone = value
        End Set
    End Property

    Public Property MissionAid As Integer
        Get
            Return Me._MissionAid
        End Get
        Set(value As Integer)
            If Me._MissionAid = value Then Exit Property

            Me._MissionAid = value
        End Set
    End Property

    Public Property MissionAidRef As Integer
        Get
            Return Me._MissionAidRef
        End Get
        Set(value As Integer)
            If Me._MissionAidRef = value Then Exit Property

            Me._MissionAidRef = value
        End Set
    End Property

    Public Property MissionRepAward As Double
        Get
            Return Me._MissionRepAward
        End Get
        Set(value As Double)
            If Me._MissionRepAward = value Then Exit Property

            Me._MissionRepAward = value
        End Set
    End Property

    Public Property MissionRepPenalty As Double
        Get
            Return Me._MissionRepPenalty
        End Get
        Set(value As Double)
            If Me._MissionRepPenalty = value Then Exit Property

            Me._MissionRepPenalty = value
        End Set
    End Property

    Public Property NPC As Integer
        Get
            Return Me._NPC
        End Get
        Set(value As Integer)
            If Me._NPC = value Then Exit Property

            Me._NPC = value
        End Set
    End Property

    Public Property TimeElapsed As Integer
        Get
            Return Me._TimeElapsed
        End Get
        Set(value As Integer)
            If Me._TimeElapsed = value Then Exit Property

            Me._TimeElapsed = value
        End Set
    End Property

    Public Property MissionPax As Integer
        Get
            Return Me._MissionPax
        End Get
        Set(value As Integer)
            ' Unlike most setters here, assigns without an equality check.
            Me._MissionPax = value
        End Set
    End Property

    Public Property SuggestedAC As Integer
        Get
            Return Me._MissionSuggestedAC
        End Get
        Set(value As Integer)
            Me._MissionSuggestedAC = value
        End Set
    End Property

    ''' <summary>
    ''' Returns False without changing anything when the mission is already accepted (any nonzero
    ''' _Accepted counts as true) or when the user answers anything but Yes. On Yes, it sets
    ''' MissionAccepted to 1 directly in the table rather than through Save, so no other column is
    ''' rewritten.
    ''' </summary>
    Public Function Accept() As Boolean
        If Me._Accepted Then Return False
        Dim dRes As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Accept this " & Me.TypeString & " mission at " & Me._StartICAO & "?", "Accept Mission?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If dRes <> DialogResult.Yes Then Return False


        Dim conn2 As New SQLiteConnection(myPlayerConnectionString)
        conn2.Open()
        Dim comm2 As New SQLiteCommand("UPDATE Mission SET MissionAccepted = 1 WHERE MissionId = " & Me._ID.ToString, conn2)
        comm2.ExecuteNonQuery()
        conn2.Close()

        'Now deal with whether the mission brings cargo or not
        If Me._Type = 1 Or Me._Type = 2 Then
            ' Only types 1 and 2 hand this mission's ID to Mission_Move_MissionGoods_to_BaseCargo.
            ' All other types skip that step and return True straight away.
            Call Mission_Move_MissionGoods_to_BaseCargo(Me._ID)
        End If

        Return True
    End Function

    ''' <summary>
    ''' Writes every field to the Mission table with named parameters and returns True, or returns
    ''' False before opening a connection when either ICAO string is Nothing. An ID of 0 means no
    ''' row exists yet: the INSERT runs, and last_insert_rowid() then supplies the new key, which is
    ''' stored in _ID so the next Save becomes an UPDATE.
    ''' </summary>
    Public Function Save()
        If Me._StartICAO Is Nothing Or Me._EndICAO Is Nothing Then Return False

        Dim myConn = New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()

        Dim myCmd = New SQLiteCommand("", myConn)

        Dim sqlStmt As String = ""

        If Me._ID = 0 Then
            'DB entry does not exist yet, so execute the insert and get the ID this time
            sqlStmt = "INSERT INTO Mission (MissionType, MissionStartICAO, MissionEndICAO, MissionDistance, MissionName, MissionDescription, MissionExpiry, MissionTimeLimit, MissionFee, MissionPercentComplete, MissionResult, MissionCommodity, MissionCommodityPrice, MissionCommodityLimit, MissionSuggestedAC, MissionQuantity, MissionMaxAlt, MissionLightsOff, MissionPax, MissionAccepted, MissionAmountDone, MissionAid, MissionAidRef, MissionRepAward, MissionRepPenalty, MissionNPC, MissionTimeElapsed) VALUES (@type, @startICAO, @endICAO, @distance, @name, @description, @expiry, @timelimit, @fee, @percentComplete, @result, @commodity, @commodityPrice, @commodityLimit, @suggestedAC, @quantity, @maxAlt, @lightsOff, @pax, @accepted, @amountDone, @aid, @aidRef, @repAward, @repPenalty, @NPC, 0)"

            ' The INSERT writes MissionTimeElapsed as a literal 0 and takes no @id, because SQLite
            ' assigns the key.
            myCmd.CommandText = sqlStmt
        Else
            'DB entry already exists
            sqlStmt = "UPDATE Mission SET MissionType = @type, MissionStartICAO = @startICAO, MissionEndICAO = @endICAO, MissionDistance = @distance, MissionName = @name, MissionDescription = @description, MissionExpiry = @expiry, MissionTimeLimit = @timeLimit, MissionFee = @fee, MissionPercentComplete = @percentComplete, MissionResult = @result, MissionCommodity = @commodity, MissionCommodityPrice = @commodityPrice, MissionCommodityLimit = @commodityLimit, MissionSuggestedAC = @suggestedAC, MissionQuantity = @quantity, MissionMaxAlt = @maxAlt, MissionLightsOff = @lightsOff, MissionPax = @pax, MissionAccepted = @accepted, MissionAmountDone = @amountDone, MissionAid = @aid, MissionAidRef = @aidRef, MissionRepAward = @repAward, MissionRepPenalty = @repPenalty, MissionNPC = @NPC, MissionTimeElapsed = @timeElapsed WHERE MissionId = @id"

            myCmd.CommandText = sqlStmt
            ' @id is added only on this branch, because only the UPDATE's WHERE clause uses it.
            myCmd.Parameters.AddWithValue("@id", Me._ID)
        End If

        ' The shared parameters are added after the command text has been chosen; the INSERT text
        ' does not reference @timeElapsed.
        With myCmd.Parameters
            .AddWithValue("@type", Me._Type)
            .AddWithValue("@startICAO", Me._StartICAO)
            .AddWithValue("@endICAO", Me._EndICAO)
            .AddWithValue("@distance", Me._Distance)
            .AddWithValue("@name", Me._Name)
            .AddWithValue("@description", Me._Description)
            .AddWithValue("@expiry", Me._Expiry)
            .AddWithValue("@timeLimit", Me._TimeLimit)
            .AddWithValue("@fee", Me._Fee)
            .AddWithValue("@percentComplete", Me._PercentComplete)
            .AddWithValue("@result", Me._Result)
            .AddWithValue("@commodity", Me._Commodity)
            .AddWithValue("@commodityPrice", Me._CommodityPrice)
            .AddWithValue("@commodityLimit", Me._CommodityLimit)
            .AddWithValue("@suggestedAC", Me._MissionSuggestedAC)
            .AddWithValue("@quantity", Me._MissionQuantity)
            .AddWithValue("@maxAlt", Me._MissionMaxAlt)
            .AddWithValue("@lightsOff", Me._MissionLightsOff)
            .AddWithValue("@pax", Me._MissionPax)
            .AddWithValue("@accepted", Me._Accepted)
            .AddWithValue("@amountDone", Me._AmountDone)
            .AddWithValue("@aid", Me._MissionAid)
            .AddWithValue("@aidRef", Me._MissionAidRef)
            .AddWithValue("@repAward", Me._MissionRepAward)
            .AddWithValue("@repPenalty", Me._MissionRepPenalty)
            .AddWithValue("@NPC", Me._NPC)
            .AddWithValue("@timeElapsed", Me._TimeElapsed)
        End With

        myCmd.ExecuteNonQuery()

        ' last_insert_rowid() is tracked per connection, so it must run on myConn before that
        ' connection closes; ExecuteScalar's result is converted to Integer when assigned.
        If Me._ID = 0 Then
            myCmd.CommandText = "SELECT last_insert_rowid()"
            Me._ID = myCmd.ExecuteScalar()
        End If

        myCmd = Nothing
        myConn.Close()
        myConn = Nothing

        Return True
    End Function

    ''' <summary>
    ''' Removes the row whose MissionId equals _ID and always returns True; this object keeps all
    ''' its values, including the ID.
    ''' </summary>
    Public Function Delete() As Boolean
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim myCommand As New SQLiteCommand("DELETE FROM Mission WHERE MissionId = @id", myConnection)
        myCommand.Parameters.AddWithValue("@id", Me._ID)
        myCommand.ExecuteNonQuery()

        myConnection.Close()

        Return True
    End Function

    ''' <summary>
    ''' Every type except 6 costs reputation and removes the mission row. Type 6 keeps the row and
    ''' only clears its accepted flag.
    ''' </summary>
    Public Function Cancel() As Boolean
        'User wishes to cancel the mission
        'If npc mission type, update rep
        If Me._Type <> 6 Then
            ' The penalty is deducted from the NPC linked through _NPC. The same amount is then
            ' recorded against the company negated, so a penalty of 5 adds -5, with a description
            ' naming the NPC and the start airport.
            Dim myNPC As New NPC(Me._NPC)
            Call myNPC.DeductRep(Me._MissionRepPenalty)

            'Then fail and remove the mission, removing the aircraft assignment if applicable
            Call Company_add_rep(Me._MissionRepPenalty * -1, 3, Now, "", "Cancelled Mission for " & myNPC.Name & " at " & Me._StartICAO, False)
            ' For type 7 only, also deletes the Fleet rows whose FleetMission points at this
            ' mission, and reloads the personal form's fleet list when that form is open.
            If Me._Type = 7 Then
                Dim conn As New SQLiteConnection(myPlayerConnectionString)
                conn.Open()
                Dim comm As New SQLiteCommand("DELETE FROM Fleet WHERE FleetMission = @mis", conn)
                comm.Parameters.AddWithValue("@mis", Me._ID)
                comm.ExecuteNonQuery()
                If isMyPersonalOpen = True Then
                    myPersonalFrm.populate_fleet()
                End If
                conn.Close()
            End If
            ' Runs last, after the NPC and the company have been charged, and removes the mission
            ' row.
            Me.Delete()
        Else
            ' commodity mission type - just reset the Mission.Accepted to 0 and save - this will make
            ' the mission available again in the sitPlanner
            Me._Accepted = 0
            ' Persists Accepted = 0 as an UPDATE, since a mission loaded from the table has a
            ' nonzero ID.
            Me.Save()

        End If

        Return True
    End Function


End Class
