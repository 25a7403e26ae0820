Option Strict Off
Option Explicit On

Partial Public Class StaticDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sqlite_sequenceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablesqlite_sequence.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'sqlite_sequence' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesqlite_sequence.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seq() As Long
            Get
                Try 
                    Return CType(Me(Me.tablesqlite_sequence.seqColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seq' in table 'sqlite_sequence' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesqlite_sequence.seqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablesqlite_sequence.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnameNull()
            Me(Me.tablesqlite_sequence.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsseqNull() As Boolean
            Return Me.IsNull(Me.tablesqlite_sequence.seqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetseqNull()
            Me(Me.tablesqlite_sequence.seqColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class t1Row
        Inherits Global.System.Data.DataRow
        
        Private tablet1 As t1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablet1 = CType(Me.Table,t1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tablet1.idColumn),Long)
            End Get
            Set
                Me(Me.tablet1.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property desc() As String
            Get
                Try 
                    Return CType(Me(Me.tablet1.descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc' in table 't1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet1.descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescNull() As Boolean
            Return Me.IsNull(Me.tablet1.descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescNull()
            Me(Me.tablet1.descColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Aircraft_CargoRow
        Inherits Global.System.Data.DataRow
        
        Private tableAircraft_Cargo As Aircraft_CargoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAircraft_Cargo = CType(Me.Table,Aircraft_CargoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aircraft_Cargo_ID() As Long
            Get
                Return CType(Me(Me.tableAircraft_Cargo.Aircraft_Cargo_IDColumn),Long)
            End Get
            Set
                Me(Me.tableAircraft_Cargo.Aircraft_Cargo_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aircraft_Cargo_Aircraft() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAircraft_Cargo.Aircraft_Cargo_AircraftColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aircraft_Cargo_Aircraft' in table 'Aircraft_Cargo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAircraft_Cargo.Aircraft_Cargo_AircraftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aircraft_Cargo_Station() As String
            Get
                Try 
                    Return CType(Me(Me.tableAircraft_Cargo.Aircraft_Cargo_StationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aircraft_Cargo_Station' in table 'Aircraft_Cargo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAircraft_Cargo.Aircraft_Cargo_StationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aircraft_Cargo_Weight() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAircraft_Cargo.Aircraft_Cargo_WeightColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aircraft_Cargo_Weight' in table 'Aircraft_Cargo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAircraft_Cargo.Aircraft_Cargo_WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAircraft_Cargo_AircraftNull() As Boolean
            Return Me.IsNull(Me.tableAircraft_Cargo.Aircraft_Cargo_AircraftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAircraft_Cargo_AircraftNull()
            Me(Me.tableAircraft_Cargo.Aircraft_Cargo_AircraftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAircraft_Cargo_StationNull() As Boolean
            Return Me.IsNull(Me.tableAircraft_Cargo.Aircraft_Cargo_StationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAircraft_Cargo_StationNull()
            Me(Me.tableAircraft_Cargo.Aircraft_Cargo_StationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAircraft_Cargo_WeightNull() As Boolean
            Return Me.IsNull(Me.tableAircraft_Cargo.Aircraft_Cargo_WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAircraft_Cargo_WeightNull()
            Me(Me.tableAircraft_Cargo.Aircraft_Cargo_WeightColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Aircraft_FuelRow
        Inherits Global.System.Data.DataRow
        
        Private tableAircraft_Fuel As Aircraft_FuelDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAircraft_Fuel = CType(Me.Table,Aircraft_FuelDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aircraft_Fuel_Id() As Long
            Get
                Return CType(Me(Me.tableAircraft_Fuel.Aircraft_Fuel_IdColumn),Long)
            End Get
            Set
                Me(Me.tableAircraft_Fuel.Aircraft_Fuel_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aircraft_Fuel_Aircraft() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAircraft_Fuel.Aircraft_Fuel_AircraftColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aircraft_Fuel_Aircraft' in table 'Aircraft_Fuel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAircraft_Fuel.Aircraft_Fuel_AircraftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aircraft_Fuel_Station() As String
            Get
                Try 
                    Return CType(Me(Me.tableAircraft_Fuel.Aircraft_Fuel_StationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aircraft_Fuel_Station' in table 'Aircraft_Fuel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAircraft_Fuel.Aircraft_Fuel_StationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aircraft_Fuel_Amount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAircraft_Fuel.Aircraft_Fuel_AmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aircraft_Fuel_Amount' in table 'Aircraft_Fuel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAircraft_Fuel.Aircraft_Fuel_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAircraft_Fuel_AircraftNull() As Boolean
            Return Me.IsNull(Me.tableAircraft_Fuel.Aircraft_Fuel_AircraftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAircraft_Fuel_AircraftNull()
            Me(Me.tableAircraft_Fuel.Aircraft_Fuel_AircraftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAircraft_Fuel_StationNull() As Boolean
            Return Me.IsNull(Me.tableAircraft_Fuel.Aircraft_Fuel_StationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAircraft_Fuel_StationNull()
            Me(Me.tableAircraft_Fuel.Aircraft_Fuel_StationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAircraft_Fuel_AmountNull() As Boolean
            Return Me.IsNull(Me.tableAircraft_Fuel.Aircraft_Fuel_AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAircraft_Fuel_AmountNull()
            Me(Me.tableAircraft_Fuel.Aircraft_Fuel_AmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class navaidsRow
        Inherits Global.System.Data.DataRow
        
        Private tablenavaids As navaidsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablenavaids = CType(Me.Table,navaidsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tablenavaids.idColumn),Long)
            End Get
            Set
                Me(Me.tablenavaids.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ident() As String
            Get
                Return CType(Me(Me.tablenavaids.identColumn),String)
            End Get
            Set
                Me(Me.tablenavaids.identColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property latitude() As Double
            Get
                Return CType(Me(Me.tablenavaids.latitudeColumn),Double)
            End Get
            Set
                Me(Me.tablenavaids.latitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property longitude() As Double
            Get
                Return CType(Me(Me.tablenavaids.longitudeColumn),Double)
            End Get
            Set
                Me(Me.tablenavaids.longitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property elevation() As Double
            Get
                Try 
                    Return CType(Me(Me.tablenavaids.elevationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elevation' in table 'navaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenavaids.elevationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property frequency() As String
            Get
                Try 
                    Return CType(Me(Me.tablenavaids.frequencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'frequency' in table 'navaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenavaids.frequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property type() As String
            Get
                Return CType(Me(Me.tablenavaids.typeColumn),String)
            End Get
            Set
                Me(Me.tablenavaids.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property magvar() As Double
            Get
                Try 
                    Return CType(Me(Me.tablenavaids.magvarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'magvar' in table 'navaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenavaids.magvarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IselevationNull() As Boolean
            Return Me.IsNull(Me.tablenavaids.elevationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetelevationNull()
            Me(Me.tablenavaids.elevationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfrequencyNull() As Boolean
            Return Me.IsNull(Me.tablenavaids.frequencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfrequencyNull()
            Me(Me.tablenavaids.frequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmagvarNull() As Boolean
            Return Me.IsNull(Me.tablenavaids.magvarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmagvarNull()
            Me(Me.tablenavaids.magvarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class QuestRow
        Inherits Global.System.Data.DataRow
        
        Private tableQuest As QuestDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQuest = CType(Me.Table,QuestDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuestId() As Long
            Get
                Return CType(Me(Me.tableQuest.QuestIdColumn),Long)
            End Get
            Set
                Me(Me.tableQuest.QuestIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuestTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuest.QuestTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuestTitle' in table 'Quest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuest.QuestTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuestMinRank() As Long
            Get
                Try 
                    Return CType(Me(Me.tableQuest.QuestMinRankColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuestMinRank' in table 'Quest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuest.QuestMinRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuestStartICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuest.QuestStartICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuestStartICAO' in table 'Quest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuest.QuestStartICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuestEndICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuest.QuestEndICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuestEndICAO' in table 'Quest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuest.QuestEndICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuestDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuest.QuestDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuestDescription' in table 'Quest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuest.QuestDescriptionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
