Namespace playerDataSetTableAdapters
    
    Partial Public Class CargoJobsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.Devart.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "CargoJobs"
            tableMapping.ColumnMappings.Add("JobId", "JobId")
            tableMapping.ColumnMappings.Add("JobToICAO", "JobToICAO")
            tableMapping.ColumnMappings.Add("JobToCity", "JobToCity")
            tableMapping.ColumnMappings.Add("JobFromICAO", "JobFromICAO")
            tableMapping.ColumnMappings.Add("JobFromCity", "JobFromCity")
            tableMapping.ColumnMappings.Add("JobDistance", "JobDistance")
            tableMapping.ColumnMappings.Add("JobCargo", "JobCargo")
            tableMapping.ColumnMappings.Add("JobCargoDesc", "JobCargoDesc")
            tableMapping.ColumnMappings.Add("JobTASRequired", "JobTASRequired")
            tableMapping.ColumnMappings.Add("JobWeightLBS", "JobWeightLBS")
            tableMapping.ColumnMappings.Add("JobFee", "JobFee")
            tableMapping.ColumnMappings.Add("JobExpiry", "JobExpiry")
            tableMapping.ColumnMappings.Add("JobTime", "JobTime")
            tableMapping.ColumnMappings.Add("JobInProgress", "JobInProgress")
            tableMapping.ColumnMappings.Add("JobIsAI", "JobIsAI")
            tableMapping.ColumnMappings.Add("JobStartLat", "JobStartLat")
            tableMapping.ColumnMappings.Add("JobStartLon", "JobStartLon")
            tableMapping.ColumnMappings.Add("JobEndLat", "JobEndLat")
            tableMapping.ColumnMappings.Add("JobEndLon", "JobEndLon")
            tableMapping.ColumnMappings.Add("JobCompleted", "JobCompleted")
            tableMapping.ColumnMappings.Add("JobCompletedBy", "JobCompletedBy")
            tableMapping.ColumnMappings.Add("JobDelivered", "JobDelivered")
            tableMapping.ColumnMappings.Add("JobCondition", "JobCondition")
            tableMapping.ColumnMappings.Add("JobFeePaid", "JobFeePaid")
            tableMapping.ColumnMappings.Add("JobCompletedAt", "JobCompletedAt")
            tableMapping.ColumnMappings.Add("JobSuggestedAC", "JobSuggestedAC")
            tableMapping.ColumnMappings.Add("JobStatus", "JobStatus")
            tableMapping.ColumnMappings.Add("JobFragile", "JobFragile")
            tableMapping.ColumnMappings.Add("JobWrongDelivery", "JobWrongDelivery")
            tableMapping.ColumnMappings.Add("JobCurrentPilot", "JobCurrentPilot")
            tableMapping.ColumnMappings.Add("JobIsAntiMeridian", "JobIsAntiMeridian")
            tableMapping.ColumnMappings.Add("JobOriginalFee", "JobOriginalFee")
            tableMapping.ColumnMappings.Add("JobUD1", "JobUD1")
            tableMapping.ColumnMappings.Add("JobUD2", "JobUD2")
            tableMapping.ColumnMappings.Add("JobUD3", "JobUD3")
            tableMapping.ColumnMappings.Add("JobUD4", "JobUD4")
            tableMapping.ColumnMappings.Add("JobUD5", "JobUD5")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""CargoJobs"" WHERE ((""JobId"" = :Original_JobId)" & _
                " AND ((:IsNull_JobToICAO = 1 AND ""JobToICAO"" IS NULL) OR (""JobToICAO"" = :Original_JobToICAO))" & _
                " AND ((:IsNull_JobToCity = 1 AND ""JobToCity"" IS NULL) OR (""JobToCity"" = :Original_JobToCity))" & _
                " AND ((:IsNull_JobFromICAO = 1 AND ""JobFromICAO"" IS NULL) OR (""JobFromICAO"" = :Original_JobFromICAO))" & _
                " AND ((:IsNull_JobFromCity = 1 AND ""JobFromCity"" IS NULL) OR (""JobFromCity"" = :Original_JobFromCity))" & _
                " AND ((:IsNull_JobDistance = 1 AND ""JobDistance"" IS NULL) OR (""JobDistance"" = :Original_JobDistance))" & _
                " AND ((:IsNull_JobCargo = 1 AND ""JobCargo"" IS NULL) OR (""JobCargo"" = :Original_JobCargo))" & _
                " AND ((:IsNull_JobCargoDesc = 1 AND ""JobCargoDesc"" IS NULL) OR (""JobCargoDesc"" = :Original_JobCargoDesc))" & _
                " AND ((:IsNull_JobTASRequired = 1 AND ""JobTASRequired"" IS NULL) OR (""JobTASRequired"" = :Original_JobTASRequired))" & _
                " AND ((:IsNull_JobWeightLBS = 1 AND ""JobWeightLBS"" IS NULL) OR (""JobWeightLBS"" = :Original_JobWeightLBS))" & _
                " AND ((:IsNull_JobFee = 1 AND ""JobFee"" IS NULL) OR (""JobFee"" = :Original_JobFee))" & _
                " AND ((:IsNull_JobExpiry = 1 AND ""JobExpiry"" IS NULL) OR (""JobExpiry"" = :Original_JobExpiry))" & _
                " AND ((:IsNull_JobTime = 1 AND ""JobTime"" IS NULL) OR (""JobTime"" = :Original_JobTime))" & _
                " AND ((:IsNull_JobInProgress = 1 AND ""JobInProgress"" IS NULL) OR (""JobInProgress"" = :Original_JobInProgress))" & _
                " AND ((:IsNull_JobIsAI = 1 AND ""JobIsAI"" IS NULL) OR (""JobIsAI"" = :Original_JobIsAI))" & _
                " AND ((:IsNull_JobStartLat = 1 AND ""JobStartLat"" IS NULL) OR (""JobStartLat"" = :Original_JobStartLat))" & _
                " AND ((:IsNull_JobStartLon = 1 AND ""JobStartLon"" IS NULL) OR (""JobStartLon"" = :Original_JobStartLon))" & _
                " AND ((:IsNull_JobEndLat = 1 AND ""JobEndLat"" IS NULL) OR (""JobEndLat"" = :Original_JobEndLat))" & _
                " AND ((:IsNull_JobEndLon = 1 AND ""JobEndLon"" IS NULL) OR (""JobEndLon"" = :Original_JobEndLon))" & _
                " AND ((:IsNull_JobCompleted = 1 AND ""JobCompleted"" IS NULL) OR (""JobCompleted"" = :Original_JobCompleted))" & _
                " AND ((:IsNull_JobCompletedBy = 1 AND ""JobCompletedBy"" IS NULL) OR (""JobCompletedBy"" = :Original_JobCompletedBy))" & _
                " AND ((:IsNull_JobDelivered = 1 AND ""JobDelivered"" IS NULL) OR (""JobDelivered"" = :Original_JobDelivered))" & _
                " AND ((:IsNull_JobCondition = 1 AND ""JobCondition"" IS NULL) OR (""JobCondition"" = :Original_JobCondition))" & _
                " AND ((:IsNull_JobFeePaid = 1 AND ""JobFeePaid"" IS NULL) OR (""JobFeePaid"" = :Original_JobFeePaid))" & _
                " AND ((:IsNull_JobCompletedAt = 1 AND ""JobCompletedAt"" IS NULL) OR (""JobCompletedAt"" = :Original_JobCompletedAt))" & _
                " AND ((:IsNull_JobSuggestedAC = 1 AND ""JobSuggestedAC"" IS NULL) OR (""JobSuggestedAC"" = :Original_JobSuggestedAC))" & _
                " AND ((:IsNull_JobStatus = 1 AND ""JobStatus"" IS NULL) OR (""JobStatus"" = :Original_JobStatus))" & _
                " AND ((:IsNull_JobFragile = 1 AND ""JobFragile"" IS NULL) OR (""JobFragile"" = :Original_JobFragile))" & _
                " AND ((:IsNull_JobWrongDelivery = 1 AND ""JobWrongDelivery"" IS NULL) OR (""JobWrongDelivery"" = :Original_JobWrongDelivery))" & _
                " AND ((:IsNull_JobCurrentPilot = 1 AND ""JobCurrentPilot"" IS NULL) OR (""JobCurrentPilot"" = :Original_JobCurrentPilot))" & _
                " AND ((:IsNull_JobIsAntiMeridian = 1 AND ""JobIsAntiMeridian"" IS NULL) OR (""JobIsAntiMeridian"" = :Original_JobIsAntiMeridian))" & _
                " AND ((:IsNull_JobOriginalFee = 1 AND ""JobOriginalFee"" IS NULL) OR (""JobOriginalFee"" = :Original_JobOriginalFee))" & _
                " AND ((:IsNull_JobUD1 = 1 AND ""JobUD1"" IS NULL) OR (""JobUD1"" = :Original_JobUD1))" & _
                " AND ((:IsNull_JobUD2 = 1 AND ""JobUD2"" IS NULL) OR (""JobUD2"" = :Original_JobUD2))" & _
                " AND ((:IsNull_JobUD3 = 1 AND ""JobUD3"" IS NULL) OR (""JobUD3"" = :Original_JobUD3))" & _
                " AND ((:IsNull_JobUD4 = 1 AND ""JobUD4"" IS NULL) OR (""JobUD4"" = :Original_JobUD4))" & _
                " AND ((:IsNull_JobUD5 = 1 AND ""JobUD5"" IS NULL) OR (""JobUD5"" = :Original_JobUD5)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobToICAO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobToICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobToICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobToICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobToCity"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobToCity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobToCity"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobToCity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobFromICAO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobFromICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobFromICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobFromICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobFromCity"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobFromCity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobFromCity"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobFromCity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobDistance"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobDistance"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobDistance"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobDistance"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobCargo"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobCargo"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobCargo"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobCargo"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobCargoDesc"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobCargoDesc"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobCargoDesc"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobCargoDesc"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobTASRequired"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobTASRequired"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobTASRequired"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobTASRequired"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobWeightLBS"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobWeightLBS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobWeightLBS"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobWeightLBS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobFee"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobFee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobFee"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobFee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobExpiry"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobExpiry"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobExpiry"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobExpiry"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobTime"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobTime"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobInProgress"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobInProgress"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobInProgress"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobInProgress"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobIsAI"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobIsAI"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobIsAI"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobIsAI"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobStartLat"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobStartLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobStartLat"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobStartLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobStartLon"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobStartLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobStartLon"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobStartLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobEndLat"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobEndLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobEndLat"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobEndLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobEndLon"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobEndLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobEndLon"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobEndLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobCompleted"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobCompleted"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobCompleted"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobCompleted"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobCompletedBy"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobCompletedBy"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobCompletedBy"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobCompletedBy"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobDelivered"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobDelivered"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobDelivered"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobDelivered"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobCondition"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobCondition"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobCondition"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobCondition"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobFeePaid"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobFeePaid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobFeePaid"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobFeePaid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobCompletedAt"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobCompletedAt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobCompletedAt"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobCompletedAt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobSuggestedAC"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobSuggestedAC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobSuggestedAC"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobSuggestedAC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobStatus"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobStatus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobStatus"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobStatus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobFragile"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobFragile"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobFragile"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobFragile"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobWrongDelivery"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobWrongDelivery"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobWrongDelivery"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobWrongDelivery"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobCurrentPilot"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobCurrentPilot"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobCurrentPilot"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobCurrentPilot"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobIsAntiMeridian"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobIsAntiMeridian"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobIsAntiMeridian"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobIsAntiMeridian"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobOriginalFee"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobOriginalFee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobOriginalFee"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobOriginalFee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobUD1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobUD1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobUD1"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobUD1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobUD2"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobUD2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobUD2"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobUD2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobUD3"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobUD3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobUD3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobUD3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobUD4"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobUD4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobUD4"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobUD4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobUD5"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobUD5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobUD5"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobUD5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""CargoJobs"" (""JobId"", ""JobToICAO"", ""JobToCity"", ""JobFromI"& _
                "CAO"", ""JobFromCity"", ""JobDistance"", ""JobCargo"", ""JobCargoDesc"", ""JobTASRequire"& _
                "d"", ""JobWeightLBS"", ""JobFee"", ""JobExpiry"", ""JobTime"", ""JobInProgress"", ""JobIsAI"""& _
                ", ""JobStartLat"", ""JobStartLon"", ""JobEndLat"", ""JobEndLon"", ""JobCompleted"", ""JobCom"& _
                "pletedBy"", ""JobDelivered"", ""JobCondition"", ""JobFeePaid"", ""JobCompletedAt"", ""JobSu"& _
                "ggestedAC"", ""JobStatus"", ""JobFragile"", ""JobWrongDelivery"", ""JobCurrentPilot"", ""JobI"& _
                "sAntiMeridian"", ""JobOriginalFee"", ""JobUD1"", ""JobUD2"", ""JobUD3"", ""JobUD4"", ""JobUD5"")"& _
                " VALUES (:JobId, :JobToICAO, :JobToCity, :JobFromICAO, :JobFromCity, :JobDistanc"& _
                "e, :JobCargo, :JobCargoDesc, :JobTASRequired, :JobWeightLBS, :JobFee, :JobExpiry"& _
                ", :JobTime, :JobInProgress, :JobIsAI, :JobStartLat, :JobStartLon, :JobEndLat, :J"& _
                "obEndLon, :JobCompleted, :JobCompletedBy, :JobDelivered, :JobCondition, :JobFeeP"& _
                "aid, :JobCompletedAt, :JobSuggestedAC, :JobStatus, :JobFragile, :JobWrongDeliver"& _
                "y, :JobCurrentPilot, :JobIsAntiMeridian, :JobOriginalFee, :JobUD1, :JobUD2, :JobU"& _
                "D3, :JobUD4, :JobUD5)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobToICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobToICAO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobToCity"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobToCity"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobFromICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobFromICAO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobFromCity"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobFromCity"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobDistance"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobDistance"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobCargo"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobCargo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobCargoDesc"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobCargoDesc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobTASRequired"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobTASRequired"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobWeightLBS"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobWeightLBS"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobFee"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobFee"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobExpiry"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobExpiry"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobTime"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobTime"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobInProgress"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobInProgress"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobIsAI"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobIsAI"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobStartLat"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobStartLat"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobStartLon"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobStartLon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobEndLat"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobEndLat"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobEndLon"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobEndLon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobCompleted"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobCompleted"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobCompletedBy"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobCompletedBy"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobDelivered"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobDelivered"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobCondition"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobCondition"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobFeePaid"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobFeePaid"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobCompletedAt"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobCompletedAt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobSuggestedAC"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobSuggestedAC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobStatus"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobStatus"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobFragile"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobFragile"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobWrongDelivery"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobWrongDelivery"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobCurrentPilot"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobCurrentPilot"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobIsAntiMeridian"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobIsAntiMeridian"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobOriginalFee"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobOriginalFee"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobUD1"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobUD1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobUD2"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobUD2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobUD3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobUD3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobUD4"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobUD4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobUD5"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobUD5"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""CargoJobs"" SET ""JobId"" = :JobId, ""JobToICAO"" = :JobToICAO, ""JobToCity"" = :JobToCity" & _
                ", ""JobFromICAO"" = :JobFromICAO, ""JobFromCity"" = :JobFromCity, ""JobDistance"" = :JobDistance" & _
                ", ""JobCargo"" = :JobCargo, ""JobCargoDesc"" = :JobCargoDesc, ""JobTASRequired"" = :JobTASRequired" & _
                ", ""JobWeightLBS"" = :JobWeightLBS, ""JobFee"" = :JobFee, ""JobExpiry"" = :JobExpiry, ""JobTime"" = :JobTime" & _
                ", ""JobInProgress"" = :JobInProgress, ""JobIsAI"" = :JobIsAI, ""JobStartLat"" = :JobStartLat" & _
                ", ""JobStartLon"" = :JobStartLon, ""JobEndLat"" = :JobEndLat, ""JobEndLon"" = :JobEndLon" & _
                ", ""JobCompleted"" = :JobCompleted, ""JobCompletedBy"" = :JobCompletedBy, ""JobDelivered"" = :JobDelivered" & _
                ", ""JobCondition"" = :JobCondition, ""JobFeePaid"" = :JobFeePaid, ""JobCompletedAt"" = :JobCompletedAt" & _
                ", ""JobSuggestedAC"" = :JobSuggestedAC, ""JobStatus"" = :JobStatus, ""JobFragile"" = :JobFragile" & _
                ", ""JobWrongDelivery"" = :JobWrongDelivery, ""JobCurrentPilot"" = :JobCurrentPilot" & _
                ", ""JobIsAntiMeridian"" = :JobIsAntiMeridian, ""JobOriginalFee"" = :JobOriginalFee" & _
                ", ""JobUD1"" = :JobUD1, ""JobUD2"" = :JobUD2, ""JobUD3"" = :JobUD3, ""JobUD4"" = :JobUD4, ""JobUD5"" = :JobUD5" & _
                " WHERE ((""JobId"" = :Original_JobId)" & _
                " AND ((:IsNull_JobToICAO = 1 AND ""JobToICAO"" IS NULL) OR (""JobToICAO"" = :Original_JobToICAO))" & _
                " AND ((:IsNull_JobToCity = 1 AND ""JobToCity"" IS NULL) OR (""JobToCity"" = :Original_JobToCity))" & _
                " AND ((:IsNull_JobFromICAO = 1 AND ""JobFromICAO"" IS NULL) OR (""JobFromICAO"" = :Original_JobFromICAO))" & _
                " AND ((:IsNull_JobFromCity = 1 AND ""JobFromCity"" IS NULL) OR (""JobFromCity"" = :Original_JobFromCity))" & _
                " AND ((:IsNull_JobDistance = 1 AND ""JobDistance"" IS NULL) OR (""JobDistance"" = :Original_JobDistance))" & _
                " AND ((:IsNull_JobCargo = 1 AND ""JobCargo"" IS NULL) OR (""JobCargo"" = :Original_JobCargo))" & _
                " AND ((:IsNull_JobCargoDesc = 1 AND ""JobCargoDesc"" IS NULL) OR (""JobCargoDesc"" = :Original_JobCargoDesc))" & _
                " AND ((:IsNull_JobTASRequired = 1 AND ""JobTASRequired"" IS NULL) OR (""JobTASRequired"" = :Original_JobTASRequired))" & _
                " AND ((:IsNull_JobWeightLBS = 1 AND ""JobWeightLBS"" IS NULL) OR (""JobWeightLBS"" = :Original_JobWeightLBS))" & _
                " AND ((:IsNull_JobFee = 1 AND ""JobFee"" IS NULL) OR (""JobFee"" = :Original_JobFee))" & _
                " AND ((:IsNull_JobExpiry = 1 AND ""JobExpiry"" IS NULL) OR (""JobExpiry"" = :Original_JobExpiry))" & _
                " AND ((:IsNull_JobTime = 1 AND ""JobTime"" IS NULL) OR (""JobTime"" = :Original_JobTime))" & _
                " AND ((:IsNull_JobInProgress = 1 AND ""JobInProgress"" IS NULL) OR (""JobInProgress"" = :Original_JobInProgress))" & _
                " AND ((:IsNull_JobIsAI = 1 AND ""JobIsAI"" IS NULL) OR (""JobIsAI"" = :Original_JobIsAI))" & _
                " AND ((:IsNull_JobStartLat = 1 AND ""JobStartLat"" IS NULL) OR (""JobStartLat"" = :Original_JobStartLat))" & _
                " AND ((:IsNull_JobStartLon = 1 AND ""JobStartLon"" IS NULL) OR (""JobStartLon"" = :Original_JobStartLon))" & _
                " AND ((:IsNull_JobEndLat = 1 AND ""JobEndLat"" IS NULL) OR (""JobEndLat"" = :Original_JobEndLat))" & _
                " AND ((:IsNull_JobEndLon = 1 AND ""JobEndLon"" IS NULL) OR (""JobEndLon"" = :Original_JobEndLon))" & _
                " AND ((:IsNull_JobCompleted = 1 AND ""JobCompleted"" IS NULL) OR (""JobCompleted"" = :Original_JobCompleted))" & _
                " AND ((:IsNull_JobCompletedBy = 1 AND ""JobCompletedBy"" IS NULL) OR (""JobCompletedBy"" = :Original_JobCompletedBy))" & _
                " AND ((:IsNull_JobDelivered = 1 AND ""JobDelivered"" IS NULL) OR (""JobDelivered"" = :Original_JobDelivered))" & _
                " AND ((:IsNull_JobCondition = 1 AND ""JobCondition"" IS NULL) OR (""JobCondition"" = :Original_JobCondition))" & _
                " AND ((:IsNull_JobFeePaid = 1 AND ""JobFeePaid"" IS NULL) OR (""JobFeePaid"" = :Original_JobFeePaid))" & _
                " AND ((:IsNull_JobCompletedAt = 1 AND ""JobCompletedAt"" IS NULL) OR (""JobCompletedAt"" = :Original_JobCompletedAt))" & _
                " AND ((:IsNull_JobSuggestedAC = 1 AND ""JobSuggestedAC"" IS NULL) OR (""JobSuggestedAC"" = :Original_JobSuggestedAC))" & _
                " AND ((:IsNull_JobStatus = 1 AND ""JobStatus"" IS NULL) OR (""JobStatus"" = :Original_JobStatus))" & _
                " AND ((:IsNull_JobFragile = 1 AND ""JobFragile"" IS NULL) OR (""JobFragile"" = :Original_JobFragile))" & _
                " AND ((:IsNull_JobWrongDelivery = 1 AND ""JobWrongDelivery"" IS NULL) OR (""JobWrongDelivery"" = :Original_JobWrongDelivery))" & _
                " AND ((:IsNull_JobCurrentPilot = 1 AND ""JobCurrentPilot"" IS NULL) OR (""JobCurrentPilot"" = :Original_JobCurrentPilot))" & _
                " AND ((:IsNull_JobIsAntiMeridian = 1 AND ""JobIsAntiMeridian"" IS NULL) OR (""JobIsAntiMeridian"" = :Original_JobIsAntiMeridian))" & _
                " AND ((:IsNull_JobOriginalFee = 1 AND ""JobOriginalFee"" IS NULL) OR (""JobOriginalFee"" = :Original_JobOriginalFee))" & _
                " AND ((:IsNull_JobUD1 = 1 AND ""JobUD1"" IS NULL) OR (""JobUD1"" = :Original_JobUD1))" & _
                " AND ((:IsNull_JobUD2 = 1 AND ""JobUD2"" IS NULL) OR (""JobUD2"" = :Original_JobUD2))" & _
                " AND ((:IsNull_JobUD3 = 1 AND ""JobUD3"" IS NULL) OR (""JobUD3"" = :Original_JobUD3))" & _
                " AND ((:IsNull_JobUD4 = 1 AND ""JobUD4"" IS NULL) OR (""JobUD4"" = :Original_JobUD4))" & _
                " AND ((:IsNull_JobUD5 = 1 AND ""JobUD5"" IS NULL) OR (""JobUD5"" = :Original_JobUD5)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobToICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobToICAO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobToCity"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobToCity"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobFromICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobFromICAO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobFromCity"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobFromCity"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobDistance"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobDistance"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobCargo"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobCargo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobCargoDesc"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobCargoDesc"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobTASRequired"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobTASRequired"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobWeightLBS"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobWeightLBS"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobFee"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobFee"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobExpiry"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobExpiry"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobTime"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobTime"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobInProgress"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobInProgress"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobIsAI"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobIsAI"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobStartLat"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobStartLat"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobStartLon"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobStartLon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobEndLat"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobEndLat"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobEndLon"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobEndLon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobCompleted"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobCompleted"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobCompletedBy"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobCompletedBy"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobDelivered"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobDelivered"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobCondition"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobCondition"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobFeePaid"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobFeePaid"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobCompletedAt"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobCompletedAt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobSuggestedAC"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobSuggestedAC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobStatus"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobStatus"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobFragile"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobFragile"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobWrongDelivery"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobWrongDelivery"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobCurrentPilot"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobCurrentPilot"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobIsAntiMeridian"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobIsAntiMeridian"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobOriginalFee"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobOriginalFee"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobUD1"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobUD1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobUD2"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobUD2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobUD3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobUD3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobUD4"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobUD4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "JobUD5"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobUD5"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobToICAO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobToICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobToICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobToICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobToCity"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobToCity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobToCity"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobToCity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobFromICAO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobFromICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobFromICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobFromICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobFromCity"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobFromCity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobFromCity"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobFromCity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobDistance"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobDistance"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobDistance"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobDistance"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobCargo"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobCargo"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobCargo"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobCargo"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobCargoDesc"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobCargoDesc"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobCargoDesc"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobCargoDesc"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobTASRequired"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobTASRequired"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobTASRequired"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobTASRequired"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobWeightLBS"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobWeightLBS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobWeightLBS"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobWeightLBS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobFee"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobFee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobFee"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobFee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobExpiry"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobExpiry"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobExpiry"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobExpiry"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobTime"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobTime"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobInProgress"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobInProgress"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobInProgress"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobInProgress"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobIsAI"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobIsAI"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobIsAI"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobIsAI"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobStartLat"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobStartLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobStartLat"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobStartLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobStartLon"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobStartLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobStartLon"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobStartLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobEndLat"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobEndLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobEndLat"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobEndLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobEndLon"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobEndLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobEndLon"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobEndLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobCompleted"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobCompleted"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobCompleted"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobCompleted"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobCompletedBy"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobCompletedBy"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobCompletedBy"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobCompletedBy"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobDelivered"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobDelivered"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobDelivered"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobDelivered"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobCondition"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobCondition"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobCondition"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobCondition"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobFeePaid"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobFeePaid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobFeePaid"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobFeePaid"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobCompletedAt"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobCompletedAt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobCompletedAt"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobCompletedAt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobSuggestedAC"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobSuggestedAC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobSuggestedAC"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobSuggestedAC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobStatus"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobStatus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobStatus"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobStatus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobFragile"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobFragile"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobFragile"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobFragile"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobWrongDelivery"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobWrongDelivery"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobWrongDelivery"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobWrongDelivery"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobCurrentPilot"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobCurrentPilot"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobCurrentPilot"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobCurrentPilot"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobIsAntiMeridian"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobIsAntiMeridian"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobIsAntiMeridian"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobIsAntiMeridian"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobOriginalFee"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobOriginalFee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobOriginalFee"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = True
            param.SourceColumn = "JobOriginalFee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobUD1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobUD1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobUD1"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobUD1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobUD2"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobUD2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobUD2"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobUD2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobUD3"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobUD3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobUD3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobUD3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobUD4"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobUD4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobUD4"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "JobUD4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_JobUD5"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "JobUD5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_JobUD5"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "JobUD5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
    End Class
    
End Namespace
