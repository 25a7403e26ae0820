Option Strict Off
Option Explicit On

Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CrewTRRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewTRAircraftType() As String
            Get
                Try 
                    Return CType(Me(Me.tableCrewTR.CrewTRAircraftTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewTRAircraftType' in table 'CrewTR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewTR.CrewTRAircraftTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewTRHoursOnType() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCrewTR.CrewTRHoursOnTypeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewTRHoursOnType' in table 'CrewTR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewTR.CrewTRHoursOnTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewTRMTOW() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCrewTR.CrewTRMTOWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewTRMTOW' in table 'CrewTR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrewTR.CrewTRMTOWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCrewTRCrewIdNull() As Boolean
            Return Me.IsNull(Me.tableCrewTR.CrewTRCrewIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCrewTRCrewIdNull()
            Me(Me.tableCrewTR.CrewTRCrewIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCrewTRAircraftTypeNull() As Boolean
            Return Me.IsNull(Me.tableCrewTR.CrewTRAircraftTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCrewTRAircraftTypeNull()
            Me(Me.tableCrewTR.CrewTRAircraftTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCrewTRHoursOnTypeNull() As Boolean
            Return Me.IsNull(Me.tableCrewTR.CrewTRHoursOnTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCrewTRHoursOnTypeNull()
            Me(Me.tableCrewTR.CrewTRHoursOnTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCrewTRMTOWNull() As Boolean
            Return Me.IsNull(Me.tableCrewTR.CrewTRMTOWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCrewTRMTOWNull()
            Me(Me.tableCrewTR.CrewTRMTOWColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DealerRow
        Inherits Global.System.Data.DataRow
        
        Private tableDealer As DealerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDealer = CType(Me.Table,DealerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DealerId() As Long
            Get
                Return CType(Me(Me.tableDealer.DealerIdColumn),Long)
            End Get
            Set
                Me(Me.tableDealer.DealerIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DealerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer.DealerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DealerName' in table 'Dealer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer.DealerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DealerLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer.DealerLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DealerLocation' in table 'Dealer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer.DealerLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DealerLoyaltyBonus() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDealer.DealerLoyaltyBonusColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DealerLoyaltyBonus' in table 'Dealer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer.DealerLoyaltyBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DealerMTOWLow() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDealer.DealerMTOWLowColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DealerMTOWLow' in table 'Dealer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer.DealerMTOWLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DealerMTOWHigh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDealer.DealerMTOWHighColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DealerMTOWHigh' in table 'Dealer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer.DealerMTOWHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDealerNameNull() As Boolean
            Return Me.IsNull(Me.tableDealer.DealerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDealerNameNull()
            Me(Me.tableDealer.DealerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDealerLocationNull() As Boolean
            Return Me.IsNull(Me.tableDealer.DealerLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDealerLocationNull()
            Me(Me.tableDealer.DealerLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDealerLoyaltyBonusNull() As Boolean
            Return Me.IsNull(Me.tableDealer.DealerLoyaltyBonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDealerLoyaltyBonusNull()
            Me(Me.tableDealer.DealerLoyaltyBonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDealerMTOWLowNull() As Boolean
            Return Me.IsNull(Me.tableDealer.DealerMTOWLowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDealerMTOWLowNull()
            Me(Me.tableDealer.DealerMTOWLowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDealerMTOWHighNull() As Boolean
            Return Me.IsNull(Me.tableDealer.DealerMTOWHighColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDealerMTOWHighNull()
            Me(Me.tableDealer.DealerMTOWHighColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FactoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableFactory As FactoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFactory = CType(Me.Table,FactoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryId() As Long
            Get
                Return CType(Me(Me.tableFactory.FactoryIdColumn),Long)
            End Get
            Set
                Me(Me.tableFactory.FactoryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryICAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryICAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryICAO' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryICAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryName' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryDefault() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryDefaultColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryDefault' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryDefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryInactive() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryInactiveColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryInactive' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryInactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryProd1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryProd1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryProd1' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryProd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryProd2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryProd2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryProd2' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryProd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryProd3() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryProd3Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryProd3' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryProd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryProd1Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryProd1DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryProd1Desc' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryProd1DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryProd2Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryProd2DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryProd2Desc' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryProd2DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryProd3Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryProd3DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryProd3Desc' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryProd3DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryRequires() As String
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryRequiresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryRequires' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryRequiresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryProd1Priority() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryProd1PriorityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryProd1Priority' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryProd1PriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryProd2Priority() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryProd2PriorityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryProd2Priority' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryProd2PriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryProd3Priority() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryProd3PriorityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryProd3Priority' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryProd3PriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryLastProcess() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryLastProcessColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryLastProcess' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryLastProcessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryStatus' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryOpeningCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryOpeningCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryOpeningCost' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryOpeningCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactoryOpeningDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFactory.FactoryOpeningDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactoryOpeningDate' in table 'Factory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFactory.FactoryOpeningDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryICAONull() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryICAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryICAONull()
            Me(Me.tableFactory.FactoryICAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryNameNull() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactoryNameNull()
            Me(Me.tableFactory.FactoryNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactoryDefaultNull() As Boolean
            Return Me.IsNull(Me.tableFactory.FactoryDefaultColumn)
        End Function
        
    End Class
    
End Class
