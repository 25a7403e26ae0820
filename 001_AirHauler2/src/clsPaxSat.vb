' Records passenger satisfaction scores with timestamps in the PaxSat table and reports their
' average. Save appends one row from Value and Timestamp, and GetRating averages every stored
' value regardless of time. Each method opens its own connection inside Using blocks.
Imports Devart.Data.SQLite

Public Class clsPaxSat

#Region "Properties"
	Private _ID As Integer
	Public Property ID() As Integer
		Get
			Return _ID
		End Get
		Set(ByVal value As Integer)
			If _ID = value Then Exit Property
			_ID = value
		End Set
	End Property

	Private _Value As Integer
	Public Property Value() As Integer
		Get
			Return _Value
		End Get
		Set(ByVal value As Integer)
			If _Value = value Then Exit Property
			_Value = value
		End Set
	End Property

	Private _Timestamp As Date
	Public Property Timestamp() As Date
		Get
			Return _Timestamp
		End Get
		Set(ByVal value As Date)
			If _Timestamp = value Then Exit Property
			_Timestamp = value
		End Set
	End Property
#End Region

#Region "Public Methods"
	''' <summary>
	''' Always inserts and never updates; ID is neither read nor set, so calling Save twice stores
	''' two rows.
	''' </summary>
	Public Function Save()
       Using myPlayerConn As New SQLiteConnection(myPlayerConnectionString)
		myPlayerConn.Open()
        Using sqlCmd As New SQLiteCommand("INSERT INTO PaxSat (PaxSatValue, PaxSatTimestamp) VALUES (@value, @timestamp)", myPlayerConn)
        sqlCmd.Parameters.AddWithValue("@value", _Value)
        sqlCmd.Parameters.AddWithValue("@timestamp", _Timestamp)
        sqlCmd.ExecuteNonQuery()
        End Using
        myPlayerConn.Close()
       End Using
		Return True
	End Function

	''' <summary>
	''' On an empty table, AVG yields NULL and the result stays 0. Scores of 3 and 4 give 3.5,
	''' because AVG returns a real value even though the scores are integers.
	''' </summary>
	Public Function GetRating() As Double
		GetRating = 0
		Using myPlayerConn As New SQLiteConnection(myPlayerConnectionString)
		myPlayerConn.Open()
		Dim retVal As Object
        Using sqlCmd As New SQLiteCommand("SELECT AVG(PaxSatValue) as Rating FROM PaxSat", myPlayerConn)
        retVal = sqlCmd.ExecuteScalar()
		If IsDBNull(retVal) = False Then GetRating = retVal
        End Using
		myPlayerConn.Close()
		End Using
	End Function
#End Region

End Class
