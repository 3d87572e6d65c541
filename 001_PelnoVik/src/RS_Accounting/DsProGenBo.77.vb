' Strongly typed row accessors for three tables of the DsProGenBo data set: manual journal
' transactions, settlement transactions, and a position history detail result. Each property reads
' or writes one column of the underlying DataRow through a DataColumn object held by the row's
' owning typed table, so callers get String, Date, Decimal or Short values instead of Object.
' Reads cast the stored cell directly, so a cell holding DBNull makes the getter throw rather than
' return Nothing or zero. Writes go through the DataRow indexer, which enforces the column's type
' and constraints, raises the table's column-change events, and marks the row Modified or keeps a
' proposed value while an edit is open. IsJournalIDNull and SetJournalIDNull let callers test and
' clear the journal ID column, and the constructors shown cache the owning table, so rows must
' come from the table's row factory.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel


Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexManualJournalTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Every accessor in this class indexes the row by a DataColumn object taken from the
            ''' cached owning table rather than by column name, so a lookup never searches the
            ''' column collection by name. DebuggerNonUserCode makes the debugger step over these
            ''' one-line accessors when only user code is being debugged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    ' The row indexer returns the current value, or the proposed value while an
                    ' edit is open, and throws DeletedRowInaccessibleException on a deleted row;
                    ' CType then converts that Object to String, so a cell holding DBNull throws
                    ' InvalidCastException instead of yielding Nothing.
                    Return CType(Me(Me.tableLorvoVexManualJournalTrn.GLCodeColumn),String)
                End Get
                Set
                    ' Assignment goes through the DataRow indexer, which checks the value against
                    ' the column's DataType and constraints, raises ColumnChanging and
                    ' ColumnChanged on the table, and moves an Unchanged attached row to Modified;
                    ' inside BeginEdit the value stays proposed until EndEdit commits it or
                    ' CancelEdit drops it.
                    Me(Me.tableLorvoVexManualJournalTrn.GLCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode and qCurrencyCode follow the same pattern as GLCode; the same property
            ''' names appear on the settlement and position rows, but each class reads its own
            ''' table's column objects, so the same name on another row class refers to a different
            ''' DataColumn instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' Example: with the cell holding "F01" the getter returns "F01"; with DBNull
                    ' it throws, so code reading data that may be empty should call IsNull on the
                    ' column before using this property.
                    Return CType(Me(Me.tableLorvoVexManualJournalTrn.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexManualJournalTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexManualJournalTrn.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexManualJournalTrn.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AccDate is a value type, so there is no Nothing to fall back on: the getter either
            ''' returns a stored Date or throws, and a row whose AccDate cell is DBNull throws
            ''' InvalidCastException on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    ' With Option Strict Off, CType on an Object runs the Visual Basic runtime
                    ' conversion, so a stored value of another convertible type would be converted
                    ' to Date rather than rejected by the cast itself.
                    Return CType(Me(Me.tableLorvoVexManualJournalTrn.AccDateColumn),Date)
                End Get
                Set
                    ' The setter passes the Date through whole, including its time part; nothing
                    ' here truncates to the day, so two entries on the same calendar day can still
                    ' compare unequal.
                    Me(Me.tableLorvoVexManualJournalTrn.AccDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Description does no length or content check of its own; if the column has a
            ''' MaxLength, the DataRow rejects a longer string on write with an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableLorvoVexManualJournalTrn.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexManualJournalTrn.DescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Amount is Decimal, so values keep exact base-10 digits. Example: setting Amount to
            ''' 1234.50D stores it unchanged and reads back 1234.50; the sign is kept as given,
            ''' since nothing here splits debits from credits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Amount() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexManualJournalTrn.AmountColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexManualJournalTrn.AmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TrialBalanceRef is written and read as-is; the row performs no lookup or format
            ''' check on the reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrialBalanceRef() As String
                Get
                    Return CType(Me(Me.tableLorvoVexManualJournalTrn.TrialBalanceRefColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexManualJournalTrn.TrialBalanceRefColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Flags are typed Short rather than Boolean, so any value from -32768 to 32767 can be
            ''' stored; the accessor does not restrict it to 0 and 1, and assigning 2 stores 2 and
            ''' reads back 2.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitPricingFlag() As Short
                Get
                    Return CType(Me(Me.tableLorvoVexManualJournalTrn.UnitPricingFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableLorvoVexManualJournalTrn.UnitPricingFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each of ApprovalStatus, AppDtTime and AppOrRejBy writes only its own column and
            ''' nothing here keeps them in step; wrapping the three writes in BeginEdit and EndEdit
            ''' commits them together as one proposed version, with RowChanging and RowChanged
            ''' raised once at EndEdit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ApprovalStatus() As String
                Get
                    Return CType(Me(Me.tableLorvoVexManualJournalTrn.ApprovalStatusColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexManualJournalTrn.ApprovalStatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading AppDtTime on a row whose approval time was never set throws unless the
            ''' column supplied a default value when the row was created, because the getter casts a
            ''' DBNull cell to Date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AppDtTime() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexManualJournalTrn.AppDtTimeColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexManualJournalTrn.AppDtTimeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AppOrRejBy() As String
                Get
                    Return CType(Me(Me.tableLorvoVexManualJournalTrn.AppOrRejByColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexManualJournalTrn.AppOrRejByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like UnitPricingFlag, AutoPostFlag is a Short with no range check here; the meaning
            ''' of particular values is decided by the code that reads it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AutoPostFlag() As Short
                Get
                    Return CType(Me(Me.tableLorvoVexManualJournalTrn.AutoPostFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableLorvoVexManualJournalTrn.AutoPostFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BCC() As String
                Get
                    Return CType(Me(Me.tableLorvoVexManualJournalTrn.BCCColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexManualJournalTrn.BCCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInDate and KeyInBy are plain columns: the accessors neither stamp the current
            ''' time nor the current user, they write only the value passed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexManualJournalTrn.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexManualJournalTrn.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableLorvoVexManualJournalTrn.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexManualJournalTrn.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IsNull on the column returns True when the cell in the version being read is DBNull;
            ''' testing this first is how to handle a missing journal ID without an
            ''' InvalidCastException from a typed cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsJournalIDNull() As Boolean
                Return Me.IsNull(Me.tableLorvoVexManualJournalTrn.JournalIDColumn)
            End Function
            
            ''' <summary>
            ''' Clearing the journal ID goes through the same indexer as the other setters, so it
            ''' raises the same column-change events and marks an Unchanged row Modified; the write
            ''' is accepted only if the column allows DBNull, otherwise the DataRow rejects it with
            ''' an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetJournalIDNull()
                ' Convert.DBNull is the same object as DBNull.Value, the marker ADO.NET uses for a
                ' missing cell and the value IsJournalIDNull tests for.
                Me(Me.tableLorvoVexManualJournalTrn.JournalIDColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class LorvoVexSettlementTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed reference to the owning table, set once in the constructor; every property in
            ''' this class uses it to reach its DataColumn, so it is what ties the row's accessors
            ''' to the right columns.
            ''' </summary>
            Private tableLorvoVexSettlementTrn As LorvoVexSettlementTrnDataTable
            
            ''' <summary>
            ''' The constructor is Friend, so callers cannot create a settlement row on their own.
            ''' Rows come from the table's row factory through NewRow or a load, which ties each row
            ''' to a LorvoVexSettlementTrnDataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run first: it binds the row to the table and record
                ' held by the builder, and only after it returns does Me.Table give the owning
                ' table.
                MyBase.New(rb)
                ' CType throws InvalidCastException if the builder came from a table of any other
                ' type, so a settlement row can only be built for a settlement table; the cast is
                ' done once here instead of on every property access.
                Me.tableLorvoVexSettlementTrn = CType(Me.Table,LorvoVexSettlementTrnDataTable)
            End Sub
            
            ''' <summary>
            ''' qSettleID and qSubSettleID are separate String columns; nothing here combines them
            ''' or checks uniqueness, so any key rule over them is enforced, if at all, by table
            ''' constraints, which an attached row checks on write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qSettleID() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.qSettleIDColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.qSettleIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qSubSettleID() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.qSubSettleIDColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.qSubSettleIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettleDate, AccDate and RevDate are independent Date columns; the row does not order
            ''' them or derive one from another, so a settlement with AccDate earlier than
            ''' SettleDate is stored exactly as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.SettleDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.SettleDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.AccDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.AccDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Because the getter casts to Date, reading RevDate on a settlement with no reversal
            ''' date stored throws InvalidCastException; calling IsNull on the table's RevDateColumn
            ''' is the check to make first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RevDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.RevDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.RevDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qEventTrxID is stored as a String only; the row does not resolve it to any other
            ''' row, so changing it updates nothing else.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.qEventTrxIDColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.qEventTrxIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Example: on an Unchanged row, setting Remarks to "late" makes RowState Modified and
            ''' keeps the old remark as the Original version until AcceptChanges, so GetChanges
            ''' includes the row and RejectChanges can restore the old text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.RemarksColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.RemarksColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.qCPCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qPaymentModeID() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.qPaymentModeIDColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.qPaymentModeIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettleBankAcc holds the account as a String; no format or existence check is made
            ''' when it is written.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleBankAcc() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.SettleBankAccColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.SettleBankAccColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The settlement row pairs Decimal amounts with String GL columns (BankedAmt with
            ''' BankGL, SettleAmt with SettleGL, and so on), but each property writes only its own
            ''' column: nothing here checks that amounts balance or that a GL is set when its amount
            ''' is non-zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BankedAmt() As Decimal
                Get
                    ' The Decimal read returns exactly what was written, so 1000.25D stored is
                    ' 1000.25D read, with no floating-point drift.
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.BankedAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.BankedAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BankGL() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.BankGLColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.BankGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' No column here is updated from the others: setting SettleAmt to 100D and BankedAmt
            ''' to 98D leaves FXGainsAmt and RoundAdj at whatever they held before, so any
            ''' difference has to be written by the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleAmt() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.SettleAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.SettleAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGL() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.SettleGLColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.SettleGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FXGainsAmt is a signed Decimal and the accessor keeps negatives as given, so a
            ''' negative amount is stored and returned with its sign.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FXGainsAmt() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.FXGainsAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.FXGainsAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FXGainsGL() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.FXGainsGLColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.FXGainsGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FCSettAmt and FCSettCostAmt follow the same amount and GL pattern; the accessors do
            ''' no currency conversion and store the Decimal as passed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCSettAmt() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.FCSettAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.FCSettAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCSettGL() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.FCSettGLColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.FCSettGLColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCSettCostAmt() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.FCSettCostAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.FCSettCostAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCSettCostGL() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.FCSettCostGLColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.FCSettCostGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaymentRef and VoucherNo are free String columns; the row applies no numbering and
            ''' does not generate a value, so each holds only what was assigned or loaded.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentRef() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.PaymentRefColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.PaymentRefColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VoucherNo() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.VoucherNoColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.VoucherNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrialBalanceRef() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.TrialBalanceRefColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.TrialBalanceRefColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BCC() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.BCCColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.BCCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ReversalFlag is a Short like the journal row's flags, not a Boolean; setting it does
            ''' not touch RevDate, so the two are assigned separately.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReversalFlag() As Short
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.ReversalFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.ReversalFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RoundAdj is an independent Decimal and the accessor applies no rounding itself, so a
            ''' value such as 0.005D is stored and returned with all its digits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RoundAdj() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.RoundAdjColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.RoundAdjColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy holds whatever string is written or loaded; the row does not read the
            ''' current user when it is created or changed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.KeyInByColumn) = value
                End Set
            End Property
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The constructor is Friend for the same reason as on the settlement row. Only the
            ''' position table's row factory creates these rows, which ties each one to a
            ''' pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Same ordering as the settlement row: the base constructor binds the builder's
                ' table first, and only then can Me.Table be cast and cached.
                MyBase.New(rb)
                ' Caching spares every property below a cast on each access; an
                ' InvalidCastException here means the builder belonged to a table of another type.
                Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail = CType(Me.Table,pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable)
            End Sub
            
            ''' <summary>
            ''' HistoryDate, PurchaseDate, MarketValueDate and MaturityDate are independent Date
            ''' columns; reading any of them when its cell is DBNull throws InvalidCastException
            ''' from the cast to Date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qMasterID and qProductType are read as stored; the row does not look up the master
            ''' or product record they refer to.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qMasterIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qProductTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PurchaseDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Example: if MaturityDate is DBNull, reading this property throws instead of
            ''' returning Date.MinValue, so callers test IsNull on MaturityDateColumn first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.MaturityDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode, qStockCode and ParcelID are stored as separate Strings; these accessors
            ''' enforce no key or relation among them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitFaceValue is read and written as a single Decimal; no property here multiplies
            ''' it by a quantity or derives another column from it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC and CostFC are stored independently; writing CostFC = 500D leaves CostSC
            ''' unchanged, since no accessor derives one cost from the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CostSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    ' Like every getter here, a DBNull cost throws on the Decimal cast rather than
                    ' reading as 0D.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CostFCColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
