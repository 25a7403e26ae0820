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
    Partial Public Class MissionTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.Devart.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Global.Devart.Data.SQLite.SQLiteConnection
        
        Private _commandCollection() As Global.Devart.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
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
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.Devart.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.Devart.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.Devart.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Mission"
            tableMapping.ColumnMappings.Add("MissionId", "MissionId")
            tableMapping.ColumnMappings.Add("MissionType", "MissionType")
            tableMapping.ColumnMappings.Add("MissionStartICAO", "MissionStartICAO")
            tableMapping.ColumnMappings.Add("MissionEndICAO", "MissionEndICAO")
            tableMapping.ColumnMappings.Add("MissionDistance", "MissionDistance")
            tableMapping.ColumnMappings.Add("MissionName", "MissionName")
            tableMapping.ColumnMappings.Add("MissionDescription", "MissionDescription")
            tableMapping.ColumnMappings.Add("MissionExpiry", "MissionExpiry")
            tableMapping.ColumnMappings.Add("MissionTimeLimit", "MissionTimeLimit")
            tableMapping.ColumnMappings.Add("MissionFee", "MissionFee")
            tableMapping.ColumnMappings.Add("MissionPercentComplete", "MissionPercentComplete")
            tableMapping.ColumnMappings.Add("MissionResult", "MissionResult")
            tableMapping.ColumnMappings.Add("MissionCommodity", "MissionCommodity")
            tableMapping.ColumnMappings.Add("MissionCommodityPrice", "MissionCommodityPrice")
            tableMapping.ColumnMappings.Add("MissionCommodityLimit", "MissionCommodityLimit")
            tableMapping.ColumnMappings.Add("MissionSuggestedAC", "MissionSuggestedAC")
            tableMapping.ColumnMappings.Add("MissionQuantity", "MissionQuantity")
            tableMapping.ColumnMappings.Add("MissionMaxAlt", "MissionMaxAlt")
            tableMapping.ColumnMappings.Add("MissionLightsOff", "MissionLightsOff")
            tableMapping.ColumnMappings.Add("MissionPax", "MissionPax")
            tableMapping.ColumnMappings.Add("MissionAccepted", "MissionAccepted")
            tableMapping.ColumnMappings.Add("MissionAmountDone", "MissionAmountDone")
            tableMapping.ColumnMappings.Add("MissionAid", "MissionAid")
            tableMapping.ColumnMappings.Add("MissionAidRef", "MissionAidRef")
            tableMapping.ColumnMappings.Add("MissionRepAward", "MissionRepAward")
            tableMapping.ColumnMappings.Add("MissionRepPenalty", "MissionRepPenalty")
            tableMapping.ColumnMappings.Add("MissionAccepted1", "MissionAccepted1")
            tableMapping.ColumnMappings.Add("MissionNPC", "MissionNPC")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Devart.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = Global.AirHauler2.My.MySettings.Default.PlayerDatasetConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Devart.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT MissionId, MissionType, MissionStartICAO, MissionEndICAO, MissionDistance"& _ 
                ", MissionName, MissionDescription, MissionExpiry, MissionTimeLimit, MissionFee, "& _ 
                "MissionPercentComplete, MissionResult, MissionCommodity, MissionCommodityPrice, "& _ 
                "MissionCommodityLimit, MissionSuggestedAC, MissionQuantity, MissionMaxAlt, Missi"& _ 
                "onLightsOff, MissionPax, MissionAccepted, MissionAmountDone, MissionAid, Mission"& _ 
                "AidRef, MissionRepAward, MissionRepPenalty, MissionAccepted AS MissionAccepted1, MissionNPC FROM ""m"& _ 
                "ain"".Mission"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As playerDataSet.MissionDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
