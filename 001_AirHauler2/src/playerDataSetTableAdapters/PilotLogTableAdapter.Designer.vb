Namespace playerDataSetTableAdapters
    
    Partial Public Class PilotLogTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Devart.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PilotLog"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("FromICAO", "FromICAO")
            tableMapping.ColumnMappings.Add("ToICAO", "ToICAO")
            tableMapping.ColumnMappings.Add("TOTime", "TOTime")
            tableMapping.ColumnMappings.Add("TDTime", "TDTime")
            tableMapping.ColumnMappings.Add("TOFuel", "TOFuel")
            tableMapping.ColumnMappings.Add("TDFuel", "TDFuel")
            tableMapping.ColumnMappings.Add("MaxAlt", "MaxAlt")
            tableMapping.ColumnMappings.Add("MaxPitch", "MaxPitch")
            tableMapping.ColumnMappings.Add("MaxRoll", "MaxRoll")
            tableMapping.ColumnMappings.Add("MaxSpeed", "MaxSpeed")
            tableMapping.ColumnMappings.Add("MinG", "MinG")
            tableMapping.ColumnMappings.Add("MinGExceeded", "MinGExceeded")
            tableMapping.ColumnMappings.Add("MaxG", "MaxG")
            tableMapping.ColumnMappings.Add("MaxGExceeded", "MaxGExceeded")
            tableMapping.ColumnMappings.Add("Stall", "Stall")
            tableMapping.ColumnMappings.Add("Overspeed", "Overspeed")
            tableMapping.ColumnMappings.Add("LandingDesc", "LandingDesc")
            tableMapping.ColumnMappings.Add("GearDown", "GearDown")
            tableMapping.ColumnMappings.Add("Surface", "Surface")
            tableMapping.ColumnMappings.Add("SurfaceDamage", "SurfaceDamage")
            tableMapping.ColumnMappings.Add("LandingDamage", "LandingDamage")
            tableMapping.ColumnMappings.Add("VSI", "VSI")
            tableMapping.ColumnMappings.Add("Speed", "Speed")
            tableMapping.ColumnMappings.Add("Pitch", "Pitch")
            tableMapping.ColumnMappings.Add("Roll", "Roll")
            tableMapping.ColumnMappings.Add("Heading", "Heading")
            tableMapping.ColumnMappings.Add("Windspeed", "Windspeed")
            tableMapping.ColumnMappings.Add("WindDirection", "WindDirection")
            tableMapping.ColumnMappings.Add("PaxSat", "PaxSat")
            tableMapping.ColumnMappings.Add("DepartureDelta", "DepartureDelta")
            tableMapping.ColumnMappings.Add("ArrivalDelta", "ArrivalDelta")
            tableMapping.ColumnMappings.Add("NumPax", "NumPax")
            tableMapping.ColumnMappings.Add("Duration", "Duration")
            tableMapping.ColumnMappings.Add("IsPax", "IsPax")
            tableMapping.ColumnMappings.Add("CargoOnboard", "CargoOnboard")
            tableMapping.ColumnMappings.Add("AircraftDesc", "AircraftDesc")
            tableMapping.ColumnMappings.Add("AircraftType", "AircraftType")
            tableMapping.ColumnMappings.Add("AircraftFSType", "AircraftFSType")
            tableMapping.ColumnMappings.Add("AircraftManufacturer", "AircraftManufacturer")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""PilotLog"" WHERE ((""ID"" = :Original_ID) AND ((:IsNull_FromIC"& _ 
                "AO = 1 AND ""FromICAO"" IS NULL) OR (""FromICAO"" = :Original_FromICAO)) AND ((:IsNu"& _ 
                "ll_ToICAO = 1 AND ""ToICAO"" IS NULL) OR (""ToICAO"" = :Original_ToICAO)) AND ((:IsN"& _ 
                "ull_TOTime = 1 AND ""TOTime"" IS NULL) OR (""TOTime"" = :Original_TOTime)) AND ((:Is"& _ 
                "Null_TDTime = 1 AND ""TDTime"" IS NULL) OR (""TDTime"" = :Original_TDTime)) AND ((:I"& _ 
                "sNull_TOFuel = 1 AND ""TOFuel"" IS NULL) OR (""TOFuel"" = :Original_TOFuel)) AND (("& _ 
                ":IsNull_TDFuel = 1 AND ""TDFuel"" IS NULL) OR (""TDFuel"" = :Original_TDFuel)) AND (("& _ 
                ":IsNull_MaxAlt = 1 AND ""MaxAlt"" IS NULL) OR (""MaxAlt"" = :Original_MaxAlt)) AND ("& _ 
                "(:IsNull_MaxPitch = 1 AND ""MaxPitch"" IS NULL) OR (""MaxPitch"" = :Original_MaxPit"& _ 
                "ch)) AND ((:IsNull_MaxRoll = 1 AND ""MaxRoll"" IS NULL) OR (""MaxRoll"" = :Original"& _ 
                "_MaxRoll)) AND ((:IsNull_MaxSpeed = 1 AND ""MaxSpeed"" IS NULL) OR (""MaxSpeed"" = "& _ 
                ":Original_MaxSpeed)) AND ((:IsNull_MinG = 1 AND ""MinG"" IS NULL) OR (""MinG"" = :O"& _ 
                "riginal_MinG)) AND ((:IsNull_MinGExceeded = 1 AND ""MinGExceeded"" IS NULL) OR ("""& _ 
                "MinGExceeded"" = :Original_MinGExceeded)) AND ((:IsNull_MaxG = 1 AND ""MaxG"" IS N"& _ 
                "ULL) OR (""MaxG"" = :Original_MaxG)) AND ((:IsNull_MaxGExceeded = 1 AND ""MaxGExce"& _ 
                "eded"" IS NULL) OR (""MaxGExceeded"" = :Original_MaxGExceeded)) AND ((:IsNull_Stal"& _ 
                "l = 1 AND ""Stall"" IS NULL) OR (""Stall"" = :Original_Stall)) AND ((:IsNull_Overspe"& _ 
                "ed = 1 AND ""Overspeed"" IS NULL) OR (""Overspeed"" = :Original_Overspeed)) AND ((:"& _ 
                "IsNull_LandingDesc = 1 AND ""LandingDesc"" IS NULL) OR (""LandingDesc"" = :Original"& _ 
                "_LandingDesc)) AND ((:IsNull_GearDown = 1 AND ""GearDown"" IS NULL) OR (""GearDown"""& _ 
                " = :Original_GearDown)) AND ((:IsNull_Surface = 1 AND ""Surface"" IS NULL) OR (""Su"& _ 
                "rface"" = :Original_Surface)) AND ((:IsNull_SurfaceDamage = 1 AND ""SurfaceDamage"""& _ 
                " IS NULL) OR (""SurfaceDamage"" = :Original_SurfaceDamage)) AND ((:IsNull_LandingD"& _ 
                "amage = 1 AND ""LandingDamage"" IS NULL) OR (""LandingDamage"" = :Original_LandingD"& _ 
                "amage)) AND ((:IsNull_VSI = 1 AND ""VSI"" IS NULL) OR (""VSI"" = :Original_VSI)) AND"& _ 
                " ((:IsNull_Speed = 1 AND ""Speed"" IS NULL) OR (""Speed"" = :Original_Speed)) AND ("& _ 
                "(:IsNull_Pitch = 1 AND ""Pitch"" IS NULL) OR (""Pitch"" = :Original_Pitch)) AND ((:"& _ 
                "IsNull_Roll = 1 AND ""Roll"" IS NULL) OR (""Roll"" = :Original_Roll)) AND ((:IsNull_"& _ 
                "Heading = 1 AND ""Heading"" IS NULL) OR (""Heading"" = :Original_Heading)) AND ((:I"& _ 
                "sNull_Windspeed = 1 AND ""Windspeed"" IS NULL) OR (""Windspeed"" = :Original_Windsp"& _ 
                "eed)) AND ((:IsNull_WindDirection = 1 AND ""WindDirection"" IS NULL) OR (""WindDir"& _ 
                "ection"" = :Original_WindDirection)) AND ((:IsNull_PaxSat = 1 AND ""PaxSat"" IS NU"& _ 
                "LL) OR (""PaxSat"" = :Original_PaxSat)) AND ((:IsNull_DepartureDelta = 1 AND ""Dep"& _ 
                "artureDelta"" IS NULL) OR (""DepartureDelta"" = :Original_DepartureDelta)) AND ((:"& _ 
                "IsNull_ArrivalDelta = 1 AND ""ArrivalDelta"" IS NULL) OR (""ArrivalDelta"" = :Origi"& _ 
                "nal_ArrivalDelta)) AND ((:IsNull_NumPax = 1 AND ""NumPax"" IS NULL) OR (""NumPax"" "& _ 
                "= :Original_NumPax)) AND ((:IsNull_Duration = 1 AND ""Duration"" IS NULL) OR (""Du"& _ 
                "ration"" = :Original_Duration)) AND ((:IsNull_IsPax = 1 AND ""IsPax"" IS NULL) OR "& _ 
                "(""IsPax"" = :Original_IsPax)) AND ((:IsNull_CargoOnboard = 1 AND ""CargoOnboard"" "& _ 
                "IS NULL) OR (""CargoOnboard"" = :Original_CargoOnboard)) AND ((:IsNull_AircraftDes"& _ 
                "c = 1 AND ""AircraftDesc"" IS NULL) OR (""AircraftDesc"" = :Original_AircraftDesc))"& _ 
                " AND ((:IsNull_AircraftType = 1 AND ""AircraftType"" IS NULL) OR (""AircraftType"" "& _ 
                "= :Original_AircraftType)) AND ((:IsNull_AircraftFSType = 1 AND ""AircraftFSType"""& _ 
                " IS NULL) OR (""AircraftFSType"" = :Original_AircraftFSType)) AND ((:IsNull_Aircraf"& _ 
                "tManufacturer = 1 AND ""AircraftManufacturer"" IS NULL) OR (""AircraftManufacturer"""& _ 
                " = :Original_AircraftManufacturer)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FromICAO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "FromICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FromICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FromICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ToICAO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "ToICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ToICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "ToICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TOTime"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "TOTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TOTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "TOTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TDTime"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "TDTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TDTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "TDTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TOFuel"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "TOFuel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TOFuel"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "TOFuel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TDFuel"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "TDFuel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TDFuel"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "TDFuel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MaxAlt"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MaxAlt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MaxAlt"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MaxAlt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MaxPitch"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MaxPitch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MaxPitch"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MaxPitch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MaxRoll"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MaxRoll"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MaxRoll"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MaxRoll"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MaxSpeed"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MaxSpeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MaxSpeed"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "MaxSpeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MinG"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MinG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MinG"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MinG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MinGExceeded"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MinGExceeded"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MinGExceeded"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "MinGExceeded"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MaxG"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MaxG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MaxG"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MaxG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MaxGExceeded"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MaxGExceeded"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MaxGExceeded"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "MaxGExceeded"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Stall"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Stall"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Stall"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "Stall"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Overspeed"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Overspeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Overspeed"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "Overspeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_LandingDesc"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "LandingDesc"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_LandingDesc"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "LandingDesc"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_GearDown"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "GearDown"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_GearDown"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "GearDown"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Surface"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Surface"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Surface"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Surface"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_SurfaceDamage"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "SurfaceDamage"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_SurfaceDamage"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "SurfaceDamage"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_LandingDamage"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "LandingDamage"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_LandingDamage"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "LandingDamage"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_VSI"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "VSI"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_VSI"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "VSI"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Speed"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Speed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Speed"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Speed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Pitch"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Pitch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Pitch"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "Pitch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Roll"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Roll"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Roll"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "Roll"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Heading"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Heading"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Heading"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Heading"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Windspeed"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Windspeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Windspeed"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Windspeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_WindDirection"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "WindDirection"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_WindDirection"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "WindDirection"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PaxSat"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "PaxSat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PaxSat"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "PaxSat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_DepartureDelta"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "DepartureDelta"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_DepartureDelta"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "DepartureDelta"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ArrivalDelta"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "ArrivalDelta"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ArrivalDelta"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "ArrivalDelta"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_NumPax"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "NumPax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_NumPax"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "NumPax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Duration"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Duration"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Duration"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Duration"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_IsPax"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "IsPax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_IsPax"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "IsPax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoOnboard"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "CargoOnboard"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoOnboard"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CargoOnboard"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AircraftDesc"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "AircraftDesc"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AircraftDesc"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "AircraftDesc"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AircraftType"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "AircraftType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AircraftType"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "AircraftType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AircraftFSType"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "AircraftFSType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AircraftFSType"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "AircraftFSType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AircraftManufacturer"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "AircraftManufacturer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AircraftManufacturer"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "AircraftManufacturer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""PilotLog"" (""ID"", ""FromICAO"", ""ToICAO"", ""TOTime"", ""TDTime"", ""TO"& _ 
                "Fuel"", ""TDFuel"", ""MaxAlt"", ""MaxPitch"", ""MaxRoll"", ""MaxSpeed"", ""MinG"", ""MinGEx"& _ 
                "ceeded"", ""MaxG"", ""MaxGExceeded"", ""Stall"", ""Overspeed"", ""LandingDesc"", ""GearDown"& _ 
                """, ""Surface"", ""SurfaceDamage"", ""LandingDamage"", ""VSI"", ""Speed"", ""Pitch"", ""Rol"& _ 
                "l"", ""Heading"", ""Windspeed"", ""WindDirection"", ""PaxSat"", ""DepartureDelta"", ""Arri"& _ 
                "valDelta"", ""NumPax"", ""Duration"", ""IsPax"", ""CargoOnboard"", ""AircraftDesc"", ""Aircr"& _ 
                "aftType"", ""AircraftFSType"", ""AircraftManufacturer"") VALUES (:ID, :FromICAO, :ToI"& _ 
                "CAO, :TOTime, :TDTime, :TOFuel, :TDFuel, :MaxAlt, :MaxPitch, :MaxRoll, :MaxSpeed,"& _ 
                " :MinG, :MinGExceeded, :MaxG, :MaxGExceeded, :Stall, :Overspeed, :LandingDesc, :Ge"& _ 
                "arDown, :Surface, :SurfaceDamage, :LandingDamage, :VSI, :Speed, :Pitch, :Roll, :He"& _ 
                "ading, :Windspeed, :WindDirection, :PaxSat, :DepartureDelta, :ArrivalDelta, :NumPa"& _ 
                "x, :Duration, :IsPax, :CargoOnboard, :AircraftDesc, :AircraftType, :AircraftFSType"& _ 
                ", :AircraftManufacturer)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "ID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FromICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FromICAO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ToICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "ToICAO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TOTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "TOTime"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TDTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "TDTime"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TOFuel"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "TOFuel"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TDFuel"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "TDFuel"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MaxAlt"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MaxAlt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MaxPitch"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MaxPitch"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MaxRoll"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MaxRoll"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MaxSpeed"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "MaxSpeed"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MinG"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MinG"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MinGExceeded"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "MinGExceeded"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MaxG"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MaxG"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MaxGExceeded"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "MaxGExceeded"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Stall"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "Stall"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Overspeed"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "Overspeed"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "LandingDesc"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "LandingDesc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "GearDown"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "GearDown"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Surface"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Surface"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SurfaceDamage"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "SurfaceDamage"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "LandingDamage"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "LandingDamage"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "VSI"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "VSI"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Speed"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Speed"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Pitch"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "Pitch"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Roll"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "Roll"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Heading"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Heading"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Windspeed"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Windspeed"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "WindDirection"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "WindDirection"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PaxSat"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "PaxSat"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "DepartureDelta"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "DepartureDelta"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ArrivalDelta"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "ArrivalDelta"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "NumPax"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "NumPax"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Duration"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Duration"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsPax"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "IsPax"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoOnboard"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CargoOnboard"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AircraftDesc"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "AircraftDesc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AircraftType"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "AircraftType"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AircraftFSType"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "AircraftFSType"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AircraftManufacturer"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "AircraftManufacturer"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""PilotLog"" SET ""ID"" = :ID, ""FromICAO"" = :FromICAO, ""ToICAO"" = :ToI"& _ 
                "CAO, ""TOTime"" = :TOTime, ""TDTime"" = :TDTime, ""TOFuel"" = :TOFuel, ""TDFuel"" = :TDF"& _ 
                "uel, ""MaxAlt"" = :MaxAlt, ""MaxPitch"" = :MaxPitch, ""MaxRoll"" = :MaxRoll, ""MaxSpeed"""& _ 
                " = :MaxSpeed, ""MinG"" = :MinG, ""MinGExceeded"" = :MinGExceeded, ""MaxG"" = :MaxG, ""Ma"& _ 
                "xGExceeded"" = :MaxGExceeded, ""Stall"" = :Stall, ""Overspeed"" = :Overspeed, ""Landin"& _ 
                "gDesc"" = :LandingDesc, ""GearDown"" = :GearDown, ""Surface"" = :Surface, ""SurfaceDa"& _ 
                "mage"" = :SurfaceDamage, ""LandingDamage"" = :LandingDamage, ""VSI"" = :VSI, ""Speed"" "& _ 
                "= :Speed, ""Pitch"" = :Pitch, ""Roll"" = :Roll, ""Heading"" = :Heading, ""Windspeed"" ="& _ 
                " :Windspeed, ""WindDirection"" = :WindDirection, ""PaxSat"" = :PaxSat, ""DepartureDelt"& _ 
                "a"" = :DepartureDelta, ""ArrivalDelta"" = :ArrivalDelta, ""NumPax"" = :NumPax, ""Durat"& _ 
                "ion"" = :Duration, ""IsPax"" = :IsPax, ""CargoOnboard"" = :CargoOnboard, ""AircraftDe"& _ 
                "sc"" = :AircraftDesc, ""AircraftType"" = :AircraftType, ""AircraftFSType"" = :Aircraf"& _ 
                "tFSType, ""AircraftManufacturer"" = :AircraftManufacturer WHERE ((""ID"" = :Origina"& _ 
                "l_ID) AND ((:IsNull_FromICAO = 1 AND ""FromICAO"" IS NULL) OR (""FromICAO"" = :Orig"& _ 
                "inal_FromICAO)) AND ((:IsNull_ToICAO = 1 AND ""ToICAO"" IS NULL) OR (""ToICAO"" = :"& _ 
                "Original_ToICAO)) AND ((:IsNull_TOTime = 1 AND ""TOTime"" IS NULL) OR (""TOTime"" ="& _ 
                " :Original_TOTime)) AND ((:IsNull_TDTime = 1 AND ""TDTime"" IS NULL) OR (""TDTime"""& _ 
                " = :Original_TDTime)) AND ((:IsNull_TOFuel = 1 AND ""TOFuel"" IS NULL) OR (""TOFuel"""& _ 
                " = :Original_TOFuel)) AND ((:IsNull_TDFuel = 1 AND ""TDFuel"" IS NULL) OR (""TDFuel"""& _ 
                " = :Original_TDFuel)) AND ((:IsNull_MaxAlt = 1 AND ""MaxAlt"" IS NULL) OR (""MaxAlt"""& _ 
                " = :Original_MaxAlt)) AND ((:IsNull_MaxPitch = 1 AND ""MaxPitch"" IS NULL) OR (""Ma"& _ 
                "xPitch"" = :Original_MaxPitch)) AND ((:IsNull_MaxRoll = 1 AND ""MaxRoll"" IS NULL) "& _ 
                "OR (""MaxRoll"" = :Original_MaxRoll)) AND ((:IsNull_MaxSpeed = 1 AND ""MaxSpeed"" I"& _ 
                "S NULL) OR (""MaxSpeed"" = :Original_MaxSpeed)) AND ((:IsNull_MinG = 1 AND ""MinG"""& _ 
                " IS NULL) OR (""MinG"" = :Original_MinG)) AND ((:IsNull_MinGExceeded = 1 AND ""MinG"& _ 
                "Exceeded"" IS NULL) OR (""MinGExceeded"" = :Original_MinGExceeded)) AND ((:IsNull_"& _ 
                "MaxG = 1 AND ""MaxG"" IS NULL) OR (""MaxG"" = :Original_MaxG)) AND ((:IsNull_MaxGEx"& _ 
                "ceeded = 1 AND ""MaxGExceeded"" IS NULL) OR (""MaxGExceeded"" = :Original_MaxGExcee"& _ 
                "ded)) AND ((:IsNull_Stall = 1 AND ""Stall"" IS NULL) OR (""Stall"" = :Original_Stal"& _ 
                "l)) AND ((:IsNull_Overspeed = 1 AND ""Overspeed"" IS NULL) OR (""Overspeed"" = :Orig"& _ 
                "inal_Overspeed)) AND ((:IsNull_LandingDesc = 1 AND ""LandingDesc"" IS NULL) OR (""L"& _ 
                "andingDesc"" = :Original_LandingDesc)) AND ((:IsNull_GearDown = 1 AND ""GearDown"""& _ 
                " IS NULL) OR (""GearDown"" = :Original_GearDown)) AND ((:IsNull_Surface = 1 AND ""S"& _ 
                "urface"" IS NULL) OR (""Surface"" = :Original_Surface)) AND ((:IsNull_SurfaceDamage"& _ 
                " = 1 AND ""SurfaceDamage"" IS NULL) OR (""SurfaceDamage"" = :Original_SurfaceDamage"& _ 
                ")) AND ((:IsNull_LandingDamage = 1 AND ""LandingDamage"" IS NULL) OR (""LandingDama"& _ 
                "ge"" = :Original_LandingDamage)) AND ((:IsNull_VSI = 1 AND ""VSI"" IS NULL) OR (""VS"& _ 
                "I"" = :Original_VSI)) AND ((:IsNull_Speed = 1 AND ""Speed"" IS NULL) OR (""Speed"" ="& _ 
                " :Original_Speed)) AND ((:IsNull_Pitch = 1 AND ""Pitch"" IS NULL) OR (""Pitch"" = :"& _ 
                "Original_Pitch)) AND ((:IsNull_Roll = 1 AND ""Roll"" IS NULL) OR (""Roll"" = :Origi"& _ 
                "nal_Roll)) AND ((:IsNull_Heading = 1 AND ""Heading"" IS NULL) OR (""Heading"" = :Or"& _ 
                "iginal_Heading)) AND ((:IsNull_Windspeed = 1 AND ""Windspeed"" IS NULL) OR (""Winds"& _ 
                "peed"" = :Original_Windspeed)) AND ((:IsNull_WindDirection = 1 AND ""WindDirection"" "& _ 
                "IS NULL) OR (""WindDirection"" = :Original_WindDirection)) AND ((:IsNull_PaxSat = 1"& _ 
                " AND ""PaxSat"" IS NULL) OR (""PaxSat"" = :Original_PaxSat)) AND ((:IsNull_Departur"& _ 
                "eDelta = 1 AND ""DepartureDelta"" IS NULL) OR (""DepartureDelta"" = :Original_Depar"& _ 
                "tureDelta)) AND ((:IsNull_ArrivalDelta = 1 AND ""ArrivalDelta"" IS NULL) OR (""Arri"& _ 
                "valDelta"" = :Original_ArrivalDelta)) AND ((:IsNull_NumPax = 1 AND ""NumPax"" IS NU"& _ 
                "LL) OR (""NumPax"" = :Original_NumPax)) AND ((:IsNull_Duration = 1 AND ""Duration"""& _ 
                " IS NULL) OR (""Duration"" = :Original_Duration)) AND ((:IsNull_IsPax = 1 AND ""IsP"& _ 
                "ax"" IS NULL) OR (""IsPax"" = :Original_IsPax)) AND ((:IsNull_CargoOnboard = 1 AND "& _ 
                """CargoOnboard"" IS NULL) OR (""CargoOnboard"" = :Original_CargoOnboard)) AND ((:Is"& _ 
                "Null_AircraftDesc = 1 AND ""AircraftDesc"" IS NULL) OR (""AircraftDesc"" = :Origina"& _ 
                "l_AircraftDesc)) AND ((:IsNull_AircraftType = 1 AND ""AircraftType"" IS NULL) OR ("& _ 
                """AircraftType"" = :Original_AircraftType)) AND ((:IsNull_AircraftFSType = 1 AND ""A"& _ 
                "ircraftFSType"" IS NULL) OR (""AircraftFSType"" = :Original_AircraftFSType)) AND (("& _ 
                ":IsNull_AircraftManufacturer = 1 AND ""AircraftManufacturer"" IS NULL) OR (""Aircra"& _ 
                "ftManufacturer"" = :Original_AircraftManufacturer)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "ID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FromICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FromICAO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ToICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "ToICAO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TOTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "TOTime"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TDTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "TDTime"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TOFuel"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "TOFuel"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TDFuel"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "TDFuel"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MaxAlt"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MaxAlt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MaxPitch"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MaxPitch"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MaxRoll"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MaxRoll"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MaxSpeed"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "MaxSpeed"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MinG"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MinG"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MinGExceeded"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "MinGExceeded"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MaxG"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MaxG"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MaxGExceeded"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "MaxGExceeded"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Stall"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "Stall"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Overspeed"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "Overspeed"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "LandingDesc"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "LandingDesc"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "GearDown"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "GearDown"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Surface"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Surface"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SurfaceDamage"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "SurfaceDamage"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "LandingDamage"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "LandingDamage"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "VSI"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "VSI"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Speed"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Speed"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Pitch"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "Pitch"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Roll"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "Roll"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Heading"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Heading"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Windspeed"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Windspeed"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "WindDirection"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "WindDirection"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PaxSat"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "PaxSat"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "DepartureDelta"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "DepartureDelta"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ArrivalDelta"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "ArrivalDelta"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "NumPax"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "NumPax"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Duration"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Duration"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsPax"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "IsPax"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoOnboard"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CargoOnboard"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AircraftDesc"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "AircraftDesc"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AircraftType"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "AircraftType"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AircraftFSType"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "AircraftFSType"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "AircraftManufacturer"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "AircraftManufacturer"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FromICAO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "FromICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FromICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "FromICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ToICAO"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "ToICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ToICAO"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "ToICAO"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TOTime"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "TOTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TOTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "TOTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TDTime"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "TDTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TDTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "TDTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TOFuel"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "TOFuel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TOFuel"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "TOFuel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TDFuel"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "TDFuel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TDFuel"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "TDFuel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MaxAlt"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MaxAlt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MaxAlt"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MaxAlt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MaxPitch"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MaxPitch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MaxPitch"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MaxPitch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MaxRoll"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MaxRoll"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MaxRoll"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MaxRoll"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MaxSpeed"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MaxSpeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MaxSpeed"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "MaxSpeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MinG"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MinG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MinG"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MinG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MinGExceeded"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MinGExceeded"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MinGExceeded"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "MinGExceeded"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MaxG"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MaxG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MaxG"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "MaxG"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MaxGExceeded"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MaxGExceeded"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MaxGExceeded"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "MaxGExceeded"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Stall"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Stall"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Stall"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "Stall"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Overspeed"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Overspeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Overspeed"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "Overspeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_LandingDesc"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "LandingDesc"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_LandingDesc"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "LandingDesc"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_GearDown"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "GearDown"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_GearDown"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "GearDown"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Surface"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Surface"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Surface"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Surface"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_SurfaceDamage"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "SurfaceDamage"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_SurfaceDamage"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "SurfaceDamage"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_LandingDamage"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "LandingDamage"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_LandingDamage"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "LandingDamage"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_VSI"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "VSI"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_VSI"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "VSI"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Speed"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Speed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Speed"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Speed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Pitch"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Pitch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Pitch"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "Pitch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Roll"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Roll"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Roll"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "Roll"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Heading"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Heading"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Heading"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Heading"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Windspeed"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Windspeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Windspeed"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Windspeed"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_WindDirection"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "WindDirection"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_WindDirection"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "WindDirection"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PaxSat"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "PaxSat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PaxSat"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "PaxSat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_DepartureDelta"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "DepartureDelta"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_DepartureDelta"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "DepartureDelta"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ArrivalDelta"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "ArrivalDelta"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ArrivalDelta"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "ArrivalDelta"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_NumPax"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "NumPax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_NumPax"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "NumPax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Duration"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "Duration"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Duration"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Duration"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_IsPax"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "IsPax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_IsPax"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.SmallInt
            param.IsNullable = true
            param.SourceColumn = "IsPax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoOnboard"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "CargoOnboard"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoOnboard"
            param.DbType = Global.System.Data.DbType.[Double]
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CargoOnboard"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AircraftDesc"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "AircraftDesc"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AircraftDesc"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "AircraftDesc"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AircraftType"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "AircraftType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AircraftType"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "AircraftType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AircraftFSType"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "AircraftFSType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AircraftFSType"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "AircraftFSType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_AircraftManufacturer"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "AircraftManufacturer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_AircraftManufacturer"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "AircraftManufacturer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
    End Class
    
End Namespace
