Option Strict Off
Option Explicit On

'''<summary>
'''The Devart-style data set that frmFactories binds: its data adapter fills the table FactoryStock.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DS_Factory_GetStock
    Inherits FormDataSet
    
    ''' <summary>
    ''' The FactoryStock table, created once in the constructor, added to Tables and returned
    ''' unchanged by the FactoryStock property.
    ''' </summary>
    Private tableFactoryStock As FactoryStockDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' The data set is named after its class; the table is named "FactoryStock" in its own
        ' constructor.
        Me.DataSetName = "DS_Factory_GetStock"
        Me.tableFactoryStock = New FactoryStockDataTable()
        ' The Add puts the table among the data set's tables; the field alone would not.
        MyBase.Tables.Add(Me.tableFactoryStock)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property FactoryStock() As FactoryStockDataTable
        Get
            Return Me.tableFactoryStock
        End Get
    End Property
    
    '''<summary>
    '''The columns of frmFactories's query, as its data adapter maps them.
    '''</summary>
    Public Class FactoryStockDataTable
        Inherits FormDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("FactoryStock")
            ' No column is computed, since each expression is Nothing, and each column maps to an
            ' XML element.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryStockId", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            ' Each stock row carries the factory twice, as its ICAO (String) and its id (Long). It
            ' carries the cargo twice too, as an item id (Long) and a description (String).
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryStockFactoryICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryStockFactoryId", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryStockCargoItem", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryStockCargoDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' The quantity is a whole number held as Long.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryStockQuantity", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class
