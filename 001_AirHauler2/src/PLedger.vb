Imports Devart.Data.SQLite

''' <summary>
''' Holds one personal ledger entry in memory and writes it as a new row of the PersonalLedger table
''' in the player database. The caller sets the entry's fields through the properties, then calls
''' Save, which binds each backing field to a named parameter of a single INSERT. Each Save call
''' adds another row, so saving the same object twice stores two identical entries. Save does not
''' read the generated key back into _ID.
''' </summary>
Public Class PLedger
    ''' <summary>
    ''' Nothing in this class assigns _ID, so a new or just-saved entry reports 0 here.
    ''' </summary>
    Private _ID As Integer 'Read only
    Public ReadOnly Property ID As Integer
        Get
            Return _ID
        End Get
    End Property

    Private _Type As Integer
    Public Property Type As Integer
        Get
            Return _Type
        End Get
        Set(value As Integer)
            ' Each setter compares before assigning, which gives the same result as a plain
            ' assignment because no other state or event depends on the change.
            If _Type <> value Then
                _Type = value
            End If
        End Set
    End Property

    Private _Amount As Double = 0
    Public Property Amount As Double
        Get
            Return _Amount
        End Get
        Set(value As Double)
            If _Amount <> value Then
                _Amount = value
            End If
        End Set
    End Property

    Private _Description As String = ""
    Public Property Description As String
        Get
            Return _Description
        End Get
        Set(value As String)
            If _Description <> value Then
                _Description = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Now is taken when the object is built, so an entry whose Date is never set records its
    ''' creation time rather than the moment Save runs.
    ''' </summary>
    Private _Date As Date = Now
    Public Property [Date] As Date
        Get
            Return _Date
        End Get
        Set(value As Date)
            If _Date <> value Then
                _Date = value
            End If
        End Set
    End Property

    Private _Quantity As Integer = 0
    Public Property Quantity As Integer
        Get
            Return _Quantity
        End Get
        Set(value As Integer)
            If _Quantity <> value Then
                _Quantity = value
            End If
        End Set
    End Property

    Private _UnitCost As Double = 0
    Public Property UnitCost As Double
        Get
            Return _UnitCost
        End Get
        Set(value As Double)
            If _UnitCost <> value Then
                _UnitCost = value
            End If
        End Set
    End Property

    Public Function Save() As Boolean
        Dim myconnection As New SQLiteConnection(myPlayerConnectionString)
        Try
            myconnection.Open()
            ' Values go in as parameters rather than being joined into the SQL text, so a
            ' description containing quotes is stored as typed.
            Using command As New SQLiteCommand("INSERT INTO PersonalLedger (PLedgerType, PLedgerAmount, PLedgerDescription, PLedgerDate, PLedgerQuantity, PLedgerUnitCost) VALUES (@type, @amount, @description, @mydate, @quantity, @unitcost)", myconnection)
                command.Parameters.AddWithValue("@type", _Type)
                command.Parameters.AddWithValue("@amount", _Amount)
                command.Parameters.AddWithValue("@description", _Description)
                command.Parameters.AddWithValue("@mydate", _Date)
                command.Parameters.AddWithValue("@quantity", _Quantity)
                command.Parameters.AddWithValue("@unitcost", _UnitCost)
                command.ExecuteNonQuery()
            End Using
        Finally
            ' Finally closes the connection even when Open or the insert throws; the exception
            ' still reaches the caller, so True is returned only after a successful insert.
            myconnection.Close()
        End Try
        Return True
    End Function

End Class
