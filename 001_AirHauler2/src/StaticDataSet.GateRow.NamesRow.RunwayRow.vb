' Typed row classes give column-by-column access to three tables of StaticDataSet: gates, names
' and runways. Each row keeps a reference to its owning typed table and reads or writes a cell by
' passing that table's DataColumn object to the DataRow indexer. Property getters cast the stored
' Object to a CLR type and turn the InvalidCastException a DBNull cell raises into a
' StrongTypingException that names the column and table. Paired Is…Null and Set…Null methods let
' callers test a cell before reading it, or clear it to DBNull. A caller holding a row that may
' have empty cells should test with Is…Null first, because a typed read of an empty cell throws.
Option Strict Off
Option Explicit On

Partial Public Class StaticDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GateRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every Is and Set method below takes its DataColumn object from this typed table.
        ''' </summary>
        Private tableGate As GateDataTable
        
        ''' <summary>
        ''' DataRow.IsNull checks the current value of the GateLat cell, so a row with DBNull there
        ''' returns True. Call it before reading the cell as a number, because a typed cast of
        ''' DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGateLatNull() As Boolean
            Return Me.IsNull(Me.tableGate.GateLatColumn)
        End Function
        
        ''' <summary>
        ''' The write goes through the DataRow indexer, so it counts as an edit: an Unchanged row
        ''' becomes Modified, column change events fire, and a column whose AllowDBNull is False
        ''' rejects the DBNull with NoNullAllowedException instead of clearing it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGateLatNull()
            Me(Me.tableGate.GateLatColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' GateLon is tested separately from GateLat, so a row can hold one coordinate and not the
        ''' other. Code that needs a full position should check both methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGateLonNull() As Boolean
            Return Me.IsNull(Me.tableGate.GateLonColumn)
        End Function
        
        ''' <summary>
        ''' Only the GateLon cell is cleared. GateLat and the raw coordinate cells keep their
        ''' values, so a caller that wants a gate with no position must call each Set…Null method it
        ''' needs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGateLonNull()
            Me(Me.tableGate.GateLonColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like the coordinate checks, this reads the current version of the cell. A heading
        ''' cleared inside an open BeginEdit block already reports True here, before EndEdit
        ''' commits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGateHeadingNull() As Boolean
            Return Me.IsNull(Me.tableGate.GateHeadingColumn)
        End Function
        
        ''' <summary>
        ''' The cleared heading can be restored with RejectChanges until AcceptChanges runs, because
        ''' the write is tracked like any other edit made through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGateHeadingNull()
            Me(Me.tableGate.GateHeadingColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' GateRawLat has its own column object, apart from GateLat, so the two cells are stored
        ''' and tested independently. A True result here says nothing about GateLat.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGateRawLatNull() As Boolean
            Return Me.IsNull(Me.tableGate.GateRawLatColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the raw latitude leaves GateLat untouched. Nothing in this row keeps the raw
        ''' and non-raw cells consistent with each other, so any pairing has to be kept by the
        ''' callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGateRawLatNull()
            Me(Me.tableGate.GateRawLatColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This tests only the raw longitude cell. A row can report False here while IsGateLonNull
        ''' reports True, or the reverse.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGateRawLonNull() As Boolean
            Return Me.IsNull(Me.tableGate.GateRawLonColumn)
        End Function
        
        ''' <summary>
        ''' Only the raw longitude cell becomes DBNull, and the change is recorded for RejectChanges
        ''' like the other Set…Null calls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGateRawLonNull()
            Me(Me.tableGate.GateRawLonColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A row with DBNull in GateIsManual returns True here. The cell then has no value at all,
        ''' which is not the same as holding a False flag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGateIsManualNull() As Boolean
            Return Me.IsNull(Me.tableGate.GateIsManualColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the flag stores DBNull, so afterwards IsGateIsManualNull returns True. It does
        ''' not set the flag to False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGateIsManualNull()
            Me(Me.tableGate.GateIsManualColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class NamesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor sets this once to the row's own table, already cast to NamesDataTable.
        ''' Every getter, setter and Is/Set pair in this class uses it to find its column object,
        ''' and nothing here reassigns it.
        ''' </summary>
        Private tableNames As NamesDataTable
        
        ''' <summary>
        ''' Rows are built from a DataRowBuilder, which the DataTable machinery supplies when it
        ''' creates a row for its table. Outside code gets a NamesRow from its table and cannot call
        ''' this Friend constructor from another assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, because it attaches the row to its table. Until
            ' it does, Me.Table has no value for the next line to cast.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder belongs to a table that is not a
            ' NamesDataTable. This ties each NamesRow to a Names table for its whole life.
            Me.tableNames = CType(Me.Table,NamesDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter returns the cell as a String. A DBNull cell does not come back as Nothing: it
        ''' surfaces as a StrongTypingException, so use IsFirstNull to detect an empty name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property First As String
            Get
                ' VB's CType from Object to String throws InvalidCastException when the value is
                ' DBNull. The Try block catches that exception at this single point.
                Try 
                    Return CType(Me(Me.tableNames.FirstColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original cast exception is kept as InnerException. For example, reading
                    ' First on a row whose First cell is DBNull throws this exception with the
                    ' message naming column First in table Names.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'First' in table 'Names' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter hands the value to the DataRow indexer, which stores it in the
                ' FirstColumn cell of the current row and records the edit.
                Me(Me.tableNames.FirstColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Surname is read the same way as First: a DBNull cell makes the getter throw rather than
        ''' return Nothing, so callers guard it with IsSurnameNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Surname As String
            Get
                Try 
                    ' The cast reads only the Surname cell. A DBNull in First does not affect it,
                    ' so one name part can be read while the other is empty.
                    Return CType(Me(Me.tableNames.SurnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Surname' in table 'Names' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any value assigned here goes into the Surname cell through the indexer, where
                ' the column's own type and null rules apply.
                Me(Me.tableNames.SurnameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gender is exposed as Long. With Option Strict Off, CType uses VB's runtime conversion,
        ''' so a stored Integer 1 comes back as 1L.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gender As Long
            Get
                Try 
                    ' CType to Long fails with InvalidCastException on DBNull, and the catch below
                    ' rewraps it. A value outside the Long range raises OverflowException instead,
                    ' which this catch does not handle, so it reaches the caller unchanged.
                    Return CType(Me(Me.tableNames.GenderColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'Names' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Long value is boxed and passed to the indexer. The column decides how it is
                ' stored.
                Me(Me.tableNames.GenderColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the guard to call before First. If it returns True, reading First throws
        ''' StrongTypingException. If it returns False, the getter's cast proceeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFirstNull() As Boolean
            Return Me.IsNull(Me.tableNames.FirstColumn)
        End Function
        
        ''' <summary>
        ''' After this call IsFirstNull returns True and the First getter throws until a new value
        ''' is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFirstNull()
            Me(Me.tableNames.FirstColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This guards the Surname getter in the same way IsFirstNull guards First. It checks only
        ''' the Surname cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSurnameNull() As Boolean
            Return Me.IsNull(Me.tableNames.SurnameColumn)
        End Function
        
        ''' <summary>
        ''' The edit is tracked, so RejectChanges can bring back the previous surname before
        ''' AcceptChanges is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSurnameNull()
            Me(Me.tableNames.SurnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Gender getter returns a Long with no empty value of its own, so this method is the
        ''' only way, through this class, to tell an empty cell from a stored number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableNames.GenderColumn)
        End Function
        
        ''' <summary>
        ''' Storing DBNull makes IsGenderNull return True. It does not write a zero or any other
        ''' default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGenderNull()
            Me(Me.tableNames.GenderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RunwayRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor caches the owning table here as a RunwayDataTable. Each property and
        ''' Is/Set method below takes its column object from it.
        ''' </summary>
        Private tableRunway As RunwayDataTable
        
        ''' <summary>
        ''' Like the NamesRow constructor, this receives its DataRowBuilder from the DataTable
        ''' machinery that creates rows for the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table, so it must run before Me.Table is
            ' read on the next line.
            MyBase.New(rb)
            ' The cast fails with InvalidCastException for a builder from any table other than a
            ' RunwayDataTable.
            Me.tableRunway = CType(Me.Table,RunwayDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no Try block. A DBNull or unconvertible cell raises the plain
        ''' InvalidCastException rather than a StrongTypingException, so callers that catch only
        ''' StrongTypingException will not catch a failure here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayId As Long
            Get
                ' The stored value is converted to Long by VB's CType rules, so a boxed Integer id
                ' widens without loss.
                Return CType(Me(Me.tableRunway.RunwayIdColumn),Long)
            End Get
            Set
                ' Writing the id goes through the indexer like the other setters, so any
                ' constraint the table places on this column is checked on assignment.
                Me(Me.tableRunway.RunwayIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The airport id is read as Integer. A DBNull cell raises StrongTypingException, so test
        ''' with IsRunwayAirportIdNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayAirportId As Integer
            Get
                Try 
                    ' CType to Integer is a narrowing conversion for Long or Double values. A
                    ' stored Double such as 2.5 rounds to even, giving 2, and a value beyond the
                    ' Integer range raises OverflowException, which this catch does not handle.
                    Return CType(Me(Me.tableRunway.RunwayAirportIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayAirportId' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayAirportIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RunwayNumber is read as a String. It throws on DBNull rather than returning Nothing, so
        ''' test it with IsRunwayNumberNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayNumber As String
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayNumber' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RunwayRecip is a separate string cell from RunwayNumber. The two are neither derived
        ''' from nor checked against each other here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayRecip As String
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayRecipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayRecip' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayRecipColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RunwayDesignator has its own Is/Set pair further down, and a DBNull cell throws
        ''' StrongTypingException naming it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayDesignator As String
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayDesignatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayDesignator' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayDesignatorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Length, width and heading come back as Double. A stored Integer or Single widens
        ''' exactly, and a DBNull cell throws rather than yielding 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayLength As Double
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayLengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayLength' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayLengthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The width cell is independent of the length cell. One can be DBNull while the other
        ''' holds a value, so each has its own null check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayWidth As Double
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayWidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayWidth' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayWidthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The heading is returned as stored, converted to Double. The getter does not limit or
        ''' wrap its value to any range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayHeading As Double
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayHeadingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayHeading' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayHeadingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RunwayRawLat is a string column, separate from the Double RunwayLat further down.
        ''' Neither property converts or refreshes the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayRawLat As String
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayRawLatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayRawLat' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayRawLatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RunwayRawLon, like RunwayRawLat, returns the stored text unchanged. A DBNull cell throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayRawLon As String
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayRawLonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayRawLon' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayRawLonColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RunwayLat reads the Double latitude cell. It is not parsed from RunwayRawLat at read
        ''' time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayLat As Double
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayLatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayLat' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayLatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RunwayLon reads the Double longitude cell. A DBNull cell surfaces as
        ''' StrongTypingException naming RunwayLon.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayLon As Double
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayLonColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayLon' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayLonColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RunwaySurface is returned as the stored string. This class does not validate or map it
        ''' to anything.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwaySurface As String
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwaySurfaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwaySurface' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwaySurfaceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RunwayLights is read as Integer, so a non-integral stored value would be rounded by
        ''' CType as described for RunwayAirportId.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayLights As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayLightsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayLights' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayLightsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RunwayVASI follows the same Integer read as RunwayLights. DBNull is the only failure
        ''' this getter turns into StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayVASI As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayVASIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayVASI' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayVASIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RunwayILS is another Integer cell. Overflow or rounding during the CType cast is not
        ''' caught here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayILS As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayILSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayILS' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayILSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The ILS frequency is kept as a string, so its text is returned exactly as stored, with
        ''' no numeric parsing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayILSFreq As String
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayILSFreqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayILSFreq' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayILSFreqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The reciprocal frequency is a separate string cell. Setting RunwayILSFreq does not
        ''' change it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayRecipILSFreq As String
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayRecipILSFreqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayRecipILSFreq' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayRecipILSFreqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RunwayAlt is an Integer read. A cell holding a Long above Integer.MaxValue makes CType
        ''' raise OverflowException, which escapes this getter unwrapped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayAlt As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayAltColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayAlt' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayAltColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RunwayAirportICAO is a string cell held apart from RunwayAirportId. This row does not
        ''' keep the two consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunwayAirportICAO As String
            Get
                Try 
                    Return CType(Me(Me.tableRunway.RunwayAirportICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunwayAirportICAO' in table 'Runway' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRunway.RunwayAirportICAOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Call this before reading RunwayAirportId. A True result means the getter would throw
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRunwayAirportIdNull() As Boolean
            Return Me.IsNull(Me.tableRunway.RunwayAirportIdColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the airport id is a tracked edit. A column that disallows DBNull makes the
        ''' indexer throw NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRunwayAirportIdNull()
            Me(Me.tableRunway.RunwayAirportIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This checks the RunwayNumber cell alone. RunwayRecip is tested by its own method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRunwayNumberNull() As Boolean
            Return Me.IsNull(Me.tableRunway.RunwayNumberColumn)
        End Function
        
        ''' <summary>
        ''' After this call, reading RunwayNumber throws until a value is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRunwayNumberNull()
            Me(Me.tableRunway.RunwayNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when the reciprocal cell holds DBNull, whatever RunwayNumber holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRunwayRecipNull() As Boolean
            Return Me.IsNull(Me.tableRunway.RunwayRecipColumn)
        End Function
        
        ''' <summary>
        ''' Only the RunwayRecip cell is cleared. RunwayNumber keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRunwayRecipNull()
            Me(Me.tableRunway.RunwayRecipColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This guards the RunwayDesignator getter, which throws StrongTypingException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRunwayDesignatorNull() As Boolean
            Return Me.IsNull(Me.tableRunway.RunwayDesignatorColumn)
        End Function
        
        ''' <summary>
        ''' The designator becomes DBNull through the indexer, and the edit is recorded like the
        ''' other Set…Null calls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRunwayDesignatorNull()
            Me(Me.tableRunway.RunwayDesignatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The RunwayLength getter returns a Double with no empty value of its own, so this is how
        ''' a caller tells an empty length from a stored 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRunwayLengthNull() As Boolean
            Return Me.IsNull(Me.tableRunway.RunwayLengthColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, not 0. Afterwards IsRunwayLengthNull reports True and the length getter
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRunwayLengthNull()
            Me(Me.tableRunway.RunwayLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This checks the width cell only. Length is tested separately by IsRunwayLengthNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRunwayWidthNull() As Boolean
            Return Me.IsNull(Me.tableRunway.RunwayWidthColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the width leaves length and heading untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRunwayWidthNull()
            Me(Me.tableRunway.RunwayWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use this before RunwayHeading. A True result means the Double getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRunwayHeadingNull() As Boolean
            Return Me.IsNull(Me.tableRunway.RunwayHeadingColumn)
        End Function
        
        ''' <summary>
        ''' After this call the heading cell holds DBNull until a new Double is assigned through
        ''' RunwayHeading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRunwayHeadingNull()
            Me(Me.tableRunway.RunwayHeadingColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This tests only the raw latitude string. The Double RunwayLat cell is not consulted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRunwayRawLatNull() As Boolean
            Return Me.IsNull(Me.tableRunway.RunwayRawLatColumn)
        End Function
        
        ''' <summary>
        ''' RunwayLat keeps its value when the raw latitude is cleared, so the two can differ
        ''' afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRunwayRawLatNull()
            Me(Me.tableRunway.RunwayRawLatColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when the raw longitude string is DBNull, independently of RunwayLon.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRunwayRawLonNull() As Boolean
            Return Me.IsNull(Me.tableRunway.RunwayRawLonColumn)
        End Function
        
        ''' <summary>
        ''' Only the raw longitude cell is cleared, and like every other Set…Null write, the change
        ''' can be undone with RejectChanges before AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRunwayRawLonNull()
            Me(Me.tableRunway.RunwayRawLonColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
