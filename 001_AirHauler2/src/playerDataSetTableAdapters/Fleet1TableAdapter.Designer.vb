Namespace playerDataSetTableAdapters
    
    Partial Public Class Fleet1TableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Devart.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Fleet1"
            tableMapping.ColumnMappings.Add("FleetId", "FleetId")
            tableMapping.ColumnMappings.Add("FleetDesc", "FleetDesc")
            tableMapping.ColumnMappings.Add("FleetRegistry", "FleetRegistry")
            tableMapping.ColumnMappings.Add("FleetFlightSimAircraft", "FleetFlightSimAircraft")
            tableMapping.ColumnMappings.Add("FleetFlightSimType", "FleetFlightSimType")
            tableMapping.ColumnMappings.Add("FleetFlightSimVariation", "FleetFlightSimVariation")
            tableMapping.ColumnMappings.Add("FleetStatus", "FleetStatus")
            tableMapping.ColumnMappings.Add("FleetAircraftId", "FleetAircraftId")
            tableMapping.ColumnMappings.Add("FleetEndurance", "FleetEndurance")
            tableMapping.ColumnMappings.Add("FleetCruiseSpeed", "FleetCruiseSpeed")
            tableMapping.ColumnMappings.Add("FleetRange", "FleetRange")
            tableMapping.ColumnMappings.Add("FleetFuelBurnPerHourUSG", "FleetFuelBurnPerHourUSG")
            tableMapping.ColumnMappings.Add("FleetMTOW", "FleetMTOW")
            tableMapping.ColumnMappings.Add("FleetEmptyWeight", "FleetEmptyWeight")
            tableMapping.ColumnMappings.Add("FleetFuelType", "FleetFuelType")
            tableMapping.ColumnMappings.Add("FleetFuelCapacityUSG", "FleetFuelCapacityUSG")
            tableMapping.ColumnMappings.Add("FleetFuelCapacityLBS", "FleetFuelCapacityLBS")
            tableMapping.ColumnMappings.Add("FleetFuelCurrentUSG", "FleetFuelCurrentUSG")
            tableMapping.ColumnMappings.Add("FleetFuelCurrentLBS", "FleetFuelCurrentLBS")
            tableMapping.ColumnMappings.Add("FleetCondition", "FleetCondition")
            tableMapping.ColumnMappings.Add("FleetLocation", "FleetLocation")
            tableMapping.ColumnMappings.Add("FleetTotalPax", "FleetTotalPax")
            tableMapping.ColumnMappings.Add("FleetCargoCapacity", "FleetCargoCapacity")
            tableMapping.ColumnMappings.Add("FleetCurrentCargoCapacity", "FleetCurrentCargoCapacity")
            tableMapping.ColumnMappings.Add("FleetPilotsRequired", "FleetPilotsRequired")
            tableMapping.ColumnMappings.Add("FleetCurrentRoute", "FleetCurrentRoute")
            tableMapping.ColumnMappings.Add("FleetInactive", "FleetInactive")
            tableMapping.ColumnMappings.Add("FleetConfig", "FleetConfig")
            tableMapping.ColumnMappings.Add("FleetISFLYING", "FleetISFLYING")
            tableMapping.ColumnMappings.Add("FleetCurrentPilot", "FleetCurrentPilot")
            tableMapping.ColumnMappings.Add("FleetLat", "FleetLat")
            tableMapping.ColumnMappings.Add("FleetLon", "FleetLon")
            tableMapping.ColumnMappings.Add("FleetElev", "FleetElev")
            tableMapping.ColumnMappings.Add("FleetHeading", "FleetHeading")
            tableMapping.ColumnMappings.Add("FleetSpeed", "FleetSpeed")
            tableMapping.ColumnMappings.Add("FleetImage", "FleetImage")
            tableMapping.ColumnMappings.Add("FleetLeased", "FleetLeased")
            tableMapping.ColumnMappings.Add("FleetMonthlyRental", "FleetMonthlyRental")
            tableMapping.ColumnMappings.Add("FleetMonthlyRentalNextDue", "FleetMonthlyRentalNextDue")
            tableMapping.ColumnMappings.Add("FleetLeaseDeposit", "FleetLeaseDeposit")
            tableMapping.ColumnMappings.Add("FleetInsured", "FleetInsured")
            tableMapping.ColumnMappings.Add("FleetNumClaims", "FleetNumClaims")
            tableMapping.ColumnMappings.Add("FleetPriceNew", "FleetPriceNew")
            tableMapping.ColumnMappings.Add("FleetUnavailable", "FleetUnavailable")
            tableMapping.ColumnMappings.Add("FleetUnavailableUntil", "FleetUnavailableUntil")
            tableMapping.ColumnMappings.Add("FleetUnavailableReason", "FleetUnavailableReason")
            tableMapping.ColumnMappings.Add("FleetClassConfig", "FleetClassConfig")
            tableMapping.ColumnMappings.Add("FleetClass1", "FleetClass1")
            tableMapping.ColumnMappings.Add("FleetClass2", "FleetClass2")
            tableMapping.ColumnMappings.Add("FleetClass3", "FleetClass3")
            tableMapping.ColumnMappings.Add("FleetClass4", "FleetClass4")
            tableMapping.ColumnMappings.Add("FleetPersonal", "FleetPersonal")
            tableMapping.ColumnMappings.Add("FleetIsVA", "FleetIsVA")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""Fleet"" WHERE ((""FleetId"" = :Original_FleetId)" & _
                " AND ((:IsNull_FleetDesc = 1 AND ""FleetDesc"" IS NULL) OR (""FleetDesc"" = :Original_FleetDesc))" & _
                " AND ((:IsNull_FleetRegistry = 1 AND ""FleetRegistry"" IS NULL) OR (""FleetRegistry"" = :Original_FleetRegistry))" & _
                " AND ((:IsNull_FleetFlightSimAircraft = 1 AND ""FleetFlightSimAircraft"" IS NULL) OR (""FleetFlightSimAircraft"" = :Original_FleetFlightSimAircraft))" & _
                " AND ((:IsNull_FleetFlightSimType = 1 AND ""FleetFlightSimType"" IS NULL) OR (""FleetFlightSimType"" = :Original_FleetFlightSimType))" & _
                " AND ((:IsNull_FleetFlightSimVariation = 1 AND ""FleetFlightSimVariation"" IS NULL) OR (""FleetFlightSimVariation"" = :Original_FleetFlightSimVariation))" & _
                " AND ((:IsNull_FleetStatus = 1 AND ""FleetStatus"" IS NULL) OR (""FleetStatus"" = :Original_FleetStatus))" & _
                " AND ((:IsNull_FleetAircraftId = 1 AND ""FleetAircraftId"" IS NULL) OR (""FleetAircraftId"" = :Original_FleetAircraftId))" & _
                " AND ((:IsNull_FleetEndurance = 1 AND ""FleetEndurance"" IS NULL) OR (""FleetEndurance"" = :Original_FleetEndurance))" & _
                " AND ((:IsNull_FleetCruiseSpeed = 1 AND ""FleetCruiseSpeed"" IS NULL) OR (""FleetCruiseSpeed"" = :Original_FleetCruiseSpeed))" & _
                " AND ((:IsNull_FleetRange = 1 AND ""FleetRange"" IS NULL) OR (""FleetRange"" = :Original_FleetRange))" & _
                " AND ((:IsNull_FleetFuelBurnPerHourUSG = 1 AND ""FleetFuelBurnPerHourUSG"" IS NULL) OR (""FleetFuelBurnPerHourUSG"" = :Original_FleetFuelBurnPerHourUSG))" & _
                " AND ((:IsNull_FleetMTOW = 1 AND ""FleetMTOW"" IS NULL) OR (""FleetMTOW"" = :Original_FleetMTOW))" & _
                " AND ((:IsNull_FleetEmptyWeight = 1 AND ""FleetEmptyWeight"" IS NULL) OR (""FleetEmptyWeight"" = :Original_FleetEmptyWeight))" & _
                " AND ((:IsNull_FleetFuelType = 1 AND ""FleetFuelType"" IS NULL) OR (""FleetFuelType"" = :Original_FleetFuelType))" & _
                " AND ((:IsNull_FleetFuelCapacityUSG = 1 AND ""FleetFuelCapacityUSG"" IS NULL) OR (""FleetFuelCapacityUSG"" = :Original_FleetFuelCapacityUSG))" & _
                " AND ((:IsNull_FleetFuelCapacityLBS = 1 AND ""FleetFuelCapacityLBS"" IS NULL) OR (""FleetFuelCapacityLBS"" = :Original_FleetFuelCapacityLBS))" & _
                " AND ((:IsNull_FleetFuelCurrentUSG = 1 AND ""FleetFuelCurrentUSG"" IS NULL) OR (""FleetFuelCurrentUSG"" = :Original_FleetFuelCurrentUSG))" & _
                " AND ((:IsNull_FleetFuelCurrentLBS = 1 AND ""FleetFuelCurrentLBS"" IS NULL) OR (""FleetFuelCurrentLBS"" = :Original_FleetFuelCurrentLBS))" & _
                " AND ((:IsNull_FleetCondition = 1 AND ""FleetCondition"" IS NULL) OR (""FleetCondition"" = :Original_FleetCondition))" & _
                " AND ((:IsNull_FleetLocation = 1 AND ""FleetLocation"" IS NULL) OR (""FleetLocation"" = :Original_FleetLocation))" & _
                " AND ((:IsNull_FleetTotalPax = 1 AND ""FleetTotalPax"" IS NULL) OR (""FleetTotalPax"" = :Original_FleetTotalPax))" & _
                " AND ((:IsNull_FleetCargoCapacity = 1 AND ""FleetCargoCapacity"" IS NULL) OR (""FleetCargoCapacity"" = :Original_FleetCargoCapacity))" & _
                " AND ((:IsNull_FleetCurrentCargoCapacity = 1 AND ""FleetCurrentCargoCapacity"" IS NULL) OR (""FleetCurrentCargoCapacity"" = :Original_FleetCurrentCargoCapacity))" & _
                " AND ((:IsNull_FleetPilotsRequired = 1 AND ""FleetPilotsRequired"" IS NULL) OR (""FleetPilotsRequired"" = :Original_FleetPilotsRequired))" & _
                " AND ((:IsNull_FleetCurrentRoute = 1 AND ""FleetCurrentRoute"" IS NULL) OR (""FleetCurrentRoute"" = :Original_FleetCurrentRoute))" & _
                " AND ((:IsNull_FleetInactive = 1 AND ""FleetInactive"" IS NULL) OR (""FleetInactive"" = :Original_FleetInactive))" & _
                " AND ((:IsNull_FleetConfig = 1 AND ""FleetConfig"" IS NULL) OR (""FleetConfig"" = :Original_FleetConfig))" & _
                " AND ((:IsNull_FleetISFLYING = 1 AND ""FleetISFLYING"" IS NULL) OR (""FleetISFLYING"" = :Original_FleetISFLYING))" & _
                " AND ((:IsNull_FleetCurrentPilot = 1 AND ""FleetCurrentPilot"" IS NULL) OR (""FleetCurrentPilot"" = :Original_FleetCurrentPilot))" & _
                " AND ((:IsNull_FleetLat = 1 AND ""FleetLat"" IS NULL) OR (""FleetLat"" = :Original_FleetLat))" & _
                " AND ((:IsNull_FleetLon = 1 AND ""FleetLon"" IS NULL) OR (""FleetLon"" = :Original_FleetLon))" & _
                " AND ((:IsNull_FleetElev = 1 AND ""FleetElev"" IS NULL) OR (""FleetElev"" = :Original_FleetElev))" & _
                " AND ((:IsNull_FleetHeading = 1 AND ""FleetHeading"" IS NULL) OR (""FleetHeading"" = :Original_FleetHeading))" & _
                " AND ((:IsNull_FleetSpeed = 1 AND ""FleetSpeed"" IS NULL) OR (""FleetSpeed"" = :Original_FleetSpeed))" & _
                " AND ((:IsNull_FleetLeased = 1 AND ""FleetLeased"" IS NULL) OR (""FleetLeased"" = :Original_FleetLeased))" & _
                " AND ((:IsNull_FleetMonthlyRental = 1 AND ""FleetMonthlyRental"" IS NULL) OR (""FleetMonthlyRental"" = :Original_FleetMonthlyRental))" & _
                " AND ((:IsNull_FleetMonthlyRentalNextDue = 1 AND ""FleetMonthlyRentalNextDue"" IS NULL) OR (""FleetMonthlyRentalNextDue"" = :Original_FleetMonthlyRentalNextDue))" & _
                " AND ((:IsNull_FleetLeaseDeposit = 1 AND ""FleetLeaseDeposit"" IS NULL) OR (""FleetLeaseDeposit"" = :Original_FleetLeaseDeposit))" & _
                " AND ((:IsNull_FleetInsured = 1 AND ""FleetInsured"" IS NULL) OR (""FleetInsured"" = :Original_FleetInsured))" & _
                " AND ((:IsNull_FleetNumClaims = 1 AND ""FleetNumClaims"" IS NULL) OR (""FleetNumClaims"" = :Original_FleetNumClaims))" & _
                " AND ((:IsNull_FleetPriceNew = 1 AND ""FleetPriceNew"" IS NULL) OR (""FleetPriceNew"" = :Original_FleetPriceNew))" & _
                " AND ((:IsNull_FleetUnavailable = 1 AND ""FleetUnavailable"" IS NULL) OR (""FleetUnavailable"" = :Original_FleetUnavailable))" & _
                " AND ((:IsNull_FleetUnavailableUntil = 1 AND ""FleetUnavailableUntil"" IS NULL) OR (""FleetUnavailableUntil"" = :Original_FleetUnavailableUntil))" & _
                " AND ((:IsNull_FleetUnavailableReason = 1 AND ""FleetUnavailableReason"" IS NULL) OR (""FleetUnavailableReason"" = :Original_FleetUnavailableReason))" & _
                " AND ((:IsNull_FleetClassConfig = 1 AND ""FleetClassConfig"" IS NULL) OR (""FleetClassConfig"" = :Original_FleetClassConfig))" & _
                " AND ((:IsNull_FleetClass1 = 1 AND ""FleetClass1"" IS NULL) OR (""FleetClass1"" = :Original_FleetClass1))" & _
                " AND ((:IsNull_FleetClass2 = 1 AND ""FleetClass2"" IS NULL) OR (""FleetClass2"" = :Original_FleetClass2))" & _
                " AND ((:IsNull_FleetClass3 = 1 AND ""FleetClass3"" IS NULL) OR (""FleetClass3"" = :Original_FleetClass3))" & _
                " AND ((:IsNull_FleetClass4 = 1 AND ""FleetClass4"" IS NULL) OR (""FleetClass4"" = :Original_FleetClass4))" & _
                " AND ((:IsNull_FleetPersonal = 1 AND ""FleetPersonal"" IS NULL) OR (""FleetPersonal"" = :Original_FleetPersonal))" & _
                " AND ((:IsNull_FleetIsVA = 1 AND ""FleetIsVA"" IS NULL) OR (""FleetIsVA"" = :Original_FleetIsVA)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text

            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetDesc"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetDesc"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetDesc"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetDesc"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetRegistry"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetRegistry"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetRegistry"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetRegistry"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFlightSimAircraft"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimAircraft"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFlightSimAircraft"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimAircraft"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFlightSimType"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFlightSimType"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFlightSimVariation"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimVariation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFlightSimVariation"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimVariation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetStatus"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetStatus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetStatus"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetStatus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetAircraftId"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetAircraftId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetAircraftId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetAircraftId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetEndurance"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetEndurance"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetEndurance"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetEndurance"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetCruiseSpeed"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCruiseSpeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetCruiseSpeed"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetCruiseSpeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetRange"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetRange"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetRange"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetRange"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFuelBurnPerHourUSG"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFuelBurnPerHourUSG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFuelBurnPerHourUSG"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelBurnPerHourUSG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetMTOW"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetMTOW"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetMTOW"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetMTOW"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetEmptyWeight"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetEmptyWeight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetEmptyWeight"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetEmptyWeight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFuelType"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFuelType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFuelType"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFuelCapacityUSG"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCapacityUSG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFuelCapacityUSG"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCapacityUSG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFuelCapacityLBS"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCapacityLBS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFuelCapacityLBS"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCapacityLBS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFuelCurrentUSG"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCurrentUSG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFuelCurrentUSG"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCurrentUSG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFuelCurrentLBS"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCurrentLBS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFuelCurrentLBS"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCurrentLBS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetCondition"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCondition"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetCondition"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetCondition"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetLocation"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetLocation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetLocation"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetLocation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetTotalPax"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetTotalPax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetTotalPax"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetTotalPax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetCargoCapacity"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCargoCapacity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetCargoCapacity"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetCargoCapacity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetCurrentCargoCapacity"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentCargoCapacity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetCurrentCargoCapacity"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentCargoCapacity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetPilotsRequired"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetPilotsRequired"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetPilotsRequired"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetPilotsRequired"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetCurrentRoute"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentRoute"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetCurrentRoute"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentRoute"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetInactive"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetInactive"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetInactive"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetInactive"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetConfig"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetConfig"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetConfig"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetConfig"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetISFLYING"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetISFLYING"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetISFLYING"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetISFLYING"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetCurrentPilot"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentPilot"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetCurrentPilot"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentPilot"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetLat"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetLat"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetLon"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetLon"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetElev"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetElev"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetElev"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetElev"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetHeading"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetHeading"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetHeading"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetHeading"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetSpeed"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetSpeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetSpeed"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetSpeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetLeased"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetLeased"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetLeased"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetLeased"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetMonthlyRental"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetMonthlyRental"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetMonthlyRental"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetMonthlyRental"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetMonthlyRentalNextDue"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetMonthlyRentalNextDue"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetMonthlyRentalNextDue"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "FleetMonthlyRentalNextDue"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetLeaseDeposit"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetLeaseDeposit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetLeaseDeposit"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetLeaseDeposit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetInsured"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetInsured"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetInsured"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetInsured"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetNumClaims"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetNumClaims"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetNumClaims"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetNumClaims"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetPriceNew"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetPriceNew"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetPriceNew"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetPriceNew"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetUnavailable"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailable"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetUnavailable"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailable"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetUnavailableUntil"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailableUntil"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetUnavailableUntil"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailableUntil"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetUnavailableReason"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailableReason"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetUnavailableReason"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailableReason"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetClassConfig"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetClassConfig"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetClassConfig"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClassConfig"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetClass1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetClass1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetClass1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClass1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetClass2"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetClass2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetClass2"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClass2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetClass3"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetClass3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetClass3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClass3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetClass4"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetClass4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetClass4"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClass4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetPersonal"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetPersonal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetPersonal"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetPersonal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetIsVA"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetIsVA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetIsVA"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetIsVA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)

            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""Fleet"" (""FleetId"", ""FleetDesc"", ""FleetRegistry"", ""FleetFlightSimAircraft"", " & _
                """FleetFlightSimType"", ""FleetFlightSimVariation"", ""FleetStatus"", ""FleetAircraftId"", " & _
                """FleetEndurance"", ""FleetCruiseSpeed"", ""FleetRange"", ""FleetFuelBurnPerHourUSG"", " & _
                """FleetMTOW"", ""FleetEmptyWeight"", ""FleetFuelType"", ""FleetFuelCapacityUSG"", " & _
                """FleetFuelCapacityLBS"", ""FleetFuelCurrentUSG"", ""FleetFuelCurrentLBS"", ""FleetCondition"", " & _
                """FleetLocation"", ""FleetTotalPax"", ""FleetCargoCapacity"", ""FleetCurrentCargoCapacity"", " & _
                """FleetPilotsRequired"", ""FleetCurrentRoute"", ""FleetInactive"", ""FleetConfig"", " & _
                """FleetISFLYING"", ""FleetCurrentPilot"", ""FleetLat"", ""FleetLon"", ""FleetElev"", " & _
                """FleetHeading"", ""FleetSpeed"", ""FleetImage"", ""FleetLeased"", ""FleetMonthlyRental"", " & _
                """FleetMonthlyRentalNextDue"", ""FleetLeaseDeposit"", ""FleetInsured"", ""FleetNumClaims"", " & _
                """FleetPriceNew"", ""FleetUnavailable"", ""FleetUnavailableUntil"", ""FleetUnavailableReason"", " & _
                """FleetClassConfig"", ""FleetClass1"", ""FleetClass2"", ""FleetClass3"", ""FleetClass4"", " & _
                """FleetPersonal"", ""FleetIsVA"") VALUES (:FleetId, :FleetDesc, :FleetRegistry, :FleetFlightSimAircraft, " & _
                ":FleetFlightSimType, :FleetFlightSimVariation, :FleetStatus, :FleetAircraftId, " & _
                ":FleetEndurance, :FleetCruiseSpeed, :FleetRange, :FleetFuelBurnPerHourUSG, " & _
                ":FleetMTOW, :FleetEmptyWeight, :FleetFuelType, :FleetFuelCapacityUSG, " & _
                ":FleetFuelCapacityLBS, :FleetFuelCurrentUSG, :FleetFuelCurrentLBS, :FleetCondition, " & _
                ":FleetLocation, :FleetTotalPax, :FleetCargoCapacity, :FleetCurrentCargoCapacity, " & _
                ":FleetPilotsRequired, :FleetCurrentRoute, :FleetInactive, :FleetConfig, " & _
                ":FleetISFLYING, :FleetCurrentPilot, :FleetLat, :FleetLon, :FleetElev, " & _
                ":FleetHeading, :FleetSpeed, :FleetImage, :FleetLeased, :FleetMonthlyRental, " & _
                ":FleetMonthlyRentalNextDue, :FleetLeaseDeposit, :FleetInsured, :FleetNumClaims, " & _
                ":FleetPriceNew, :FleetUnavailable, :FleetUnavailableUntil, :FleetUnavailableReason, " & _
                ":FleetClassConfig, :FleetClass1, :FleetClass2, :FleetClass3, :FleetClass4, " & _
                ":FleetPersonal, :FleetIsVA)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetId"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetDesc"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetDesc"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetRegistry"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetRegistry"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFlightSimAircraft"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimAircraft"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFlightSimType"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimType"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFlightSimVariation"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimVariation"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetStatus"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetStatus"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetAircraftId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetAircraftId"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetEndurance"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetEndurance"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCruiseSpeed"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetCruiseSpeed"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetRange"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetRange"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFuelBurnPerHourUSG"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelBurnPerHourUSG"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetMTOW"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetMTOW"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetEmptyWeight"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetEmptyWeight"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFuelType"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelType"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFuelCapacityUSG"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCapacityUSG"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFuelCapacityLBS"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCapacityLBS"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFuelCurrentUSG"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCurrentUSG"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFuelCurrentLBS"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCurrentLBS"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCondition"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetCondition"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetLocation"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetLocation"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetTotalPax"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetTotalPax"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoCapacity"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetCargoCapacity"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCurrentCargoCapacity"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentCargoCapacity"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetPilotsRequired"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetPilotsRequired"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCurrentRoute"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentRoute"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetInactive"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetInactive"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetConfig"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetConfig"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetISFLYING"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetISFLYING"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCurrentPilot"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentPilot"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetLat"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetLat"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetLon"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetLon"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetElev"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetElev"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetHeading"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetHeading"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetSpeed"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetSpeed"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetImage"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "FleetImage"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetLeased"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetLeased"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetMonthlyRental"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetMonthlyRental"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetMonthlyRentalNextDue"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "FleetMonthlyRentalNextDue"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetLeaseDeposit"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetLeaseDeposit"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetInsured"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetInsured"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetNumClaims"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetNumClaims"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetPriceNew"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetPriceNew"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetUnavailable"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailable"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetUnavailableUntil"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailableUntil"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetUnavailableReason"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailableReason"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetClassConfig"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClassConfig"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetClass1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClass1"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetClass2"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClass2"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetClass3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClass3"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetClass4"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClass4"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetPersonal"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetPersonal"
            Me._adapter.InsertCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetIsVA"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetIsVA"
            Me._adapter.InsertCommand.Parameters.Add(param)

            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""Fleet"" SET ""FleetId"" = :FleetId" & _
                ", ""FleetDesc"" = :FleetDesc" & _
                ", ""FleetRegistry"" = :FleetRegistry" & _
                ", ""FleetFlightSimAircraft"" = :FleetFlightSimAircraft" & _
                ", ""FleetFlightSimType"" = :FleetFlightSimType" & _
                ", ""FleetFlightSimVariation"" = :FleetFlightSimVariation" & _
                ", ""FleetStatus"" = :FleetStatus" & _
                ", ""FleetAircraftId"" = :FleetAircraftId" & _
                ", ""FleetEndurance"" = :FleetEndurance" & _
                ", ""FleetCruiseSpeed"" = :FleetCruiseSpeed" & _
                ", ""FleetRange"" = :FleetRange" & _
                ", ""FleetFuelBurnPerHourUSG"" = :FleetFuelBurnPerHourUSG" & _
                ", ""FleetMTOW"" = :FleetMTOW" & _
                ", ""FleetEmptyWeight"" = :FleetEmptyWeight" & _
                ", ""FleetFuelType"" = :FleetFuelType" & _
                ", ""FleetFuelCapacityUSG"" = :FleetFuelCapacityUSG" & _
                ", ""FleetFuelCapacityLBS"" = :FleetFuelCapacityLBS" & _
                ", ""FleetFuelCurrentUSG"" = :FleetFuelCurrentUSG" & _
                ", ""FleetFuelCurrentLBS"" = :FleetFuelCurrentLBS" & _
                ", ""FleetCondition"" = :FleetCondition" & _
                ", ""FleetLocation"" = :FleetLocation" & _
                ", ""FleetTotalPax"" = :FleetTotalPax" & _
                ", ""FleetCargoCapacity"" = :FleetCargoCapacity" & _
                ", ""FleetCurrentCargoCapacity"" = :FleetCurrentCargoCapacity" & _
                ", ""FleetPilotsRequired"" = :FleetPilotsRequired" & _
                ", ""FleetCurrentRoute"" = :FleetCurrentRoute" & _
                ", ""FleetInactive"" = :FleetInactive" & _
                ", ""FleetConfig"" = :FleetConfig" & _
                ", ""FleetISFLYING"" = :FleetISFLYING" & _
                ", ""FleetCurrentPilot"" = :FleetCurrentPilot" & _
                ", ""FleetLat"" = :FleetLat" & _
                ", ""FleetLon"" = :FleetLon" & _
                ", ""FleetElev"" = :FleetElev" & _
                ", ""FleetHeading"" = :FleetHeading" & _
                ", ""FleetSpeed"" = :FleetSpeed" & _
                ", ""FleetImage"" = :FleetImage" & _
                ", ""FleetLeased"" = :FleetLeased" & _
                ", ""FleetMonthlyRental"" = :FleetMonthlyRental" & _
                ", ""FleetMonthlyRentalNextDue"" = :FleetMonthlyRentalNextDue" & _
                ", ""FleetLeaseDeposit"" = :FleetLeaseDeposit" & _
                ", ""FleetInsured"" = :FleetInsured" & _
                ", ""FleetNumClaims"" = :FleetNumClaims" & _
                ", ""FleetPriceNew"" = :FleetPriceNew" & _
                ", ""FleetUnavailable"" = :FleetUnavailable" & _
                ", ""FleetUnavailableUntil"" = :FleetUnavailableUntil" & _
                ", ""FleetUnavailableReason"" = :FleetUnavailableReason" & _
                ", ""FleetClassConfig"" = :FleetClassConfig" & _
                ", ""FleetClass1"" = :FleetClass1" & _
                ", ""FleetClass2"" = :FleetClass2" & _
                ", ""FleetClass3"" = :FleetClass3" & _
                ", ""FleetClass4"" = :FleetClass4" & _
                ", ""FleetPersonal"" = :FleetPersonal" & _
                ", ""FleetIsVA"" = :FleetIsVA" & _
                " WHERE ((""FleetId"" = :Original_FleetId)" & _
                " AND ((:IsNull_FleetDesc = 1 AND ""FleetDesc"" IS NULL) OR (""FleetDesc"" = :Original_FleetDesc))" & _
                " AND ((:IsNull_FleetRegistry = 1 AND ""FleetRegistry"" IS NULL) OR (""FleetRegistry"" = :Original_FleetRegistry))" & _
                " AND ((:IsNull_FleetFlightSimAircraft = 1 AND ""FleetFlightSimAircraft"" IS NULL) OR (""FleetFlightSimAircraft"" = :Original_FleetFlightSimAircraft))" & _
                " AND ((:IsNull_FleetFlightSimType = 1 AND ""FleetFlightSimType"" IS NULL) OR (""FleetFlightSimType"" = :Original_FleetFlightSimType))" & _
                " AND ((:IsNull_FleetFlightSimVariation = 1 AND ""FleetFlightSimVariation"" IS NULL) OR (""FleetFlightSimVariation"" = :Original_FleetFlightSimVariation))" & _
                " AND ((:IsNull_FleetStatus = 1 AND ""FleetStatus"" IS NULL) OR (""FleetStatus"" = :Original_FleetStatus))" & _
                " AND ((:IsNull_FleetAircraftId = 1 AND ""FleetAircraftId"" IS NULL) OR (""FleetAircraftId"" = :Original_FleetAircraftId))" & _
                " AND ((:IsNull_FleetEndurance = 1 AND ""FleetEndurance"" IS NULL) OR (""FleetEndurance"" = :Original_FleetEndurance))" & _
                " AND ((:IsNull_FleetCruiseSpeed = 1 AND ""FleetCruiseSpeed"" IS NULL) OR (""FleetCruiseSpeed"" = :Original_FleetCruiseSpeed))" & _
                " AND ((:IsNull_FleetRange = 1 AND ""FleetRange"" IS NULL) OR (""FleetRange"" = :Original_FleetRange))" & _
                " AND ((:IsNull_FleetFuelBurnPerHourUSG = 1 AND ""FleetFuelBurnPerHourUSG"" IS NULL) OR (""FleetFuelBurnPerHourUSG"" = :Original_FleetFuelBurnPerHourUSG))" & _
                " AND ((:IsNull_FleetMTOW = 1 AND ""FleetMTOW"" IS NULL) OR (""FleetMTOW"" = :Original_FleetMTOW))" & _
                " AND ((:IsNull_FleetEmptyWeight = 1 AND ""FleetEmptyWeight"" IS NULL) OR (""FleetEmptyWeight"" = :Original_FleetEmptyWeight))" & _
                " AND ((:IsNull_FleetFuelType = 1 AND ""FleetFuelType"" IS NULL) OR (""FleetFuelType"" = :Original_FleetFuelType))" & _
                " AND ((:IsNull_FleetFuelCapacityUSG = 1 AND ""FleetFuelCapacityUSG"" IS NULL) OR (""FleetFuelCapacityUSG"" = :Original_FleetFuelCapacityUSG))" & _
                " AND ((:IsNull_FleetFuelCapacityLBS = 1 AND ""FleetFuelCapacityLBS"" IS NULL) OR (""FleetFuelCapacityLBS"" = :Original_FleetFuelCapacityLBS))" & _
                " AND ((:IsNull_FleetFuelCurrentUSG = 1 AND ""FleetFuelCurrentUSG"" IS NULL) OR (""FleetFuelCurrentUSG"" = :Original_FleetFuelCurrentUSG))" & _
                " AND ((:IsNull_FleetFuelCurrentLBS = 1 AND ""FleetFuelCurrentLBS"" IS NULL) OR (""FleetFuelCurrentLBS"" = :Original_FleetFuelCurrentLBS))" & _
                " AND ((:IsNull_FleetCondition = 1 AND ""FleetCondition"" IS NULL) OR (""FleetCondition"" = :Original_FleetCondition))" & _
                " AND ((:IsNull_FleetLocation = 1 AND ""FleetLocation"" IS NULL) OR (""FleetLocation"" = :Original_FleetLocation))" & _
                " AND ((:IsNull_FleetTotalPax = 1 AND ""FleetTotalPax"" IS NULL) OR (""FleetTotalPax"" = :Original_FleetTotalPax))" & _
                " AND ((:IsNull_FleetCargoCapacity = 1 AND ""FleetCargoCapacity"" IS NULL) OR (""FleetCargoCapacity"" = :Original_FleetCargoCapacity))" & _
                " AND ((:IsNull_FleetCurrentCargoCapacity = 1 AND ""FleetCurrentCargoCapacity"" IS NULL) OR (""FleetCurrentCargoCapacity"" = :Original_FleetCurrentCargoCapacity))" & _
                " AND ((:IsNull_FleetPilotsRequired = 1 AND ""FleetPilotsRequired"" IS NULL) OR (""FleetPilotsRequired"" = :Original_FleetPilotsRequired))" & _
                " AND ((:IsNull_FleetCurrentRoute = 1 AND ""FleetCurrentRoute"" IS NULL) OR (""FleetCurrentRoute"" = :Original_FleetCurrentRoute))" & _
                " AND ((:IsNull_FleetInactive = 1 AND ""FleetInactive"" IS NULL) OR (""FleetInactive"" = :Original_FleetInactive))" & _
                " AND ((:IsNull_FleetConfig = 1 AND ""FleetConfig"" IS NULL) OR (""FleetConfig"" = :Original_FleetConfig))" & _
                " AND ((:IsNull_FleetISFLYING = 1 AND ""FleetISFLYING"" IS NULL) OR (""FleetISFLYING"" = :Original_FleetISFLYING))" & _
                " AND ((:IsNull_FleetCurrentPilot = 1 AND ""FleetCurrentPilot"" IS NULL) OR (""FleetCurrentPilot"" = :Original_FleetCurrentPilot))" & _
                " AND ((:IsNull_FleetLat = 1 AND ""FleetLat"" IS NULL) OR (""FleetLat"" = :Original_FleetLat))" & _
                " AND ((:IsNull_FleetLon = 1 AND ""FleetLon"" IS NULL) OR (""FleetLon"" = :Original_FleetLon))" & _
                " AND ((:IsNull_FleetElev = 1 AND ""FleetElev"" IS NULL) OR (""FleetElev"" = :Original_FleetElev))" & _
                " AND ((:IsNull_FleetHeading = 1 AND ""FleetHeading"" IS NULL) OR (""FleetHeading"" = :Original_FleetHeading))" & _
                " AND ((:IsNull_FleetSpeed = 1 AND ""FleetSpeed"" IS NULL) OR (""FleetSpeed"" = :Original_FleetSpeed))" & _
                " AND ((:IsNull_FleetLeased = 1 AND ""FleetLeased"" IS NULL) OR (""FleetLeased"" = :Original_FleetLeased))" & _
                " AND ((:IsNull_FleetMonthlyRental = 1 AND ""FleetMonthlyRental"" IS NULL) OR (""FleetMonthlyRental"" = :Original_FleetMonthlyRental))" & _
                " AND ((:IsNull_FleetMonthlyRentalNextDue = 1 AND ""FleetMonthlyRentalNextDue"" IS NULL) OR (""FleetMonthlyRentalNextDue"" = :Original_FleetMonthlyRentalNextDue))" & _
                " AND ((:IsNull_FleetLeaseDeposit = 1 AND ""FleetLeaseDeposit"" IS NULL) OR (""FleetLeaseDeposit"" = :Original_FleetLeaseDeposit))" & _
                " AND ((:IsNull_FleetInsured = 1 AND ""FleetInsured"" IS NULL) OR (""FleetInsured"" = :Original_FleetInsured))" & _
                " AND ((:IsNull_FleetNumClaims = 1 AND ""FleetNumClaims"" IS NULL) OR (""FleetNumClaims"" = :Original_FleetNumClaims))" & _
                " AND ((:IsNull_FleetPriceNew = 1 AND ""FleetPriceNew"" IS NULL) OR (""FleetPriceNew"" = :Original_FleetPriceNew))" & _
                " AND ((:IsNull_FleetUnavailable = 1 AND ""FleetUnavailable"" IS NULL) OR (""FleetUnavailable"" = :Original_FleetUnavailable))" & _
                " AND ((:IsNull_FleetUnavailableUntil = 1 AND ""FleetUnavailableUntil"" IS NULL) OR (""FleetUnavailableUntil"" = :Original_FleetUnavailableUntil))" & _
                " AND ((:IsNull_FleetUnavailableReason = 1 AND ""FleetUnavailableReason"" IS NULL) OR (""FleetUnavailableReason"" = :Original_FleetUnavailableReason))" & _
                " AND ((:IsNull_FleetClassConfig = 1 AND ""FleetClassConfig"" IS NULL) OR (""FleetClassConfig"" = :Original_FleetClassConfig))" & _
                " AND ((:IsNull_FleetClass1 = 1 AND ""FleetClass1"" IS NULL) OR (""FleetClass1"" = :Original_FleetClass1))" & _
                " AND ((:IsNull_FleetClass2 = 1 AND ""FleetClass2"" IS NULL) OR (""FleetClass2"" = :Original_FleetClass2))" & _
                " AND ((:IsNull_FleetClass3 = 1 AND ""FleetClass3"" IS NULL) OR (""FleetClass3"" = :Original_FleetClass3))" & _
                " AND ((:IsNull_FleetClass4 = 1 AND ""FleetClass4"" IS NULL) OR (""FleetClass4"" = :Original_FleetClass4))" & _
                " AND ((:IsNull_FleetPersonal = 1 AND ""FleetPersonal"" IS NULL) OR (""FleetPersonal"" = :Original_FleetPersonal))" & _
                " AND ((:IsNull_FleetIsVA = 1 AND ""FleetIsVA"" IS NULL) OR (""FleetIsVA"" = :Original_FleetIsVA)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetId"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetDesc"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetDesc"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetRegistry"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetRegistry"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFlightSimAircraft"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimAircraft"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFlightSimType"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimType"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFlightSimVariation"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimVariation"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetStatus"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetStatus"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetAircraftId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetAircraftId"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetEndurance"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetEndurance"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCruiseSpeed"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetCruiseSpeed"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetRange"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetRange"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFuelBurnPerHourUSG"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelBurnPerHourUSG"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetMTOW"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetMTOW"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetEmptyWeight"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetEmptyWeight"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFuelType"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelType"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFuelCapacityUSG"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCapacityUSG"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFuelCapacityLBS"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCapacityLBS"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFuelCurrentUSG"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCurrentUSG"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetFuelCurrentLBS"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCurrentLBS"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCondition"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetCondition"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetLocation"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetLocation"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetTotalPax"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetTotalPax"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoCapacity"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetCargoCapacity"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCurrentCargoCapacity"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentCargoCapacity"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetPilotsRequired"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetPilotsRequired"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCurrentRoute"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentRoute"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetInactive"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetInactive"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetConfig"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetConfig"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetISFLYING"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetISFLYING"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCurrentPilot"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentPilot"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetLat"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetLat"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetLon"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetLon"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetElev"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetElev"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetHeading"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetHeading"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetSpeed"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetSpeed"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetImage"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "FleetImage"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetLeased"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetLeased"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetMonthlyRental"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetMonthlyRental"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetMonthlyRentalNextDue"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "FleetMonthlyRentalNextDue"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetLeaseDeposit"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetLeaseDeposit"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetInsured"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetInsured"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetNumClaims"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetNumClaims"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetPriceNew"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetPriceNew"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetUnavailable"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailable"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetUnavailableUntil"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailableUntil"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetUnavailableReason"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailableReason"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetClassConfig"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClassConfig"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetClass1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClass1"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetClass2"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClass2"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetClass3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClass3"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetClass4"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClass4"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetPersonal"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetPersonal"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetIsVA"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetIsVA"
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetDesc"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetDesc"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetDesc"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetDesc"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetRegistry"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetRegistry"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetRegistry"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetRegistry"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFlightSimAircraft"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimAircraft"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFlightSimAircraft"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimAircraft"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFlightSimType"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFlightSimType"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFlightSimVariation"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimVariation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFlightSimVariation"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetFlightSimVariation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetStatus"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetStatus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetStatus"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetStatus"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetAircraftId"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetAircraftId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetAircraftId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetAircraftId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetEndurance"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetEndurance"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetEndurance"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetEndurance"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetCruiseSpeed"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCruiseSpeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetCruiseSpeed"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetCruiseSpeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetRange"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetRange"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetRange"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetRange"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFuelBurnPerHourUSG"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFuelBurnPerHourUSG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFuelBurnPerHourUSG"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelBurnPerHourUSG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetMTOW"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetMTOW"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetMTOW"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetMTOW"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetEmptyWeight"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetEmptyWeight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetEmptyWeight"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetEmptyWeight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFuelType"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFuelType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFuelType"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFuelCapacityUSG"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCapacityUSG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFuelCapacityUSG"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCapacityUSG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFuelCapacityLBS"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCapacityLBS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFuelCapacityLBS"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCapacityLBS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFuelCurrentUSG"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCurrentUSG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFuelCurrentUSG"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCurrentUSG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetFuelCurrentLBS"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCurrentLBS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetFuelCurrentLBS"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetFuelCurrentLBS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetCondition"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCondition"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetCondition"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetCondition"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetLocation"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetLocation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetLocation"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetLocation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetTotalPax"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetTotalPax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetTotalPax"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetTotalPax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetCargoCapacity"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCargoCapacity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetCargoCapacity"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetCargoCapacity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetCurrentCargoCapacity"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentCargoCapacity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetCurrentCargoCapacity"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentCargoCapacity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetPilotsRequired"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetPilotsRequired"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetPilotsRequired"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetPilotsRequired"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetCurrentRoute"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentRoute"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetCurrentRoute"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentRoute"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetInactive"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetInactive"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetInactive"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetInactive"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetConfig"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetConfig"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetConfig"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetConfig"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetISFLYING"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetISFLYING"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetISFLYING"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetISFLYING"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetCurrentPilot"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentPilot"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetCurrentPilot"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCurrentPilot"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetLat"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetLat"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetLon"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetLon"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetElev"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetElev"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetElev"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetElev"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetHeading"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetHeading"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetHeading"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetHeading"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetSpeed"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetSpeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetSpeed"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetSpeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetLeased"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetLeased"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetLeased"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetLeased"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetMonthlyRental"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetMonthlyRental"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetMonthlyRental"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetMonthlyRental"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetMonthlyRentalNextDue"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetMonthlyRentalNextDue"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetMonthlyRentalNextDue"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "FleetMonthlyRentalNextDue"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetLeaseDeposit"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetLeaseDeposit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetLeaseDeposit"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetLeaseDeposit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetInsured"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetInsured"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetInsured"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetInsured"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetNumClaims"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetNumClaims"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetNumClaims"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetNumClaims"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetPriceNew"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetPriceNew"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetPriceNew"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetPriceNew"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetUnavailable"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailable"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetUnavailable"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailable"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetUnavailableUntil"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailableUntil"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetUnavailableUntil"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailableUntil"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetUnavailableReason"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailableReason"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetUnavailableReason"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FleetUnavailableReason"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetClassConfig"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetClassConfig"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetClassConfig"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClassConfig"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetClass1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetClass1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetClass1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClass1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetClass2"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetClass2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetClass2"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClass2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetClass3"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetClass3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetClass3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClass3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetClass4"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetClass4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetClass4"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FleetClass4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetPersonal"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetPersonal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetPersonal"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetPersonal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FleetIsVA"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetIsVA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)

            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetIsVA"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetIsVA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub

    End Class

End Namespace
