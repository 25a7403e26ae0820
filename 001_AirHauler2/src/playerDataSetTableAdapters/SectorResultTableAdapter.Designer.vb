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
    Partial Public Class SectorResultTableAdapter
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
            tableMapping.DataSetTable = "SectorResult"
            tableMapping.ColumnMappings.Add("SRId", "SRId")
            tableMapping.ColumnMappings.Add("SRStatus", "SRStatus")
            tableMapping.ColumnMappings.Add("SRSectorId", "SRSectorId")
            tableMapping.ColumnMappings.Add("SRFrom", "SRFrom")
            tableMapping.ColumnMappings.Add("SRTo", "SRTo")
            tableMapping.ColumnMappings.Add("SRDistance", "SRDistance")
            tableMapping.ColumnMappings.Add("SRDepart", "SRDepart")
            tableMapping.ColumnMappings.Add("SRArrive", "SRArrive")
            tableMapping.ColumnMappings.Add("SRDuration", "SRDuration")
            tableMapping.ColumnMappings.Add("SRFleetId", "SRFleetId")
            tableMapping.ColumnMappings.Add("SRFleetDesc", "SRFleetDesc")
            tableMapping.ColumnMappings.Add("SRPilot1", "SRPilot1")
            tableMapping.ColumnMappings.Add("SRPilot2", "SRPilot2")
            tableMapping.ColumnMappings.Add("SRPilot3", "SRPilot3")
            tableMapping.ColumnMappings.Add("SRPilot4", "SRPilot4")
            tableMapping.ColumnMappings.Add("SRPilotReq", "SRPilotReq")
            tableMapping.ColumnMappings.Add("SRTotalPax", "SRTotalPax")
            tableMapping.ColumnMappings.Add("SRTotalIncome", "SRTotalIncome")
            tableMapping.ColumnMappings.Add("SREconIncome", "SREconIncome")
            tableMapping.ColumnMappings.Add("SRPremIncome", "SRPremIncome")
            tableMapping.ColumnMappings.Add("SRBusIncome", "SRBusIncome")
            tableMapping.ColumnMappings.Add("SRFirstIncome", "SRFirstIncome")
            tableMapping.ColumnMappings.Add("SRBoardingTime", "SRBoardingTime")
            tableMapping.ColumnMappings.Add("SRPaxEcon", "SRPaxEcon")
            tableMapping.ColumnMappings.Add("SRPaxPrem", "SRPaxPrem")
            tableMapping.ColumnMappings.Add("SRPaxBus", "SRPaxBus")
            tableMapping.ColumnMappings.Add("SRPaxFirst", "SRPaxFirst")
            tableMapping.ColumnMappings.Add("SRHandFly", "SRHandFly")
            tableMapping.ColumnMappings.Add("SRPaxSatisfaction", "SRPaxSatisfaction")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""SectorResult"" WHERE ((""SRId"" = :Original_SRId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_SRId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""SectorResult"" (""SRId"", ""SRStatus"", ""SRSectorId"", ""SRFrom"", """& _ 
                "SRTo"", ""SRDistance"", ""SRDepart"", ""SRArrive"", ""SRDuration"", ""SRFleetId"", ""SRFleet"& _ 
                "Desc"", ""SRPilot1"", ""SRPilot2"", ""SRPilot3"", ""SRPilot4"", ""SRPilotReq"", ""SRTotalPax"& _ 
                """, ""SRTotalIncome"", ""SREconIncome"", ""SRPremIncome"", ""SRBusIncome"", ""SRFirstIncom"& _ 
                "e"", ""SRBoardingTime"", ""SRPaxEcon"", ""SRPaxPrem"", ""SRPaxBus"", ""SRPaxFirst"", ""SRHan"& _ 
                "dFly"", ""SRPaxSatisfaction"") VALUES (:SRId, :SRStatus, :SRSectorId, :SRFrom, :SRT"& _ 
                "o, :SRDistance, :SRDepart, :SRArrive, :SRDuration, :SRFleetId, :SRFleetDesc, :SR"& _ 
                "Pilot1, :SRPilot2, :SRPilot3, :SRPilot4, :SRPilotReq, :SRTotalPax, :SRTotalIncom"& _ 
                "e, :SREconIncome, :SRPremIncome, :SRBusIncome, :SRFirstIncome, :SRBoardingTime, "& _ 
                ":SRPaxEcon, :SRPaxPrem, :SRPaxBus, :SRPaxFirst, :SRHandFly, :SRPaxSatisfaction)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRStatus"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRStatus"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRSectorId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRSectorId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRFrom"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRFrom"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRTo"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRTo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRDistance"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRDistance"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRDepart"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRDepart"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRArrive"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRArrive"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRDuration"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRDuration"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRFleetId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRFleetId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRFleetDesc"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRFleetDesc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPilot1"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRPilot1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPilot2"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRPilot2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPilot3"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRPilot3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPilot4"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRPilot4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPilotReq"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRPilotReq"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRTotalPax"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRTotalPax"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRTotalIncome"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "SRTotalIncome"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SREconIncome"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "SREconIncome"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPremIncome"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "SRPremIncome"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRBusIncome"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "SRBusIncome"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRFirstIncome"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "SRFirstIncome"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRBoardingTime"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRBoardingTime"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPaxEcon"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRPaxEcon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPaxPrem"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRPaxPrem"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPaxBus"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRPaxBus"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPaxFirst"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRPaxFirst"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRHandFly"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRHandFly"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPaxSatisfaction"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRPaxSatisfaction"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""SectorResult"" SET ""SRId"" = :SRId, ""SRStatus"" = :SRStatus, ""SRSect"& _ 
                "orId"" = :SRSectorId, ""SRFrom"" = :SRFrom, ""SRTo"" = :SRTo, ""SRDistance"" = :SRDista"& _ 
                "nce, ""SRDepart"" = :SRDepart, ""SRArrive"" = :SRArrive, ""SRDuration"" = :SRDuration,"& _ 
                " ""SRFleetId"" = :SRFleetId, ""SRFleetDesc"" = :SRFleetDesc, ""SRPilot1"" = :SRPilot1,"& _ 
                " ""SRPilot2"" = :SRPilot2, ""SRPilot3"" = :SRPilot3, ""SRPilot4"" = :SRPilot4, ""SRPilo"& _ 
                "tReq"" = :SRPilotReq, ""SRTotalPax"" = :SRTotalPax, ""SRTotalIncome"" = :SRTotalIncom"& _ 
                "e, ""SREconIncome"" = :SREconIncome, ""SRPremIncome"" = :SRPremIncome, ""SRBusIncome"""& _ 
                " = :SRBusIncome, ""SRFirstIncome"" = :SRFirstIncome, ""SRBoardingTime"" = :SRBoardin"& _ 
                "gTime, ""SRPaxEcon"" = :SRPaxEcon, ""SRPaxPrem"" = :SRPaxPrem, ""SRPaxBus"" = :SRPaxBu"& _ 
                "s, ""SRPaxFirst"" = :SRPaxFirst, ""SRHandFly"" = :SRHandFly, ""SRPaxSatisfaction"" = :"& _ 
                "SRPaxSatisfaction WHERE ((""SRId"" = :Original_SRId))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRStatus"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRStatus"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRSectorId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRSectorId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRFrom"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRFrom"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRTo"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRTo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRDistance"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRDistance"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRDepart"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRDepart"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRArrive"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRArrive"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRDuration"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRDuration"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRFleetId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRFleetId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRFleetDesc"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRFleetDesc"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPilot1"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRPilot1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPilot2"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRPilot2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPilot3"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRPilot3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPilot4"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "SRPilot4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPilotReq"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRPilotReq"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRTotalPax"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRTotalPax"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRTotalIncome"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "SRTotalIncome"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SREconIncome"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "SREconIncome"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPremIncome"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "SRPremIncome"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRBusIncome"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "SRBusIncome"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRFirstIncome"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "SRFirstIncome"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRBoardingTime"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRBoardingTime"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPaxEcon"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRPaxEcon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPaxPrem"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRPaxPrem"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPaxBus"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRPaxBus"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPaxFirst"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRPaxFirst"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRHandFly"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRHandFly"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SRPaxSatisfaction"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRPaxSatisfaction"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_SRId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SRId"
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
