Option Strict Off
Option Explicit On

'''<summary>
'''The Devart-style data set that frmAvailCrew binds: its data adapter fills the table Crew.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DS_AvailCrew_GetCrew
    Inherits FormDataSet
    
    ''' <summary>
    ''' The one Crew table of this data set. It is created in the constructor, added to the data
    ''' set's Tables and handed out unchanged by the Crew property, so the data set and every caller
    ''' of Crew share one instance.
    ''' </summary>
    Private tableCrew As CrewDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' DataSetName names the data set itself, after its class; the table keeps its own name,
        ' "Crew", which is set in CrewDataTable's constructor.
        Me.DataSetName = "DS_AvailCrew_GetCrew"
        ' The table is built before it is added, so its columns already exist when it joins the
        ' data set's tables.
        Me.tableCrew = New CrewDataTable()
        ' Without this Add the field would hold a table that is not among the data set's tables,
        ' and anything working through Tables would not find it.
        MyBase.Tables.Add(Me.tableCrew)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Crew() As CrewDataTable
        Get
            ' Returns the field, never a fresh table, so rows that were already filled stay
            ' visible through this property.
            Return Me.tableCrew
        End Get
    End Property
    
    '''<summary>
    '''The columns of frmAvailCrew's query, as its data adapter maps them.
    '''</summary>
    Public Class CrewDataTable
        Inherits FormDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("Crew")
            ' Each column is a plain stored column. The Nothing expression means no computed
            ' value, and MappingType.Element writes the column as a child element when the data
            ' set is written as XML.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CrewId", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CrewName", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' Rank and hours are whole numbers held as Long, a 64-bit integer.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CrewRank", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CrewHours", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            ' Salary and the four CrewP columns are Double, which is binary floating point, unlike
            ' the Decimal price in DS_CommodBuy_GetPrices.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CrewMonthlySalary", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CrewDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' CrewExpires is a String, not a Date, so sorting or comparing it works on its text.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CrewExpires", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CrewPTime", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CrewPDamage", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CrewPPay", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CrewPRepair", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            ' The two L_ columns close the table; DS_SDPilotChooser_GetAIPilots declares the same
            ' two names with the same types.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("L_RankDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("L_RankMTOWLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class
