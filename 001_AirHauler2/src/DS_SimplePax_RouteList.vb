Option Strict Off
Option Explicit On

'''<summary>
'''The Devart-style data set that frmSimplePax binds: its data adapter fills the table PaxRoute.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DS_SimplePax_RouteList
    Inherits FormDataSet
    
    ''' <summary>
    ''' The PaxRoute table, made once in the constructor, added to Tables and returned unchanged by
    ''' the PaxRoute property.
    ''' </summary>
    Private tablePaxRoute As PaxRouteDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' DataSetName follows the class name; the table is named "PaxRoute" in its own
        ' constructor.
        Me.DataSetName = "DS_SimplePax_RouteList"
        Me.tablePaxRoute = New PaxRouteDataTable()
        ' The Add is what puts the table among the data set's tables.
        MyBase.Tables.Add(Me.tablePaxRoute)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property PaxRoute() As PaxRouteDataTable
        Get
            ' Returns the field, never a new table, so filled rows stay visible.
            Return Me.tablePaxRoute
        End Get
    End Property
    
    '''<summary>
    '''The columns of frmSimplePax's query, as its data adapter maps them.
    '''</summary>
    Public Class PaxRouteDataTable
        Inherits FormDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("PaxRoute")
            ' RouteID is spelt with a capital D, unlike the Id suffix used elsewhere in these
            ' tables. Every column is stored, with a Nothing expression, and maps to an XML
            ' element.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RouteID", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RouteFromICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' RouteFleetId is a Long. FleetDesc, FleetFlightSimAircraft and FleetFlightSimType
            ' below bear the same names the fleet screen reads from its Fleet query.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RouteFleetId", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RouteToICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RouteAircraft", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FleetDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FleetFlightSimAircraft", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FleetFlightSimType", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' Distance is a whole number held as Long, while duration and estimated fuel are
            ' Double.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RouteDistance", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RouteDuration", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RouteEstFuel", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            ' The pilot count and maximum seats are Long.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RoutePilots", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RouteMaxSeats", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            ' RouteDeleted is the only Boolean column among these data sets, so it reads as True
            ' or False rather than as a number.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RouteDeleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class
