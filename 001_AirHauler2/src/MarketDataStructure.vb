''' <summary>
''' One commodity's market at one airport, as Economy_Master reads it from AirportPrices and
''' keeps it in market.xml (XmlSerializer writes the public fields).
''' </summary>
Public Structure MarketDataStructure
    Public Airport As String
    Public CommodityId As Integer
    Public Price As Double
    Public StockLevel As Double
    Public StockMin As Double
    Public StockMax As Double
    Public Consumption As Double
    Public Production As Double
    Public LastProcess As Date
    Public NominalPrice As Double
End Structure

''' <summary>
''' The market data Economy_Master fills and saves.
''' </summary>
Public Module Module_MarketData
    Public myMarketData() As MarketDataStructure
End Module
