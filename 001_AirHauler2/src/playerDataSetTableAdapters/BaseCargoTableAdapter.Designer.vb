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
    Partial Public Class BaseCargoTableAdapter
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
            tableMapping.DataSetTable = "BaseCargo"
            tableMapping.ColumnMappings.Add("BaseCargoId", "BaseCargoId")
            tableMapping.ColumnMappings.Add("BaseCargoICAO", "BaseCargoICAO")
            tableMapping.ColumnMappings.Add("BaseCargoToICAO", "BaseCargoToICAO")
            tableMapping.ColumnMappings.Add("BaseCargoQuantity", "BaseCargoQuantity")
            tableMapping.ColumnMappings.Add("BaseCargoCondition", "BaseCargoCondition")
            tableMapping.ColumnMappings.Add("BaseCargoType", "BaseCargoType")
            tableMapping.ColumnMappings.Add("BaseCargoTypeDesc", "BaseCargoTypeDesc")
            tableMapping.ColumnMappings.Add("BaseCargoJobId", "BaseCargoJobId")
            tableMapping.ColumnMappings.Add("BaseCargoMissionId", "BaseCargoMissionId")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""BaseCargo"" WHERE ((""BaseCargoId"" = :Original_BaseCargoId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_BaseCargoId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""BaseCargo"" (""BaseCargoId"", ""BaseCargoICAO"", ""BaseCargoToICAO"& _ 
                """, ""BaseCargoQuantity"", ""BaseCargoCondition"", ""BaseCargoType"", ""BaseCargoTypeDes"& _ 
                "c"", ""BaseCargoJobId"", ""BaseCargoMissionId"") VALUES (:BaseCargoId, :BaseCargoICAO"& _ 
                ", :BaseCargoToICAO, :BaseCargoQuantity, :BaseCargoCondition, :BaseCargoType, :Ba"& _ 
                "seCargoTypeDesc, :BaseCargoJobId, :BaseCargoMissionId)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoICAO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoToICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoToICAO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoQuantity"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoQuantity"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoCondition"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoCondition"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoType"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoType"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoTypeDesc"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoTypeDesc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoJobId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoJobId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoMissionId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoMissionId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""BaseCargo"" SET ""BaseCargoId"" = :BaseCargoId, ""BaseCargoICAO"" = :B"& _ 
                "aseCargoICAO, ""BaseCargoToICAO"" = :BaseCargoToICAO, ""BaseCargoQuantity"" = :BaseC"& _ 
                "argoQuantity, ""BaseCargoCondition"" = :BaseCargoCondition, ""BaseCargoType"" = :Bas"& _ 
                "eCargoType, ""BaseCargoTypeDesc"" = :BaseCargoTypeDesc, ""BaseCargoJobId"" = :BaseCa"& _ 
                "rgoJobId, ""BaseCargoMissionId"" = :BaseCargoMissionId WHERE ((""BaseCargoId"" = :Or"& _ 
                "iginal_BaseCargoId))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoICAO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoToICAO"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoToICAO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoQuantity"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoQuantity"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoCondition"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoCondition"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoType"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoType"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoTypeDesc"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoTypeDesc"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoJobId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoJobId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "BaseCargoMissionId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoMissionId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_BaseCargoId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "BaseCargoId"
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
