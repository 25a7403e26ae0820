Option Strict Off
Option Explicit On

'''<summary>
'''The Devart-style data set that frmCommodBuySell binds: its data adapter fills the table AirportPrices.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DS_CommodBuy_GetPrices
    Inherits FormDataSet
    
    ''' <summary>
    ''' The AirportPrices table, created once in the constructor, added to Tables and returned by
    ''' the AirportPrices property as the same instance each time.
    ''' </summary>
    Private tableAirportPrices As AirportPricesDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' DataSetName follows the class name; the table's own name, "AirportPrices", is given in
        ' its constructor.
        Me.DataSetName = "DS_CommodBuy_GetPrices"
        Me.tableAirportPrices = New AirportPricesDataTable()
        ' This Add is what puts the table among the data set's tables; the field alone would not.
        MyBase.Tables.Add(Me.tableAirportPrices)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property AirportPrices() As AirportPricesDataTable
        Get
            ' Hands out the field, so rows filled earlier stay visible here.
            Return Me.tableAirportPrices
        End Get
    End Property
    
    '''<summary>
    '''The columns of frmCommodBuySell's query, as its data adapter maps them.
    '''</summary>
    Public Class AirportPricesDataTable
        Inherits FormDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("AirportPrices")
            ' Ids, cargo id and current stock are Long, and the description and ICAO are String.
            ' No column has an expression, and each maps to an XML element.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("AirportPricesId", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("AirportPricesCargoId", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CargoTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' The price is the only Decimal column in these data sets. It keeps exact decimal
            ' amounts where the crew, factory, pilot and route tables use Double.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("AirportPricesPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("AirportPricesStockCurrent", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("AirportPricesICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class
