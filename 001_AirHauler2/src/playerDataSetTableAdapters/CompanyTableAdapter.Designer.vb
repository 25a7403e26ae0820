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
    Partial Public Class CompanyTableAdapter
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
            tableMapping.DataSetTable = "Company"
            tableMapping.ColumnMappings.Add("CompanyId", "CompanyId")
            tableMapping.ColumnMappings.Add("CompanyName", "CompanyName")
            tableMapping.ColumnMappings.Add("CompanyDesc", "CompanyDesc")
            tableMapping.ColumnMappings.Add("CompanyCash", "CompanyCash")
            tableMapping.ColumnMappings.Add("CompanyRep", "CompanyRep")
            tableMapping.ColumnMappings.Add("CompanyMorale", "CompanyMorale")
            tableMapping.ColumnMappings.Add("CompanyAirlineID", "CompanyAirlineID")
            tableMapping.ColumnMappings.Add("CompanyImage", "CompanyImage")
            tableMapping.ColumnMappings.Add("CompanyPaxCarried", "CompanyPaxCarried")
            tableMapping.ColumnMappings.Add("CompanyPaxMultipleEcon", "CompanyPaxMultipleEcon")
            tableMapping.ColumnMappings.Add("CompanyPaxMultiplePrem", "CompanyPaxMultiplePrem")
            tableMapping.ColumnMappings.Add("CompanyPaxMultipleBus", "CompanyPaxMultipleBus")
            tableMapping.ColumnMappings.Add("CompanyPaxMultipleFirst", "CompanyPaxMultipleFirst")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""Company"" WHERE ((""CompanyId"" = :Original_CompanyId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CompanyId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "CompanyId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""Company"" (""CompanyId"", ""CompanyName"", ""CompanyDesc"", ""Compan"& _ 
                "yCash"", ""CompanyRep"", ""CompanyMorale"", ""CompanyAirlineID"", ""CompanyImage"", ""Comp"& _ 
                "anyPaxCarried"", ""CompanyPaxMultipleEcon"", ""CompanyPaxMultiplePrem"", ""CompanyPaxM"& _ 
                "ultipleBus"", ""CompanyPaxMultipleFirst"") VALUES (:CompanyId, :CompanyName, :Compa"& _ 
                "nyDesc, :CompanyCash, :CompanyRep, :CompanyMorale, :CompanyAirlineID, :CompanyIm"& _ 
                "age, :CompanyPaxCarried, :CompanyPaxMultipleEcon, :CompanyPaxMultiplePrem, :Comp"& _ 
                "anyPaxMultipleBus, :CompanyPaxMultipleFirst)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "CompanyId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyName"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "CompanyName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyDesc"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "CompanyDesc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyCash"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CompanyCash"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyRep"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CompanyRep"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyMorale"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CompanyMorale"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyAirlineID"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "CompanyAirlineID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyImage"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "CompanyImage"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyPaxCarried"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CompanyPaxCarried"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyPaxMultipleEcon"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CompanyPaxMultipleEcon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyPaxMultiplePrem"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CompanyPaxMultiplePrem"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyPaxMultipleBus"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CompanyPaxMultipleBus"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyPaxMultipleFirst"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CompanyPaxMultipleFirst"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""Company"" SET ""CompanyId"" = :CompanyId, ""CompanyName"" = :CompanyNa"& _ 
                "me, ""CompanyDesc"" = :CompanyDesc, ""CompanyCash"" = :CompanyCash, ""CompanyRep"" = :"& _ 
                "CompanyRep, ""CompanyMorale"" = :CompanyMorale, ""CompanyAirlineID"" = :CompanyAirli"& _ 
                "neID, ""CompanyImage"" = :CompanyImage, ""CompanyPaxCarried"" = :CompanyPaxCarried, "& _ 
                """CompanyPaxMultipleEcon"" = :CompanyPaxMultipleEcon, ""CompanyPaxMultiplePrem"" = :"& _ 
                "CompanyPaxMultiplePrem, ""CompanyPaxMultipleBus"" = :CompanyPaxMultipleBus, ""Compa"& _ 
                "nyPaxMultipleFirst"" = :CompanyPaxMultipleFirst WHERE ((""CompanyId"" = :Original_C"& _ 
                "ompanyId))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "CompanyId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyName"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "CompanyName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyDesc"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "CompanyDesc"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyCash"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CompanyCash"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyRep"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CompanyRep"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyMorale"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CompanyMorale"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyAirlineID"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Text]
            param.IsNullable = true
            param.SourceColumn = "CompanyAirlineID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyImage"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "CompanyImage"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyPaxCarried"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CompanyPaxCarried"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyPaxMultipleEcon"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CompanyPaxMultipleEcon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyPaxMultiplePrem"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CompanyPaxMultiplePrem"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyPaxMultipleBus"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CompanyPaxMultipleBus"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "CompanyPaxMultipleFirst"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Float
            param.IsNullable = true
            param.SourceColumn = "CompanyPaxMultipleFirst"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_CompanyId"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "CompanyId"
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
