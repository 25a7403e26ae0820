Partial Public Class playerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CargoTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableCargoType As CargoTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeId() As Long
            Get
                Return CType(Me(Me.tableCargoType.CargoTypeIdColumn),Long)
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeDesc' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeCategory() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeCategoryColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeCategory' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeCanBuy() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeCanBuyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeCanBuy' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeCanBuyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypePriority() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypePriorityColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypePriority' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypePriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeWeightPerUnit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeWeightPerUnitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeWeightPerUnit' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeWeightPerUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeFee() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeFeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeFee' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeVolatile() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeVolatileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeVolatile' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeVolatileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeFragile() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeFragileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeFragile' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeFragileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeIllegal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeIllegalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeIllegal' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeIllegalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeTimeCritical() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeTimeCriticalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeTimeCritical' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeTimeCriticalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeMinAmount() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeMinAmountColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeMinAmount' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeMinAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeMaxAmount() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeMaxAmountColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeMaxAmount' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeMaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeTimeModifier() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeTimeModifierColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeTimeModifier' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeTimeModifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeDamageModifier() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeDamageModifierColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeDamageModifier' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeDamageModifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeReputation() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeReputationColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeReputation' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeReputationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeSound() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeSoundColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeSound' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeSoundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeMonthMin() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeMonthMinColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeMonthMin' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeMonthMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeMonthMax() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeMonthMaxColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeMonthMax' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeMonthMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeLimitType' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeLimitLow() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeLimitLowColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeLimitLow' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeLimitHigh() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeLimitHighColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeLimitHigh' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeMinAirport() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeMinAirportColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeMinAirport' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeMinAirportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeVerboseDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeVerboseDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeVerboseDescription' in table 'CargoType' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeVerboseDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeTier() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeTierColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeTier' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeTierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeRecipe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeRecipeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeRecipe' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeRecipeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeRecipeKnown() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeRecipeKnownColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeRecipeKnown' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeRecipeKnownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeImage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeImage' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeRecipeTimeMins() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeRecipeTimeMinsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeRecipeTimeMins' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeRecipeTimeMinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CargoTypeNominalCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCargoType.CargoTypeNominalCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CargoTypeNominalCost' in table 'CargoType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCargoType.CargoTypeNominalCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCargoTypeDescNull() As Boolean
            Return Me.IsNull(Me.tableCargoType.CargoTypeDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCargoTypeDescNull()
            Me(Me.tableCargoType.CargoTypeDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCargoTypeCategoryNull() As Boolean
            Return Me.IsNull(Me.tableCargoType.CargoTypeCategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCargoTypeCategoryNull()
            Me(Me.tableCargoType.CargoTypeCategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCargoTypeCanBuyNull() As Boolean
            Return Me.IsNull(Me.tableCargoType.CargoTypeCanBuyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCargoTypeCanBuyNull()
            Me(Me.tableCargoType.CargoTypeCanBuyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCargoTypePriorityNull() As Boolean
            Return Me.IsNull(Me.tableCargoType.CargoTypePriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCargoTypePriorityNull()
            Me(Me.tableCargoType.CargoTypePriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCargoTypeWeightPerUnitNull() As Boolean
            Return Me.IsNull(Me.tableCargoType.CargoTypeWeightPerUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCargoTypeWeightPerUnitNull()
            Me(Me.tableCargoType.CargoTypeWeightPerUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCargoTypeFeeNull() As Boolean
            Return Me.IsNull(Me.tableCargoType.CargoTypeFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCargoTypeFeeNull()
            Me(Me.tableCargoType.CargoTypeFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCargoTypeVolatileNull() As Boolean
            Return Me.IsNull(Me.tableCargoType.CargoTypeVolatileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCargoTypeVolatileNull()
            Me(Me.tableCargoType.CargoTypeVolatileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCargoTypeFragileNull() As Boolean
            Return Me.IsNull(Me.tableCargoType.CargoTypeFragileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCargoTypeFragileNull()
            Me(Me.tableCargoType.CargoTypeFragileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCargoTypeIllegalNull() As Boolean
            Return Me.IsNull(Me.tableCargoType.CargoTypeIllegalColumn)
        End Function
        
    End Class
    
End Class
