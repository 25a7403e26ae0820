Option Strict Off
Option Explicit On

'''<summary>
'''The Devart-style data set that frmFactories binds: its data adapter fills the table Factory.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DS_Factory_GetFactory
    Inherits FormDataSet
    
    ''' <summary>
    ''' The Factory table, made once in the constructor, added to Tables and returned as the same
    ''' instance by the Factory property.
    ''' </summary>
    Private tableFactory As FactoryDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' DataSetName follows the class name; the table itself is named "Factory" in its own
        ' constructor.
        Me.DataSetName = "DS_Factory_GetFactory"
        Me.tableFactory = New FactoryDataTable()
        ' Adding the table to the base's Tables is what makes it part of the data set.
        MyBase.Tables.Add(Me.tableFactory)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Factory() As FactoryDataTable
        Get
            ' Returns the field, never a new table, so filled rows stay visible.
            Return Me.tableFactory
        End Get
    End Property
    
    '''<summary>
    '''The columns of frmFactories's query, as its data adapter maps them.
    '''</summary>
    Public Class FactoryDataTable
        Inherits FormDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("Factory")
            ' Every column is stored, not computed, since its expression is Nothing, and each maps
            ' to an XML element.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryId", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryName", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' FactoryDefault and FactoryInactive are Long, not Boolean, so reading them gives a
            ' number rather than True or False.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryDefault", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryInactive", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            ' There are three numbered product slots that run in parallel. FactoryProd1 to 3 are
            ' Long, their descriptions below are String, and their priorities after
            ' FactoryRequires are Long; the three sets keep the same types and the same order.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryProd1", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryProd2", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryProd3", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryProd1Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryProd2Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryProd3Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' FactoryRequires is a single String column, not one column per product.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryRequires", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryProd1Priority", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryProd2Priority", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryProd3Priority", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            ' FactoryLastProcess and FactoryOpeningDate are the only Date columns among these data
            ' sets; the crew expiry and the pilot pay day are held as String.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryLastProcess", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' The opening cost is a Double, binary floating point, unlike the Decimal price in
            ' DS_CommodBuy_GetPrices.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryOpeningCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FactoryOpeningDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class
