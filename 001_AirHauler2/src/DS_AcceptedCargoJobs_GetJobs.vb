Option Strict Off
Option Explicit On

'''<summary>
'''The Devart-style data set that frmAcceptedCargoJobs binds: its data adapter fills the table CargoJobs.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DS_AcceptedCargoJobs_GetJobs
    Inherits FormDataSet
    
    ''' <summary>
    ''' The set's only table. It is created once in the constructor and never replaced, so the
    ''' CargoJobs property always returns the same instance that sits in the set's Tables
    ''' collection.
    ''' </summary>
    Private tableCargoJobs As CargoJobsDataTable
    
    ''' <summary>
    ''' DebuggerNonUserCode marks the constructor as non-user code, so the debugger steps over it
    ''' when Just My Code is on.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' The set takes its own class name as its DataSetName, which is the name it carries when
        ' it is written out, for example as XML.
        Me.DataSetName = "DS_AcceptedCargoJobs_GetJobs"
        Me.tableCargoJobs = New CargoJobsDataTable()
        ' Building the table is not enough. Adding it to the base set's Tables is what makes it
        ' part of the set and reachable by the name "CargoJobs" as well as through the property.
        MyBase.Tables.Add(Me.tableCargoJobs)
    End Sub
    
    ''' <summary>
    ''' The property is read-only, so callers can change the table's rows but cannot swap in another
    ''' table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property CargoJobs() As CargoJobsDataTable
        Get
            Return Me.tableCargoJobs
        End Get
    End Property
    
    '''<summary>
    '''The columns of frmAcceptedCargoJobs's query, as its data adapter maps them.
    '''</summary>
    Public Class CargoJobsDataTable
        Inherits FormDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' The name "CargoJobs" passed to the base constructor is the table name the data
            ' adapter fills.
            MyBase.New("CargoJobs")
            ' The columns are added in a fixed order, so each column's ordinal follows this list.
            ' JobId is column 0 and CargoTypeImage, the last of the 38, is column 37. Each column
            ' passes Nothing as its expression, so none is computed. MappingType.Element writes
            ' each one as a child element in XML.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobId", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobToICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobToCity", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobFromICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobFromCity", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' Distance, cargo id, TAS and weight are Long whole numbers, while the fee and
            ' coordinate columns below are Double.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobDistance", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobCargo", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobCargoDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobTASRequired", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobWeightLBS", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            ' Expiry and completion times are String columns, not DateTime, so any date arithmetic
            ' must first parse the text.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobExpiry", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobTime", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            ' Flags such as JobInProgress, JobIsAI, JobCompleted, JobFragile and JobWrongDelivery
            ' are String columns, not Boolean, so any test on them compares the stored text.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobInProgress", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobIsAI", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobStartLat", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobStartLon", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobEndLat", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobEndLon", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobCompleted", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobCompletedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' JobDelivered is Double, unlike the Long JobWeightLBS.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobDelivered", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobCondition", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobFeePaid", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobCompletedAt", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobSuggestedAC", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' JobStatus and JobCondition are Long codes.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobStatus", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobFragile", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobWrongDelivery", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobCurrentPilot", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobIsAntiMeridian", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' JobOriginalFee sits beside JobFee and JobFeePaid, so three separate fee amounts are
            ' held per row.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobOriginalFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobUD1", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobUD2", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' The UD columns mix types: UD1, UD2 and UD5 hold strings, while UD3 and UD4 hold Long
            ' values.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobUD3", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobUD4", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobUD5", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' This is the only column without the Job prefix. It holds raw bytes as Byte(), so a
            ' bound control shows a picture only if it converts those bytes itself.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CargoTypeImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class
