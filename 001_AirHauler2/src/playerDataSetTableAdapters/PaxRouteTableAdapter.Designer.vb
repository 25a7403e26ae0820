Namespace playerDataSetTableAdapters
    
    Partial Public Class PaxRouteTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Devart.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PaxRoute"
            tableMapping.ColumnMappings.Add("RouteID", "RouteID")
            tableMapping.ColumnMappings.Add("RouteFromICAO", "RouteFromICAO")
            tableMapping.ColumnMappings.Add("RouteToICAO", "RouteToICAO")
            tableMapping.ColumnMappings.Add("RouteAircraft", "RouteAircraft")
            tableMapping.ColumnMappings.Add("RouteFleetId", "RouteFleetId")
            tableMapping.ColumnMappings.Add("RouteClass", "RouteClass")
            tableMapping.ColumnMappings.Add("RouteSchedule", "RouteSchedule")
            tableMapping.ColumnMappings.Add("RouteSectors", "RouteSectors")
            tableMapping.ColumnMappings.Add("RouteDistance", "RouteDistance")
            tableMapping.ColumnMappings.Add("RouteDuration", "RouteDuration")
            tableMapping.ColumnMappings.Add("RouteEstFuel", "RouteEstFuel")
            tableMapping.ColumnMappings.Add("RouteCabinService", "RouteCabinService")
            tableMapping.ColumnMappings.Add("RouteCabinCrewReq", "RouteCabinCrewReq")
            tableMapping.ColumnMappings.Add("RoutePilots", "RoutePilots")
            tableMapping.ColumnMappings.Add("RouteMaxSeats", "RouteMaxSeats")
            tableMapping.ColumnMappings.Add("RouteSeatsEcon", "RouteSeatsEcon")
            tableMapping.ColumnMappings.Add("RouteSeatsPrem", "RouteSeatsPrem")
            tableMapping.ColumnMappings.Add("RouteSeatsBus", "RouteSeatsBus")
            tableMapping.ColumnMappings.Add("RouteSeatsFirst", "RouteSeatsFirst")
            tableMapping.ColumnMappings.Add("RoutePriceEcon", "RoutePriceEcon")
            tableMapping.ColumnMappings.Add("RoutePricePrem", "RoutePricePrem")
            tableMapping.ColumnMappings.Add("RoutePriceBus", "RoutePriceBus")
            tableMapping.ColumnMappings.Add("RoutePriceFirst", "RoutePriceFirst")
            tableMapping.ColumnMappings.Add("RoutePopFROM", "RoutePopFROM")
            tableMapping.ColumnMappings.Add("RoutePopTO", "RoutePopTO")
            tableMapping.ColumnMappings.Add("RouteDeleted", "RouteDeleted")
            tableMapping.ColumnMappings.Add("RouteStartTime", "RouteStartTime")
            tableMapping.ColumnMappings.Add("RouteEndTime", "RouteEndTime")
            tableMapping.ColumnMappings.Add("RouteStartTimeLocal", "RouteStartTimeLocal")
            tableMapping.ColumnMappings.Add("RouteEndTimeLocal", "RouteEndTimeLocal")
            tableMapping.ColumnMappings.Add("RouteFlightPlan", "RouteFlightPlan")
            tableMapping.ColumnMappings.Add("RouteSlotTotal", "RouteSlotTotal")
            tableMapping.ColumnMappings.Add("RouteLandingTotal", "RouteLandingTotal")
            tableMapping.ColumnMappings.Add("RouteHandlingTotal", "RouteHandlingTotal")
            tableMapping.ColumnMappings.Add("RouteLastProcess", "RouteLastProcess")
            tableMapping.ColumnMappings.Add("RouteStartDayOfWeek", "RouteStartDayOfWeek")
            tableMapping.ColumnMappings.Add("RouteStatus", "RouteStatus")
            tableMapping.ColumnMappings.Add("RouteActiveFrom", "RouteActiveFrom")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""PaxRoute"" WHERE ((""RouteID"" = :Original_RouteID) AND ((:Is"& _ 
                "Null_RouteFromICAO = 1 AND ""RouteFromICAO"" IS NULL) OR (""RouteFromICAO"" = :Orig"& _ 
                "inal_RouteFromICAO)) AND ((:IsNull_RouteToICAO = 1 AND ""RouteToICAO"" IS NULL) O"& _ 
                "R (""RouteToICAO"" = :Original_RouteToICAO)) AND ((:IsNull_RouteAircraft = 1 AND ""Ro"& _ 
                "uteAircraft"" IS NULL) OR (""RouteAircraft"" = :Original_RouteAircraft)) AND ((:Is"& _ 
                "Null_RouteFleetId = 1 AND ""RouteFleetId"" IS NULL) OR (""RouteFleetId"" = :Origin"& _ 
                "al_RouteFleetId)) AND ((:IsNull_RouteClass = 1 AND ""RouteClass"" IS NULL) OR (""R"& _ 
                "outeClass"" = :Original_RouteClass)) AND ((:IsNull_RouteSchedule = 1 AND ""RouteS"& _ 
                "chedule"" IS NULL) OR (""RouteSchedule"" = :Original_RouteSchedule)) AND ((:IsNull"& _ 
                "_RouteSectors = 1 AND ""RouteSectors"" IS NULL) OR (""RouteSectors"" = :Original_R"& _ 
                "outeSectors)) AND ((:IsNull_RouteDistance = 1 AND ""RouteDistance"" IS NULL) OR ("& _ 
                """RouteDistance"" = :Original_RouteDistance)) AND ((:IsNull_RouteDuration = 1 AND "& _ 
                """RouteDuration"" IS NULL) OR (""RouteDuration"" = :Original_RouteDuration)) AND ("& _ 
                "(:IsNull_RouteEstFuel = 1 AND ""RouteEstFuel"" IS NULL) OR (""RouteEstFuel"" = :Or"& _ 
                "iginal_RouteEstFuel)) AND ((:IsNull_RouteCabinService = 1 AND ""RouteCabinServic"& _ 
                "e"" IS NULL) OR (""RouteCabinService"" = :Original_RouteCabinService)) AND ((:IsNu"& _ 
                "ll_RouteCabinCrewReq = 1 AND ""RouteCabinCrewReq"" IS NULL) OR (""RouteCabinCrewR"& _ 
                "eq"" = :Original_RouteCabinCrewReq)) AND ((:IsNull_RoutePilots = 1 AND ""RoutePil"& _ 
                "ots"" IS NULL) OR (""RoutePilots"" = :Original_RoutePilots)) AND ((:IsNull_RouteMa"& _ 
                "xSeats = 1 AND ""RouteMaxSeats"" IS NULL) OR (""RouteMaxSeats"" = :Original_RouteMa"& _ 
                "xSeats)) AND ((:IsNull_RouteSeatsEcon = 1 AND ""RouteSeatsEcon"" IS NULL) OR (""Ro"& _ 
                "uteSeatsEcon"" = :Original_RouteSeatsEcon)) AND ((:IsNull_RouteSeatsPrem = 1 AND "& _ 
                """RouteSeatsPrem"" IS NULL) OR (""RouteSeatsPrem"" = :Original_RouteSeatsPrem)) AN"& _ 
                "D ((:IsNull_RouteSeatsBus = 1 AND ""RouteSeatsBus"" IS NULL) OR (""RouteSeatsBus"" "& _ 
                "= :Original_RouteSeatsBus)) AND ((:IsNull_RouteSeatsFirst = 1 AND ""RouteSeatsFir"& _ 
                "st"" IS NULL) OR (""RouteSeatsFirst"" = :Original_RouteSeatsFirst)) AND ((:IsNull_"& _ 
                "RoutePriceEcon = 1 AND ""RoutePriceEcon"" IS NULL) OR (""RoutePriceEcon"" = :Origi"& _ 
                "nal_RoutePriceEcon)) AND ((:IsNull_RoutePricePrem = 1 AND ""RoutePricePrem"" IS NU"& _ 
                "LL) OR (""RoutePricePrem"" = :Original_RoutePricePrem)) AND ((:IsNull_RoutePriceB"& _ 
                "us = 1 AND ""RoutePriceBus"" IS NULL) OR (""RoutePriceBus"" = :Original_RoutePrice"& _ 
                "Bus)) AND ((:IsNull_RoutePriceFirst = 1 AND ""RoutePriceFirst"" IS NULL) OR (""Rou"& _ 
                "tePriceFirst"" = :Original_RoutePriceFirst)) AND ((:IsNull_RoutePopFROM = 1 AND ""R"& _ 
                "outePopFROM"" IS NULL) OR (""RoutePopFROM"" = :Original_RoutePopFROM)) AND ((:IsNu"& _ 
                "ll_RoutePopTO = 1 AND ""RoutePopTO"" IS NULL) OR (""RoutePopTO"" = :Original_Route"& _ 
                "PopTO)) AND ((:IsNull_RouteDeleted = 1 AND ""RouteDeleted"" IS NULL) OR (""RouteDe"& _ 
                "leted"" = :Original_RouteDeleted)) AND ((:IsNull_RouteStartTime = 1 AND ""RouteSt"& _ 
                "artTime"" IS NULL) OR (""RouteStartTime"" = :Original_RouteStartTime)) AND ((:IsNu"& _ 
                "ll_RouteEndTime = 1 AND ""RouteEndTime"" IS NULL) OR (""RouteEndTime"" = :Original"& _ 
                "_RouteEndTime)) AND ((:IsNull_RouteStartTimeLocal = 1 AND ""RouteStartTimeLocal"" "& _ 
                "IS NULL) OR (""RouteStartTimeLocal"" = :Original_RouteStartTimeLocal)) AND ((:IsNu"& _ 
                "ll_RouteEndTimeLocal = 1 AND ""RouteEndTimeLocal"" IS NULL) OR (""RouteEndTimeLoc"& _ 
                "al"" = :Original_RouteEndTimeLocal)) AND ((:IsNull_RouteFlightPlan = 1 AND ""Route"& _ 
                "FlightPlan"" IS NULL) OR (""RouteFlightPlan"" = :Original_RouteFlightPlan)) AND (("& _ 
                ":IsNull_RouteSlotTotal = 1 AND ""RouteSlotTotal"" IS NULL) OR (""RouteSlotTotal"" "& _ 
                "= :Original_RouteSlotTotal)) AND ((:IsNull_RouteLandingTotal = 1 AND ""RouteLandi"& _ 
                "ngTotal"" IS NULL) OR (""RouteLandingTotal"" = :Original_RouteLandingTotal)) AND ("& _ 
                "(:IsNull_RouteHandlingTotal = 1 AND ""RouteHandlingTotal"" IS NULL) OR (""RouteHan"& _ 
                "dlingTotal"" = :Original_RouteHandlingTotal)) AND ((:IsNull_RouteLastProcess = 1 "& _ 
                "AND ""RouteLastProcess"" IS NULL) OR (""RouteLastProcess"" = :Original_RouteLastPr"& _ 
                "ocess)) AND ((:IsNull_RouteStartDayOfWeek = 1 AND ""RouteStartDayOfWeek"" IS NULL"& _ 
                ") OR (""RouteStartDayOfWeek"" = :Original_RouteStartDayOfWeek)) AND ((:IsNull_Rout"& _ 
                "eStatus = 1 AND ""RouteStatus"" IS NULL) OR (""RouteStatus"" = :Original_RouteStat"& _ 
                "us)) AND ((:IsNull_RouteActiveFrom = 1 AND ""RouteActiveFrom"" IS NULL) OR (""Rout"& _ 
                "eActiveFrom"" = :Original_RouteActiveFrom)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteFromICAO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteFromICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteFromICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteFromICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteToICAO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteToICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteToICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteToICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteAircraft"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteAircraft"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteAircraft"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteAircraft"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteFleetId"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteFleetId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteFleetId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteFleetId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteClass"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteClass"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteClass"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteClass"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteSchedule"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteSchedule"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteSchedule"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSchedule"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteSectors"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteSectors"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteSectors"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSectors"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteDistance"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteDistance"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteDistance"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteDistance"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteDuration"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteDuration"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteDuration"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteDuration"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteEstFuel"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteEstFuel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteEstFuel"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteEstFuel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteCabinService"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteCabinService"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteCabinService"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteCabinService"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteCabinCrewReq"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteCabinCrewReq"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteCabinCrewReq"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteCabinCrewReq"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RoutePilots"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RoutePilots"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RoutePilots"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RoutePilots"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteMaxSeats"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteMaxSeats"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteMaxSeats"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteMaxSeats"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteSeatsEcon"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsEcon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteSeatsEcon"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsEcon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteSeatsPrem"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsPrem"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteSeatsPrem"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsPrem"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteSeatsBus"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsBus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteSeatsBus"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsBus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteSeatsFirst"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsFirst"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteSeatsFirst"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsFirst"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RoutePriceEcon"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RoutePriceEcon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RoutePriceEcon"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePriceEcon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RoutePricePrem"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RoutePricePrem"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RoutePricePrem"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePricePrem"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RoutePriceBus"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RoutePriceBus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RoutePriceBus"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePriceBus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RoutePriceFirst"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RoutePriceFirst"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RoutePriceFirst"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePriceFirst"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RoutePopFROM"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RoutePopFROM"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RoutePopFROM"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePopFROM"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RoutePopTO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RoutePopTO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RoutePopTO"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePopTO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteDeleted"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteDeleted"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteDeleted"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteDeleted"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteStartTime"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteStartTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteStartTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteStartTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteEndTime"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteEndTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteEndTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteEndTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteStartTimeLocal"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteStartTimeLocal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteStartTimeLocal"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteStartTimeLocal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteEndTimeLocal"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteEndTimeLocal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteEndTimeLocal"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteEndTimeLocal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteFlightPlan"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteFlightPlan"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteFlightPlan"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteFlightPlan"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteSlotTotal"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteSlotTotal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteSlotTotal"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSlotTotal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteLandingTotal"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteLandingTotal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteLandingTotal"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLandingTotal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteHandlingTotal"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteHandlingTotal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteHandlingTotal"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteHandlingTotal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteLastProcess"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteLastProcess"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteLastProcess"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteLastProcess"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteStartDayOfWeek"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteStartDayOfWeek"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteStartDayOfWeek"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteStartDayOfWeek"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteStatus"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteStatus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteStatus"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteStatus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteActiveFrom"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteActiveFrom"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteActiveFrom"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteActiveFrom"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""PaxRoute"" (""RouteID"", ""RouteFromICAO"", ""RouteToICAO"", ""Rou"& _ 
                "teAircraft"", ""RouteFleetId"", ""RouteClass"", ""RouteSchedule"", ""RouteSectors"", ""R"& _ 
                "outeDistance"", ""RouteDuration"", ""RouteEstFuel"", ""RouteCabinService"", ""RouteCab"& _ 
                "inCrewReq"", ""RoutePilots"", ""RouteMaxSeats"", ""RouteSeatsEcon"", ""RouteSeatsPrem"", "
            Me._adapter.InsertCommand.CommandText = Me._adapter.InsertCommand.CommandText &"""RouteSeatsBus"", ""RouteSeatsFirst"", ""RoutePriceEcon"", ""RoutePricePrem"", ""Rout"& _ 
                "ePriceBus"", ""RoutePriceFirst"", ""RoutePopFROM"", ""RoutePopTO"", ""RouteDeleted"", ""R"& _ 
                "outeStartTime"", ""RouteEndTime"", ""RouteStartTimeLocal"", ""RouteEndTimeLocal"", "& _ 
                """RouteFlightPlan"", ""RouteSlotTotal"", ""RouteLandingTotal"", ""RouteHandlingTotal"", "& _ 
                """RouteLastProcess"", ""RouteStartDayOfWeek"", ""RouteStatus"", ""RouteActiveFrom"") "& _ 
                "VALUES (:RouteID, :RouteFromICAO, :RouteToICAO, :RouteAircraft, :RouteFleetId, :R"& _ 
                "outeClass, :RouteSchedule, :RouteSectors, :RouteDistance, :RouteDuration, :Route"& _ 
                "EstFuel, :RouteCabinService, :RouteCabinCrewReq, :RoutePilots, :RouteMaxSeats, :R"& _ 
                "outeSeatsEcon, :RouteSeatsPrem, :RouteSeatsBus, :RouteSeatsFirst, :RoutePriceEcon"& _ 
                ", :RoutePricePrem, :RoutePriceBus, :RoutePriceFirst, :RoutePopFROM, :RoutePopTO,"& _ 
                " :RouteDeleted, :RouteStartTime, :RouteEndTime, :RouteStartTimeLocal, :RouteEndTi"& _ 
                "meLocal, :RouteFlightPlan, :RouteSlotTotal, :RouteLandingTotal, :RouteHandlingTot"& _ 
                "al, :RouteLastProcess, :RouteStartDayOfWeek, :RouteStatus, :RouteActiveFrom)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteFromICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteFromICAO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteToICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteToICAO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteAircraft"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteAircraft"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteFleetId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteFleetId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteClass"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteClass"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteSchedule"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSchedule"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteSectors"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSectors"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteDistance"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteDistance"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteDuration"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteDuration"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteEstFuel"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteEstFuel"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteCabinService"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteCabinService"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteCabinCrewReq"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteCabinCrewReq"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RoutePilots"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RoutePilots"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteMaxSeats"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteMaxSeats"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteSeatsEcon"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsEcon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteSeatsPrem"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsPrem"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteSeatsBus"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsBus"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteSeatsFirst"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsFirst"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RoutePriceEcon"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePriceEcon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RoutePricePrem"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePricePrem"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RoutePriceBus"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePriceBus"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RoutePriceFirst"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePriceFirst"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RoutePopFROM"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePopFROM"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RoutePopTO"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePopTO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteDeleted"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteDeleted"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteStartTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteStartTime"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteEndTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteEndTime"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteStartTimeLocal"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteStartTimeLocal"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteEndTimeLocal"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteEndTimeLocal"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteFlightPlan"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteFlightPlan"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteSlotTotal"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSlotTotal"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLandingTotal"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLandingTotal"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteHandlingTotal"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteHandlingTotal"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLastProcess"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteLastProcess"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteStartDayOfWeek"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteStartDayOfWeek"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteStatus"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteStatus"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteActiveFrom"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteActiveFrom"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""PaxRoute"" SET ""RouteID"" = :RouteID, ""RouteFromICAO"" = :RouteFr"& _ 
                "omICAO, ""RouteToICAO"" = :RouteToICAO, ""RouteAircraft"" = :RouteAircraft, ""Route"& _ 
                "FleetId"" = :RouteFleetId, ""RouteClass"" = :RouteClass, ""RouteSchedule"" = :RouteS"& _ 
                "chedule, ""RouteSectors"" = :RouteSectors, ""RouteDistance"" = :RouteDistance, ""Ro"& _ 
                "uteDuration"" = :RouteDuration, ""RouteEstFuel"" = :RouteEstFuel, ""RouteCabinSer"& _ 
                "vice"" = :RouteCabinService, ""RouteCabinCrewReq"" = :RouteCabinCrewReq, ""RoutePi"& _ 
                "lots"" = :RoutePilots, ""RouteMaxSeats"" = :RouteMaxSeats, ""RouteSeatsEcon"" = :Ro"& _ 
                "uteSeatsEcon, ""RouteSeatsPrem"" = :RouteSeatsPrem, ""RouteSeatsBus"" = :RouteSeats"& _ 
                "Bus, ""RouteSeatsFirst"" = :RouteSeatsFirst, ""RoutePriceEcon"" = :RoutePriceEcon, "& _ 
                """RoutePricePrem"" = :RoutePricePrem, ""RoutePriceBus"" = :RoutePriceBus, ""RoutePr"& _ 
                "iceFirst"" = :RoutePriceFirst, ""RoutePopFROM"" = :RoutePopFROM, ""RoutePopTO"" = :"& _ 
                "RoutePopTO, ""RouteDeleted"" = :RouteDeleted, ""RouteStartTime"" = :RouteStartTime,"& _ 
                " ""RouteEndTime"" = :RouteEndTime, ""RouteStartTimeLocal"" = :RouteStartTimeLocal, "& _ 
                """RouteEndTimeLocal"" = :RouteEndTimeLocal, ""RouteFlightPlan"" = :RouteFlightPlan"& _ 
                ", ""RouteSlotTotal"" = :RouteSlotTotal, ""RouteLandingTotal"" = :RouteLandingTotal,"& _ 
                " ""RouteHandlingTotal"" = :RouteHandlingTotal, ""RouteLastProcess"" = :RouteLastPr"& _ 
                "ocess, ""RouteStartDayOfWeek"" = :RouteStartDayOfWeek, ""RouteStatus"" = :RouteStat"& _ 
                "us, ""RouteActiveFrom"" = :RouteActiveFrom WHERE ((""RouteID"" = :Original_RouteID)"& _ 
                " AND ((:IsNull_RouteFromICAO = 1 AND ""RouteFromICAO"" IS NULL) OR (""RouteFromICA"& _ 
                "O"" = :Original_RouteFromICAO)) AND ((:IsNull_RouteToICAO = 1 AND ""RouteToICAO"" "& _ 
                "IS NULL) OR (""RouteToICAO"" = :Original_RouteToICAO)) AND ((:IsNull_RouteAircraft"& _ 
                " = 1 AND ""RouteAircraft"" IS NULL) OR (""RouteAircraft"" = :Original_RouteAircraft"& _ 
                ")) AND ((:IsNull_RouteFleetId = 1 AND ""RouteFleetId"" IS NULL) OR (""RouteFleetId"""& _ 
                " = :Original_RouteFleetId)) AND ((:IsNull_RouteClass = 1 AND ""RouteClass"" IS NUL"& _ 
                "L) OR (""RouteClass"" = :Original_RouteClass)) AND ((:IsNull_RouteSchedule = 1 AND"& _ 
                " ""RouteSchedule"" IS NULL) OR (""RouteSchedule"" = :Original_RouteSchedule)) AND ("& _ 
                "(:IsNull_RouteSectors = 1 AND ""RouteSectors"" IS NULL) OR (""RouteSectors"" = :Ori"& _ 
                "ginal_RouteSectors)) AND ((:IsNull_RouteDistance = 1 AND ""RouteDistance"" IS NULL"& _ 
                ") OR (""RouteDistance"" = :Original_RouteDistance)) AND ((:IsNull_RouteDuration = "& _ 
                "1 AND ""RouteDuration"" IS NULL) OR (""RouteDuration"" = :Original_RouteDuration)) "& _ 
                "AND ((:IsNull_RouteEstFuel = 1 AND ""RouteEstFuel"" IS NULL) OR (""RouteEstFuel"" ="& _ 
                " :Original_RouteEstFuel)) AND ((:IsNull_RouteCabinService = 1 AND ""RouteCabinSer"& _ 
                "vice"" IS NULL) OR (""RouteCabinService"" = :Original_RouteCabinService)) AND ((:I"& _ 
                "sNull_RouteCabinCrewReq = 1 AND ""RouteCabinCrewReq"" IS NULL) OR (""RouteCabinCr"& _ 
                "ewReq"" = :Original_RouteCabinCrewReq)) AND ((:IsNull_RoutePilots = 1 AND ""Route"& _ 
                "Pilots"" IS NULL) OR (""RoutePilots"" = :Original_RoutePilots)) AND ((:IsNull_Route"& _ 
                "MaxSeats = 1 AND ""RouteMaxSeats"" IS NULL) OR (""RouteMaxSeats"" = :Original_Rout"& _ 
                "eMaxSeats)) AND ((:IsNull_RouteSeatsEcon = 1 AND ""RouteSeatsEcon"" IS NULL) OR ("& _ 
                """RouteSeatsEcon"" = :Original_RouteSeatsEcon)) AND ((:IsNull_RouteSeatsPrem = 1 A"& _ 
                "ND ""RouteSeatsPrem"" IS NULL) OR (""RouteSeatsPrem"" = :Original_RouteSeatsPrem))"& _ 
                " AND ((:IsNull_RouteSeatsBus = 1 AND ""RouteSeatsBus"" IS NULL) OR (""RouteSeatsBu"& _ 
                "s"" = :Original_RouteSeatsBus)) AND ((:IsNull_RouteSeatsFirst = 1 AND ""RouteSeats"& _ 
                "First"" IS NULL) OR (""RouteSeatsFirst"" = :Original_RouteSeatsFirst)) AND ((:IsNu"& _ 
                "ll_RoutePriceEcon = 1 AND ""RoutePriceEcon"" IS NULL) OR (""RoutePriceEcon"" = :Or"& _ 
                "iginal_RoutePriceEcon)) AND ((:IsNull_RoutePricePrem = 1 AND ""RoutePricePrem"" IS"& _ 
                " NULL) OR (""RoutePricePrem"" = :Original_RoutePricePrem)) AND ((:IsNull_RoutePric"& _ 
                "eBus = 1 AND ""RoutePriceBus"" IS NULL) OR (""RoutePriceBus"" = :Original_RoutePric"& _ 
                "eBus)) AND ((:IsNull_RoutePriceFirst = 1 AND ""RoutePriceFirst"" IS NULL) OR (""Ro"& _ 
                "utePriceFirst"" = :Original_RoutePriceFirst)) AND ((:IsNull_RoutePopFROM = 1 AND "& _ 
                """RoutePopFROM"" IS NULL) OR (""RoutePopFROM"" = :Original_RoutePopFROM)) AND ((:Is"& _ 
                "Null_RoutePopTO = 1 AND ""RoutePopTO"" IS NULL) OR (""RoutePopTO"" = :Original_Rou"& _ 
                "tePopTO)) AND ((:IsNull_RouteDeleted = 1 AND ""RouteDeleted"" IS NULL) OR (""Route"& _ 
                "Deleted"" = :Original_RouteDeleted)) AND ((:IsNull_RouteStartTime = 1 AND ""RouteS"& _ 
                "tartTime"" IS NULL) OR (""RouteStartTime"" = :Original_RouteStartTime)) AND ((:IsN"& _ 
                "ull_RouteEndTime = 1 AND ""RouteEndTime"" IS NULL) OR (""RouteEndTime"" = :Origina"& _ 
                "l_RouteEndTime)) AND ((:IsNull_RouteStartTimeLocal = 1 AND ""RouteStartTimeLocal"""& _ 
                " IS NULL) OR (""RouteStartTimeLocal"" = :Original_RouteStartTimeLocal)) AND ((:IsN"& _ 
                "ull_RouteEndTimeLocal = 1 AND ""RouteEndTimeLocal"" IS NULL) OR (""RouteEndTimeLo"& _ 
                "cal"" = :Original_RouteEndTimeLocal)) AND ((:IsNull_RouteFlightPlan = 1 AND ""Rout"& _ 
                "eFlightPlan"" IS NULL) OR (""RouteFlightPlan"" = :Original_RouteFlightPlan)) AND ("& _ 
                "(:IsNull_RouteSlotTotal = 1 AND ""RouteSlotTotal"" IS NULL) OR (""RouteSlotTotal"""& _ 
                " = :Original_RouteSlotTotal)) AND ((:IsNull_RouteLandingTotal = 1 AND ""RouteLand"& _ 
                "ingTotal"" IS NULL) OR (""RouteLandingTotal"" = :Original_RouteLandingTotal)) AND "& _ 
                "((:IsNull_RouteHandlingTotal = 1 AND ""RouteHandlingTotal"" IS NULL) OR (""RouteHa"& _ 
                "ndlingTotal"" = :Original_RouteHandlingTotal)) AND ((:IsNull_RouteLastProcess = 1 "& _ 
                "AND ""RouteLastProcess"" IS NULL) OR (""RouteLastProcess"" = :Original_RouteLastPro"& _ 
                "cess)) AND ((:IsNull_RouteStartDayOfWeek = 1 AND ""RouteStartDayOfWeek"" IS NULL) "& _ 
                "OR (""RouteStartDayOfWeek"" = :Original_RouteStartDayOfWeek)) AND ((:IsNull_RouteS"& _ 
                "tatus = 1 AND ""RouteStatus"" IS NULL) OR (""RouteStatus"" = :Original_RouteStatus)"& _ 
                ") AND ((:IsNull_RouteActiveFrom = 1 AND ""RouteActiveFrom"" IS NULL) OR (""RouteA"& _ 
                "ctiveFrom"" = :Original_RouteActiveFrom)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteFromICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteFromICAO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteToICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteToICAO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteAircraft"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteAircraft"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteFleetId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteFleetId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteClass"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteClass"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteSchedule"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSchedule"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteSectors"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSectors"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteDistance"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteDistance"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteDuration"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteDuration"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteEstFuel"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteEstFuel"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteCabinService"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteCabinService"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteCabinCrewReq"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteCabinCrewReq"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RoutePilots"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RoutePilots"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteMaxSeats"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteMaxSeats"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteSeatsEcon"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsEcon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteSeatsPrem"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsPrem"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteSeatsBus"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsBus"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteSeatsFirst"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsFirst"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RoutePriceEcon"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePriceEcon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RoutePricePrem"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePricePrem"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RoutePriceBus"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePriceBus"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RoutePriceFirst"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePriceFirst"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RoutePopFROM"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePopFROM"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RoutePopTO"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePopTO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteDeleted"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteDeleted"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteStartTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteStartTime"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteEndTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteEndTime"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteStartTimeLocal"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteStartTimeLocal"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteEndTimeLocal"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteEndTimeLocal"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteFlightPlan"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteFlightPlan"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteSlotTotal"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSlotTotal"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLandingTotal"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLandingTotal"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteHandlingTotal"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteHandlingTotal"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLastProcess"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteLastProcess"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteStartDayOfWeek"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteStartDayOfWeek"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteStatus"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteStatus"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteActiveFrom"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteActiveFrom"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteFromICAO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteFromICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteFromICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteFromICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteToICAO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteToICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteToICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteToICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteAircraft"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteAircraft"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteAircraft"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteAircraft"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteFleetId"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteFleetId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteFleetId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteFleetId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteClass"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteClass"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteClass"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteClass"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteSchedule"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteSchedule"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteSchedule"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSchedule"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteSectors"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteSectors"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteSectors"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSectors"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteDistance"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteDistance"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteDistance"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteDistance"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteDuration"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteDuration"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteDuration"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteDuration"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteEstFuel"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteEstFuel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteEstFuel"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteEstFuel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteCabinService"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteCabinService"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteCabinService"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteCabinService"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteCabinCrewReq"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteCabinCrewReq"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteCabinCrewReq"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteCabinCrewReq"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RoutePilots"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RoutePilots"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RoutePilots"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RoutePilots"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteMaxSeats"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteMaxSeats"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteMaxSeats"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteMaxSeats"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteSeatsEcon"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsEcon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteSeatsEcon"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsEcon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteSeatsPrem"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsPrem"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteSeatsPrem"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsPrem"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteSeatsBus"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsBus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteSeatsBus"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsBus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteSeatsFirst"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsFirst"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteSeatsFirst"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSeatsFirst"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RoutePriceEcon"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RoutePriceEcon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RoutePriceEcon"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePriceEcon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RoutePricePrem"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RoutePricePrem"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RoutePricePrem"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePricePrem"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RoutePriceBus"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RoutePriceBus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RoutePriceBus"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePriceBus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RoutePriceFirst"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RoutePriceFirst"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RoutePriceFirst"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePriceFirst"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RoutePopFROM"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RoutePopFROM"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RoutePopFROM"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePopFROM"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RoutePopTO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RoutePopTO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RoutePopTO"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RoutePopTO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteDeleted"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteDeleted"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteDeleted"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteDeleted"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteStartTime"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteStartTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteStartTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteStartTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteEndTime"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteEndTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteEndTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteEndTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteStartTimeLocal"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteStartTimeLocal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteStartTimeLocal"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteStartTimeLocal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteEndTimeLocal"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteEndTimeLocal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteEndTimeLocal"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteEndTimeLocal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteFlightPlan"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteFlightPlan"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteFlightPlan"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteFlightPlan"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteSlotTotal"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteSlotTotal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteSlotTotal"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteSlotTotal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteLandingTotal"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteLandingTotal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteLandingTotal"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLandingTotal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteHandlingTotal"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteHandlingTotal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteHandlingTotal"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteHandlingTotal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteLastProcess"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteLastProcess"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteLastProcess"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteLastProcess"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteStartDayOfWeek"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteStartDayOfWeek"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteStartDayOfWeek"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "RouteStartDayOfWeek"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteStatus"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteStatus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteStatus"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "RouteStatus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_RouteActiveFrom"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "RouteActiveFrom"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteActiveFrom"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteActiveFrom"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
    End Class
End Namespace
