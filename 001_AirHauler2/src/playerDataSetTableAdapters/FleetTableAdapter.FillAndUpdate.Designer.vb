Option Strict Off
Option Explicit On

Namespace playerDataSetTableAdapters
    
    Partial Public Class FleetTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.Devart.Data.SQLite.SQLiteConnection
        
        Private _commandCollection() As Global.Devart.Data.SQLite.SQLiteCommand
        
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
            Me._commandCollection(0).CommandText = "SELECT FleetId, FleetDesc, FleetRegistry, FleetFlightSimAircraft, FleetFlightSimT"& _ 
                "ype, FleetFlightSimVariation, FleetStatus, FleetAircraftId, FleetEndurance, Fleet"& _ 
                "CruiseSpeed, FleetRange, FleetFuelBurnPerHourUSG, FleetMTOW, FleetEmptyWeight, Fl"& _ 
                "eetFuelType, FleetFuelCapacityUSG, FleetFuelCapacityLBS, FleetFuelCurrentUSG, Fle"& _ 
                "etFuelCurrentLBS, FleetCondition, FleetLocation, FleetTotalPax, FleetCargoCapaci"& _ 
                "ty, FleetCurrentCargoCapacity, FleetPilotsRequired, FleetCurrentRoute, FleetInact"& _ 
                "ive, FleetConfig, FleetISFLYING, FleetCurrentPilot, FleetLat, FleetLon, FleetElev"& _ 
                ", FleetHeading, FleetSpeed, FleetImage, FleetLeased, FleetMonthlyRental, FleetMon"& _ 
                "thlyRentalNextDue, FleetLeaseDeposit, FleetInsured, FleetNumClaims, FleetPurchaseC"& _ 
                "ost, FleetPurchaseDate, FleetPriceNew, FleetUnavailable, FleetUnavailableUntil, F"& _ 
                "leetUnavailableReason, FleetClassConfig, FleetClass1, FleetClass2, FleetClass3, F"& _ 
                "leetClass4, FleetPersonal, FleetIsVA, FleetVAAircraftID, FleetVAAirlineID, FleetT"& _ 
                "urnaroundTime FROM Fleet WHERE (FleetIsVA = 0)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As playerDataSet.FleetDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData() As playerDataSet.FleetDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As playerDataSet.FleetDataTable = New playerDataSet.FleetDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As playerDataSet.FleetDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As playerDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Fleet")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
