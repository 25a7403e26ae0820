Namespace playerDataSetTableAdapters
    
    Partial Public Class PilotTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Devart.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Pilot"
            tableMapping.ColumnMappings.Add("PilotId", "PilotId")
            tableMapping.ColumnMappings.Add("PilotName", "PilotName")
            tableMapping.ColumnMappings.Add("PilotFlightMin", "PilotFlightMin")
            tableMapping.ColumnMappings.Add("PilotRWMin", "PilotRWMin")
            tableMapping.ColumnMappings.Add("PilotRank", "PilotRank")
            tableMapping.ColumnMappings.Add("PilotLocation", "PilotLocation")
            tableMapping.ColumnMappings.Add("PilotLocationId", "PilotLocationId")
            tableMapping.ColumnMappings.Add("PilotJobsCompleted", "PilotJobsCompleted")
            tableMapping.ColumnMappings.Add("PilotJobsFailed", "PilotJobsFailed")
            tableMapping.ColumnMappings.Add("PilotMaxJobSize", "PilotMaxJobSize")
            tableMapping.ColumnMappings.Add("PilotMaxJobDistance", "PilotMaxJobDistance")
            tableMapping.ColumnMappings.Add("PilotMaxPayDay", "PilotMaxPayDay")
            tableMapping.ColumnMappings.Add("PilotStatus", "PilotStatus")
            tableMapping.ColumnMappings.Add("PilotMonthlySalary", "PilotMonthlySalary")
            tableMapping.ColumnMappings.Add("PilotPay", "PilotPay")
            tableMapping.ColumnMappings.Add("PilotNextPayDay", "PilotNextPayDay")
            tableMapping.ColumnMappings.Add("PilotPayMissed", "PilotPayMissed")
            tableMapping.ColumnMappings.Add("PilotPTime", "PilotPTime")
            tableMapping.ColumnMappings.Add("PilotPDamage", "PilotPDamage")
            tableMapping.ColumnMappings.Add("PilotPPay", "PilotPPay")
            tableMapping.ColumnMappings.Add("PilotPRepair", "PilotPRepair")
            tableMapping.ColumnMappings.Add("PilotUD1", "PilotUD1")
            tableMapping.ColumnMappings.Add("PilotUD2", "PilotUD2")
            tableMapping.ColumnMappings.Add("PilotUD3", "PilotUD3")
            tableMapping.ColumnMappings.Add("PilotUD4", "PilotUD4")
            tableMapping.ColumnMappings.Add("PilotUD5", "PilotUD5")
            tableMapping.ColumnMappings.Add("PilotDeleted", "PilotDeleted")
            tableMapping.ColumnMappings.Add("PilotJoinDate", "PilotJoinDate")
            tableMapping.ColumnMappings.Add("PilotPaxFlightsCompleted", "PilotPaxFlightsCompleted")
            tableMapping.ColumnMappings.Add("PilotMissionCompleted", "PilotMissionCompleted")
            tableMapping.ColumnMappings.Add("PilotFleetId", "PilotFleetId")
            tableMapping.ColumnMappings.Add("PilotCrewId", "PilotCrewId")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""Pilot"" WHERE ((""PilotId"" = :Original_PilotId) AND ((:IsN"& _ 
                "ull_PilotName = 1 AND ""PilotName"" IS NULL) OR (""PilotName"" = :Original_PilotNam"& _ 
                "e)) AND ((:IsNull_PilotFlightMin = 1 AND ""PilotFlightMin"" IS NULL) OR (""PilotF"& _ 
                "lightMin"" = :Original_PilotFlightMin)) AND ((:IsNull_PilotRWMin = 1 AND ""PilotR"& _ 
                "WMin"" IS NULL) OR (""PilotRWMin"" = :Original_PilotRWMin)) AND ((:IsNull_PilotRan"& _ 
                "k = 1 AND ""PilotRank"" IS NULL) OR (""PilotRank"" = :Original_PilotRank)) AND ((:I"& _ 
                "sNull_PilotLocation = 1 AND ""PilotLocation"" IS NULL) OR (""PilotLocation"" = :Ori"& _ 
                "ginal_PilotLocation)) AND ((:IsNull_PilotLocationId = 1 AND ""PilotLocationId"" IS"& _ 
                " NULL) OR (""PilotLocationId"" = :Original_PilotLocationId)) AND ((:IsNull_PilotJo"& _ 
                "bsCompleted = 1 AND ""PilotJobsCompleted"" IS NULL) OR (""PilotJobsCompleted"" = :"& _ 
                "Original_PilotJobsCompleted)) AND ((:IsNull_PilotPaxFlightsCompleted = 1 AND ""Pil"& _ 
                "otPaxFlightsCompleted"" IS NULL) OR (""PilotPaxFlightsCompleted"" = :Original_Pilo"& _ 
                "tPaxFlightsCompleted)) AND ((:IsNull_PilotMissionCompleted = 1 AND ""PilotMission"& _ 
                "Completed"" IS NULL) OR (""PilotMissionCompleted"" = :Original_PilotMissionComplet"& _ 
                "ed)) AND ((:IsNull_PilotJobsFailed = 1 AND ""PilotJobsFailed"" IS NULL) OR (""Pilot"& _ 
                "JobsFailed"" = :Original_PilotJobsFailed)) AND ((:IsNull_PilotMaxJobSize = 1 AND """& _ 
                "PilotMaxJobSize"" IS NULL) OR (""PilotMaxJobSize"" = :Original_PilotMaxJobSize)) A"& _ 
                "ND ((:IsNull_PilotMaxJobDistance = 1 AND ""PilotMaxJobDistance"" IS NULL) OR (""P"& _ 
                "ilotMaxJobDistance"" = :Original_PilotMaxJobDistance)) AND (""PilotMaxPayDay"" = :"& _ 
                "Original_PilotMaxPayDay) AND ((:IsNull_PilotStatus = 1 AND ""PilotStatus"" IS NULL"& _ 
                ") OR (""PilotStatus"" = :Original_PilotStatus)) AND ((:IsNull_PilotFleetId = 1 AND"& _ 
                " ""PilotFleetId"" IS NULL) OR (""PilotFleetId"" = :Original_PilotFleetId)) AND ((:"& _ 
                "IsNull_PilotCrewId = 1 AND ""PilotCrewId"" IS NULL) OR (""PilotCrewId"" = :Origina"& _ 
                "l_PilotCrewId)) AND ((:IsNull_PilotJoinDate = 1 AND ""PilotJoinDate"" IS NULL) OR"& _ 
                " (""PilotJoinDate"" = :Original_PilotJoinDate)) AND ((:IsNull_PilotMonthlySalary ="& _ 
                " 1 AND ""PilotMonthlySalary"" IS NULL) OR (""PilotMonthlySalary"" = :Original_Pilo"& _ 
                "tMonthlySalary)) AND ((:IsNull_PilotPay = 1 AND ""PilotPay"" IS NULL) OR (""PilotP"& _ 
                "ay"" = :Original_PilotPay)) AND ((:IsNull_PilotNextPayDay = 1 AND ""PilotNextPayD"& _ 
                "ay"" IS NULL) OR (""PilotNextPayDay"" = :Original_PilotNextPayDay)) AND ((:IsNull_"& _ 
                "PilotPayMissed = 1 AND ""PilotPayMissed"" IS NULL) OR (""PilotPayMissed"" = :Origin"& _ 
                "al_PilotPayMissed)) AND ((:IsNull_PilotPTime = 1 AND ""PilotPTime"" IS NULL) OR ("& _ 
                """PilotPTime"" = :Original_PilotPTime)) AND ((:IsNull_PilotPDamage = 1 AND ""Pilot"& _ 
                "PDamage"" IS NULL) OR (""PilotPDamage"" = :Original_PilotPDamage)) AND ((:IsNull_P"& _ 
                "ilotPPay = 1 AND ""PilotPPay"" IS NULL) OR (""PilotPPay"" = :Original_PilotPPay)) A"& _ 
                "ND ((:IsNull_PilotPRepair = 1 AND ""PilotPRepair"" IS NULL) OR (""PilotPRepair"" ="& _ 
                " :Original_PilotPRepair)) AND ((:IsNull_PilotUD1 = 1 AND ""PilotUD1"" IS NULL) OR "& _ 
                "(""PilotUD1"" = :Original_PilotUD1)) AND ((:IsNull_PilotUD2 = 1 AND ""PilotUD2"" I"& _ 
                "S NULL) OR (""PilotUD2"" = :Original_PilotUD2)) AND ((:IsNull_PilotUD3 = 1 AND ""P"& _ 
                "ilotUD3"" IS NULL) OR (""PilotUD3"" = :Original_PilotUD3)) AND ((:IsNull_PilotUD4 "& _ 
                "= 1 AND ""PilotUD4"" IS NULL) OR (""PilotUD4"" = :Original_PilotUD4)) AND ((:IsNull"& _ 
                "_PilotUD5 = 1 AND ""PilotUD5"" IS NULL) OR (""PilotUD5"" = :Original_PilotUD5)) AN"& _ 
                "D ((:IsNull_PilotDeleted = 1 AND ""PilotDeleted"" IS NULL) OR (""PilotDeleted"" = "& _ 
                ":Original_PilotDeleted)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotName"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotName"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotName"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotName"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotFlightMin"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotFlightMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotFlightMin"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotFlightMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotRWMin"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotRWMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotRWMin"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotRWMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotRank"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotRank"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotRank"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotRank"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotLocation"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotLocation"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotLocation"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotLocation"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotLocationId"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotLocationId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotLocationId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotLocationId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotJobsCompleted"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotJobsCompleted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotJobsCompleted"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotJobsCompleted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotPaxFlightsCompleted"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotPaxFlightsCompleted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotPaxFlightsCompleted"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotPaxFlightsCompleted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotMissionCompleted"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotMissionCompleted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotMissionCompleted"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotMissionCompleted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotJobsFailed"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotJobsFailed"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotJobsFailed"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotJobsFailed"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotMaxJobSize"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotMaxJobSize"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotMaxJobSize"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotMaxJobSize"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotMaxJobDistance"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotMaxJobDistance"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotMaxJobDistance"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotMaxJobDistance"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotMaxPayDay"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotMaxPayDay"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotStatus"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotStatus"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotStatus"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotStatus"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotFleetId"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotFleetId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotFleetId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotFleetId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotCrewId"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotCrewId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotCrewId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotCrewId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotJoinDate"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotJoinDate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotJoinDate"
            param.DbType = System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "PilotJoinDate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotMonthlySalary"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotMonthlySalary"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotMonthlySalary"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotMonthlySalary"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotPay"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotPay"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotPay"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPay"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotNextPayDay"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotNextPayDay"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotNextPayDay"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotNextPayDay"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotPayMissed"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotPayMissed"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotPayMissed"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotPayMissed"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotPTime"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotPTime"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotPTime"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPTime"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotPDamage"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotPDamage"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotPDamage"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPDamage"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotPPay"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotPPay"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotPPay"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPPay"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotPRepair"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotPRepair"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotPRepair"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPRepair"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotUD1"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotUD1"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotUD1"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotUD1"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotUD2"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotUD2"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotUD2"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotUD2"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotUD3"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotUD3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotUD3"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotUD3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotUD4"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotUD4"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotUD4"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotUD4"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotUD5"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotUD5"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotUD5"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotUD5"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotDeleted"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotDeleted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotDeleted"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotDeleted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""Pilot"" (""PilotId"", ""PilotName"", ""PilotFlightMin"", ""PilotRW"& _ 
                "Min"", ""PilotRank"", ""PilotLocation"", ""PilotLocationId"", ""PilotJobsCompleted"","& _ 
                " ""PilotPaxFlightsCompleted"", ""PilotMissionCompleted"", ""PilotJobsFailed"", ""Pilo"& _ 
                "tMaxJobSize"", ""PilotMaxJobDistance"", ""PilotMaxPayDay"", ""PilotStatus"", ""PilotF"& _ 
                "leetId"", ""PilotCrewId"", ""PilotJoinDate"", ""PilotMonthlySalary"", ""PilotPay"", """& _ 
                "PilotNextPayDay"", ""PilotPayMissed"", ""PilotPTime"", ""PilotPDamage"", ""PilotPPay"""& _ 
                ", ""PilotPRepair"", ""PilotUD1"", ""PilotUD2"", ""PilotUD3"", ""PilotUD4"", ""PilotUD5"","& _ 
                " ""PilotDeleted"") VALUES (:PilotId, :PilotName, :PilotFlightMin, :PilotRWMin, :P"& _ 
                "ilotRank, :PilotLocation, :PilotLocationId, :PilotJobsCompleted, :PilotPaxFlightsC"& _ 
                "ompleted, :PilotMissionCompleted, :PilotJobsFailed, :PilotMaxJobSize, :PilotMaxJo"& _ 
                "bDistance, :PilotMaxPayDay, :PilotStatus, :PilotFleetId, :PilotCrewId, :PilotJoin"& _ 
                "Date, :PilotMonthlySalary, :PilotPay, :PilotNextPayDay, :PilotPayMissed, :PilotPT"& _ 
                "ime, :PilotPDamage, :PilotPPay, :PilotPRepair, :PilotUD1, :PilotUD2, :PilotUD3, :P"& _ 
                "ilotUD4, :PilotUD5, :PilotDeleted)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotName"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotFlightMin"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotFlightMin"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotRWMin"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotRWMin"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotRank"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotRank"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotLocation"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotLocation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotLocationId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotLocationId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotJobsCompleted"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotJobsCompleted"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotPaxFlightsCompleted"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotPaxFlightsCompleted"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotMissionCompleted"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotMissionCompleted"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotJobsFailed"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotJobsFailed"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotMaxJobSize"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotMaxJobSize"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotMaxJobDistance"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotMaxJobDistance"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotMaxPayDay"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotMaxPayDay"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotStatus"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotStatus"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotFleetId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotFleetId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotCrewId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotCrewId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotJoinDate"
            param.DbType = System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "PilotJoinDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotMonthlySalary"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotMonthlySalary"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotPay"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPay"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotNextPayDay"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotNextPayDay"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotPayMissed"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotPayMissed"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotPTime"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPTime"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotPDamage"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPDamage"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotPPay"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPPay"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotPRepair"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPRepair"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotUD1"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotUD1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotUD2"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotUD2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotUD3"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotUD3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotUD4"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotUD4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotUD5"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotUD5"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotDeleted"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotDeleted"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""Pilot"" SET ""PilotId"" = :PilotId, ""PilotName"" = :PilotName, ""Pi"& _ 
                "lotFlightMin"" = :PilotFlightMin, ""PilotRWMin"" = :PilotRWMin, ""PilotRank"" = :Pi"& _ 
                "lotRank, ""PilotLocation"" = :PilotLocation, ""PilotLocationId"" = :PilotLocationI"& _ 
                "d, ""PilotJobsCompleted"" = :PilotJobsCompleted, ""PilotPaxFlightsCompleted"" = :P"& _ 
                "ilotPaxFlightsCompleted, ""PilotMissionCompleted"" = :PilotMissionCompleted, ""Pi"& _ 
                "lotJobsFailed"" = :PilotJobsFailed, ""PilotMaxJobSize"" = :PilotMaxJobSize, ""Pilo"& _ 
                "tMaxJobDistance"" = :PilotMaxJobDistance, ""PilotMaxPayDay"" = :PilotMaxPayDay, ""P"& _ 
                "ilotStatus"" = :PilotStatus, ""PilotFleetId"" = :PilotFleetId, ""PilotCrewId"" = :P"& _ 
                "ilotCrewId, ""PilotJoinDate"" = :PilotJoinDate, ""PilotMonthlySalary"" = :PilotMont"& _ 
                "hlySalary, ""PilotPay"" = :PilotPay, ""PilotNextPayDay"" = :PilotNextPayDay, ""Pilo"& _ 
                "tPayMissed"" = :PilotPayMissed, ""PilotPTime"" = :PilotPTime, ""PilotPDamage"" = :P"& _ 
                "ilotPDamage, ""PilotPPay"" = :PilotPPay, ""PilotPRepair"" = :PilotPRepair, ""PilotU"& _ 
                "D1"" = :PilotUD1, ""PilotUD2"" = :PilotUD2, ""PilotUD3"" = :PilotUD3, ""PilotUD4"" ="& _ 
                " :PilotUD4, ""PilotUD5"" = :PilotUD5, ""PilotDeleted"" = :PilotDeleted WHERE ((""P"& _ 
                "ilotId"" = :Original_PilotId) AND ((:IsNull_PilotName = 1 AND ""PilotName"" IS NUL"& _ 
                "L) OR (""PilotName"" = :Original_PilotName)) AND ((:IsNull_PilotFlightMin = 1 AND "& _ 
                """PilotFlightMin"" IS NULL) OR (""PilotFlightMin"" = :Original_PilotFlightMin)) AN"& _ 
                "D ((:IsNull_PilotRWMin = 1 AND ""PilotRWMin"" IS NULL) OR (""PilotRWMin"" = :Origin"& _ 
                "al_PilotRWMin)) AND ((:IsNull_PilotRank = 1 AND ""PilotRank"" IS NULL) OR (""PilotR"& _ 
                "ank"" = :Original_PilotRank)) AND ((:IsNull_PilotLocation = 1 AND ""PilotLocation"""& _ 
                " IS NULL) OR (""PilotLocation"" = :Original_PilotLocation)) AND ((:IsNull_PilotLoc"& _ 
                "ationId = 1 AND ""PilotLocationId"" IS NULL) OR (""PilotLocationId"" = :Original_Pi"& _ 
                "lotLocationId)) AND ((:IsNull_PilotJobsCompleted = 1 AND ""PilotJobsCompleted"" IS"& _ 
                " NULL) OR (""PilotJobsCompleted"" = :Original_PilotJobsCompleted)) AND ((:IsNull_P"& _ 
                "ilotPaxFlightsCompleted = 1 AND ""PilotPaxFlightsCompleted"" IS NULL) OR (""PilotP"& _ 
                "axFlightsCompleted"" = :Original_PilotPaxFlightsCompleted)) AND ((:IsNull_PilotMis"& _ 
                "sionCompleted = 1 AND ""PilotMissionCompleted"" IS NULL) OR (""PilotMissionComplet"& _ 
                "ed"" = :Original_PilotMissionCompleted)) AND ((:IsNull_PilotJobsFailed = 1 AND ""P"& _ 
                "ilotJobsFailed"" IS NULL) OR (""PilotJobsFailed"" = :Original_PilotJobsFailed)) AN"& _ 
                "D ((:IsNull_PilotMaxJobSize = 1 AND ""PilotMaxJobSize"" IS NULL) OR (""PilotMaxJob"& _ 
                "Size"" = :Original_PilotMaxJobSize)) AND ((:IsNull_PilotMaxJobDistance = 1 AND ""P"& _ 
                "ilotMaxJobDistance"" IS NULL) OR (""PilotMaxJobDistance"" = :Original_PilotMaxJobD"& _ 
                "istance)) AND (""PilotMaxPayDay"" = :Original_PilotMaxPayDay) AND ((:IsNull_PilotS"& _ 
                "tatus = 1 AND ""PilotStatus"" IS NULL) OR (""PilotStatus"" = :Original_PilotStatus)"& _ 
                ") AND ((:IsNull_PilotFleetId = 1 AND ""PilotFleetId"" IS NULL) OR (""PilotFleetId"""& _ 
                " = :Original_PilotFleetId)) AND ((:IsNull_PilotCrewId = 1 AND ""PilotCrewId"" IS N"& _ 
                "ULL) OR (""PilotCrewId"" = :Original_PilotCrewId)) AND ((:IsNull_PilotJoinDate = 1"& _ 
                " AND ""PilotJoinDate"" IS NULL) OR (""PilotJoinDate"" = :Original_PilotJoinDate)) "& _ 
                "AND ((:IsNull_PilotMonthlySalary = 1 AND ""PilotMonthlySalary"" IS NULL) OR (""Pil"& _ 
                "otMonthlySalary"" = :Original_PilotMonthlySalary)) AND ((:IsNull_PilotPay = 1 AND "& _ 
                """PilotPay"" IS NULL) OR (""PilotPay"" = :Original_PilotPay)) AND ((:IsNull_PilotNex"& _ 
                "tPayDay = 1 AND ""PilotNextPayDay"" IS NULL) OR (""PilotNextPayDay"" = :Original_Pi"& _ 
                "lotNextPayDay)) AND ((:IsNull_PilotPayMissed = 1 AND ""PilotPayMissed"" IS NULL) O"& _ 
                "R (""PilotPayMissed"" = :Original_PilotPayMissed)) AND ((:IsNull_PilotPTime = 1 AN"& _ 
                "D ""PilotPTime"" IS NULL) OR (""PilotPTime"" = :Original_PilotPTime)) AND ((:IsNull"& _ 
                "_PilotPDamage = 1 AND ""PilotPDamage"" IS NULL) OR (""PilotPDamage"" = :Original_Pi"& _ 
                "lotPDamage)) AND ((:IsNull_PilotPPay = 1 AND ""PilotPPay"" IS NULL) OR (""PilotPPa"& _ 
                "y"" = :Original_PilotPPay)) AND ((:IsNull_PilotPRepair = 1 AND ""PilotPRepair"" IS "& _ 
                "NULL) OR (""PilotPRepair"" = :Original_PilotPRepair)) AND ((:IsNull_PilotUD1 = 1 A"& _ 
                "ND ""PilotUD1"" IS NULL) OR (""PilotUD1"" = :Original_PilotUD1)) AND ((:IsNull_Pilo"& _ 
                "tUD2 = 1 AND ""PilotUD2"" IS NULL) OR (""PilotUD2"" = :Original_PilotUD2)) AND ((:I"& _ 
                "sNull_PilotUD3 = 1 AND ""PilotUD3"" IS NULL) OR (""PilotUD3"" = :Original_PilotUD3)"& _ 
                ") AND ((:IsNull_PilotUD4 = 1 AND ""PilotUD4"" IS NULL) OR (""PilotUD4"" = :Original"& _ 
                "_PilotUD4)) AND ((:IsNull_PilotUD5 = 1 AND ""PilotUD5"" IS NULL) OR (""PilotUD5"" ="& _ 
                " :Original_PilotUD5)) AND ((:IsNull_PilotDeleted = 1 AND ""PilotDeleted"" IS NULL)"& _ 
                " OR (""PilotDeleted"" = :Original_PilotDeleted)))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotName"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotFlightMin"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotFlightMin"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotRWMin"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotRWMin"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotRank"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotRank"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotLocation"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotLocation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotLocationId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotLocationId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotJobsCompleted"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotJobsCompleted"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotPaxFlightsCompleted"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotPaxFlightsCompleted"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotMissionCompleted"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotMissionCompleted"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotJobsFailed"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotJobsFailed"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotMaxJobSize"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotMaxJobSize"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotMaxJobDistance"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotMaxJobDistance"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotMaxPayDay"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotMaxPayDay"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotStatus"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotStatus"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotFleetId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotFleetId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotCrewId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotCrewId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotJoinDate"
            param.DbType = System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "PilotJoinDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotMonthlySalary"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotMonthlySalary"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotPay"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPay"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotNextPayDay"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotNextPayDay"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotPayMissed"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotPayMissed"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotPTime"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPTime"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotPDamage"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPDamage"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotPPay"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPPay"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotPRepair"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPRepair"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotUD1"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotUD1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotUD2"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotUD2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotUD3"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotUD3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotUD4"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotUD4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotUD5"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotUD5"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PilotDeleted"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotDeleted"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotName"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotName"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotName"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotName"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotFlightMin"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotFlightMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotFlightMin"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotFlightMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotRWMin"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotRWMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotRWMin"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotRWMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotRank"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotRank"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotRank"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotRank"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotLocation"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotLocation"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotLocation"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotLocation"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotLocationId"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotLocationId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotLocationId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotLocationId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotJobsCompleted"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotJobsCompleted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotJobsCompleted"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotJobsCompleted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotPaxFlightsCompleted"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotPaxFlightsCompleted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotPaxFlightsCompleted"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotPaxFlightsCompleted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotMissionCompleted"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotMissionCompleted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotMissionCompleted"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotMissionCompleted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotJobsFailed"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotJobsFailed"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotJobsFailed"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotJobsFailed"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotMaxJobSize"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotMaxJobSize"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotMaxJobSize"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotMaxJobSize"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotMaxJobDistance"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotMaxJobDistance"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotMaxJobDistance"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotMaxJobDistance"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotMaxPayDay"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotMaxPayDay"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotStatus"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotStatus"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotStatus"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotStatus"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotFleetId"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotFleetId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotFleetId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotFleetId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotCrewId"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotCrewId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotCrewId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotCrewId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotJoinDate"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotJoinDate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotJoinDate"
            param.DbType = System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "PilotJoinDate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotMonthlySalary"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotMonthlySalary"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotMonthlySalary"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotMonthlySalary"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotPay"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotPay"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotPay"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPay"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotNextPayDay"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotNextPayDay"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotNextPayDay"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotNextPayDay"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotPayMissed"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotPayMissed"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotPayMissed"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotPayMissed"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotPTime"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotPTime"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotPTime"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPTime"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotPDamage"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotPDamage"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotPDamage"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPDamage"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotPPay"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotPPay"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotPPay"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPPay"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotPRepair"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotPRepair"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotPRepair"
            param.DbType = System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Real
            param.IsNullable = true
            param.SourceColumn = "PilotPRepair"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotUD1"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotUD1"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotUD1"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotUD1"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotUD2"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotUD2"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotUD2"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotUD2"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotUD3"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotUD3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotUD3"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotUD3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotUD4"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotUD4"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotUD4"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PilotUD4"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotUD5"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotUD5"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotUD5"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "PilotUD5"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PilotDeleted"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotDeleted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PilotDeleted"
            param.DbType = System.Data.DbType.[Int32]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "PilotDeleted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
    End Class
    
End Namespace
