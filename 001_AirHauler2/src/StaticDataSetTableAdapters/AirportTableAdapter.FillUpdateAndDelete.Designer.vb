Namespace StaticDataSetTableAdapters
    
    Partial Public Class AirportTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.Devart.Data.SQLite.SQLiteConnection
        
        Private _commandCollection() As Global.Devart.Data.SQLite.SQLiteCommand
        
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
            Me._commandCollection(0).CommandText = "SELECT        AirportId, AirportICAO, AirportName, AirportCity, AirportRegion, Ai"& _ 
                "rportCountry, AirportState, AirportLat, AirportLon, AirportRawLat, AirportRawLon,"& _ 
                " AirportAlt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         AirportRunways, AirportLongestRunway, AirportGates, Airp"& _ 
                "ortGatesGA, AirportHasILS, AirportHasLights, AirportBaseOpeningCost, AirportBaseM"& _ 
                "onthlyRental, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         AirportLandingFee, AirportGallon100LL, AirportGallo"& _ 
                "nJetA, AirportFSDefault, AirportScenery, AirportFound, AirportPopulation, Airport"& _ 
                "Size, AirportHasMarket, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         AirportCustom" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Airport"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As StaticDataSet.AirportDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As StaticDataSet.AirportDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As StaticDataSet.AirportDataTable = New StaticDataSet.AirportDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As StaticDataSet.AirportDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As StaticDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Airport")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_AirportId As Long, ByVal Original_AirportICAO As String, ByVal Original_AirportName As String, ByVal Original_AirportCity As String, ByVal Original_AirportRegion As String, ByVal Original_AirportCountry As String, ByVal Original_AirportState As String, ByVal Original_AirportLat As Global.System.Nullable(Of Double), ByVal Original_AirportLon As Global.System.Nullable(Of Double), ByVal Original_AirportRawLat As String, ByVal Original_AirportRawLon As String, ByVal Original_AirportAlt As Global.System.Nullable(Of Double), ByVal Original_AirportRunways As Global.System.Nullable(Of Integer), ByVal Original_AirportLongestRunway As Global.System.Nullable(Of Double), ByVal Original_AirportGates As Global.System.Nullable(Of Integer), ByVal Original_AirportGatesGA As Global.System.Nullable(Of Integer), ByVal Original_AirportHasILS As Global.System.Nullable(Of Integer), ByVal Original_AirportHasLights As Global.System.Nullable(Of Integer), ByVal Original_AirportBaseOpeningCost As Global.System.Nullable(Of Long), ByVal Original_AirportBaseMonthlyRental As Global.System.Nullable(Of Double), ByVal Original_AirportLandingFee As Global.System.Nullable(Of Double), ByVal Original_AirportGallon100LL As Global.System.Nullable(Of Double), ByVal Original_AirportGallonJetA As Global.System.Nullable(Of Double), ByVal Original_AirportFSDefault As Global.System.Nullable(Of Integer), ByVal Original_AirportScenery As String, ByVal Original_AirportFound As Global.System.Nullable(Of Integer), ByVal Original_AirportPopulation As Global.System.Nullable(Of Long), ByVal Original_AirportSize As Global.System.Nullable(Of Long), ByVal Original_AirportHasMarket As Global.System.Nullable(Of Integer), ByVal Original_AirportCustom As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AirportId,Long)
            If (Original_AirportICAO Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.System.Data.IDataParameter).Value = CType(Original_AirportICAO,String)
            End If
            If (Original_AirportName Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.System.Data.IDataParameter).Value = CType(Original_AirportName,String)
            End If
            If (Original_AirportCity Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.System.Data.IDataParameter).Value = CType(Original_AirportCity,String)
            End If
            If (Original_AirportRegion Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.System.Data.IDataParameter).Value = CType(Original_AirportRegion,String)
            End If
            If (Original_AirportCountry Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.System.Data.IDataParameter).Value = CType(Original_AirportCountry,String)
            End If
            If (Original_AirportState Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.System.Data.IDataParameter).Value = CType(Original_AirportState,String)
            End If
            If (Original_AirportLat.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.System.Data.IDataParameter).Value = CType(Original_AirportLat.Value,Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportLon.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.System.Data.IDataParameter).Value = CType(Original_AirportLon.Value,Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportRawLat Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(17),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(17),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18),Global.System.Data.IDataParameter).Value = CType(Original_AirportRawLat,String)
            End If
            If (Original_AirportRawLon Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(19),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(19),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20),Global.System.Data.IDataParameter).Value = CType(Original_AirportRawLon,String)
            End If
            If (Original_AirportAlt.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(21),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(22),Global.System.Data.IDataParameter).Value = CType(Original_AirportAlt.Value,Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(21),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(22),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportRunways.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(23),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(24),Global.System.Data.IDataParameter).Value = CType(Original_AirportRunways.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(23),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(24),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportLongestRunway.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(25),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(26),Global.System.Data.IDataParameter).Value = CType(Original_AirportLongestRunway.Value,Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(25),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(26),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportGates.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(27),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(28),Global.System.Data.IDataParameter).Value = CType(Original_AirportGates.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(27),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(28),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportGatesGA.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(29),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(30),Global.System.Data.IDataParameter).Value = CType(Original_AirportGatesGA.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(29),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(30),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportHasILS.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(31),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(32),Global.System.Data.IDataParameter).Value = CType(Original_AirportHasILS.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(31),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(32),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportHasLights.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(33),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(34),Global.System.Data.IDataParameter).Value = CType(Original_AirportHasLights.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(33),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(34),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportBaseOpeningCost.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(35),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(36),Global.System.Data.IDataParameter).Value = CType(Original_AirportBaseOpeningCost.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(35),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(36),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportBaseMonthlyRental.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(37),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(38),Global.System.Data.IDataParameter).Value = CType(Original_AirportBaseMonthlyRental.Value,Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(37),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(38),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportLandingFee.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(39),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(40),Global.System.Data.IDataParameter).Value = CType(Original_AirportLandingFee.Value,Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(39),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(40),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportGallon100LL.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(41),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(42),Global.System.Data.IDataParameter).Value = CType(Original_AirportGallon100LL.Value,Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(41),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(42),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportGallonJetA.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(43),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(44),Global.System.Data.IDataParameter).Value = CType(Original_AirportGallonJetA.Value,Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(43),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(44),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportFSDefault.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(45),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(46),Global.System.Data.IDataParameter).Value = CType(Original_AirportFSDefault.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(45),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(46),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportScenery Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(47),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(48),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(47),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(48),Global.System.Data.IDataParameter).Value = CType(Original_AirportScenery,String)
            End If
            If (Original_AirportFound.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(49),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(50),Global.System.Data.IDataParameter).Value = CType(Original_AirportFound.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(49),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(50),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportPopulation.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(51),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(52),Global.System.Data.IDataParameter).Value = CType(Original_AirportPopulation.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(51),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(52),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportSize.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(53),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(54),Global.System.Data.IDataParameter).Value = CType(Original_AirportSize.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(53),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(54),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportHasMarket.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(55),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(56),Global.System.Data.IDataParameter).Value = CType(Original_AirportHasMarket.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(55),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(56),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_AirportCustom.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(57),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(58),Global.System.Data.IDataParameter).Value = CType(Original_AirportCustom.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(57),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(58),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.DeleteCommand.ExecuteNonQuery,Integer)
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
