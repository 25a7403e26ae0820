Option Strict Off
Option Explicit On

'''<summary>
'''The Devart-style data set that frmSDAIPilotChooser binds: its data adapter fills the table Pilot.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DS_SDPilotChooser_GetAIPilots
    Inherits FormDataSet
    
    ''' <summary>
    ''' The Pilot table, made once in the constructor, added to Tables and handed out unchanged by
    ''' the Pilot property, so all callers share one instance.
    ''' </summary>
    Private tablePilot As PilotDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' DataSetName follows the class name; the table's name, "Pilot", comes from its own
        ' constructor.
        Me.DataSetName = "DS_SDPilotChooser_GetAIPilots"
        Me.tablePilot = New PilotDataTable()
        ' Adding the table is what makes it one of the data set's tables.
        MyBase.Tables.Add(Me.tablePilot)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Pilot() As PilotDataTable
        Get
            ' Returns the field, never a fresh table, so filled rows stay visible here.
            Return Me.tablePilot
        End Get
    End Property
    
    '''<summary>
    '''The columns of frmSDAIPilotChooser's query, as its data adapter maps them.
    '''</summary>
    Public Class PilotDataTable
        Inherits FormDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("Pilot")
            ' Every column here is stored, not computed, since its expression is Nothing, and each
            ' maps to an XML element.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotId", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotName", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' PilotFlightMin and PilotRWMin are whole numbers held as Long.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotFlightMin", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotRWMin", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotRank", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            ' The location is held twice: as the String PilotLocation and as the Long
            ' PilotLocationId.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotLocationId", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            ' The completed and failed job counts and the maximum job size and distance are Long;
            ' PilotMaxPayDay below is a Double.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotJobsCompleted", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotJobsFailed", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotMaxJobSize", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotMaxJobDistance", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotMaxPayDay", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' Salary and pay are Double, binary floating point, unlike the Decimal price in
            ' DS_CommodBuy_GetPrices.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotMonthlySalary", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotPay", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            ' PilotNextPayDay is a String, not a Date, so comparing or sorting it works on its
            ' text; PilotPayMissed after it is a Long count.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotNextPayDay", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotPayMissed", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            ' The four PilotP columns match the four CrewP columns of DS_AvailCrew_GetCrew in
            ' order and type, all Double.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotPTime", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotPDamage", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotPPay", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotPRepair", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            ' The five PilotUD columns mix types: 1, 2 and 5 are String, while 3 and 4 are Long.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotUD1", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotUD2", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotUD3", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotUD4", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PilotUD5", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' The L_ columns close the table. The first two repeat the crew table's L_ columns
            ' with the same types, and L_RankUpAtJobs, a Long, is the only one added here.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("L_RankDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("L_RankMTOWLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("L_RankUpAtJobs", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class
