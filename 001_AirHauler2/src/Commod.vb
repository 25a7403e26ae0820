''' <summary>
''' One commodity (cargo type) of the CargoType table in the company save. Tier 1 goods are raw
''' goods; higher tiers are made in factories from a recipe, a comma-separated list of component
''' cargo ids with one entry per unit needed ("79,79,80,81" is two of 79 and one each of 80 and
''' 81).
''' </summary>
Public Class Commod
    Private _ID As Integer
    Private _Desc As String = ""
    Private _Tier As Integer
    Private _NominalCost As Double
    Private _CargoFee As Double
    Private _Recipe As String = ""
    Private _RecipeTimeMins As Integer

    ''' <summary>
    ''' Loads by CargoTypeId; with an id of 0 the commodity is looked up by its description
    ''' instead. With no match ID stays 0 and Desc stays empty.
    ''' </summary>
    Public Sub New(ByVal id As Integer, ByVal name As String)
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("", myConnection)
        If id = 0 Then
            myCommand.CommandText = "SELECT * FROM CargoType WHERE CargoTypeDesc = @desc"
            myCommand.Parameters.AddWithValue("@desc", name)
        Else
            myCommand.CommandText = "SELECT * FROM CargoType WHERE CargoTypeId = @id"
            myCommand.Parameters.AddWithValue("@id", id)
        End If
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader()

        If myReader.HasRows = True Then
            myReader.Read()

            _ID = CInt(myReader("CargoTypeId"))
            _Desc = myReader("CargoTypeDesc").ToString
            If IsDBNull(myReader("CargoTypeTier")) = False Then _Tier = CInt(myReader("CargoTypeTier"))
            If IsDBNull(myReader("CargoTypeNominalCost")) = False Then _NominalCost = CDbl(myReader("CargoTypeNominalCost"))
            If IsDBNull(myReader("CargoTypeFee")) = False Then _CargoFee = CDbl(myReader("CargoTypeFee"))
            _Recipe = myReader("CargoTypeRecipe").ToString
            If IsDBNull(myReader("CargoTypeRecipeTimeMins")) = False Then _RecipeTimeMins = CInt(myReader("CargoTypeRecipeTimeMins"))
        End If

        myReader.Close()
        myConnection.Close()
        myConnection = Nothing
        myReader = Nothing
    End Sub

    Public ReadOnly Property ID() As Integer
        Get
            Return _ID
        End Get
    End Property

    Public ReadOnly Property Desc() As String
        Get
            Return _Desc
        End Get
    End Property

    Public ReadOnly Property Tier() As Integer
        Get
            Return _Tier
        End Get
    End Property

    ''' <summary>
    ''' Nominal value per lb (CargoTypeNominalCost).
    ''' </summary>
    Public ReadOnly Property NominalCost() As Double
        Get
            Return _NominalCost
        End Get
    End Property

    ''' <summary>
    ''' Transport fee per lb (CargoTypeFee).
    ''' </summary>
    Public ReadOnly Property CargoFee() As Double
        Get
            Return _CargoFee
        End Get
    End Property

    ''' <summary>
    ''' The component ids, one entry per unit needed; empty for goods that are not made.
    ''' </summary>
    Public ReadOnly Property Recipe() As String
        Get
            Return _Recipe
        End Get
    End Property

    ''' <summary>
    ''' How many units a factory makes in one production cycle of Env_buildInterval minutes. A
    ''' unit takes CargoTypeRecipeTimeMins minutes, so a cycle makes Env_buildInterval divided by
    ''' that, rounded down, and never less than one (also when no time is set).
    ''' </summary>
    Public ReadOnly Property RecipeNumPerCycle() As Integer
        Get
            If _RecipeTimeMins <= 0 Then Return 1
            Dim perCycle As Integer = CInt(Math.Floor(Env_buildInterval / _RecipeTimeMins))
            If perCycle < 1 Then perCycle = 1
            Return perCycle
        End Get
    End Property

    ''' <summary>
    ''' The recipe in words, as get_component_list returns it.
    ''' </summary>
    Public Function component_list() As String
        Return get_component_list()
    End Function

    ''' <summary>
    ''' Lists the components one unit needs, each distinct component once with its count, in recipe
    ''' order: "79,79,80" gives "2 x Capacitors, 1 x Steel". Empty when there is no recipe.
    ''' </summary>
    Public Function get_component_list() As String
        If Trim(_Recipe) = "" Then Return ""

        Dim ids As New List(Of Integer)
        Dim counts As New List(Of Integer)
        For Each item As String In Split(_Recipe, ",")
            If Trim(item) = "" Then Continue For
            Dim itemId As Integer = CInt(item)
            Dim i As Integer = ids.IndexOf(itemId)
            If i < 0 Then
                ids.Add(itemId)
                counts.Add(1)
            Else
                counts(i) += 1
            End If
        Next

        Dim strResult As String = ""
        For i As Integer = 0 To ids.Count - 1
            If strResult <> "" Then strResult &= ", "
            strResult &= counts(i).ToString & " x " & commod_get_name(ids(i))
        Next
        Return strResult
    End Function

    ''' <summary>
    ''' Puts quantity units of this commodity into a factory's stock: added to the factory's
    ''' existing line for it, or a new FactoryStock line (with the factory's ICAO) when it has none.
    ''' </summary>
    Public Function AddStockToFactory(ByVal factoryId As Integer, ByVal quantity As Integer) As Boolean
        If _ID = 0 Or quantity <= 0 Then Return False

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("UPDATE FactoryStock SET FactoryStockQuantity = (FactoryStockQuantity + @quantity) WHERE FactoryStockFactoryId = @factoryId AND FactoryStockCargoItem = @item", myConnection)
        myCommand.Parameters.AddWithValue("@quantity", quantity)
        myCommand.Parameters.AddWithValue("@factoryId", factoryId)
        myCommand.Parameters.AddWithValue("@item", _ID)
        Dim rows As Integer = myCommand.ExecuteNonQuery()

        If rows = 0 Then
            Dim myFactory As New clsFactory(factoryId)
            myCommand.CommandText = "INSERT INTO FactoryStock (FactoryStockFactoryICAO, FactoryStockFactoryId, FactoryStockCargoItem, FactoryStockCargoDesc, FactoryStockQuantity) VALUES (@icao, @factoryId, @item, @desc, @quantity)"
            myCommand.Parameters.AddWithValue("@icao", myFactory.ICAO)
            myCommand.Parameters.AddWithValue("@desc", _Desc)
            myCommand.ExecuteNonQuery()
        End If

        myConnection.Close()
        myConnection = Nothing

        Return True
    End Function

End Class
