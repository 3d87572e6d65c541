' Gives strongly typed, column-by-column access to rows of three tables held in the DsProGenBo
' DataSet, so callers get Decimal, Double, Integer, Date and String values instead of raw Object
' cells. Each accessor finds its cell through a DataColumn exposed by the row's owning typed
' table, converts the cell with CType when reading, and writes through the DataRow indexer when
' setting. Where a getter is wrapped in Try, a DBNull cell becomes a StrongTypingException naming
' the column and table. A matching Is…Null/Set…Null pair lets callers test for DBNull or store it.
' Row constructors are Friend, take a DataRowBuilder and cache the owning table cast to its typed
' class, which the accessors then use. Callers should test the Is…Null helper before reading a
' nullable property, because no getter here returns a default value.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pPriceChangeCheckRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Decimal view of the ValGain_1 cell of a pPriceChangeCheck row. DebuggerNonUserCode
            ''' makes the debugger step over this accessor, so an exception raised inside it is
            ''' shown at the caller's line.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGain_1() As Decimal
                Get
                    ' A DBNull cell cannot be converted to Decimal, so CType throws
                    ' InvalidCastException. The Try turns that into an error that names the empty
                    ' column.
                    Try 
                        ' Me(column) returns the cell's current value as Object, and CType unboxes
                        ' it. Example: a cell holding 1250.75D returns 1250.75. A cell cleared by
                        ' SetValGain_1Null holds DBNull and goes to the Catch.
                        Return CType(Me(Me.tablepPriceChangeCheck.ValGain_1Column),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The original InvalidCastException is kept as the inner exception.
                        ' Callers avoid this path by calling IsValGain_1Null first, since the
                        ' getter has no fallback such as zero.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ValGain_1' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The indexer setter checks the value against the column's DataType and raises
                    ' the table's ColumnChanging and ColumnChanged events. The parameter is a
                    ' Decimal and cannot carry DBNull, so clearing the cell goes through
                    ' SetValGain_1Null instead.
                    Me(Me.tablepPriceChangeCheck.ValGain_1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MV_2 uses the same read, convert and wrap steps as ValGain_1. Reading an empty cell
            ''' raises StrongTypingException, not 0, so test IsMV_2Null first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MV_2() As Decimal
                Get
                    Try 
                        ' Example: a stored 98000D comes back unchanged, while DBNull fails the
                        ' CType and lands in the Catch below.
                        Return CType(Me(Me.tablepPriceChangeCheck.MV_2Column),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message and inner exception identify MV_2, so a failure inside a
                        ' loop over several columns can be traced to this cell.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MV_2' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing any Decimal replaces a previous DBNull, after which IsMV_2Null
                    ' returns False.
                    Me(Me.tablepPriceChangeCheck.MV_2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceFC_2 reads like the other Decimal columns. An empty cell is reported as an
            ''' error, not turned into a default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceFC_2() As Decimal
                Get
                    Try 
                        ' A boxed Decimal such as 12.3456D is returned as is; DBNull goes to the
                        ' Catch.
                        Return CType(Me(Me.tablepPriceChangeCheck.PriceFC_2Column),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PriceFC_2' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting a value here does not affect PriceFC_1; each numbered column keeps
                    ' its own null state.
                    Me(Me.tablepPriceChangeCheck.PriceFC_2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceSC_2 follows the same Decimal pattern. It is independent of PriceFC_2, so one
            ''' can be filled while the other holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceSC_2() As Decimal
                Get
                    Try 
                        ' CType fails only when the cell cannot become a Decimal, which for an
                        ' empty cell is DBNull.
                        Return CType(Me(Me.tablepPriceChangeCheck.PriceSC_2Column),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PriceSC_2' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value passes through the indexer's type check and change events before
                    ' it is stored.
                    Me(Me.tablepPriceChangeCheck.PriceSC_2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UFV_2 returns the cell as Decimal and reports DBNull through StrongTypingException.
            ''' Test it with IsUFV_2Null before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UFV_2() As Decimal
                Get
                    Try 
                        ' Example: a stored 10.5D returns 10.5.
                        Return CType(Me(Me.tablepPriceChangeCheck.UFV_2Column),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UFV_2' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepPriceChangeCheck.UFV_2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValGain_2 is a separate column from ValGain_1, so ValGain_1 can hold a number while
            ''' ValGain_2 is DBNull. Check each one with its own Is…Null helper.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGain_2() As Decimal
                Get
                    Try 
                        ' The unboxing and Catch behave exactly as in ValGain_1.
                        Return CType(Me(Me.tablepPriceChangeCheck.ValGain_2Column),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ValGain_2' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning here leaves ValGain_1 untouched.
                    Me(Me.tablepPriceChangeCheck.ValGain_2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ABFChange is a Double, unlike the Decimal value columns above. It is binary floating
            ''' point, so a value such as 0.1 is not held exactly, and comparisons with Decimal
            ''' results can differ in the last digits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ABFChange() As Double
                Get
                    Try 
                        ' Example: a stored 0.035 returns as the nearest Double. DBNull cannot
                        ' become a Double and goes to the Catch.
                        Return CType(Me(Me.tablepPriceChangeCheck.ABFChangeColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ABFChange' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Double is boxed into the cell and checked against the column's DataType
                    ' by the indexer.
                    Me(Me.tablepPriceChangeCheck.ABFChangeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceChangeFC is read as Double, with the same DBNull-to-StrongTypingException
            ''' translation as ABFChange.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceChangeFC() As Double
                Get
                    Try 
                        ' CType converts the boxed cell to Double. An empty cell goes to the
                        ' Catch.
                        Return CType(Me(Me.tablepPriceChangeCheck.PriceChangeFCColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PriceChangeFC' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepPriceChangeCheck.PriceChangeFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceChangeSC mirrors PriceChangeFC. Test it separately with IsPriceChangeSCNull,
            ''' because either column can be empty on its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceChangeSC() As Double
                Get
                    Try 
                        ' Example: a stored -2.5 returns -2.5.
                        Return CType(Me(Me.tablepPriceChangeCheck.PriceChangeSCColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PriceChangeSC' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepPriceChangeCheck.PriceChangeSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Alert is an Integer column. An empty cell is reported as DBNull, not read as 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Alert() As Integer
                Get
                    Try 
                        ' Example: a stored 1 returns 1, and DBNull fails the Integer conversion.
                        Return CType(Me(Me.tablepPriceChangeCheck.AlertColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Alert' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Zero is a real stored value, distinct from DBNull. After Alert = 0,
                    ' IsAlertNull returns False.
                    Me(Me.tablepPriceChangeCheck.AlertColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                ' DataRow.IsNull reports whether the qStockCode cell holds DBNull, which lets a
                ' caller branch before reading the value.
                Return Me.IsNull(Me.tablepPriceChangeCheck.qStockCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                ' Convert.DBNull is the DBNull.Value singleton. Writing it through the indexer
                ' fires the column events, and a column that does not allow nulls rejects it with
                ' an exception.
                Me(Me.tablepPriceChangeCheck.qStockCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetClassNull() As Boolean
                ' True when qAssetClass is empty, so callers can skip or substitute before any
                ' typed read.
                Return Me.IsNull(Me.tablepPriceChangeCheck.qAssetClassColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetClassNull()
                ' Marks qAssetClass as empty through the same indexer path as a normal write.
                Me(Me.tablepPriceChangeCheck.qAssetClassColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDescriptionNull() As Boolean
                ' Tests the Description cell for DBNull. An empty string is not DBNull, so it
                ' returns False.
                Return Me.IsNull(Me.tablepPriceChangeCheck.DescriptionColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDescriptionNull()
                ' Stores DBNull, not an empty string, so IsDescriptionNull returns True
                ' afterwards.
                Me(Me.tablepPriceChangeCheck.DescriptionColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsABFCorpEventNull() As Boolean
                ' Reports whether ABFCorpEvent holds DBNull.
                Return Me.IsNull(Me.tablepPriceChangeCheck.ABFCorpEventColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetABFCorpEventNull()
                ' Clears ABFCorpEvent to DBNull.
                Me(Me.tablepPriceChangeCheck.ABFCorpEventColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMV_1Null() As Boolean
                ' True when MV_1 is empty. Check it separately from MV_2, since each column has
                ' its own null state.
                Return Me.IsNull(Me.tablepPriceChangeCheck.MV_1Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMV_1Null()
                ' After this call, IsMV_1Null returns True until a value is written again.
                Me(Me.tablepPriceChangeCheck.MV_1Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceFC_1Null() As Boolean
                ' Tests PriceFC_1 for DBNull.
                Return Me.IsNull(Me.tablepPriceChangeCheck.PriceFC_1Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceFC_1Null()
                ' Clears PriceFC_1 without touching PriceFC_2.
                Me(Me.tablepPriceChangeCheck.PriceFC_1Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceSC_1Null() As Boolean
                ' Tests PriceSC_1 for DBNull.
                Return Me.IsNull(Me.tablepPriceChangeCheck.PriceSC_1Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceSC_1Null()
                ' Clears PriceSC_1.
                Me(Me.tablepPriceChangeCheck.PriceSC_1Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUFV_1Null() As Boolean
                ' Tests UFV_1 for DBNull.
                Return Me.IsNull(Me.tablepPriceChangeCheck.UFV_1Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUFV_1Null()
                ' Clears UFV_1.
                Me(Me.tablepPriceChangeCheck.UFV_1Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValGain_1Null() As Boolean
                ' Example: after SetValGain_1Null this returns True and reading ValGain_1 throws
                ' StrongTypingException. After ValGain_1 = 5D it returns False and the read
                ' returns 5.
                Return Me.IsNull(Me.tablepPriceChangeCheck.ValGain_1Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValGain_1Null()
                ' Writes DBNull so later ValGain_1 reads take the Catch path in its getter.
                Me(Me.tablepPriceChangeCheck.ValGain_1Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMV_2Null() As Boolean
                ' Guards reads of MV_2, whose getter throws on DBNull.
                Return Me.IsNull(Me.tablepPriceChangeCheck.MV_2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMV_2Null()
                ' Clears MV_2.
                Me(Me.tablepPriceChangeCheck.MV_2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceFC_2Null() As Boolean
                ' Guards reads of PriceFC_2.
                Return Me.IsNull(Me.tablepPriceChangeCheck.PriceFC_2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceFC_2Null()
                ' Clears PriceFC_2.
                Me(Me.tablepPriceChangeCheck.PriceFC_2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceSC_2Null() As Boolean
                ' Guards reads of PriceSC_2.
                Return Me.IsNull(Me.tablepPriceChangeCheck.PriceSC_2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceSC_2Null()
                ' Clears PriceSC_2.
                Me(Me.tablepPriceChangeCheck.PriceSC_2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUFV_2Null() As Boolean
                ' Guards reads of UFV_2.
                Return Me.IsNull(Me.tablepPriceChangeCheck.UFV_2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUFV_2Null()
                ' Clears UFV_2.
                Me(Me.tablepPriceChangeCheck.UFV_2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValGain_2Null() As Boolean
                ' Guards reads of ValGain_2.
                Return Me.IsNull(Me.tablepPriceChangeCheck.ValGain_2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValGain_2Null()
                ' Clears ValGain_2 only. ValGain_1 keeps its value.
                Me(Me.tablepPriceChangeCheck.ValGain_2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsABFChangeNull() As Boolean
                ' Guards the Double read of ABFChange.
                Return Me.IsNull(Me.tablepPriceChangeCheck.ABFChangeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetABFChangeNull()
                ' Clears ABFChange. A Double cannot represent DBNull, so this is the only way to
                ' empty the cell.
                Me(Me.tablepPriceChangeCheck.ABFChangeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceChangeFCNull() As Boolean
                ' Guards reads of PriceChangeFC.
                Return Me.IsNull(Me.tablepPriceChangeCheck.PriceChangeFCColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceChangeFCNull()
                ' Clears PriceChangeFC.
                Me(Me.tablepPriceChangeCheck.PriceChangeFCColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceChangeSCNull() As Boolean
                ' Guards reads of PriceChangeSC.
                Return Me.IsNull(Me.tablepPriceChangeCheck.PriceChangeSCColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceChangeSCNull()
                ' Clears PriceChangeSC.
                Me(Me.tablepPriceChangeCheck.PriceChangeSCColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAlertNull() As Boolean
                ' Distinguishes an empty Alert from a stored 0. Example: after Alert = 0 this
                ' returns False, and after SetAlertNull it returns True.
                Return Me.IsNull(Me.tablepPriceChangeCheck.AlertColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAlertNull()
                ' Empties Alert, so the Alert getter throws until a new Integer is written.
                Me(Me.tablepPriceChangeCheck.AlertColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_GetRebateAmtListRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed reference to the owning sp_GetRebateAmtList table, set once in the
            ''' constructor. Accessors use it to reach typed column objects without casting Me.Table
            ''' on each call.
            ''' </summary>
            Private tablesp_GetRebateAmtList As sp_GetRebateAmtListDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run first, because it attaches the row to its table.
                ' Me.Table is only available after that.
                MyBase.New(rb)
                ' Casting here once means a builder from a different table type fails at
                ' construction, before any accessor is used.
                Me.tablesp_GetRebateAmtList = CType(Me.Table,sp_GetRebateAmtListDataTable)
            End Sub
            
            ''' <summary>
            ''' String view of qStockCode. The Try converts the DBNull failure into a
            ''' StrongTypingException naming this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        ' CType to String does not turn DBNull into Nothing. It raises
                        ' InvalidCastException, which the Catch translates.
                        Return CType(Me(Me.tablesp_GetRebateAmtList.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'sp_GetRebateAmtList' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing stores a null reference through the indexer, which is not
                    ' the same as SetqStockCodeNull writing DBNull.
                    Me(Me.tablesp_GetRebateAmtList.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode has no Try, so an empty cell surfaces as a plain InvalidCastException.
            ''' This class has no IsqFundCodeNull helper to test it first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' Example: a stored fund code string is returned as is.
                    Return CType(Me(Me.tablesp_GetRebateAmtList.qFundCodeColumn),String)
                End Get
                Set
                    ' Writes through the indexer, subject to the column's type check and change
                    ' events.
                    Me(Me.tablesp_GetRebateAmtList.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of RebateFeeRate, with DBNull reported as StrongTypingException. Test
            ''' it with IsRebateFeeRateNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RebateFeeRate() As Decimal
                Get
                    Try 
                        ' Example: a stored 0.0025D returns 0.0025.
                        Return CType(Me(Me.tablesp_GetRebateAmtList.RebateFeeRateColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RebateFeeRate' in table 'sp_GetRebateAmtList' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetRebateAmtList.RebateFeeRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueFC has no Try and no null helper pair here, so reading an empty cell
            ''' raises InvalidCastException directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    ' CType unboxes the cell to Decimal. Example: 150000D returns 150000.
                    Return CType(Me(Me.tablesp_GetRebateAmtList.MarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_GetRebateAmtList.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RebateAmt is read as Decimal, and an empty cell is reported through
            ''' StrongTypingException, not returned as zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RebateAmt() As Decimal
                Get
                    Try 
                        ' DBNull fails this conversion and goes to the Catch.
                        Return CType(Me(Me.tablesp_GetRebateAmtList.RebateAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RebateAmt' in table 'sp_GetRebateAmtList' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetRebateAmtList.RebateAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                ' Tests qStockCode for DBNull before the typed read.
                Return Me.IsNull(Me.tablesp_GetRebateAmtList.qStockCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                ' Writes DBNull into qStockCode, after which the qStockCode getter throws.
                Me(Me.tablesp_GetRebateAmtList.qStockCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRebateFeeRateNull() As Boolean
                ' Guards reads of RebateFeeRate.
                Return Me.IsNull(Me.tablesp_GetRebateAmtList.RebateFeeRateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRebateFeeRateNull()
                ' Clears RebateFeeRate.
                Me(Me.tablesp_GetRebateAmtList.RebateFeeRateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRebateAmtNull() As Boolean
                ' Guards reads of RebateAmt.
                Return Me.IsNull(Me.tablesp_GetRebateAmtList.RebateAmtColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRebateAmtNull()
                ' Clears RebateAmt, so the RebateAmt getter throws until a new value is set.
                Me(Me.tablesp_GetRebateAmtList.RebateAmtColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstHstGetBidHoldingSelectRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend constructor, so rows of this type come from their owning table's row builder
            ''' rather than from outside the assembly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Attaches the row to its table first. The cast below reads Me.Table and depends
                ' on that.
                MyBase.New(rb)
                ' The cast only succeeds when the row was built by a
                ' pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable. Any other builder throws
                ' InvalidCastException.
                Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect = CType(Me.Table,pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable)
            End Sub
            
            ''' <summary>
            ''' Integer view of qMasterFlag without a Try, so a DBNull cell raises
            ''' InvalidCastException, not StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' Example: a stored 1 returns 1.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qMasterFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads HistoryDate as Date. An empty cell throws InvalidCastException from CType.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' CType unboxes a stored DateTime. DBNull cannot become a Date.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of qMasterID. DBNull raises InvalidCastException instead of returning
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of qProductType, with the same behaviour on DBNull as qMasterID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseDate is read like HistoryDate, and the two are separate columns on the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' Example: a stored DateTime comes back unchanged, while DBNull fails the
                    ' conversion.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PurchaseDateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
