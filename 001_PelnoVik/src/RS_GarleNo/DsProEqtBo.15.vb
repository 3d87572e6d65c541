' Gives typed read and write access to the cells of one row of the spGetCorpEvtSplitData table.
' Each member reaches its cell through a column object taken from the row's
' tablespGetCorpEvtSplitData reference. Getters cast the stored Object to a Double, Decimal,
' String or Date. When the cell holds DBNull, the cast throws InvalidCastException, which the
' getter rethrows as a StrongTypingException naming the column and table. Setters write straight
' through the DataRow indexer. The Is...Null methods test a cell for DBNull and the Set...Null
' methods store DBNull in it, so a caller should test a column before reading it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_GarleNo
    
    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGetCorpEvtSplitDataRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Double accessor for ExchgRateSF, the one Double among these properties; the others
            ''' are Decimal, String or Date. A DBNull cell does not read as 0 but throws, so callers
            ''' test IsExchgRateSFNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    ' Only the cast sits inside the Try. Fetching the cell does not fail on
                    ' DBNull, but converting DBNull.Value to Double raises InvalidCastException,
                    ' which the Catch turns into a typed error.
                    Try 
                        ' Example: a cell holding 1.35 returns 1.35 unchanged, while a cell
                        ' holding DBNull.Value stops here with InvalidCastException and nothing is
                        ' returned.
                        Return CType(Me(Me.tablespGetCorpEvtSplitData.ExchgRateSFColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' Keeps the InvalidCastException as the inner exception so its detail is
                        ' not lost; the two literals joined by & read as one message ending in "is
                        ' DBNull.".
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ExchgRateSF' in table 'spGetCorpEvtSplitData' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Writes through the DataRow indexer, so the table raises its ColumnChanging
                    ' and ColumnChanged events and the column's type and constraints are checked
                    ' there. A Double can never carry DBNull, so clearing the cell needs
                    ' SetExchgRateSFNull.
                    Me(Me.tablespGetCorpEvtSplitData.ExchgRateSFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for FCTaxDiv. Decimal holds base-10 fractions exactly, so 0.10 plus
            ''' 0.20 is exactly 0.30. Multiplying this value by ExchgRateSF yields a Double in
            ''' Visual Basic, which gives up that exactness unless the result is converted back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCTaxDiv() As Decimal
                Get
                    Try 
                        ' CType from Object goes through the Visual Basic runtime conversion,
                        ' which unboxes a stored Decimal as is and rejects DBNull with
                        ' InvalidCastException.
                        Return CType(Me(Me.tablespGetCorpEvtSplitData.FCTaxDivColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Naming both column and table in the message lets a failure inside a loop
                        ' over many rows point at the exact field that was empty.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FCTaxDiv' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Decimal is boxed into the cell, and the DataRow checks it against the
                    ' column's DataType and constraints, so a violation is raised by the row, not
                    ' by this property.
                    Me(Me.tablespGetCorpEvtSplitData.FCTaxDivColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FCTEDiv has the same read, cast or throw shape as FCTaxDiv but its own column
            ''' object, so clearing or changing one of the two cells leaves the other untouched.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCTEDiv() As Decimal
                Get
                    Try 
                        ' The indexer uses the default row version: during an edit begun with
                        ' BeginEdit it returns the proposed value, otherwise the current one.
                        Return CType(Me(Me.tablespGetCorpEvtSplitData.FCTEDivColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Callers catching the StrongTypingException can still read the runtime's
                        ' own conversion message through InnerException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FCTEDiv' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' On a deleted row the DataRow rejects this assignment with
                    ' DeletedRowInaccessibleException before any value is stored.
                    Me(Me.tablespGetCorpEvtSplitData.FCTEDivColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for FCTaxAmt. Like every getter here it throws on DBNull instead of
            ''' returning a default, so a stored 0 and an absent value stay distinguishable for
            ''' callers who check IsFCTaxAmtNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCTaxAmt() As Decimal
                Get
                    Try 
                        ' On a deleted row, reading the cell raises
                        ' DeletedRowInaccessibleException from the DataRow, and the Catch below
                        ' does not intercept it because it only handles InvalidCastException.
                        Return CType(Me(Me.tablespGetCorpEvtSplitData.FCTaxAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FCTaxAmt' in table 'spGetCorpEvtSplitData' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Overwrites any earlier value, including DBNull, so after this call
                    ' IsFCTaxAmtNull returns False.
                    Me(Me.tablespGetCorpEvtSplitData.FCTaxAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for FCOthCharges. The property type is a non-nullable Decimal, so
            ''' code that reads it across many rows needs an IsFCOthChargesNull check for every row,
            ''' not just the first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCOthCharges() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetCorpEvtSplitData.FCOthChargesColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' A failed read leaves the row unchanged, because the getter only reads
                        ' and the exception is raised before anything is returned.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FCOthCharges' in table 'spGetCorpEvtSplitData' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' Setting a value after SetFCOthChargesNull replaces the DBNull, so
                    ' IsFCOthChargesNull becomes False again.
                    Me(Me.tablespGetCorpEvtSplitData.FCOthChargesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for FCIncPur. Decimal keeps its scale, so a stored 1250.50 comes
            ''' back with two decimal places and prints as 1250.50, not 1250.5.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCIncPur() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetCorpEvtSplitData.FCIncPurColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FCIncPur' in table 'spGetCorpEvtSplitData' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    ' Accepts any Decimal, negative values included; this property checks no
                    ' range, so only the rules set on the column itself apply.
                    Me(Me.tablespGetCorpEvtSplitData.FCIncPurColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Remarks. A String could hold Nothing, yet a DBNull cell still
            ''' throws here instead of returning Nothing or an empty string, so IsRemarksNull has to
            ''' be checked first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    Try 
                        ' The runtime conversion to String rejects DBNull with
                        ' InvalidCastException, which is what reaches the Catch; a stored empty
                        ' string is returned as an empty string and is not treated as null.
                        Return CType(Me(Me.tablespGetCorpEvtSplitData.RemarksColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the text as given. Any MaxLength set on the column is enforced by the
                    ' DataRow, which throws ArgumentException when the text is too long.
                    Me(Me.tablespGetCorpEvtSplitData.RemarksColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for CostSC. CostSC and CostFC are separate cells with no link in
            ''' this code, so setting one leaves the other, and ExchgRateSF, unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Try 
                        ' Example: a cell holding 100.00 returns 100.00, and DBNull leads to the
                        ' StrongTypingException below.
                        Return CType(Me(Me.tablespGetCorpEvtSplitData.CostSCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CostSC' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The row records the new value but the DataTable is not saved anywhere by
                    ' this setter; persisting it is left to whatever code later takes the table's
                    ' changes.
                    Me(Me.tablespGetCorpEvtSplitData.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for CostFC, read and written on its own column object; a read needs
            ''' IsCostFCNull to be False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetCorpEvtSplitData.CostFCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CostFC' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Changing CostFC does not recompute CostSC or any other cell, because the
                    ' setter writes only this one column.
                    Me(Me.tablespGetCorpEvtSplitData.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for ContractNote. As with Remarks, a DBNull cell throws rather than
            ''' reading as Nothing, so IsContractNoteNull guards the read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContractNote() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetCorpEvtSplitData.ContractNoteColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ContractNote' in table 'spGetCorpEvtSplitData' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' Writes the text unchanged; trimming, case and format are not touched here.
                    Me(Me.tablespGetCorpEvtSplitData.ContractNoteColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor for TradeDate. A DBNull cell throws instead of returning the default
            ''' Date, so a missing date is never confused with 1/1/0001.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Try 
                        ' A stored DateTime comes back with its time of day and Kind as stored;
                        ' nothing here trims it to a date.
                        Return CType(Me(Me.tablespGetCorpEvtSplitData.TradeDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'spGetCorpEvtSplitData' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' The whole DateTime is written, time of day included, so callers wanting a
                    ' pure date pass value.Date.
                    Me(Me.tablespGetCorpEvtSplitData.TradeDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor for AccDate. It is read and cleared apart from TradeDate and PayDate,
            ''' and nothing here checks any order between the three dates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    Try 
                        ' Example: a cell holding 2 March at 00:00 returns that DateTime, and a
                        ' DBNull cell goes to the Catch.
                        Return CType(Me(Me.tablespGetCorpEvtSplitData.AccDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccDate' in table 'spGetCorpEvtSplitData' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    ' An assignment here can be undone with RejectChanges on the row until
                    ' AcceptChanges has been called, like any DataRow edit.
                    Me(Me.tablespGetCorpEvtSplitData.AccDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor for PayDate, built like AccDate; test IsPayDateNull before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablespGetCorpEvtSplitData.PayDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PayDate' in table 'spGetCorpEvtSplitData' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    ' Writes PayDate only; no other date cell is moved with it.
                    Me(Me.tablespGetCorpEvtSplitData.PayDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for StockName, with the same DBNull rule as Remarks and
            ''' ContractNote, so IsStockNameNull comes before a read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetCorpEvtSplitData.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'spGetCorpEvtSplitData' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Stores the name text as given; the DataRow applies the column's own rules.
                    Me(Me.tablespGetCorpEvtSplitData.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Tests the EventID cell with DataRow.IsNull, which looks at the value without casting
            ''' it, so it returns True for DBNull instead of throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsEventIDNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.EventIDColumn)
            End Function
            
            ''' <summary>
            ''' Stores Convert.DBNull, which is the same object as DBNull.Value, in EventID. If the
            ''' column disallows nulls, the DataRow throws NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetEventIDNull()
                Me(Me.tablespGetCorpEvtSplitData.EventIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when SplitType holds DBNull. Read this before any typed read of the
            ''' same column to avoid a StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSplitTypeNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.SplitTypeColumn)
            End Function
            
            ''' <summary>
            ''' Clears SplitType to DBNull; after this call IsSplitTypeNull returns True until a
            ''' value is written again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSplitTypeNull()
                Me(Me.tablespGetCorpEvtSplitData.SplitTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks qFundCode for DBNull without converting it, so the check costs no exception
            ''' even when the cell is empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' Puts DBNull into qFundCode. This is a change to the row like any other and fires the
            ''' table's column-change events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                Me(Me.tablespGetCorpEvtSplitData.qFundCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when qStockCode is DBNull. An empty string is not DBNull, so a cell holding ""
            ''' returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.qStockCodeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in qStockCode, making IsqStockCodeNull return True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                Me(Me.tablespGetCorpEvtSplitData.qStockCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when qCPCode holds DBNull; any other stored value, including 0 or "", returns
            ''' False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCPCodeNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.qCPCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears qCPCode to DBNull, subject to the column allowing nulls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCPCodeNull()
                Me(Me.tablespGetCorpEvtSplitData.qCPCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests the UFV cell for DBNull through DataRow.IsNull, which uses the default row
            ''' version, so during an edit it sees the proposed value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUFVNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.UFVColumn)
            End Function
            
            ''' <summary>
            ''' Sets UFV to DBNull; RejectChanges on the row can restore the earlier value until
            ''' changes are accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUFVNull()
                Me(Me.tablespGetCorpEvtSplitData.UFVColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when SCGrossProceed holds DBNull. A stored 0 counts as a value and returns
            ''' False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSCGrossProceedNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.SCGrossProceedColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in SCGrossProceed, which IsSCGrossProceedNull then reports.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSCGrossProceedNull()
                Me(Me.tablespGetCorpEvtSplitData.SCGrossProceedColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether SCNetProceed is DBNull, independent of SCGrossProceed; one can be
            ''' empty while the other holds a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSCNetProceedNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.SCNetProceedColumn)
            End Function
            
            ''' <summary>
            ''' Clears SCNetProceed only; SCGrossProceed keeps whatever it held.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSCNetProceedNull()
                Me(Me.tablespGetCorpEvtSplitData.SCNetProceedColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when SCTaxDiv is DBNull. This cell is separate from FCTaxDiv, so each needs its
            ''' own check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSCTaxDivNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.SCTaxDivColumn)
            End Function
            
            ''' <summary>
            ''' Puts DBNull into SCTaxDiv and leaves FCTaxDiv as it was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSCTaxDivNull()
                Me(Me.tablespGetCorpEvtSplitData.SCTaxDivColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when SCTEDiv holds DBNull, with no reference to FCTEDiv.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSCTEDivNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.SCTEDivColumn)
            End Function
            
            ''' <summary>
            ''' Clears SCTEDiv to DBNull; a column that disallows nulls makes the DataRow throw
            ''' NoNullAllowedException here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSCTEDivNull()
                Me(Me.tablespGetCorpEvtSplitData.SCTEDivColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests SCTaxAmt for DBNull without a cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSCTaxAmtNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.SCTaxAmtColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in SCTaxAmt so later checks see it as empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSCTaxAmtNull()
                Me(Me.tablespGetCorpEvtSplitData.SCTaxAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when SCOthCharges holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSCOthChargesNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.SCOthChargesColumn)
            End Function
            
            ''' <summary>
            ''' Clears SCOthCharges; FCOthCharges is not affected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSCOthChargesNull()
                Me(Me.tablespGetCorpEvtSplitData.SCOthChargesColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when SCIncPur holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSCIncPurNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.SCIncPurColumn)
            End Function
            
            ''' <summary>
            ''' Puts DBNull into SCIncPur, reported afterwards by IsSCIncPurNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSCIncPurNull()
                Me(Me.tablespGetCorpEvtSplitData.SCIncPurColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the ExchgRateSF getter. When this returns True, reading ExchgRateSF throws
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsExchgRateSFNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.ExchgRateSFColumn)
            End Function
            
            ''' <summary>
            ''' The only way in this code to empty ExchgRateSF, since its setter takes a Double and
            ''' cannot pass DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetExchgRateSFNull()
                Me(Me.tablespGetCorpEvtSplitData.ExchgRateSFColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the FCTaxDiv getter; False means the Decimal read will not fail for null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFCTaxDivNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.FCTaxDivColumn)
            End Function
            
            ''' <summary>
            ''' Empties FCTaxDiv, after which the FCTaxDiv getter throws until a new value is set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFCTaxDivNull()
                Me(Me.tablespGetCorpEvtSplitData.FCTaxDivColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the FCTEDiv getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFCTEDivNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.FCTEDivColumn)
            End Function
            
            ''' <summary>
            ''' Clears FCTEDiv to DBNull; the Decimal setter cannot do this.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFCTEDivNull()
                Me(Me.tablespGetCorpEvtSplitData.FCTEDivColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for FCTaxAmt. Example: after SetFCTaxAmtNull this returns True, and after
            ''' FCTaxAmt = 5 it returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFCTaxAmtNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.FCTaxAmtColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in FCTaxAmt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFCTaxAmtNull()
                Me(Me.tablespGetCorpEvtSplitData.FCTaxAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the FCOthCharges getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFCOthChargesNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.FCOthChargesColumn)
            End Function
            
            ''' <summary>
            ''' Clears FCOthCharges, reversing any earlier assignment through the property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFCOthChargesNull()
                Me(Me.tablespGetCorpEvtSplitData.FCOthChargesColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the FCIncPur getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFCIncPurNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.FCIncPurColumn)
            End Function
            
            ''' <summary>
            ''' Empties FCIncPur, so its Decimal getter throws until it is set again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFCIncPurNull()
                Me(Me.tablespGetCorpEvtSplitData.FCIncPurColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for Remarks. Only DBNull counts as null here; an empty string returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRemarksNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.RemarksColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in Remarks, which is different from storing an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRemarksNull()
                Me(Me.tablespGetCorpEvtSplitData.RemarksColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the CostSC getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostSCNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.CostSCColumn)
            End Function
            
            ''' <summary>
            ''' Empties CostSC without touching CostFC.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostSCNull()
                Me(Me.tablespGetCorpEvtSplitData.CostSCColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the CostFC getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostFCNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.CostFCColumn)
            End Function
            
            ''' <summary>
            ''' Clears CostFC to DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostFCNull()
                Me(Me.tablespGetCorpEvtSplitData.CostFCColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the ContractNote getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsContractNoteNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.ContractNoteColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in ContractNote, so its getter throws until new text is set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetContractNoteNull()
                Me(Me.tablespGetCorpEvtSplitData.ContractNoteColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for TradeDate. False means the cell holds a value that the Date getter will
            ''' try to convert.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTradeDateNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.TradeDateColumn)
            End Function
            
            ''' <summary>
            ''' Empties TradeDate; a Date setter cannot express a missing date, so this is how one
            ''' is recorded.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTradeDateNull()
                Me(Me.tablespGetCorpEvtSplitData.TradeDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the AccDate getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccDateNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.AccDateColumn)
            End Function
            
            ''' <summary>
            ''' Clears AccDate to DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccDateNull()
                Me(Me.tablespGetCorpEvtSplitData.AccDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the PayDate getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPayDateNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.PayDateColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in PayDate, after which IsPayDateNull returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPayDateNull()
                Me(Me.tablespGetCorpEvtSplitData.PayDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for StockName; test it before reading the String property, whose getter throws
            ''' on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                Return Me.IsNull(Me.tablespGetCorpEvtSplitData.StockNameColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
