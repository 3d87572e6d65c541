' Option Strict Off
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class spUTFMatchingProcessRow
        Inherits DataRow
        
        ''' <summary>
        ''' Clears the CpgCommAmt column of this row by storing DBNull rather than a typed value.
        ''' The column object comes from the row's table reference, so the write lands in the column
        ''' definition that table owns. This is the only way shown here to blank the column without
        ''' supplying a number.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCpgCommAmtNull()
            ' The write goes through the standard DataRow indexer, so the usual rules apply. A
            ' column whose AllowDBNull is False rejects the value with NoNullAllowedException, and
            ' a ReadOnly column raises ReadOnlyException. An Unchanged row that is not inside
            ' BeginEdit becomes Modified. The table's ColumnChanging and ColumnChanged events fire
            ' before and after the store.
            Me(Me.tablespUTFMatchingProcess.CpgCommAmtColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether TranPrice currently holds DBNull by asking DataRow.IsNull with the
        ''' table's column object. Check it before reading the column as a typed value, because a
        ''' DBNull cell has no price to convert. For example, a row whose TranPrice was just cleared
        ''' returns True here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTranPriceNull() As Boolean
            ' IsNull reads the row's default version. Inside a BeginEdit block that is the
            ' proposed value, so a Set...Null made during the edit is already visible here before
            ' EndEdit. On a deleted row there is no current version, and the check throws instead
            ' of returning.
            Return Me.IsNull(Me.tablespUTFMatchingProcess.TranPriceColumn)
        End Function
        
        ''' <summary>
        ''' Blanks TranPrice by storing DBNull through the indexer. After this call IsTranPriceNull
        ''' returns True until some non-null value is written to the column. A later RejectChanges
        ''' on the row would restore the earlier value instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTranPriceNull()
            Me(Me.tablespUTFMatchingProcess.TranPriceColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the ServiceFee column for DBNull using the column object held by the table
        ''' reference. It does not compare against zero, so a fee of 0 and a missing fee are
        ''' distinct. A stored 0 returns False, while a cleared fee returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsServiceFeeNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.ServiceFeeColumn)
        End Function
        
        ''' <summary>
        ''' Clears ServiceFee to DBNull rather than to zero. Code that totals fees must test
        ''' IsServiceFeeNull first instead of treating the cell as a number. The assignment fails if
        ''' the column was defined with AllowDBNull set to False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetServiceFeeNull()
            Me(Me.tablespUTFMatchingProcess.ServiceFeeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRSSplit for DBNull through DataRow.IsNull, using the same column object that
        ''' SetPRSSplitNull writes. Because both sides share that object, the test and the clear
        ''' always refer to one cell of this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRSSplitNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.PRSSplitColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in PRSSplit. Like every setter here, it changes the in-memory row only and
        ''' writes nothing to a database by itself. For a row that is not being edited, the change
        ''' also marks it Modified so that a later save can pick it up.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRSSplitNull()
            Me(Me.tablespUTFMatchingProcess.PRSSplitColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when PRSOriUTFID holds DBNull. A missing identifier is told apart from any
        ''' stored value only by this test, not by comparing against an empty or default value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRSOriUTFIDNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.PRSOriUTFIDColumn)
        End Function
        
        ''' <summary>
        ''' Sets PRSOriUTFID to DBNull. If the column takes part in a unique constraint or a
        ''' relation of the table, the usual DataRow rules for null values in keys apply at the
        ''' moment of this write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRSOriUTFIDNull()
            Me(Me.tablespUTFMatchingProcess.PRSOriUTFIDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks PRSAccType for DBNull via the table's column object. It returns a plain Boolean
        ''' and never reads the stored value itself, so it is safe to call before any conversion of
        ''' that value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRSAccTypeNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.PRSAccTypeColumn)
        End Function
        
        ''' <summary>
        ''' Clears PRSAccType by assigning DBNull through the row indexer. The ColumnChanging
        ''' handlers of the owning table see the proposed DBNull first and may reject it by
        ''' throwing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRSAccTypeNull()
            Me(Me.tablespUTFMatchingProcess.PRSAccTypeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether SettleCurrency is DBNull. An empty string stored in the column is a
        ''' value, not a null, so this function returns False for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSettleCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.SettleCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into SettleCurrency. The currency is then absent rather than blank:
        ''' IsSettleCurrencyNull returns True, and a string read of the cell would see DBNull, not
        ''' text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSettleCurrencyNull()
            Me(Me.tablespUTFMatchingProcess.SettleCurrencyColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests UnitRounding for DBNull with DataRow.IsNull and the column object from
        ''' tablespUTFMatchingProcess. A rounding setting of 0 stored in the cell counts as present
        ''' and returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitRoundingNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.UnitRoundingColumn)
        End Function
        
        ''' <summary>
        ''' Clears UnitRounding to DBNull through the indexer. Any code that rounds units from this
        ''' row must then handle the missing setting itself, because no value remains in the cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitRoundingNull()
            Me(Me.tablespUTFMatchingProcess.UnitRoundingColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when qCampaignCode holds DBNull. The name keeps its lower-case leading q,
        ''' and the column object is looked up under that exact spelling on the table reference.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCampaignCodeNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.qCampaignCodeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in qCampaignCode, the last of the nullable columns this row exposes a
        ''' clear for.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCampaignCodeNull()
            ' DBNull is written rather than Nothing. Assigning Nothing to a DataRow cell is also
            ' turned into a null by ADO.NET, but DBNull states the intent exactly and matches what
            ' IsNull tests for.
            Me(Me.tablespUTFMatchingProcess.qCampaignCodeColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pFoUTFSwitchTrnRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the typed row the event refers to. It is assigned only in the constructor, and the
        ''' class shows no other setter.
        ''' </summary>
        Private eventRow As pFoUTFSwitchTrnRow
        
        ''' <summary>
        ''' Holds the DataRowAction passed in, one of Add, Change, Delete, Commit, Rollback,
        ''' ChangeOriginal, ChangeCurrentAndOriginal or Nothing.
        ''' </summary>
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Captures the row and action for handlers. No argument is validated, so a Nothing row is
        ''' stored as given and later returned by Row unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pFoUTFSwitchTrnRow, ByVal action As DataRowAction)
            MyBase.New
            ' The reference is kept, not a copy. A handler that edits fields through Row changes
            ' the live row in its table.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored pFoUTFSwitchTrn row, typed so handlers can use its column properties
        ''' without casting from DataRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pFoUTFSwitchTrnRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action stored at construction. Handlers usually branch on it, for example
        ''' skipping work when it is Rollback or Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed row for the redemption unit-value result. Its type name keeps the spelling
        ''' Redeemption exactly as declared, and references to it must match.
        ''' </summary>
        Private eventRow As sp_UTFGetCurrentUnitnValueForRedeemptionRow
        
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Stores both arguments without checks. The event arguments do not themselves keep the row
        ''' and the action consistent with each other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_UTFGetCurrentUnitnValueForRedeemptionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Gives handlers the same row reference passed to the constructor. Reading a column of a
        ''' deleted row through it throws DeletedRowInaccessibleException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_UTFGetCurrentUnitnValueForRedeemptionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction as given. For a Delete action the row's current values may no
        ''' longer be readable, so the original version should be used instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pGetUTFSetDateRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row reference for the pGetUTFSetDate result, kept private and exposed only through the
        ''' read-only Row property.
        ''' </summary>
        Private eventRow As pGetUTFSetDateRow
        
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Fixes the row and action once. The class declares neither a setter nor a parameterless
        ''' constructor, so every instance carries the pair it was built with.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pGetUTFSetDateRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pGetUTFSetDateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GetUnitTransferByDateNGroupIDRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed row for the unit-transfer-by-date-and-group result, held exactly as passed in.
        ''' </summary>
        Private eventRow As sp_GetUnitTransferByDateNGroupIDRow
        
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Same pattern as the other argument classes: MyBase.New initialises EventArgs, then both
        ''' fields are filled. Nothing else happens, so construction cannot fail.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GetUnitTransferByDateNGroupIDRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GetUnitTransferByDateNGroupIDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaUTFIncomeDistMethodCalsavoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row of the income distribution method table, with the Calsavo suffix kept as declared.
        ''' The field type must match the row class of that exact name.
        ''' </summary>
        Private eventRow As aaUTFIncomeDistMethodCalsavoRow
        
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Stores the row and action. Handlers receive them unchanged through Row and Action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaUTFIncomeDistMethodCalsavoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaUTFIncomeDistMethodCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spUTFTrnProcessRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed row for the transaction process result carried by this event.
        ''' </summary>
        Private eventRow As spUTFTrnProcessRow
        
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Two-field constructor matching the rest. Neither value is checked, so a caller passing
        ''' Nothing for the row gets Nothing back from Row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spUTFTrnProcessRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spUTFTrnProcessRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BoUTFProcessSequenceCalsavoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row of the process sequence table, held so handlers can read the sequence data without a
        ''' cast.
        ''' </summary>
        Private eventRow As BoUTFProcessSequenceCalsavoRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BoUTFProcessSequenceCalsavoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As BoUTFProcessSequenceCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BoUTFProcessGrpCalsavoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row of the process group table. The argument object keeps only this reference and the
        ''' action, and no copy of the column values.
        ''' </summary>
        Private eventRow As BoUTFProcessGrpCalsavoRow
        
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Stores the pair once. Because the stored row is live, its values as seen by a handler
        ''' are whatever the row holds when the handler reads them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BoUTFProcessGrpCalsavoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As BoUTFProcessGrpCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaUTFTransactionLimitCalsavoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row of the transaction limit table, typed so limit columns are read through the row's
        ''' own properties.
        ''' </summary>
        Private eventRow As aaUTFTransactionLimitCalsavoRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaUTFTransactionLimitCalsavoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaUTFTransactionLimitCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class UTFEntryViewRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row of the entry view table carried by the event.
        ''' </summary>
        Private eventRow As UTFEntryViewRow
        
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Fills both fields after EventArgs is initialised. This mirrors every other argument
        ''' class here, so changing one pattern means changing them all alike.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As UTFEntryViewRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As UTFEntryViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_CheckUTFFOPosRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed row for the position check result.
        ''' </summary>
        Private eventRow As sp_CheckUTFFOPosRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_CheckUTFFOPosRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_CheckUTFFOPosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spGenIncomeDistributionRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row produced for income distribution generation, kept as a private reference.
        ''' </summary>
        Private eventRow As spGenIncomeDistributionRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spGenIncomeDistributionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spGenIncomeDistributionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spEODUpdateReInvUnitRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row of the end-of-day reinvested unit update result.
        ''' </summary>
        Private eventRow As spEODUpdateReInvUnitRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spEODUpdateReInvUnitRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spEODUpdateReInvUnitRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spResetIncomeDistributionRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row of the income distribution reset result. As with the others, Row returns this exact
        ''' instance.
        ''' </summary>
        Private eventRow As spResetIncomeDistributionRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spResetIncomeDistributionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spResetIncomeDistributionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spIncomeDistAccUnitsDetailsRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row of the per-account income distribution unit details result.
        ''' </summary>
        Private eventRow As spIncomeDistAccUnitsDetailsRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spIncomeDistAccUnitsDetailsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spIncomeDistAccUnitsDetailsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pGetCrCnSumbyValueDateRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row of the credit or cash summary by value date result. The abbreviations in its name
        ''' are kept as declared.
        ''' </summary>
        Private eventRow As pGetCrCnSumbyValueDateRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pGetCrCnSumbyValueDateRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pGetCrCnSumbyValueDateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BoAAAUPricingTrnRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row of the pricing transaction table.
        ''' </summary>
        Private eventRow As BoAAAUPricingTrnRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BoAAAUPricingTrnRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As BoAAAUPricingTrnRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BoAAAUPricingInputTrnRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row of the pricing input transaction table. It is distinct from the pricing transaction
        ''' row above, so the two argument classes are not interchangeable.
        ''' </summary>
        Private eventRow As BoAAAUPricingInputTrnRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BoAAAUPricingInputTrnRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As BoAAAUPricingInputTrnRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class BoAAAUPricingInputTrnSettleDateRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row of the pricing input settle-date table. This argument class is declared Partial, so
        ''' further members may be added to it in another part of the class.
        ''' </summary>
        Private eventRow As BoAAAUPricingInputTrnSettleDateRow
        
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Stores the row and action in the same way as the non-partial argument classes, without
        ''' validating either.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BoAAAUPricingInputTrnSettleDateRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored settle-date row reference as passed to the constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As BoAAAUPricingInputTrnSettleDateRow
            Get
                Return Me.eventRow
            End Get
        End Property
    End Class
    
End Class
End Namespace
