Option Strict Off
Option Explicit On

Namespace playerDataSetTableAdapters
    
    Partial Public Class CargoTypeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Devart.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "CargoType"
            tableMapping.ColumnMappings.Add("CargoTypeId", "CargoTypeId")
            tableMapping.ColumnMappings.Add("CargoTypeDesc", "CargoTypeDesc")
            tableMapping.ColumnMappings.Add("CargoTypeCategory", "CargoTypeCategory")
            tableMapping.ColumnMappings.Add("CargoTypeCanBuy", "CargoTypeCanBuy")
            tableMapping.ColumnMappings.Add("CargoTypePriority", "CargoTypePriority")
            tableMapping.ColumnMappings.Add("CargoTypeWeightPerUnit", "CargoTypeWeightPerUnit")
            tableMapping.ColumnMappings.Add("CargoTypeFee", "CargoTypeFee")
            tableMapping.ColumnMappings.Add("CargoTypeVolatile", "CargoTypeVolatile")
            tableMapping.ColumnMappings.Add("CargoTypeFragile", "CargoTypeFragile")
            tableMapping.ColumnMappings.Add("CargoTypeIllegal", "CargoTypeIllegal")
            tableMapping.ColumnMappings.Add("CargoTypeTimeCritical", "CargoTypeTimeCritical")
            tableMapping.ColumnMappings.Add("CargoTypeMinAmount", "CargoTypeMinAmount")
            tableMapping.ColumnMappings.Add("CargoTypeMaxAmount", "CargoTypeMaxAmount")
            tableMapping.ColumnMappings.Add("CargoTypeTimeModifier", "CargoTypeTimeModifier")
            tableMapping.ColumnMappings.Add("CargoTypeDamageModifier", "CargoTypeDamageModifier")
            tableMapping.ColumnMappings.Add("CargoTypeReputation", "CargoTypeReputation")
            tableMapping.ColumnMappings.Add("CargoTypeSound", "CargoTypeSound")
            tableMapping.ColumnMappings.Add("CargoTypeMonthMin", "CargoTypeMonthMin")
            tableMapping.ColumnMappings.Add("CargoTypeMonthMax", "CargoTypeMonthMax")
            tableMapping.ColumnMappings.Add("CargoTypeLimitType", "CargoTypeLimitType")
            tableMapping.ColumnMappings.Add("CargoTypeLimitLow", "CargoTypeLimitLow")
            tableMapping.ColumnMappings.Add("CargoTypeLimitHigh", "CargoTypeLimitHigh")
            tableMapping.ColumnMappings.Add("CargoTypeMinAirport", "CargoTypeMinAirport")
            tableMapping.ColumnMappings.Add("CargoTypeVerboseDescription", "CargoTypeVerboseDescription")
            tableMapping.ColumnMappings.Add("CargoTypeTier", "CargoTypeTier")
            tableMapping.ColumnMappings.Add("CargoTypeRecipe", "CargoTypeRecipe")
            tableMapping.ColumnMappings.Add("CargoTypeRecipeKnown", "CargoTypeRecipeKnown")
            tableMapping.ColumnMappings.Add("CargoTypeImage", "CargoTypeImage")
            tableMapping.ColumnMappings.Add("CargoTypeRecipeTimeMins", "CargoTypeRecipeTimeMins")
            tableMapping.ColumnMappings.Add("CargoTypeNominalCost", "CargoTypeNominalCost")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""CargoType"" WHERE ((""CargoTypeId"" = :Original_CargoTypeId) AND "& _ 
                "((:IsNull_CargoTypeDesc = 1 AND ""CargoTypeDesc"" IS NULL) OR (""CargoTypeDesc"" = "& _ 
                ":Original_CargoTypeDesc)) AND ((:IsNull_CargoTypeCategory = 1 AND ""CargoTypeCat"& _ 
                "egory"" IS NULL) OR (""CargoTypeCategory"" = :Original_CargoTypeCategory)) AND (("& _ 
                ":IsNull_CargoTypeCanBuy = 1 AND ""CargoTypeCanBuy"" IS NULL) OR (""CargoTypeCanBu"& _ 
                "y"" = :Original_CargoTypeCanBuy)) AND ((:IsNull_CargoTypePriority = 1 AND ""Carg"& _ 
                "oTypePriority"" IS NULL) OR (""CargoTypePriority"" = :Original_CargoTypePriority)"& _ 
                ") AND ((:IsNull_CargoTypeWeightPerUnit = 1 AND ""CargoTypeWeightPerUnit"" IS NUL"& _ 
                "L) OR (""CargoTypeWeightPerUnit"" = :Original_CargoTypeWeightPerUnit)) AND ((:IsN"& _ 
                "ull_CargoTypeFee = 1 AND ""CargoTypeFee"" IS NULL) OR (""CargoTypeFee"" = :Origina"& _ 
                "l_CargoTypeFee)) AND ((:IsNull_CargoTypeVolatile = 1 AND ""CargoTypeVolatile"" IS"& _ 
                " NULL) OR (""CargoTypeVolatile"" = :Original_CargoTypeVolatile)) AND ((:IsNull_Ca"& _ 
                "rgoTypeFragile = 1 AND ""CargoTypeFragile"" IS NULL) OR (""CargoTypeFragile"" = :O"& _ 
                "riginal_CargoTypeFragile)) AND ((:IsNull_CargoTypeIllegal = 1 AND ""CargoTypeIll"& _ 
                "egal"" IS NULL) OR (""CargoTypeIllegal"" = :Original_CargoTypeIllegal)) AND ((:Is"& _ 
                "Null_CargoTypeTimeCritical = 1 AND ""CargoTypeTimeCritical"" IS NULL) OR (""Cargo"& _ 
                "TypeTimeCritical"" = :Original_CargoTypeTimeCritical)) AND ((:IsNull_CargoTypeMi"& _ 
                "nAmount = 1 AND ""CargoTypeMinAmount"" IS NULL) OR (""CargoTypeMinAmount"" = :Ori"& _ 
                "ginal_CargoTypeMinAmount)) AND ((:IsNull_CargoTypeMaxAmount = 1 AND ""CargoTypeM"& _ 
                "axAmount"" IS NULL) OR (""CargoTypeMaxAmount"" = :Original_CargoTypeMaxAmount)) A"& _ 
                "ND ((:IsNull_CargoTypeTimeModifier = 1 AND ""CargoTypeTimeModifier"" IS NULL) OR "& _ 
                "(""CargoTypeTimeModifier"" = :Original_CargoTypeTimeModifier)) AND ((:IsNull_Carg"& _ 
                "oTypeDamageModifier = 1 AND ""CargoTypeDamageModifier"" IS NULL) OR (""CargoTypeD"& _ 
                "amageModifier"" = :Original_CargoTypeDamageModifier)) AND ((:IsNull_CargoTypeRepu"& _ 
                "tation = 1 AND ""CargoTypeReputation"" IS NULL) OR (""CargoTypeReputation"" = :Ori"& _ 
                "ginal_CargoTypeReputation)) AND ((:IsNull_CargoTypeSound = 1 AND ""CargoTypeSoun"& _ 
                "d"" IS NULL) OR (""CargoTypeSound"" = :Original_CargoTypeSound)) AND ((:IsNull_Car"& _ 
                "goTypeMonthMin = 1 AND ""CargoTypeMonthMin"" IS NULL) OR (""CargoTypeMonthMin"" = "& _ 
                ":Original_CargoTypeMonthMin)) AND ((:IsNull_CargoTypeMonthMax = 1 AND ""CargoType"& _ 
                "MonthMax"" IS NULL) OR (""CargoTypeMonthMax"" = :Original_CargoTypeMonthMax)) AND"& _ 
                " ((:IsNull_CargoTypeLimitType = 1 AND ""CargoTypeLimitType"" IS NULL) OR (""Cargo"& _ 
                "TypeLimitType"" = :Original_CargoTypeLimitType)) AND ((:IsNull_CargoTypeLimitLow "& _ 
                "= 1 AND ""CargoTypeLimitLow"" IS NULL) OR (""CargoTypeLimitLow"" = :Original_Cargo"& _ 
                "TypeLimitLow)) AND ((:IsNull_CargoTypeLimitHigh = 1 AND ""CargoTypeLimitHigh"" IS"& _ 
                " NULL) OR (""CargoTypeLimitHigh"" = :Original_CargoTypeLimitHigh)) AND ((:IsNull_"& _ 
                "CargoTypeMinAirport = 1 AND ""CargoTypeMinAirport"" IS NULL) OR (""CargoTypeMinAi"& _ 
                "rport"" = :Original_CargoTypeMinAirport)) AND ((:IsNull_CargoTypeVerboseDescripti"& _ 
                "on = 1 AND ""CargoTypeVerboseDescription"" IS NULL) OR (""CargoTypeVerboseDescrip"& _ 
                "tion"" = :Original_CargoTypeVerboseDescription)) AND ((:IsNull_CargoTypeRecipe = "& _ 
                "1 AND ""CargoTypeRecipe"" IS NULL) OR (""CargoTypeRecipe"" = :Original_CargoTypeR"& _ 
                "ecipe)) AND ((:IsNull_CargoTypeRecipeKnown = 1 AND ""CargoTypeRecipeKnown"" IS NU"& _ 
                "LL) OR (""CargoTypeRecipeKnown"" = :Original_CargoTypeRecipeKnown)) AND ((:IsNull"& _ 
                "_CargoTypeTier = 1 AND ""CargoTypeTier"" IS NULL) OR (""CargoTypeTier"" = :Origina"& _ 
                "l_CargoTypeTier)) AND ((:IsNull_CargoTypeNominalCost = 1 AND ""CargoTypeNominalCo"& _ 
                "st"" IS NULL) OR (""CargoTypeNominalCost"" = :Original_CargoTypeNominalCost)) AND"& _ 
                " ((:IsNull_CargoTypeRecipeTimeMins = 1 AND ""CargoTypeRecipeTimeMins"" IS NULL) O"& _ 
                "R (""CargoTypeRecipeTimeMins"" = :Original_CargoTypeRecipeTimeMins)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeDesc"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeDesc"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeDesc"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeDesc"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeCategory"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeCategory"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeCategory"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeCategory"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeCanBuy"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeCanBuy"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeCanBuy"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeCanBuy"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypePriority"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypePriority"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypePriority"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypePriority"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeWeightPerUnit"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeWeightPerUnit"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeWeightPerUnit"
            param.DbType = System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CargoTypeWeightPerUnit"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeFee"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeFee"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeFee"
            param.DbType = System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CargoTypeFee"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeVolatile"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeVolatile"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeVolatile"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeVolatile"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeFragile"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeFragile"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeFragile"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeFragile"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeIllegal"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeIllegal"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeIllegal"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeIllegal"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeTimeCritical"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTimeCritical"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeTimeCritical"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTimeCritical"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeMinAmount"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMinAmount"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeMinAmount"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMinAmount"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeMaxAmount"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMaxAmount"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeMaxAmount"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMaxAmount"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeTimeModifier"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTimeModifier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeTimeModifier"
            param.DbType = System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTimeModifier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeDamageModifier"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeDamageModifier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeDamageModifier"
            param.DbType = System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CargoTypeDamageModifier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeReputation"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeReputation"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeReputation"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeReputation"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeSound"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeSound"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeSound"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeSound"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeMonthMin"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMonthMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeMonthMin"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMonthMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeMonthMax"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMonthMax"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeMonthMax"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMonthMax"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeLimitType"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitType"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeLimitType"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitType"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeLimitLow"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitLow"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeLimitLow"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitLow"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeLimitHigh"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitHigh"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeLimitHigh"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitHigh"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeMinAirport"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMinAirport"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeMinAirport"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMinAirport"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeVerboseDescription"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeVerboseDescription"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeVerboseDescription"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeVerboseDescription"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeRecipe"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipe"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeRecipe"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipe"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeRecipeKnown"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipeKnown"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeRecipeKnown"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipeKnown"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeTier"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeTier"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeNominalCost"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeNominalCost"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeNominalCost"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeNominalCost"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeRecipeTimeMins"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipeTimeMins"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeRecipeTimeMins"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipeTimeMins"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""CargoType"" (""CargoTypeId"", ""CargoTypeDesc"", ""CargoTypeCate"& _ 
                "gory"", ""CargoTypeCanBuy"", ""CargoTypePriority"", ""CargoTypeWeightPerUnit"", ""Car"& _ 
                "goTypeFee"", ""CargoTypeVolatile"", ""CargoTypeFragile"", ""CargoTypeIllegal"", ""Car"& _ 
                "goTypeTimeCritical"", ""CargoTypeMinAmount"", ""CargoTypeMaxAmount"", ""CargoTypeT"& _ 
                "imeModifier"", ""CargoTypeDamageModifier"", ""CargoTypeReputation"", ""CargoTypeSo"& _ 
                "und"", ""CargoTypeMonthMin"", ""CargoTypeMonthMax"", ""CargoTypeLimitType"", ""Carg"& _ 
                "oTypeLimitLow"", ""CargoTypeLimitHigh"", ""CargoTypeMinAirport"", ""CargoTypeVerb"& _ 
                "oseDescription"", ""CargoTypeImage"", ""CargoTypeRecipe"", ""CargoTypeRecipeKnown"","& _ 
                " ""CargoTypeTier"", ""CargoTypeNominalCost"", ""CargoTypeRecipeTimeMins"") VALUES (:"& _ 
                "CargoTypeId, :CargoTypeDesc, :CargoTypeCategory, :CargoTypeCanBuy, :CargoTypePri"& _ 
                "ority, :CargoTypeWeightPerUnit, :CargoTypeFee, :CargoTypeVolatile, :CargoTypeFra"& _ 
                "gile, :CargoTypeIllegal, :CargoTypeTimeCritical, :CargoTypeMinAmount, :CargoType"& _ 
                "MaxAmount, :CargoTypeTimeModifier, :CargoTypeDamageModifier, :CargoTypeReputatio"& _ 
                "n, :CargoTypeSound, :CargoTypeMonthMin, :CargoTypeMonthMax, :CargoTypeLimitType,"& _ 
                " :CargoTypeLimitLow, :CargoTypeLimitHigh, :CargoTypeMinAirport, :CargoTypeVerbose"& _ 
                "Description, :CargoTypeImage, :CargoTypeRecipe, :CargoTypeRecipeKnown, :CargoTyp"& _ 
                "eTier, :CargoTypeNominalCost, :CargoTypeRecipeTimeMins)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeDesc"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeDesc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeCategory"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeCategory"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeCanBuy"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeCanBuy"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypePriority"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypePriority"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeWeightPerUnit"
            param.DbType = System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CargoTypeWeightPerUnit"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeFee"
            param.DbType = System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CargoTypeFee"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeVolatile"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeVolatile"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeFragile"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeFragile"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeIllegal"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeIllegal"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeTimeCritical"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTimeCritical"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeMinAmount"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMinAmount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeMaxAmount"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMaxAmount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeTimeModifier"
            param.DbType = System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTimeModifier"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeDamageModifier"
            param.DbType = System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CargoTypeDamageModifier"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeReputation"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeReputation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeSound"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeSound"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeMonthMin"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMonthMin"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeMonthMax"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMonthMax"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeLimitType"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitType"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeLimitLow"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitLow"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeLimitHigh"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitHigh"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeMinAirport"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMinAirport"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeVerboseDescription"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeVerboseDescription"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeImage"
            param.DbType = System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "CargoTypeImage"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeRecipe"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipe"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeRecipeKnown"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipeKnown"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeTier"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTier"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeNominalCost"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeNominalCost"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeRecipeTimeMins"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipeTimeMins"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""CargoType"" SET ""CargoTypeId"" = :CargoTypeId, ""CargoTypeDesc"" = :"& _ 
                "CargoTypeDesc, ""CargoTypeCategory"" = :CargoTypeCategory, ""CargoTypeCanBuy"" = :"& _ 
                "CargoTypeCanBuy, ""CargoTypePriority"" = :CargoTypePriority, ""CargoTypeWeightPer"& _ 
                "Unit"" = :CargoTypeWeightPerUnit, ""CargoTypeFee"" = :CargoTypeFee, ""CargoTypeVol"& _ 
                "atile"" = :CargoTypeVolatile, ""CargoTypeFragile"" = :CargoTypeFragile, ""CargoTyp"& _ 
                "eIllegal"" = :CargoTypeIllegal, ""CargoTypeTimeCritical"" = :CargoTypeTimeCritica"& _ 
                "l, ""CargoTypeMinAmount"" = :CargoTypeMinAmount, ""CargoTypeMaxAmount"" = :CargoTy"& _ 
                "peMaxAmount, ""CargoTypeTimeModifier"" = :CargoTypeTimeModifier, ""CargoTypeDamag"& _ 
                "eModifier"" = :CargoTypeDamageModifier, ""CargoTypeReputation"" = :CargoTypeReput"& _ 
                "ation, ""CargoTypeSound"" = :CargoTypeSound, ""CargoTypeMonthMin"" = :CargoTypeMont"& _ 
                "hMin, ""CargoTypeMonthMax"" = :CargoTypeMonthMax, ""CargoTypeLimitType"" = :CargoT"& _ 
                "ypeLimitType, ""CargoTypeLimitLow"" = :CargoTypeLimitLow, ""CargoTypeLimitHigh"" ="& _ 
                " :CargoTypeLimitHigh, ""CargoTypeMinAirport"" = :CargoTypeMinAirport, ""CargoType"& _ 
                "VerboseDescription"" = :CargoTypeVerboseDescription, ""CargoTypeImage"" = :CargoT"& _ 
                "ypeImage, ""CargoTypeRecipe"" = :CargoTypeRecipe, ""CargoTypeRecipeKnown"" = :Carg"& _ 
                "oTypeRecipeKnown, ""CargoTypeTier"" = :CargoTypeTier, ""CargoTypeNominalCost"" = :"& _ 
                "CargoTypeNominalCost, ""CargoTypeRecipeTimeMins"" = :CargoTypeRecipeTimeMins WHER"& _ 
                "E ((""CargoTypeId"" = :Original_CargoTypeId) AND ((:IsNull_CargoTypeDesc = 1 AND "& _ 
                """CargoTypeDesc"" IS NULL) OR (""CargoTypeDesc"" = :Original_CargoTypeDesc)) AND (("& _ 
                ":IsNull_CargoTypeCategory = 1 AND ""CargoTypeCategory"" IS NULL) OR (""CargoTypeC"& _ 
                "ategory"" = :Original_CargoTypeCategory)) AND ((:IsNull_CargoTypeCanBuy = 1 AND "& _ 
                """CargoTypeCanBuy"" IS NULL) OR (""CargoTypeCanBuy"" = :Original_CargoTypeCanBuy)"& _ 
                ") AND ((:IsNull_CargoTypePriority = 1 AND ""CargoTypePriority"" IS NULL) OR (""Ca"& _ 
                "rgoTypePriority"" = :Original_CargoTypePriority)) AND ((:IsNull_CargoTypeWeightP"& _ 
                "erUnit = 1 AND ""CargoTypeWeightPerUnit"" IS NULL) OR (""CargoTypeWeightPerUnit"" "& _ 
                "= :Original_CargoTypeWeightPerUnit)) AND ((:IsNull_CargoTypeFee = 1 AND ""CargoT"& _ 
                "ypeFee"" IS NULL) OR (""CargoTypeFee"" = :Original_CargoTypeFee)) AND ((:IsNull_C"& _ 
                "argoTypeVolatile = 1 AND ""CargoTypeVolatile"" IS NULL) OR (""CargoTypeVolatile"" "& _ 
                "= :Original_CargoTypeVolatile)) AND ((:IsNull_CargoTypeFragile = 1 AND ""CargoTy"& _ 
                "peFragile"" IS NULL) OR (""CargoTypeFragile"" = :Original_CargoTypeFragile)) AND "& _ 
                "((:IsNull_CargoTypeIllegal = 1 AND ""CargoTypeIllegal"" IS NULL) OR (""CargoTypeI"& _ 
                "llegal"" = :Original_CargoTypeIllegal)) AND ((:IsNull_CargoTypeTimeCritical = 1 A"& _ 
                "ND ""CargoTypeTimeCritical"" IS NULL) OR (""CargoTypeTimeCritical"" = :Original_Ca"& _ 
                "rgoTypeTimeCritical)) AND ((:IsNull_CargoTypeMinAmount = 1 AND ""CargoTypeMinAmo"& _ 
                "unt"" IS NULL) OR (""CargoTypeMinAmount"" = :Original_CargoTypeMinAmount)) AND ((:"& _ 
                "IsNull_CargoTypeMaxAmount = 1 AND ""CargoTypeMaxAmount"" IS NULL) OR (""CargoType"& _ 
                "MaxAmount"" = :Original_CargoTypeMaxAmount)) AND ((:IsNull_CargoTypeTimeModifier "& _ 
                "= 1 AND ""CargoTypeTimeModifier"" IS NULL) OR (""CargoTypeTimeModifier"" = :Origin"& _ 
                "al_CargoTypeTimeModifier)) AND ((:IsNull_CargoTypeDamageModifier = 1 AND ""CargoT"& _ 
                "ypeDamageModifier"" IS NULL) OR (""CargoTypeDamageModifier"" = :Original_CargoTyp"& _ 
                "eDamageModifier)) AND ((:IsNull_CargoTypeReputation = 1 AND ""CargoTypeReputatio"& _ 
                "n"" IS NULL) OR (""CargoTypeReputation"" = :Original_CargoTypeReputation)) AND ((:"& _ 
                "IsNull_CargoTypeSound = 1 AND ""CargoTypeSound"" IS NULL) OR (""CargoTypeSound"" = "& _ 
                ":Original_CargoTypeSound)) AND ((:IsNull_CargoTypeMonthMin = 1 AND ""CargoTypeMo"& _ 
                "nthMin"" IS NULL) OR (""CargoTypeMonthMin"" = :Original_CargoTypeMonthMin)) AND (("& _ 
                ":IsNull_CargoTypeMonthMax = 1 AND ""CargoTypeMonthMax"" IS NULL) OR (""CargoTypeM"& _ 
                "onthMax"" = :Original_CargoTypeMonthMax)) AND ((:IsNull_CargoTypeLimitType = 1 AN"& _ 
                "D ""CargoTypeLimitType"" IS NULL) OR (""CargoTypeLimitType"" = :Original_CargoType"& _ 
                "LimitType)) AND ((:IsNull_CargoTypeLimitLow = 1 AND ""CargoTypeLimitLow"" IS NULL"& _ 
                ") OR (""CargoTypeLimitLow"" = :Original_CargoTypeLimitLow)) AND ((:IsNull_CargoTyp"& _ 
                "eLimitHigh = 1 AND ""CargoTypeLimitHigh"" IS NULL) OR (""CargoTypeLimitHigh"" = :O"& _ 
                "riginal_CargoTypeLimitHigh)) AND ((:IsNull_CargoTypeMinAirport = 1 AND ""CargoTy"& _ 
                "peMinAirport"" IS NULL) OR (""CargoTypeMinAirport"" = :Original_CargoTypeMinAirpo"& _ 
                "rt)) AND ((:IsNull_CargoTypeVerboseDescription = 1 AND ""CargoTypeVerboseDescript"& _ 
                "ion"" IS NULL) OR (""CargoTypeVerboseDescription"" = :Original_CargoTypeVerboseDe"& _ 
                "scription)) AND ((:IsNull_CargoTypeRecipe = 1 AND ""CargoTypeRecipe"" IS NULL) OR"& _ 
                " (""CargoTypeRecipe"" = :Original_CargoTypeRecipe)) AND ((:IsNull_CargoTypeRecipe"& _ 
                "Known = 1 AND ""CargoTypeRecipeKnown"" IS NULL) OR (""CargoTypeRecipeKnown"" = :Or"& _ 
                "iginal_CargoTypeRecipeKnown)) AND ((:IsNull_CargoTypeTier = 1 AND ""CargoTypeTie"& _ 
                "r"" IS NULL) OR (""CargoTypeTier"" = :Original_CargoTypeTier)) AND ((:IsNull_Cargo"& _ 
                "TypeNominalCost = 1 AND ""CargoTypeNominalCost"" IS NULL) OR (""CargoTypeNominalC"& _ 
                "ost"" = :Original_CargoTypeNominalCost)) AND ((:IsNull_CargoTypeRecipeTimeMins = "& _ 
                "1 AND ""CargoTypeRecipeTimeMins"" IS NULL) OR (""CargoTypeRecipeTimeMins"" = :Orig"& _ 
                "inal_CargoTypeRecipeTimeMins)))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeDesc"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeDesc"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeCategory"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeCategory"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeCanBuy"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeCanBuy"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypePriority"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypePriority"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeWeightPerUnit"
            param.DbType = System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CargoTypeWeightPerUnit"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeFee"
            param.DbType = System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CargoTypeFee"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeVolatile"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeVolatile"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeFragile"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeFragile"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeIllegal"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeIllegal"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeTimeCritical"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTimeCritical"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeMinAmount"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMinAmount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeMaxAmount"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMaxAmount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeTimeModifier"
            param.DbType = System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTimeModifier"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeDamageModifier"
            param.DbType = System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CargoTypeDamageModifier"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeReputation"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeReputation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeSound"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeSound"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeMonthMin"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMonthMin"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeMonthMax"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMonthMax"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeLimitType"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitType"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeLimitLow"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitLow"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeLimitHigh"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitHigh"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeMinAirport"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMinAirport"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeVerboseDescription"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeVerboseDescription"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeImage"
            param.DbType = System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "CargoTypeImage"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeRecipe"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipe"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeRecipeKnown"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipeKnown"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeTier"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTier"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeNominalCost"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeNominalCost"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CargoTypeRecipeTimeMins"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipeTimeMins"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeId"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeId"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeDesc"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeDesc"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeDesc"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeDesc"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeCategory"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeCategory"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeCategory"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeCategory"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeCanBuy"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeCanBuy"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeCanBuy"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeCanBuy"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypePriority"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypePriority"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypePriority"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypePriority"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeWeightPerUnit"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeWeightPerUnit"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeWeightPerUnit"
            param.DbType = System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CargoTypeWeightPerUnit"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeFee"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeFee"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeFee"
            param.DbType = System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CargoTypeFee"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeVolatile"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeVolatile"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeVolatile"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeVolatile"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeFragile"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeFragile"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeFragile"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeFragile"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeIllegal"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeIllegal"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeIllegal"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeIllegal"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeTimeCritical"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTimeCritical"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeTimeCritical"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTimeCritical"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeMinAmount"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMinAmount"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeMinAmount"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMinAmount"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeMaxAmount"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMaxAmount"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeMaxAmount"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMaxAmount"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeTimeModifier"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTimeModifier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeTimeModifier"
            param.DbType = System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTimeModifier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeDamageModifier"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeDamageModifier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeDamageModifier"
            param.DbType = System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CargoTypeDamageModifier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeReputation"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeReputation"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeReputation"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeReputation"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeSound"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeSound"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeSound"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeSound"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeMonthMin"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMonthMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeMonthMin"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMonthMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeMonthMax"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMonthMax"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeMonthMax"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMonthMax"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeLimitType"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitType"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeLimitType"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitType"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeLimitLow"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitLow"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeLimitLow"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitLow"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeLimitHigh"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitHigh"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeLimitHigh"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeLimitHigh"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeMinAirport"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMinAirport"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeMinAirport"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeMinAirport"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeVerboseDescription"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeVerboseDescription"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeVerboseDescription"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeVerboseDescription"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeRecipe"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipe"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeRecipe"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipe"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeRecipeKnown"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipeKnown"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeRecipeKnown"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipeKnown"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeTier"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeTier"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeTier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeNominalCost"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeNominalCost"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeNominalCost"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeNominalCost"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_CargoTypeRecipeTimeMins"
            param.DbType = System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipeTimeMins"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CargoTypeRecipeTimeMins"
            param.DbType = System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "CargoTypeRecipeTimeMins"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
    End Class
    
End Namespace
