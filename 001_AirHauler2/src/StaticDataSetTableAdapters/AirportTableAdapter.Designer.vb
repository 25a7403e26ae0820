Namespace StaticDataSetTableAdapters
    
    Partial Public Class AirportTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Devart.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Airport"
            tableMapping.ColumnMappings.Add("AirportId", "AirportId")
            tableMapping.ColumnMappings.Add("AirportICAO", "AirportICAO")
            tableMapping.ColumnMappings.Add("AirportName", "AirportName")
            tableMapping.ColumnMappings.Add("AirportCity", "AirportCity")
            tableMapping.ColumnMappings.Add("AirportRegion", "AirportRegion")
            tableMapping.ColumnMappings.Add("AirportCountry", "AirportCountry")
            tableMapping.ColumnMappings.Add("AirportState", "AirportState")
            tableMapping.ColumnMappings.Add("AirportLat", "AirportLat")
            tableMapping.ColumnMappings.Add("AirportLon", "AirportLon")
            tableMapping.ColumnMappings.Add("AirportRawLat", "AirportRawLat")
            tableMapping.ColumnMappings.Add("AirportRawLon", "AirportRawLon")
            tableMapping.ColumnMappings.Add("AirportAlt", "AirportAlt")
            tableMapping.ColumnMappings.Add("AirportRunways", "AirportRunways")
            tableMapping.ColumnMappings.Add("AirportLongestRunway", "AirportLongestRunway")
            tableMapping.ColumnMappings.Add("AirportGates", "AirportGates")
            tableMapping.ColumnMappings.Add("AirportGatesGA", "AirportGatesGA")
            tableMapping.ColumnMappings.Add("AirportHasILS", "AirportHasILS")
            tableMapping.ColumnMappings.Add("AirportHasLights", "AirportHasLights")
            tableMapping.ColumnMappings.Add("AirportBaseOpeningCost", "AirportBaseOpeningCost")
            tableMapping.ColumnMappings.Add("AirportBaseMonthlyRental", "AirportBaseMonthlyRental")
            tableMapping.ColumnMappings.Add("AirportLandingFee", "AirportLandingFee")
            tableMapping.ColumnMappings.Add("AirportGallon100LL", "AirportGallon100LL")
            tableMapping.ColumnMappings.Add("AirportGallonJetA", "AirportGallonJetA")
            tableMapping.ColumnMappings.Add("AirportFSDefault", "AirportFSDefault")
            tableMapping.ColumnMappings.Add("AirportScenery", "AirportScenery")
            tableMapping.ColumnMappings.Add("AirportFound", "AirportFound")
            tableMapping.ColumnMappings.Add("AirportPopulation", "AirportPopulation")
            tableMapping.ColumnMappings.Add("AirportSize", "AirportSize")
            tableMapping.ColumnMappings.Add("AirportHasMarket", "AirportHasMarket")
            tableMapping.ColumnMappings.Add("AirportCustom", "AirportCustom")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""Airport"" WHERE ((""AirportId"" = :Original_AirportId)" & _
                " AND ((:IsNull_AirportICAO = 1 AND ""AirportICAO"" IS NULL) OR (""AirportICAO"" = :Original_AirportICAO))" & _
                " AND ((:IsNull_AirportName = 1 AND ""AirportName"" IS NULL) OR (""AirportName"" = :Original_AirportName))" & _
                " AND ((:IsNull_AirportCity = 1 AND ""AirportCity"" IS NULL) OR (""AirportCity"" = :Original_AirportCity))" & _
                " AND ((:IsNull_AirportRegion = 1 AND ""AirportRegion"" IS NULL) OR (""AirportRegion"" = :Original_AirportRegion))" & _
                " AND ((:IsNull_AirportCountry = 1 AND ""AirportCountry"" IS NULL) OR (""AirportCountry"" = :Original_AirportCountry))" & _
                " AND ((:IsNull_AirportState = 1 AND ""AirportState"" IS NULL) OR (""AirportState"" = :Original_AirportState))" & _
                " AND ((:IsNull_AirportLat = 1 AND ""AirportLat"" IS NULL) OR (""AirportLat"" = :Original_AirportLat))" & _
                " AND ((:IsNull_AirportLon = 1 AND ""AirportLon"" IS NULL) OR (""AirportLon"" = :Original_AirportLon))" & _
                " AND ((:IsNull_AirportRawLat = 1 AND ""AirportRawLat"" IS NULL) OR (""AirportRawLat"" = :Original_AirportRawLat))" & _
                " AND ((:IsNull_AirportRawLon = 1 AND ""AirportRawLon"" IS NULL) OR (""AirportRawLon"" = :Original_AirportRawLon))" & _
                " AND ((:IsNull_AirportAlt = 1 AND ""AirportAlt"" IS NULL) OR (""AirportAlt"" = :Original_AirportAlt))" & _
                " AND ((:IsNull_AirportRunways = 1 AND ""AirportRunways"" IS NULL) OR (""AirportRunways"" = :Original_AirportRunways))" & _
                " AND ((:IsNull_AirportLongestRunway = 1 AND ""AirportLongestRunway"" IS NULL) OR (""AirportLongestRunway"" = :Original_AirportLongestRunway))" & _
                " AND ((:IsNull_AirportGates = 1 AND ""AirportGates"" IS NULL) OR (""AirportGates"" = :Original_AirportGates))" & _
                " AND ((:IsNull_AirportGatesGA = 1 AND ""AirportGatesGA"" IS NULL) OR (""AirportGatesGA"" = :Original_AirportGatesGA))" & _
                " AND ((:IsNull_AirportHasILS = 1 AND ""AirportHasILS"" IS NULL) OR (""AirportHasILS"" = :Original_AirportHasILS))" & _
                " AND ((:IsNull_AirportHasLights = 1 AND ""AirportHasLights"" IS NULL) OR (""AirportHasLights"" = :Original_AirportHasLights))" & _
                " AND ((:IsNull_AirportBaseOpeningCost = 1 AND ""AirportBaseOpeningCost"" IS NULL) OR (""AirportBaseOpeningCost"" = :Original_AirportBaseOpeningCost))" & _
                " AND ((:IsNull_AirportBaseMonthlyRental = 1 AND ""AirportBaseMonthlyRental"" IS NULL) OR (""AirportBaseMonthlyRental"" = :Original_AirportBaseMonthlyRental))" & _
                " AND ((:IsNull_AirportLandingFee = 1 AND ""AirportLandingFee"" IS NULL) OR (""AirportLandingFee"" = :Original_AirportLandingFee))" & _
                " AND ((:IsNull_AirportGallon100LL = 1 AND ""AirportGallon100LL"" IS NULL) OR (""AirportGallon100LL"" = :Original_AirportGallon100LL))" & _
                " AND ((:IsNull_AirportGallonJetA = 1 AND ""AirportGallonJetA"" IS NULL) OR (""AirportGallonJetA"" = :Original_AirportGallonJetA))" & _
                " AND ((:IsNull_AirportFSDefault = 1 AND ""AirportFSDefault"" IS NULL) OR (""AirportFSDefault"" = :Original_AirportFSDefault))" & _
                " AND ((:IsNull_AirportScenery = 1 AND ""AirportScenery"" IS NULL) OR (""AirportScenery"" = :Original_AirportScenery))" & _
                " AND ((:IsNull_AirportFound = 1 AND ""AirportFound"" IS NULL) OR (""AirportFound"" = :Original_AirportFound))" & _
                " AND ((:IsNull_AirportPopulation = 1 AND ""AirportPopulation"" IS NULL) OR (""AirportPopulation"" = :Original_AirportPopulation))" & _
                " AND ((:IsNull_AirportSize = 1 AND ""AirportSize"" IS NULL) OR (""AirportSize"" = :Original_AirportSize))" & _
                " AND ((:IsNull_AirportHasMarket = 1 AND ""AirportHasMarket"" IS NULL) OR (""AirportHasMarket"" = :Original_AirportHasMarket))" & _
                " AND ((:IsNull_AirportCustom = 1 AND ""AirportCustom"" IS NULL) OR (""AirportCustom"" = :Original_AirportCustom)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "AirportId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportICAO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportName"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportName"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportName"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportName"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportCity"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportCity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportCity"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportCity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportRegion"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportRegion"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportRegion"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportRegion"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportCountry"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportCountry"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportCountry"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportCountry"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportState"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportState"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportState"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportState"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportLat"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportLat"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportLon"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportLon"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportRawLat"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportRawLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportRawLat"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportRawLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportRawLon"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportRawLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportRawLon"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportRawLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportAlt"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportAlt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportAlt"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportAlt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportRunways"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportRunways"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportRunways"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportRunways"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportLongestRunway"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportLongestRunway"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportLongestRunway"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportLongestRunway"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportGates"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportGates"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportGates"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportGates"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportGatesGA"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportGatesGA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportGatesGA"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportGatesGA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportHasILS"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasILS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportHasILS"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasILS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportHasLights"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasLights"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportHasLights"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasLights"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportBaseOpeningCost"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportBaseOpeningCost"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportBaseOpeningCost"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "AirportBaseOpeningCost"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportBaseMonthlyRental"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportBaseMonthlyRental"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportBaseMonthlyRental"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportBaseMonthlyRental"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportLandingFee"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportLandingFee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportLandingFee"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportLandingFee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportGallon100LL"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportGallon100LL"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportGallon100LL"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportGallon100LL"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportGallonJetA"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportGallonJetA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportGallonJetA"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportGallonJetA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportFSDefault"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportFSDefault"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportFSDefault"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportFSDefault"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportScenery"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportScenery"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportScenery"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportScenery"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportFound"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportFound"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportFound"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportFound"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportPopulation"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportPopulation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportPopulation"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "AirportPopulation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportSize"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportSize"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportSize"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "AirportSize"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportHasMarket"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasMarket"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportHasMarket"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasMarket"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportCustom"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportCustom"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportCustom"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportCustom"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""Airport"" (""AirportId"", ""AirportICAO"", ""AirportName"", ""AirportCity"", " & _
                """AirportRegion"", ""AirportCountry"", ""AirportState"", ""AirportLat"", ""AirportLon"", " & _
                """AirportRawLat"", ""AirportRawLon"", ""AirportAlt"", ""AirportRunways"", ""AirportLongestRunway"", " & _
                """AirportGates"", ""AirportGatesGA"", ""AirportHasILS"", ""AirportHasLights"", " & _
                """AirportBaseOpeningCost"", ""AirportBaseMonthlyRental"", ""AirportLandingFee"", " & _
                """AirportGallon100LL"", ""AirportGallonJetA"", ""AirportFSDefault"", ""AirportScenery"", " & _
                """AirportFound"", ""AirportPopulation"", ""AirportSize"", ""AirportHasMarket"", ""AirportCustom"") " & _
                "VALUES (:AirportId, :AirportICAO, :AirportName, :AirportCity, :AirportRegion, :AirportCountry, " & _
                ":AirportState, :AirportLat, :AirportLon, :AirportRawLat, :AirportRawLon, :AirportAlt, " & _
                ":AirportRunways, :AirportLongestRunway, :AirportGates, :AirportGatesGA, :AirportHasILS, " & _
                ":AirportHasLights, :AirportBaseOpeningCost, :AirportBaseMonthlyRental, :AirportLandingFee, " & _
                ":AirportGallon100LL, :AirportGallonJetA, :AirportFSDefault, :AirportScenery, :AirportFound, " & _
                ":AirportPopulation, :AirportSize, :AirportHasMarket, :AirportCustom)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "AirportId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportICAO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportName"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportCity"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportCity"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportRegion"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportRegion"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportCountry"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportCountry"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportState"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportState"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportLat"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportLat"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportLon"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportLon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportRawLat"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportRawLat"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportRawLon"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportRawLon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportAlt"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportAlt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportRunways"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportRunways"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportLongestRunway"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportLongestRunway"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportGates"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportGates"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportGatesGA"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportGatesGA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportHasILS"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasILS"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportHasLights"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasLights"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportBaseOpeningCost"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "AirportBaseOpeningCost"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportBaseMonthlyRental"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportBaseMonthlyRental"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportLandingFee"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportLandingFee"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportGallon100LL"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportGallon100LL"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportGallonJetA"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportGallonJetA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportFSDefault"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportFSDefault"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportScenery"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportScenery"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportFound"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportFound"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportPopulation"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "AirportPopulation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportSize"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "AirportSize"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportHasMarket"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasMarket"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportCustom"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportCustom"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""Airport"" SET ""AirportId"" = :AirportId, ""AirportICAO"" = :AirportICAO, " & _
                """AirportName"" = :AirportName, ""AirportCity"" = :AirportCity, ""AirportRegion"" = :AirportRegion, " & _
                """AirportCountry"" = :AirportCountry, ""AirportState"" = :AirportState, ""AirportLat"" = :AirportLat, " & _
                """AirportLon"" = :AirportLon, ""AirportRawLat"" = :AirportRawLat, ""AirportRawLon"" = :AirportRawLon, " & _
                """AirportAlt"" = :AirportAlt, ""AirportRunways"" = :AirportRunways, " & _
                """AirportLongestRunway"" = :AirportLongestRunway, ""AirportGates"" = :AirportGates, " & _
                """AirportGatesGA"" = :AirportGatesGA, ""AirportHasILS"" = :AirportHasILS, " & _
                """AirportHasLights"" = :AirportHasLights, ""AirportBaseOpeningCost"" = :AirportBaseOpeningCost, " & _
                """AirportBaseMonthlyRental"" = :AirportBaseMonthlyRental, ""AirportLandingFee"" = :AirportLandingFee, " & _
                """AirportGallon100LL"" = :AirportGallon100LL, ""AirportGallonJetA"" = :AirportGallonJetA, " & _
                """AirportFSDefault"" = :AirportFSDefault, ""AirportScenery"" = :AirportScenery, " & _
                """AirportFound"" = :AirportFound, ""AirportPopulation"" = :AirportPopulation, " & _
                """AirportSize"" = :AirportSize, ""AirportHasMarket"" = :AirportHasMarket, " & _
                """AirportCustom"" = :AirportCustom WHERE ((""AirportId"" = :Original_AirportId)" & _
                " AND ((:IsNull_AirportICAO = 1 AND ""AirportICAO"" IS NULL) OR (""AirportICAO"" = :Original_AirportICAO))" & _
                " AND ((:IsNull_AirportName = 1 AND ""AirportName"" IS NULL) OR (""AirportName"" = :Original_AirportName))" & _
                " AND ((:IsNull_AirportCity = 1 AND ""AirportCity"" IS NULL) OR (""AirportCity"" = :Original_AirportCity))" & _
                " AND ((:IsNull_AirportRegion = 1 AND ""AirportRegion"" IS NULL) OR (""AirportRegion"" = :Original_AirportRegion))" & _
                " AND ((:IsNull_AirportCountry = 1 AND ""AirportCountry"" IS NULL) OR (""AirportCountry"" = :Original_AirportCountry))" & _
                " AND ((:IsNull_AirportState = 1 AND ""AirportState"" IS NULL) OR (""AirportState"" = :Original_AirportState))" & _
                " AND ((:IsNull_AirportLat = 1 AND ""AirportLat"" IS NULL) OR (""AirportLat"" = :Original_AirportLat))" & _
                " AND ((:IsNull_AirportLon = 1 AND ""AirportLon"" IS NULL) OR (""AirportLon"" = :Original_AirportLon))" & _
                " AND ((:IsNull_AirportRawLat = 1 AND ""AirportRawLat"" IS NULL) OR (""AirportRawLat"" = :Original_AirportRawLat))" & _
                " AND ((:IsNull_AirportRawLon = 1 AND ""AirportRawLon"" IS NULL) OR (""AirportRawLon"" = :Original_AirportRawLon))" & _
                " AND ((:IsNull_AirportAlt = 1 AND ""AirportAlt"" IS NULL) OR (""AirportAlt"" = :Original_AirportAlt))" & _
                " AND ((:IsNull_AirportRunways = 1 AND ""AirportRunways"" IS NULL) OR (""AirportRunways"" = :Original_AirportRunways))" & _
                " AND ((:IsNull_AirportLongestRunway = 1 AND ""AirportLongestRunway"" IS NULL) OR (""AirportLongestRunway"" = :Original_AirportLongestRunway))" & _
                " AND ((:IsNull_AirportGates = 1 AND ""AirportGates"" IS NULL) OR (""AirportGates"" = :Original_AirportGates))" & _
                " AND ((:IsNull_AirportGatesGA = 1 AND ""AirportGatesGA"" IS NULL) OR (""AirportGatesGA"" = :Original_AirportGatesGA))" & _
                " AND ((:IsNull_AirportHasILS = 1 AND ""AirportHasILS"" IS NULL) OR (""AirportHasILS"" = :Original_AirportHasILS))" & _
                " AND ((:IsNull_AirportHasLights = 1 AND ""AirportHasLights"" IS NULL) OR (""AirportHasLights"" = :Original_AirportHasLights))" & _
                " AND ((:IsNull_AirportBaseOpeningCost = 1 AND ""AirportBaseOpeningCost"" IS NULL) OR (""AirportBaseOpeningCost"" = :Original_AirportBaseOpeningCost))" & _
                " AND ((:IsNull_AirportBaseMonthlyRental = 1 AND ""AirportBaseMonthlyRental"" IS NULL) OR (""AirportBaseMonthlyRental"" = :Original_AirportBaseMonthlyRental))" & _
                " AND ((:IsNull_AirportLandingFee = 1 AND ""AirportLandingFee"" IS NULL) OR (""AirportLandingFee"" = :Original_AirportLandingFee))" & _
                " AND ((:IsNull_AirportGallon100LL = 1 AND ""AirportGallon100LL"" IS NULL) OR (""AirportGallon100LL"" = :Original_AirportGallon100LL))" & _
                " AND ((:IsNull_AirportGallonJetA = 1 AND ""AirportGallonJetA"" IS NULL) OR (""AirportGallonJetA"" = :Original_AirportGallonJetA))" & _
                " AND ((:IsNull_AirportFSDefault = 1 AND ""AirportFSDefault"" IS NULL) OR (""AirportFSDefault"" = :Original_AirportFSDefault))" & _
                " AND ((:IsNull_AirportScenery = 1 AND ""AirportScenery"" IS NULL) OR (""AirportScenery"" = :Original_AirportScenery))" & _
                " AND ((:IsNull_AirportFound = 1 AND ""AirportFound"" IS NULL) OR (""AirportFound"" = :Original_AirportFound))" & _
                " AND ((:IsNull_AirportPopulation = 1 AND ""AirportPopulation"" IS NULL) OR (""AirportPopulation"" = :Original_AirportPopulation))" & _
                " AND ((:IsNull_AirportSize = 1 AND ""AirportSize"" IS NULL) OR (""AirportSize"" = :Original_AirportSize))" & _
                " AND ((:IsNull_AirportHasMarket = 1 AND ""AirportHasMarket"" IS NULL) OR (""AirportHasMarket"" = :Original_AirportHasMarket))" & _
                " AND ((:IsNull_AirportCustom = 1 AND ""AirportCustom"" IS NULL) OR (""AirportCustom"" = :Original_AirportCustom)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "AirportId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportICAO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportName"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportCity"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportCity"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportRegion"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportRegion"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportCountry"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportCountry"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportState"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportState"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportLat"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportLat"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportLon"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportLon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportRawLat"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportRawLat"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportRawLon"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportRawLon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportAlt"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportAlt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportRunways"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportRunways"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportLongestRunway"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportLongestRunway"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportGates"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportGates"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportGatesGA"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportGatesGA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportHasILS"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasILS"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportHasLights"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasLights"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportBaseOpeningCost"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "AirportBaseOpeningCost"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportBaseMonthlyRental"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportBaseMonthlyRental"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportLandingFee"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportLandingFee"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportGallon100LL"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportGallon100LL"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportGallonJetA"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportGallonJetA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportFSDefault"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportFSDefault"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportScenery"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportScenery"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportFound"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportFound"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportPopulation"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "AirportPopulation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportSize"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "AirportSize"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportHasMarket"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasMarket"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AirportCustom"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportCustom"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "AirportId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportICAO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportName"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportName"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportName"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportName"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportCity"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportCity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportCity"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportCity"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportRegion"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportRegion"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportRegion"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportRegion"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportCountry"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportCountry"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportCountry"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportCountry"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportState"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportState"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportState"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportState"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportLat"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportLat"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportLon"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportLon"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportRawLat"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportRawLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportRawLat"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportRawLat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportRawLon"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportRawLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportRawLon"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportRawLon"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportAlt"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportAlt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportAlt"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportAlt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportRunways"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportRunways"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportRunways"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportRunways"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportLongestRunway"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportLongestRunway"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportLongestRunway"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportLongestRunway"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportGates"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportGates"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportGates"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportGates"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportGatesGA"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportGatesGA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportGatesGA"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportGatesGA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportHasILS"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasILS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportHasILS"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasILS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportHasLights"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasLights"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportHasLights"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasLights"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportBaseOpeningCost"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportBaseOpeningCost"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportBaseOpeningCost"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "AirportBaseOpeningCost"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportBaseMonthlyRental"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportBaseMonthlyRental"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportBaseMonthlyRental"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportBaseMonthlyRental"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportLandingFee"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportLandingFee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportLandingFee"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportLandingFee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportGallon100LL"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportGallon100LL"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportGallon100LL"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportGallon100LL"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportGallonJetA"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportGallonJetA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportGallonJetA"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = True
            param.SourceColumn = "AirportGallonJetA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportFSDefault"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportFSDefault"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportFSDefault"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportFSDefault"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportScenery"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportScenery"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportScenery"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "AirportScenery"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportFound"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportFound"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportFound"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportFound"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportPopulation"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportPopulation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportPopulation"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "AirportPopulation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportSize"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportSize"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportSize"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "AirportSize"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportHasMarket"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasMarket"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportHasMarket"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportHasMarket"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AirportCustom"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportCustom"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AirportCustom"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "AirportCustom"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
    End Class
    
End Namespace
