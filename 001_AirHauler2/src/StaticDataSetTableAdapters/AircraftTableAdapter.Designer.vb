Option Strict Off
Option Explicit On

Namespace StaticDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class AircraftTableAdapter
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
            tableMapping.DataSetTable = "Aircraft"
            tableMapping.ColumnMappings.Add("AircraftId", "AircraftId")
            tableMapping.ColumnMappings.Add("AircraftTitle", "AircraftTitle")
            tableMapping.ColumnMappings.Add("AircraftManufacturer", "AircraftManufacturer")
            tableMapping.ColumnMappings.Add("AircraftType", "AircraftType")
            tableMapping.ColumnMappings.Add("AircraftUIVar", "AircraftUIVar")
            tableMapping.ColumnMappings.Add("AircraftCruiseSpeed", "AircraftCruiseSpeed")
            tableMapping.ColumnMappings.Add("AircraftFlapDamageSpeed", "AircraftFlapDamageSpeed")
            tableMapping.ColumnMappings.Add("AircraftGearDamageSpeed", "AircraftGearDamageSpeed")
            tableMapping.ColumnMappings.Add("AircraftMaxWeight", "AircraftMaxWeight")
            tableMapping.ColumnMappings.Add("AircraftEmptyWeight", "AircraftEmptyWeight")
            tableMapping.ColumnMappings.Add("AircraftCargoPositions", "AircraftCargoPositions")
            tableMapping.ColumnMappings.Add("AircraftTotalCargoCapacity", "AircraftTotalCargoCapacity")
            tableMapping.ColumnMappings.Add("AircraftFuelStations", "AircraftFuelStations")
            tableMapping.ColumnMappings.Add("AircraftMaxFuelGallons", "AircraftMaxFuelGallons")
            tableMapping.ColumnMappings.Add("AircraftRange", "AircraftRange")
            tableMapping.ColumnMappings.Add("AircraftFuelBurnPerHour", "AircraftFuelBurnPerHour")
            tableMapping.ColumnMappings.Add("AircraftFuelType", "AircraftFuelType")
            tableMapping.ColumnMappings.Add("AircraftCostNew", "AircraftCostNew")
            tableMapping.ColumnMappings.Add("AircraftIsDefault", "AircraftIsDefault")
            tableMapping.ColumnMappings.Add("AircraftIsDeluxe", "AircraftIsDeluxe")
            tableMapping.ColumnMappings.Add("AircraftFSVersion", "AircraftFSVersion")
            tableMapping.ColumnMappings.Add("AircraftRetractable", "AircraftRetractable")
            tableMapping.ColumnMappings.Add("AircraftSize", "AircraftSize")
            tableMapping.ColumnMappings.Add("AircraftImage", "AircraftImage")
            tableMapping.ColumnMappings.Add("AircraftMaxPax", "AircraftMaxPax")
            tableMapping.ColumnMappings.Add("AircraftNumEngines", "AircraftNumEngines")
            tableMapping.ColumnMappings.Add("AircraftIsDefault1", "AircraftIsDefault1")
            tableMapping.ColumnMappings.Add("AircraftIsDeluxe1", "AircraftIsDeluxe1")
            tableMapping.ColumnMappings.Add("AircraftRetractable1", "AircraftRetractable1")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Devart.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = Global.AirHauler2.My.MySettings.Default.StaticDatasetConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Devart.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT AircraftId, AircraftTitle, AircraftManufacturer, AircraftType, AircraftUI"& _ 
                "Var, AircraftCruiseSpeed, AircraftFlapDamageSpeed, AircraftGearDamageSpeed, Airc"& _ 
                "raftMaxWeight, AircraftEmptyWeight, AircraftCargoPositions, AircraftTotalCargoCa"& _ 
                "pacity, AircraftFuelStations, AircraftMaxFuelGallons, AircraftRange, AircraftFue"& _ 
                "lBurnPerHour, AircraftFuelType, AircraftCostNew, AircraftIsDefault, AircraftIsDe"& _ 
                "luxe, AircraftFSVersion, AircraftRetractable, AircraftSize, AircraftImage, Aircr"& _ 
                "aftMaxPax, AircraftNumEngines, AircraftIsDefault AS AircraftIsDefault1, AircraftIsDeluxe AS AircraftIsDeluxe1, AircraftRe"& _ 
                "tractable AS AircraftRetractable1 FROM ""main"".Aircraft"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As StaticDataSet.AircraftDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
