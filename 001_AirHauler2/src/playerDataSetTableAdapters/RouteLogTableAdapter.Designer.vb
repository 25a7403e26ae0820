Option Strict Off
Option Explicit On

Namespace playerDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class RouteLogTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.Devart.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Global.Devart.Data.SQLite.SQLiteConnection
        
        Private _transaction As Global.System.Data.Common.DbTransaction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.Devart.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.Devart.Data.SQLite.SQLiteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.Common.DbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.Devart.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "RouteLog"
            tableMapping.ColumnMappings.Add("RouteLogId", "RouteLogId")
            tableMapping.ColumnMappings.Add("RouteLogRouteId", "RouteLogRouteId")
            tableMapping.ColumnMappings.Add("RouteLogFromICAO", "RouteLogFromICAO")
            tableMapping.ColumnMappings.Add("RouteLogToICAO", "RouteLogToICAO")
            tableMapping.ColumnMappings.Add("RouteLogAircraft", "RouteLogAircraft")
            tableMapping.ColumnMappings.Add("RouteLogDayOfWeek", "RouteLogDayOfWeek")
            tableMapping.ColumnMappings.Add("RouteLogProcessTime", "RouteLogProcessTime")
            tableMapping.ColumnMappings.Add("RouteLogStartTime", "RouteLogStartTime")
            tableMapping.ColumnMappings.Add("RouteLogActualStartTime", "RouteLogActualStartTime")
            tableMapping.ColumnMappings.Add("RouteLogPaxEcon", "RouteLogPaxEcon")
            tableMapping.ColumnMappings.Add("RouteLogPaxPrem", "RouteLogPaxPrem")
            tableMapping.ColumnMappings.Add("RouteLogPaxBus", "RouteLogPaxBus")
            tableMapping.ColumnMappings.Add("RouteLogPaxFirst", "RouteLogPaxFirst")
            tableMapping.ColumnMappings.Add("RouteLogIncomeEcon", "RouteLogIncomeEcon")
            tableMapping.ColumnMappings.Add("RouteLogIncomePrem", "RouteLogIncomePrem")
            tableMapping.ColumnMappings.Add("RouteLogIncomeBus", "RouteLogIncomeBus")
            tableMapping.ColumnMappings.Add("RouteLogIncomeFirst", "RouteLogIncomeFirst")
            tableMapping.ColumnMappings.Add("RouteLogSeatsEcon", "RouteLogSeatsEcon")
            tableMapping.ColumnMappings.Add("RouteLogSeatsPrem", "RouteLogSeatsPrem")
            tableMapping.ColumnMappings.Add("RouteLogSeatsBus", "RouteLogSeatsBus")
            tableMapping.ColumnMappings.Add("RouteLogSeatsFirst", "RouteLogSeatsFirst")
            tableMapping.ColumnMappings.Add("RouteLogPaxTotal", "RouteLogPaxTotal")
            tableMapping.ColumnMappings.Add("RouteLogIncomeTotal", "RouteLogIncomeTotal")
            tableMapping.ColumnMappings.Add("RouteLogFuelCost", "RouteLogFuelCost")
            tableMapping.ColumnMappings.Add("RouteLogCabinSales", "RouteLogCabinSales")
            tableMapping.ColumnMappings.Add("RouteLogLandingFees", "RouteLogLandingFees")
            tableMapping.ColumnMappings.Add("RouteLogCrewWages", "RouteLogCrewWages")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""RouteLog"" WHERE ((""RouteLogId"" = :Original_RouteLogId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteLogId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""RouteLog"" (""RouteLogId"", ""RouteLogRouteId"", ""RouteLogFromICA"& _ 
                "O"", ""RouteLogToICAO"", ""RouteLogAircraft"", ""RouteLogDayOfWeek"", ""RouteLogProcessT"& _ 
                "ime"", ""RouteLogStartTime"", ""RouteLogActualStartTime"", ""RouteLogPaxEcon"", ""RouteL"& _ 
                "ogPaxPrem"", ""RouteLogPaxBus"", ""RouteLogPaxFirst"", ""RouteLogIncomeEcon"", ""RouteLo"& _ 
                "gIncomePrem"", ""RouteLogIncomeBus"", ""RouteLogIncomeFirst"", ""RouteLogSeatsEcon"", """& _ 
                "RouteLogSeatsPrem"", ""RouteLogSeatsBus"", ""RouteLogSeatsFirst"", ""RouteLogPaxTotal"""& _ 
                ", ""RouteLogIncomeTotal"", ""RouteLogFuelCost"", ""RouteLogCabinSales"", ""RouteLogLand"& _ 
                "ingFees"", ""RouteLogCrewWages"") VALUES (:RouteLogId, :RouteLogRouteId, :RouteLogF"& _ 
                "romICAO, :RouteLogToICAO, :RouteLogAircraft, :RouteLogDayOfWeek, :RouteLogProces"& _ 
                "sTime, :RouteLogStartTime, :RouteLogActualStartTime, :RouteLogPaxEcon, :RouteLog"& _ 
                "PaxPrem, :RouteLogPaxBus, :RouteLogPaxFirst, :RouteLogIncomeEcon, :RouteLogIncom"& _ 
                "ePrem, :RouteLogIncomeBus, :RouteLogIncomeFirst, :RouteLogSeatsEcon, :RouteLogSe"& _ 
                "atsPrem, :RouteLogSeatsBus, :RouteLogSeatsFirst, :RouteLogPaxTotal, :RouteLogInc"& _ 
                "omeTotal, :RouteLogFuelCost, :RouteLogCabinSales, :RouteLogLandingFees, :RouteLo"& _ 
                "gCrewWages)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogRouteId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogRouteId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogFromICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "RouteLogFromICAO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogToICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "RouteLogToICAO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogAircraft"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "RouteLogAircraft"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogDayOfWeek"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogDayOfWeek"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogProcessTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteLogProcessTime"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogStartTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteLogStartTime"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogActualStartTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteLogActualStartTime"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogPaxEcon"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogPaxEcon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogPaxPrem"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogPaxPrem"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogPaxBus"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogPaxBus"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogPaxFirst"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogPaxFirst"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogIncomeEcon"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogIncomeEcon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogIncomePrem"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogIncomePrem"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogIncomeBus"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogIncomeBus"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogIncomeFirst"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogIncomeFirst"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogSeatsEcon"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogSeatsEcon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogSeatsPrem"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogSeatsPrem"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogSeatsBus"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogSeatsBus"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogSeatsFirst"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogSeatsFirst"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogPaxTotal"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogPaxTotal"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogIncomeTotal"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogIncomeTotal"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogFuelCost"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogFuelCost"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogCabinSales"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogCabinSales"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogLandingFees"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogLandingFees"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogCrewWages"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogCrewWages"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""RouteLog"" SET ""RouteLogId"" = :RouteLogId, ""RouteLogRouteId"" = :Ro"& _ 
                "uteLogRouteId, ""RouteLogFromICAO"" = :RouteLogFromICAO, ""RouteLogToICAO"" = :Route"& _ 
                "LogToICAO, ""RouteLogAircraft"" = :RouteLogAircraft, ""RouteLogDayOfWeek"" = :RouteL"& _ 
                "ogDayOfWeek, ""RouteLogProcessTime"" = :RouteLogProcessTime, ""RouteLogStartTime"" ="& _ 
                " :RouteLogStartTime, ""RouteLogActualStartTime"" = :RouteLogActualStartTime, ""Rout"& _ 
                "eLogPaxEcon"" = :RouteLogPaxEcon, ""RouteLogPaxPrem"" = :RouteLogPaxPrem, ""RouteLog"& _ 
                "PaxBus"" = :RouteLogPaxBus, ""RouteLogPaxFirst"" = :RouteLogPaxFirst, ""RouteLogInco"& _ 
                "meEcon"" = :RouteLogIncomeEcon, ""RouteLogIncomePrem"" = :RouteLogIncomePrem, ""Rout"& _ 
                "eLogIncomeBus"" = :RouteLogIncomeBus, ""RouteLogIncomeFirst"" = :RouteLogIncomeFirs"& _ 
                "t, ""RouteLogSeatsEcon"" = :RouteLogSeatsEcon, ""RouteLogSeatsPrem"" = :RouteLogSeat"& _ 
                "sPrem, ""RouteLogSeatsBus"" = :RouteLogSeatsBus, ""RouteLogSeatsFirst"" = :RouteLogS"& _ 
                "eatsFirst, ""RouteLogPaxTotal"" = :RouteLogPaxTotal, ""RouteLogIncomeTotal"" = :Rout"& _ 
                "eLogIncomeTotal, ""RouteLogFuelCost"" = :RouteLogFuelCost, ""RouteLogCabinSales"" = "& _ 
                ":RouteLogCabinSales, ""RouteLogLandingFees"" = :RouteLogLandingFees, ""RouteLogCrew"& _ 
                "Wages"" = :RouteLogCrewWages WHERE ((""RouteLogId"" = :Original_RouteLogId))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogRouteId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogRouteId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogFromICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "RouteLogFromICAO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogToICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "RouteLogToICAO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogAircraft"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "RouteLogAircraft"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogDayOfWeek"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogDayOfWeek"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogProcessTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteLogProcessTime"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogStartTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteLogStartTime"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogActualStartTime"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "RouteLogActualStartTime"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogPaxEcon"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogPaxEcon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogPaxPrem"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogPaxPrem"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogPaxBus"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogPaxBus"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogPaxFirst"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogPaxFirst"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogIncomeEcon"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogIncomeEcon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogIncomePrem"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogIncomePrem"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogIncomeBus"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogIncomeBus"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogIncomeFirst"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogIncomeFirst"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogSeatsEcon"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogSeatsEcon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogSeatsPrem"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogSeatsPrem"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogSeatsBus"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogSeatsBus"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogSeatsFirst"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogSeatsFirst"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogPaxTotal"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogPaxTotal"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogIncomeTotal"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogIncomeTotal"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogFuelCost"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogFuelCost"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogCabinSales"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogCabinSales"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogLandingFees"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogLandingFees"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "RouteLogCrewWages"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "RouteLogCrewWages"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_RouteLogId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "RouteLogId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Devart.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = Global.AirHauler2.My.MySettings.Default.PlayerDatasetConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
    End Class
    
End Namespace
