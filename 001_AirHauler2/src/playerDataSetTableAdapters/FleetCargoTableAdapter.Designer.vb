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
    Partial Public Class FleetCargoTableAdapter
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
            tableMapping.DataSetTable = "FleetCargo"
            tableMapping.ColumnMappings.Add("FleetCargoId", "FleetCargoId")
            tableMapping.ColumnMappings.Add("FleetCargoFleetId", "FleetCargoFleetId")
            tableMapping.ColumnMappings.Add("FleetCargoFromICAO", "FleetCargoFromICAO")
            tableMapping.ColumnMappings.Add("FleetCargoToICAO", "FleetCargoToICAO")
            tableMapping.ColumnMappings.Add("FleetCargoOtherId", "FleetCargoOtherId")
            tableMapping.ColumnMappings.Add("FleetCargoCommodId", "FleetCargoCommodId")
            tableMapping.ColumnMappings.Add("FleetCargoCommodDesc", "FleetCargoCommodDesc")
            tableMapping.ColumnMappings.Add("FleetCargoQuantity", "FleetCargoQuantity")
            tableMapping.ColumnMappings.Add("FleetCargoLoadedBy", "FleetCargoLoadedBy")
            tableMapping.ColumnMappings.Add("FleetCargoLoadPrice", "FleetCargoLoadPrice")
            tableMapping.ColumnMappings.Add("FleetCargoCondition", "FleetCargoCondition")
            tableMapping.ColumnMappings.Add("FleetCargoJobId", "FleetCargoJobId")
            tableMapping.ColumnMappings.Add("FleetCargoMissionId", "FleetCargoMissionId")
            tableMapping.ColumnMappings.Add("FleetCargoVAJobId", "FleetCargoVAJobId")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""FleetCargo"" WHERE ((""FleetCargoId"" = :Original_FleetCargoId)"& _ 
                ")"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetCargoId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""FleetCargo"" (""FleetCargoId"", ""FleetCargoFleetId"", ""FleetCarg"& _ 
                "oFromICAO"", ""FleetCargoToICAO"", ""FleetCargoOtherId"", ""FleetCargoCommodId"", ""Flee"& _ 
                "tCargoCommodDesc"", ""FleetCargoQuantity"", ""FleetCargoLoadedBy"", ""FleetCargoLoadPr"& _ 
                "ice"", ""FleetCargoCondition"", ""FleetCargoJobId"", ""FleetCargoMissionId"", ""FleetCar"& _ 
                "goVAJobId"") VALUES (:FleetCargoId, :FleetCargoFleetId, :FleetCargoFromICAO, :Fle"& _ 
                "etCargoToICAO, :FleetCargoOtherId, :FleetCargoCommodId, :FleetCargoCommodDesc, :"& _ 
                "FleetCargoQuantity, :FleetCargoLoadedBy, :FleetCargoLoadPrice, :FleetCargoCondit"& _ 
                "ion, :FleetCargoJobId, :FleetCargoMissionId, :FleetCargoVAJobId)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoFleetId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoFleetId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoFromICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoFromICAO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoToICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoToICAO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoOtherId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoOtherId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoCommodId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoCommodId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoCommodDesc"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoCommodDesc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoQuantity"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoQuantity"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoLoadedBy"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoLoadedBy"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoLoadPrice"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetCargoLoadPrice"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoCondition"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoCondition"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoJobId"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCargoJobId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoMissionId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoMissionId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoVAJobId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoVAJobId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""FleetCargo"" SET ""FleetCargoId"" = :FleetCargoId, ""FleetCargoFleetI"& _ 
                "d"" = :FleetCargoFleetId, ""FleetCargoFromICAO"" = :FleetCargoFromICAO, ""FleetCargo"& _ 
                "ToICAO"" = :FleetCargoToICAO, ""FleetCargoOtherId"" = :FleetCargoOtherId, ""FleetCar"& _ 
                "goCommodId"" = :FleetCargoCommodId, ""FleetCargoCommodDesc"" = :FleetCargoCommodDes"& _ 
                "c, ""FleetCargoQuantity"" = :FleetCargoQuantity, ""FleetCargoLoadedBy"" = :FleetCarg"& _ 
                "oLoadedBy, ""FleetCargoLoadPrice"" = :FleetCargoLoadPrice, ""FleetCargoCondition"" ="& _ 
                " :FleetCargoCondition, ""FleetCargoJobId"" = :FleetCargoJobId, ""FleetCargoMissionI"& _ 
                "d"" = :FleetCargoMissionId, ""FleetCargoVAJobId"" = :FleetCargoVAJobId WHERE ((""Fle"& _ 
                "etCargoId"" = :Original_FleetCargoId))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoFleetId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoFleetId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoFromICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoFromICAO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoToICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoToICAO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoOtherId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoOtherId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoCommodId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoCommodId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoCommodDesc"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoCommodDesc"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoQuantity"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoQuantity"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoLoadedBy"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoLoadedBy"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoLoadPrice"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "FleetCargoLoadPrice"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoCondition"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoCondition"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoJobId"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FleetCargoJobId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoMissionId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoMissionId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FleetCargoVAJobId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoVAJobId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FleetCargoId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "FleetCargoId"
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
