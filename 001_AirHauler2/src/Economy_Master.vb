' Maintains the myMarketData array of per-airport commodity prices, stock levels and production
' figures. populate_from_db rebuilds it from the AirportPrices table in the static database.
' save_to_XML and load_from_XML write and read the same array as market.xml in the application
' folder, so a saved snapshot can stand in for the database load on a later start. Each method
' replaces or reads the whole array; none merges.
Imports Devart.Data.SQLite
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO

Public Class Economy_Master


    Public Sub New()
    End Sub

    Public Function load_from_XML()
        Console.WriteLine("Market XML Input START: " & Now.ToLongTimeString)
        'load market data from XML for quicker startup
        Dim fs As New FileStream(myAppPath & "\market.xml", FileMode.Open, FileAccess.Read)
        Try
            Dim xmlSer As New XmlSerializer(GetType(MarketDataStructure()))
            ' myMarketData is assigned only after Deserialize succeeds, so a malformed file leaves
            ' the existing array untouched while Finally closes the stream.
            myMarketData = CType(xmlSer.Deserialize(fs), MarketDataStructure())
        Finally
            fs.Close()
        End Try
        Console.WriteLine("Market XML Input STOP: " & Now.ToLongTimeString)
        Return True
    End Function

    Public Function save_to_XML()
        'saves the marketdata structure to an XML file
        Console.WriteLine("Market XML OUTPUT START: " & Now.ToLongTimeString)
        ' FileMode.Create truncates any existing market.xml, and the serializer type matches
        ' load_from_XML's, so the two round-trip.
        Dim fs As New FileStream(myAppPath & "\market.xml", FileMode.Create, FileAccess.Write)
        Dim xmlSer As New XmlSerializer(GetType(MarketDataStructure()))
        xmlSer.Serialize(fs, myMarketData)
        fs.Close()
        Console.WriteLine("Market XML OUTPUT STOP: " & Now.ToLongTimeString)
        Return True
    End Function

    Public Function update_db(ByVal execDate As DateTime, Optional ByVal ICAO As String = "") As Boolean
        Exit Function
    End Function

    Public Function populate_from_db()
        'load lastest marketdata from database into marketdatastructure

        Dim conn As SQLiteConnection
        Dim connstring As String
        Dim sqlstring As String
        Dim command As SQLiteCommand
        Dim dr As SQLiteDataReader
        Dim myMarketCtr As Int32 = 0

        'resize the array
        ReDim myMarketData(0)

        connstring = myStaticConnectionString
        conn = New SQLiteConnection(connstring)
        conn.Open()
        sqlstring = "SELECT * FROM AirportPrices"
        command = New SQLiteCommand(sqlstring, conn)
        dr = command.ExecuteReader
        Console.WriteLine("Market Loading Start: " & Now.ToLongTimeString)
        Dim mytempctr As Int32 = 0
        While dr.Read
            'resize the array
            ReDim Preserve myMarketData(myMarketCtr)
            myMarketData(myMarketCtr).Airport = dr.Item("AirportPricesICAO")
            myMarketData(myMarketCtr).CommodityId = dr.Item("AirportPricesCargoId")
            myMarketData(myMarketCtr).Price = dr.Item("AirportPricesPrice")
            myMarketData(myMarketCtr).StockLevel = dr.Item("AirportPricesStockCurrent")
            myMarketData(myMarketCtr).Consumption = dr.Item("AirportPricesConsume")
            myMarketData(myMarketCtr).Production = dr.Item("AirportPricesProduce")
            ' LastProcess is stamped with the load time instead of coming from the table.
            myMarketData(myMarketCtr).LastProcess = Now
            myMarketData(myMarketCtr).StockMin = dr.Item("AirportPricesMinStock")
            myMarketData(myMarketCtr).StockMax = dr.Item("AirportPricesMaxStock")
            myMarketData(myMarketCtr).NominalPrice = dr.Item("AirportPricesCargoNominalPrice")
            ' Progress output: the check runs before the increment, so it prints the running count
            ' 100, then 200, 300 and so on.
            If mytempctr = 100 Then
                Console.WriteLine(myMarketCtr.ToString)
                mytempctr = 0
            End If
            mytempctr = mytempctr + 1
            myMarketCtr = myMarketCtr + 1
        End While
        Console.WriteLine("Market Loading STOP: " & Now.ToLongTimeString & " : " & myMarketCtr.ToString)
        dr.Close()
        conn.Close()
        dr = Nothing
        conn = Nothing
        Return True
    End Function

End Class
