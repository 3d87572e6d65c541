Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexDailyTrialBalanceMstGetGSTRow
            Inherits DataRow
            
            ''' <summary>
            ''' Friend, so rows are not built from outside this assembly. They come from the table's
            ''' own row factory, which supplies the DataRowBuilder.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' Visual Basic requires the base constructor call to come first. It links the row
                ' to the table the builder was made for, and that table is what Me.Table returns
                ' on the next line.
                MyBase.New(rb)
                ' The cast fails with InvalidCastException if the builder belongs to any other
                ' table type. So this row class can only live in its matching typed table.
                Me.tablepvLorvoVexDailyTrialBalanceMstGetGST = CType(Me.Table,pvLorvoVexDailyTrialBalanceMstGetGSTDataTable)
            End Sub
            
            ''' <summary>
            ''' TBDate, and every property below, indexes the row by the table's cached DataColumn
            ''' object rather than by a column name string, then casts the stored Object to the
            ''' property's type.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBDate() As Date
                Get
                    ' No null check here. If the column holds DBNull, CType throws a plain
                    ' InvalidCastException, not a StrongTypingException. Only ServAmt and GSTAmt
                    ' below have Is...Null helpers, so the other columns are read as if they are
                    ' always filled.
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.TBDateColumn),Date)
                End Get
                Set
                    ' With Option Strict Off the value is boxed and stored as Object. Any type
                    ' check against the column happens in DataRow, not here, and a failure
                    ' surfaces at this assignment.
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.TBDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' GLCode is returned exactly as stored, with no trimming or case folding. So " 1000"
            ''' and "1000" stay different values to any caller that compares them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    ' Strings get no DBNull handling either. Reading a null GLCode throws rather
                    ' than returning Nothing or an empty string.
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GLCodeColumn),String)
                End Get
                Set
                    ' Assigning through the indexer raises the table's ColumnChanging and
                    ' ColumnChanged events. A row already in the table with state Unchanged moves
                    ' to Modified, so the change is picked up later as an update.
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GLCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode follows the same String pattern. With Option Strict Off a caller may pass
            ''' a number to the setter, and Visual Basic converts it to text first, so 42 is stored
            ''' as "42".
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' If the row has been deleted and the change not yet accepted, reading its
                    ' current version throws DeletedRowInaccessibleException before the cast is
                    ' reached. This holds for every getter in this file.
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qFundCodeColumn),String)
                End Get
                Set
                    ' Inside a BeginEdit and EndEdit pair, the new value is held as the proposed
                    ' version and CancelEdit discards it. Outside an edit it becomes the current
                    ' value at once.
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCurrencyCode is a plain String. This class applies no length or format check, so
            ''' any code string the column itself accepts is stored as given.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    ' Only the current version is returned. To see the value loaded before an
                    ' edit, a caller must index the row with DataRowVersion.Original, which this
                    ' property does not offer.
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ShortGL is its own stored column. Nothing here derives it from GLCode, so changing
            ''' GLCode through its setter leaves ShortGL as it was.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortGL() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ShortGLColumn),String)
                End Get
                Set
                    ' Writing ShortGL does not touch GLCode either. Keeping the two consistent is
                    ' up to whoever sets them.
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ShortGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The row has no net or balance property, so callers combine the two amounts
            ''' themselves. For example, DebitAmt 250.00 minus CreditAmt 75.50 gives exactly 174.50
            ''' in Decimal.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebitAmt() As Decimal
                Get
                    ' DebitAmt and CreditAmt are Decimal, so sums of many lines stay exact in base
                    ' ten. For example, 0.10 added ten times gives exactly 1.00, where Double
                    ' would drift.
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.DebitAmtColumn),Decimal)
                End Get
                Set
                    ' Under Option Strict Off a Double passed here is narrowed to Decimal, which
                    ' keeps at most 15 significant digits. NaN or infinity throws
                    ' OverflowException before the value reaches the row.
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.DebitAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CreditAmt has the same non-null Decimal shape as DebitAmt. These accessors neither
            ''' check nor flip the sign of what is stored.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreditAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.CreditAmtColumn),Decimal)
                End Get
                Set
                    ' Like every setter here, this replaces the current value in the row's record.
                    ' The original version, if the row has one, is kept until AcceptChanges.
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.CreditAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Trace: if the column holds 12.50, the getter returns 12.50. If it holds DBNull, the
            ''' cast inside the Try throws and the Catch rethrows it as StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ServAmt() As Decimal
                Get
                    ' ServAmt may be null in this table, so callers should test IsServAmtNull
                    ' before reading. The Try exists only to turn the raw cast failure into a
                    ' clearer exception.
                    Try 
                        ' Only InvalidCastException is caught. Any other exception from the
                        ' indexer, such as reading a deleted row, passes through unchanged.
                        Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn),Decimal)
                    Catch e As InvalidCastException
                        ' The message names both the column and the table, and the original cast
                        ' failure is kept as the inner exception. Code that catches
                        ' StrongTypingException sees this type, not InvalidCastException.
                        Throw New StrongTypingException("The value for column 'ServAmt' in table 'pvLorvoVexDailyTrialBalanceMstGetGST' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' The setter takes a Decimal, so it cannot store null. To clear the value, use
                    ' SetServAmtNull instead of assigning a number such as zero; zero and null
                    ' stay distinct for IsServAmtNull.
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' GSTAmt has the same shape as ServAmt: a Try around the cast, a StrongTypingException
            ''' on DBNull, and a pair of null helpers further down.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTAmt() As Decimal
                Get
                    ' Same rule as ServAmt: check IsGSTAmtNull first. Otherwise a missing GST
                    ' figure surfaces as StrongTypingException on read.
                    Try 
                        ' A stored 0.00 is a real value and comes back as 0.00. Only DBNull
                        ' reaches the Catch branch.
                        Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn),Decimal)
                    Catch e As InvalidCastException
                        ' The second constructor argument keeps the cast failure as
                        ' InnerException, so its stack trace stays available when debugging.
                        Throw New StrongTypingException("The value for column 'GSTAmt' in table 'pvLorvoVexDailyTrialBalanceMstGetGST' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Setting any number, including zero, makes IsGSTAmtNull return False
                    ' afterwards.
                    Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' For a row created with NewRow and never assigned, this returns True as long as the
            ''' column's DefaultValue is DBNull, which is the DataColumn default.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsServAmtNull() As Boolean
                ' This is the only safe test before reading ServAmt. It inspects the stored value
                ' without casting, so it never throws for DBNull.
                Return Me.IsNull(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn)
            End Function
            
            ''' <summary>
            ''' Storing DBNull succeeds only if the column allows nulls; otherwise DataRow throws
            ''' NoNullAllowedException here. Like the setters, it raises the column change events
            ''' and can mark the row Modified.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetServAmtNull()
                ' Writes DBNull directly, which is the form IsNull recognises. After this call
                ' ServAmt throws on read until a number is set again.
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Typical guarded read: If Not row.IsGSTAmtNull() Then total += row.GSTAmt. Skipping
            ''' the check turns a missing figure into an exception at the read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGSTAmtNull() As Boolean
                ' Guard for GSTAmt, paired with SetGSTAmtNull below. A row can carry a service
                ' amount with no GST figure, or the reverse, because the two flags are
                ' independent.
                Return Me.IsNull(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn)
            End Function
            
            ''' <summary>
            ''' Calling it when GSTAmt already holds DBNull stores DBNull again, and the row still
            ''' goes through the same change events.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGSTAmtNull()
                ' Clears only GSTAmt; ServAmt is untouched. Resetting both needs both Set...Null
                ' calls.
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
            Inherits DataRow
            
            ''' <summary>
            ''' Friend constructor, so creation goes through the owning table. The cast below ties
            ''' this row to that one table type.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The typed table is cached once here, and every property below reads its
                ' DataColumn through this field. The cast fails unless the builder came from the
                ' matching holding table.
                Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding = CType(Me.Table,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable)
            End Sub
            
            ''' <summary>
            ''' qMasterFlag takes Integer values from -2,147,483,648 to 2,147,483,647. Under Option
            ''' Strict Off, passing a Long such as 3,000,000,000 throws OverflowException during the
            ''' implicit conversion, before the row is touched.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' Integer column. A stored value that is not an integer, or DBNull, fails in
                    ' this cast and not when the row is loaded.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterFlagColumn),Integer)
                End Get
                Set
                    ' Under Option Strict Off a Boolean passed here is converted to Integer, so
                    ' True is stored as -1 and False as 0.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is System.DateTime, so the value carries a time of day. It equals a date-only
            ''' value only when the stored time is midnight, so compare .Date on both sides when a
            ''' time may be present.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' HistoryDate, PurchaseDate, MarketValueDate and MaturityDate are all
                    ' non-nullable Date reads. A holding with no maturity date must still have a
                    ' value in that column, or this getter throws.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.HistoryDateColumn),Date)
                End Get
                Set
                    ' Under Option Strict Off, a String passed here is parsed as a date using the
                    ' current culture. The same text, such as "03/04", can therefore become
                    ' different days on machines with different settings.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qMasterID is text, while qMasterFlag beside it is an Integer. They are separate
            ''' columns, and nothing here checks one against the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qProductType is returned as stored. This class holds no list of allowed product
            ''' types, so any string the column accepts passes through.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The date columns are independent of each other. No accessor enforces an order such
            ''' as PurchaseDate before MaturityDate, so checks like that belong to the caller.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueDate is stored apart from the market value amounts. Updating
            ''' MarketValueSC or MarketValueFC does not change this date.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MaturityDate follows the same non-null Date pattern as HistoryDate and PurchaseDate.
            ''' Every row read through this getter must hold a real date here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This qFundCode belongs to the holding table. It is a different DataColumn object
            ''' from the trial-balance qFundCode above, even though both are Strings with the same
            ''' name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qStockCode and ParcelID are independent String columns. Nothing in this row combines
            ''' them into a key or checks that they are unique across rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qStockCodeColumn),String)
                End Get
                Set
                    ' Under Option Strict Off, numeric input is turned into its text form before
                    ' storage, so 7 is stored as "7", not "007".
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ParcelID is read as text with no parsing. Leading zeros or spaces in the stored
            ''' value are kept exactly.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitFaceValue is stored per row. No multiplication by a quantity happens in this
            ''' class, so any position total is derived by the caller.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' Unit, cost, book and market values are Decimal. Arithmetic among them stays
                    ' in Decimal and keeps exact cents.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC and CostFC are stored side by side. No accessor converts one into the other,
            ''' so any relation between them through ExchgRate must be worked out outside this row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CostSCColumn),Decimal)
                End Get
                Set
                    ' A Decimal setter keeps all digits the caller supplies, up to the type's 28
                    ' or 29 significant digits. Any rounding to cents must be done before the
                    ' assignment.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostFC is read exactly as stored. It is not recalculated from CostSC or ExchgRate
            ''' when either of those changes.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DevCostFC is another independent Decimal column. This class defines no formula
            ''' linking it to CostFC.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DevCostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DevCostFCColumn),Decimal)
                End Get
                Set
                    ' Under Option Strict Off, passing Double.NaN here throws OverflowException
                    ' during the implicit conversion to Decimal, so a bad computed cost never
                    ' reaches the row.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DevCostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Status is free text in this class. Tests on it are string comparisons chosen by the
            ''' caller, since no enumeration or allowed-value check exists here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StatusColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue and BookValue1Int are two separate stored Decimals. Neither is computed
            ''' from the other in this class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BookValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BookValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue1Int is a Decimal column despite its name, and its getter casts to Decimal
            ''' like the other amounts, not to Integer.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BookValue1IntColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueSC and MarketValueFC are both stored. Nothing here keeps them in step, so
            ''' setting one leaves the other at its old value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueFC is read as stored. It is not recalculated from PriceCurr or ExchgRate,
            ''' which are separate Double columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RefMarketValueFC and LastMarketValue are further stored amounts. Like the others,
            ''' each needs a non-null value in its column to be read without an exception.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.RefMarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LastMarketValue is a plain stored Decimal. The getter holds no history and does not
            ''' look at other rows to find a previous value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.LastMarketValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.LastMarketValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExchgRate is read as stored. No rate is looked up or inverted here, so which
            ''' direction the rate converts depends on the data loaded.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    ' ExchgRate is Double, unlike the Decimal amounts. In Visual Basic, Decimal
                    ' times Double yields Double, so CostFC * ExchgRate loses Decimal exactness
                    ' unless one side is converted first. For example, 0.1 is exact as Decimal but
                    ' only approximate as Double.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExchgRateColumn),Double)
                End Get
                Set
                    ' A Decimal passed here widens to Double before storage. Only about 15 to 17
                    ' significant digits survive, so a rate given with 20 decimal places loses its
                    ' tail.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExchgRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsStock is the amount, while DRGainsStock and CRGainsStock below are
            ''' separate String columns. Changing the amount does not update those strings.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter returns the text exactly as stored; nothing here checks it against the
            ''' amount columns or against any code list.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    ' The DR and CR columns beside each gain are strings, not amounts. Keep them
                    ' as text; the gain amounts themselves are the Decimal columns next to them.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRGainsStock shares the same String pattern. A DBNull in this column throws on read,
            ''' just as it does in DRGainsStock.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsExchg pairs with DRGainsExchg and CRGainsExchg in the same way
            ''' UnrealisedGainsStock pairs with its two string columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRGainsExchg is independent of DRGainsStock. Setting one leaves the other unchanged.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRGainsExchg is the last of the four String columns set beside the gain amounts, and
            ''' it is read without any conversion.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock and
            ''' TUnrealisedGainsExchg are each their own stored Decimal. None is summed from other
            ''' columns here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TIncome() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TIncomeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TRealisedGain and TRealisedGainFX are separate columns. Adding them together, if a
            ''' caller needs that, happens outside this row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGain() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGainFX() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainFXColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainFXColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Editing UnrealisedGainsStock does not change TUnrealisedGainsStock. The two columns
            ''' are only related by whatever code fills them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TUnrealisedGainsExchg stays as stored when UnrealisedGainsExchg changes, just as
            ''' with the stock pair above.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValGains is the last Decimal amount in the row. It is not recomputed from any gain,
            ''' cost or value column in this class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckValReturn is stored, not calculated here. Whatever check it records was done by
            ''' the code that filled the row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    ' CheckValReturn, Ratio, PriceCurr and both YTM columns are Double. Compare
                    ' them with a tolerance rather than with equality, since Double results rarely
                    ' match exactly.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CheckValReturnColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CheckValReturnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Ratio is read as a plain stored Double, with no scaling. A value stored as 0.25
            ''' comes back as 0.25, not as 25.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    ' Ratio is read as stored; this getter does no division. A zero denominator
                    ' upstream shows up here as infinity or NaN in the Double, not as an
                    ' exception.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.RatioColumn),Double)
                End Get
                Set
                    ' A Double column accepts NaN and infinity, so a bad ratio assigned here is
                    ' kept without complaint and only shows up when it is read and used.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.RatioColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceCurr is a Double, while the market value amounts are Decimal. Multiplying it by
            ''' a Decimal quantity yields a Double unless one side is converted first.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PriceCurrColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseYTM and ValueYTM are two independent stored Doubles. This class does not
            ''' compute either one from prices or dates.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseYTMColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    ' As an example of why a tolerance is needed, 0.1 + 0.2 as Double gives
                    ' 0.30000000000000004. Testing Math.Abs(a - b) < 1E-9 is more reliable than a
                    ' = b for these columns.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValueYTMColumn),Double)
                End Get
                Set
                    ' Storing a new ValueYTM leaves PurchaseYTM untouched. Like every setter in
                    ' this row, it changes only the single column it names.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValueYTMColumn) = value
                End Set
            End Property
        End Class
        
    End Class
    
End Namespace
