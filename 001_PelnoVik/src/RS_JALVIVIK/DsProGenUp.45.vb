' Gives typed, per-column access to the rows of three result tables held in the DsProGenUp
' DataSet, keeping every value in the underlying DataRow cells and reading it back through a
' Visual Basic cast. Each row class holds a reference to its owning typed table, set once in its
' constructor, and uses that table's column objects as keys for every read, write and null test.
' The Is...Null functions report whether a cell holds DBNull, and the Set...Null subs store
' Convert.DBNull. Callers test a nullable column before reading it, because the typed getters
' cannot return DBNull and throw instead. The constructors are Friend and take a DataRowBuilder,
' so rows are created by their table rather than by callers.
Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_BoValuationCheckRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Lets callers test qCycle before reading it. DataRow.IsNull returns True when the cell
        ''' holds DBNull, which is the state SetqCycleNull writes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCycleNull() As Boolean
            ' The test is keyed by the column object from the typed table field rather than by a
            ' column name, so renaming the column leaves this lookup intact.
            Return Me.IsNull(Me.tablesp_BoValuationCheck.qCycleColumn)
        End Function
        
        ''' <summary>
        ''' Clears qCycle by storing Convert.DBNull, the value DataRow uses for an empty cell, after
        ''' which IsqCycleNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCycleNull()
            ' Like any cell write, this raises the table's ColumnChanging and ColumnChanged
            ' events. Outside BeginEdit it also moves an Unchanged row to Modified.
            Me(Me.tablesp_BoValuationCheck.qCycleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_CorpEvtCheck2SecurityExerciseRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table, cached so each property can reach its column objects without casting
        ''' Me.Table on every access. It is assigned once in the constructor and not reassigned in
        ''' this class.
        ''' </summary>
        Private tablesp_CorpEvtCheck2SecurityExercise As sp_CorpEvtCheck2SecurityExerciseDataTable
        
        ''' <summary>
        ''' The Friend constructor needs a DataRowBuilder, which only the DataTable's own
        ''' row-creation path supplies. Instances therefore come from the table, for example through
        ''' DataTable.NewRow, and are never built directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table first, so Me.Table is already set
            ' when the next line reads it.
            MyBase.New(rb)
            ' This narrowing cast throws InvalidCastException if the builder belongs to a table of
            ' any other type. A row of this class can therefore only live in an
            ' sp_CorpEvtCheck2SecurityExerciseDataTable.
            Me.tablesp_CorpEvtCheck2SecurityExercise = CType(Me.Table,sp_CorpEvtCheck2SecurityExerciseDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads and writes the sType cell as a String. The read uses the DataRow indexer's default
        ''' version, which during BeginEdit is the proposed value and otherwise the current one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sType() As String
            Get
                ' A DBNull cell makes the String cast fail with InvalidCastException. The catch
                ' rethrows that as StrongTypingException with the original as its inner exception,
                ' so callers check IssTypeNull first when sType may be empty.
                Try 
                    Return CType(Me(Me.tablesp_CorpEvtCheck2SecurityExercise.sTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sType' in table 'sp_CorpEvtCheck2SecurityExercise' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' The value goes straight into the cell. To empty the column, call SetsTypeNull,
                ' which stores Convert.DBNull.
                Me(Me.tablesp_CorpEvtCheck2SecurityExercise.sTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same read and write pattern as sType, keyed by the sMsg column of the cached
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sMsg() As String
            Get
                ' Only InvalidCastException is caught, so a DBNull read surfaces as
                ' StrongTypingException naming sMsg. Other failures escape unchanged, such as
                ' DeletedRowInaccessibleException when the row has been deleted.
                Try 
                    Return CType(Me(Me.tablesp_CorpEvtCheck2SecurityExercise.sMsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMsg' in table 'sp_CorpEvtCheck2SecurityExercise' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' A write raises the table's column-change events. Outside BeginEdit it marks an
                ' Unchanged row as Modified, so the next update treats it as changed.
                Me(Me.tablesp_CorpEvtCheck2SecurityExercise.sMsgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True exactly when sType holds DBNull. Testing it first is the only way to read
        ''' sType without risking StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssTypeNull() As Boolean
            Return Me.IsNull(Me.tablesp_CorpEvtCheck2SecurityExercise.sTypeColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IssTypeNull returns True and the sType getter throws until a string is
        ''' assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsTypeNull()
            Me(Me.tablesp_CorpEvtCheck2SecurityExercise.sTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True exactly when sMsg holds DBNull, the state in which the sMsg getter throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssMsgNull() As Boolean
            Return Me.IsNull(Me.tablesp_CorpEvtCheck2SecurityExercise.sMsgColumn)
        End Function
        
        ''' <summary>
        ''' Empties sMsg by writing Convert.DBNull. Reading sMsg then throws until a new value is
        ''' stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsMsgNull()
            Me(Me.tablesp_CorpEvtCheck2SecurityExercise.sMsgColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spRptPriceStandeeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Uses the same construction path as the other row class: only the table's row builder can
        ''' reach this Friend constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as spRptPriceStandeeDataTable. Every property below reads
            ' its column object through this field, so the assignment must follow the base
            ' constructor, which is what sets Me.Table.
            Me.tablespRptPriceStandee = CType(Me.Table,spRptPriceStandeeDataTable)
        End Sub
        
        ''' <summary>
        ''' qFundCode is the only property of this class whose getter wraps the cast, so it alone
        ''' reports an empty cell as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' On a DBNull cell, the String cast throws InvalidCastException, which is rethrown
                ' as StrongTypingException naming qFundCode and keeping the original as its inner
                ' exception.
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment stores the value as given; any conversion to the column's data
                ' type is done by the DataColumn, not by this property.
                Me(Me.tablespRptPriceStandee.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike qFundCode, this getter has no catch. A DBNull cell therefore raises
        ''' InvalidCastException directly from the cast rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundPrefix() As String
            Get
                ' CType on an Object goes through the Visual Basic runtime conversion. A boxed
                ' string comes back as is, and DBNull fails with InvalidCastException.
                Return CType(Me(Me.tablespRptPriceStandee.FundPrefixColumn),String)
            End Get
            Set
                ' A write raises ColumnChanging and ColumnChanged. Outside BeginEdit it moves an
                ' Unchanged row to Modified.
                Me(Me.tablespRptPriceStandee.FundPrefixColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter follows the uncaught pattern of FundPrefix, so an empty FundPrefixMap cell
        ''' surfaces as InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundPrefixMap() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.FundPrefixMapColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FundPrefixMapColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the FundName cell cast to String. There is no catch, so a DBNull value
        ''' propagates as InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FundNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FundDesc is read with a direct cast. A caller unsure whether the cell is filled can test
        ''' it with the base DataRow.IsNull and the table's column before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundDesc() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.FundDescColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FundDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Short getters use Visual Basic's runtime conversion, which narrows other boxed
        ''' numbers. For example, a boxed Integer 12 returns 12, but 40000 throws OverflowException
        ''' because it lies outside -32768 to 32767.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BNDSource() As Short
            Get
                ' A DBNull cell makes this conversion throw InvalidCastException, since no catch
                ' wraps it.
                Return CType(Me(Me.tablespRptPriceStandee.BNDSourceColumn),Short)
            End Get
            Set
                ' The Short value is boxed as Int16 before the cell stores it, and the DataColumn
                ' then applies its own type to it.
                Me(Me.tablespRptPriceStandee.BNDSourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter uses the same Short conversion as BNDSource, with the same overflow and
        ''' DBNull behaviour.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQTSource() As Short
            Get
                Return CType(Me(Me.tablespRptPriceStandee.EQTSourceColumn),Short)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.EQTSourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FXSource follows the same Short pattern as the two properties above; its result always
        ''' falls within the Int16 range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXSource() As Short
            Get
                Return CType(Me(Me.tablespRptPriceStandee.FXSourceColumn),Short)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FXSourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The FundCurrency read is a plain String cast without null handling, so empty cells
        ''' throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.FundCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FundCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PaymentEntityLoc follows the uncaught String pattern, so a DBNull cell raises
        ''' InvalidCastException at the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentEntityLoc() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.PaymentEntityLocColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.PaymentEntityLocColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PaymentEntityFor is read and written like PaymentEntityLoc, keyed by its own column
        ''' object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentEntityFor() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.PaymentEntityForColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.PaymentEntityForColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ForeignLiquidityCurr is a String property; writes go to the cell unchanged and raise the
        ''' table's column-change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignLiquidityCurr() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.ForeignLiquidityCurrColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.ForeignLiquidityCurrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The qManagerCode getter has no DBNull handling, unlike qFundCode, so it throws
        ''' InvalidCastException on an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qManagerCode() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.qManagerCodeColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.qManagerCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCPCode reads its cell with the runtime String conversion and throws
        ''' InvalidCastException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ADI is a String property following the direct-cast pattern used throughout this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADI() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.ADIColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.ADIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ADINo is stored and read as String, so it keeps any leading zeros in whatever text the
        ''' cell holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADINo() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.ADINoColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.ADINoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EqtMonitorFlag goes through the Short conversion. A boxed Boolean True would come back
        ''' as -1, following Visual Basic conversion rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqtMonitorFlag() As Short
            Get
                Return CType(Me(Me.tablespRptPriceStandee.EqtMonitorFlagColumn),Short)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.EqtMonitorFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BndMonitorFlag uses the same Short conversion as EqtMonitorFlag, keyed by its own
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndMonitorFlag() As Short
            Get
                Return CType(Me(Me.tablespRptPriceStandee.BndMonitorFlagColumn),Short)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.BndMonitorFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Double getter unboxes a stored Double unchanged and widens other boxed numbers. A
        ''' DBNull cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundPaidUpCapital() As Double
            Get
                Return CType(Me(Me.tablespRptPriceStandee.FundPaidUpCapitalColumn),Double)
            End Get
            Set
                ' The Double is boxed and handed to the cell. A row inside BeginEdit keeps it as
                ' the proposed value until EndEdit.
                Me(Me.tablespRptPriceStandee.FundPaidUpCapitalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MgsFlag follows the Short pattern, so out-of-range boxed numbers raise
        ''' OverflowException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MgsFlag() As Short
            Get
                Return CType(Me(Me.tablespRptPriceStandee.MgsFlagColumn),Short)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.MgsFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCDSAcc is a String read without a catch, so an empty cell throws at the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCDSAcc() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.qCDSAccColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.qCDSAccColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Date getter uses the runtime conversion to Date, so a boxed DateTime comes back
        ''' unchanged and DBNull throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinanceYrStart() As Date
            Get
                Return CType(Me(Me.tablespRptPriceStandee.FinanceYrStartColumn),Date)
            End Get
            Set
                ' The Date is stored with its time part included, so callers wanting a pure day
                ' value set the time to midnight before assigning.
                Me(Me.tablespRptPriceStandee.FinanceYrStartColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FinanceYrEnd is read and written exactly like FinanceYrStart; nothing here checks that
        ''' the end date falls after the start date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinanceYrEnd() As Date
            Get
                Return CType(Me(Me.tablespRptPriceStandee.FinanceYrEndColumn),Date)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FinanceYrEndColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NomFinanceYrEnd is a separate Date cell from FinanceYrEnd, and no code here links the
        ''' two values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomFinanceYrEnd() As Date
            Get
                Return CType(Me(Me.tablespRptPriceStandee.NomFinanceYrEndColumn),Date)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.NomFinanceYrEndColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PlaceFlag uses the Short conversion and throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlaceFlag() As Short
            Get
                Return CType(Me(Me.tablespRptPriceStandee.PlaceFlagColumn),Short)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.PlaceFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCshCPGroup is read as String with no DBNull handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshCPGroup() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.qCshCPGroupColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.qCshCPGroupColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Integer getter rounds a boxed fractional number to the nearest even integer at a
        ''' tie. For example, 2.5 gives 2 and 3.5 gives 4, while DBNull throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxTenor() As Integer
            Get
                Return CType(Me(Me.tablespRptPriceStandee.MaxTenorColumn),Integer)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.MaxTenorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SMFIslamic follows the Short pattern, so a boxed value outside the Int16 range throws
        ''' OverflowException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMFIslamic() As Short
            Get
                Return CType(Me(Me.tablespRptPriceStandee.SMFIslamicColumn),Short)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.SMFIslamicColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LimitGrp is a Short read through the runtime conversion, keyed by its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitGrp() As Short
            Get
                Return CType(Me(Me.tablespRptPriceStandee.LimitGrpColumn),Short)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.LimitGrpColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PrintPageFlag follows the same Short read and write pattern as the other flags.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrintPageFlag() As Short
            Get
                Return CType(Me(Me.tablespRptPriceStandee.PrintPageFlagColumn),Short)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.PrintPageFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The leading underscore lets a name that begins with a digit be a legal identifier. The
        ''' getter unboxes a Double and throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _7DLimit() As Double
            Get
                Return CType(Me(Me.tablespRptPriceStandee._7DLimitColumn),Double)
            End Get
            Set
                Me(Me.tablespRptPriceStandee._7DLimitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' _31DLimit mirrors _7DLimit: it is a Double cell, read with a direct cast and written
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _31DLimit() As Double
            Get
                Return CType(Me(Me.tablespRptPriceStandee._31DLimitColumn),Double)
            End Get
            Set
                Me(Me.tablespRptPriceStandee._31DLimitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CreditLimit is typed Short rather than Double, unlike the limit properties above it, so
        ''' any fractional value is rounded by the conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditLimit() As Short
            Get
                Return CType(Me(Me.tablespRptPriceStandee.CreditLimitColumn),Short)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CreditLimitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundType is read through the Short conversion; no check here restricts it to particular
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundType() As Short
            Get
                Return CType(Me(Me.tablespRptPriceStandee.qFundTypeColumn),Short)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.qFundTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BndInLimit is a Double cell read without a catch; a DBNull value throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndInLimit() As Double
            Get
                Return CType(Me(Me.tablespRptPriceStandee.BndInLimitColumn),Double)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.BndInLimitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Inactive follows the Short pattern. Any value other than the cell's stored number is not
        ''' interpreted here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Return CType(Me(Me.tablespRptPriceStandee.InactiveColumn),Short)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.InactiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCompanyID is a String read directly from its cell, with no DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.qCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.qCompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FundSortIndex is converted to Integer. A boxed Long above 2147483647 would throw
        ''' OverflowException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundSortIndex() As Integer
            Get
                Return CType(Me(Me.tablespRptPriceStandee.FundSortIndexColumn),Integer)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FundSortIndexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SpecialValuation follows the Short pattern with the same overflow and DBNull behaviour.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpecialValuation() As Short
            Get
                Return CType(Me(Me.tablespRptPriceStandee.SpecialValuationColumn),Short)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.SpecialValuationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ManagementFee is typed String rather than numeric, so any arithmetic on it needs an
        ''' explicit parse by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManagementFee() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.ManagementFeeColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.ManagementFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TrusteeFee is also a String. Like ManagementFee, it is returned exactly as stored in the
        ''' cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFee() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.TrusteeFeeColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TrusteeFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ForeignFlag is read through the Short conversion and throws InvalidCastException on
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignFlag() As Short
            Get
                Return CType(Me(Me.tablespRptPriceStandee.ForeignFlagColumn),Short)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.ForeignFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UTFlag follows the same Short pattern as ForeignFlag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Return CType(Me(Me.tablespRptPriceStandee.UTFlagColumn),Short)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.UTFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FG1 is read with a direct String cast, with no DBNull handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FG1() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.FG1Column),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FG1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FG2 mirrors FG1, keyed by its own column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FG2() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.FG2Column),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FG2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ContactPerson is a String cell; a write raises the table's column-change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContactPerson() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.ContactPersonColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.ContactPersonColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address holds free text as a String. An empty cell throws at the cast rather than
        ''' returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.AddressColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.AddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCity uses the uncaught String pattern of this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCity() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.qCityColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.qCityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PostCode is kept as String, so codes with leading zeros keep their original text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PostCode() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.PostCodeColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.PostCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qState is read through a direct String cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qState() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.qStateColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.qStateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCountry is read the same way as qState, keyed by its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountry() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.qCountryColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.qCountryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Email is stored and read as String; nothing in this property checks the text's format.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.EmailColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.EmailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Website is also a plain String cell with no format check in this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Website() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.WebsiteColumn),String)
            End Get
            Set
                Me(Me.tablespRptPriceStandee.WebsiteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tel is kept as String, so separators and a leading plus sign in the stored text survive
        ''' the read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tel() As String
            Get
                Return CType(Me(Me.tablespRptPriceStandee.TelColumn),String)
            End Get
            Set
                ' This is the last column write of the class and, like the others, marks an
                ' Unchanged row as Modified outside BeginEdit.
                Me(Me.tablespRptPriceStandee.TelColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
