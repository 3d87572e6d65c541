' Gives typed access to one result row of the spUpdateOvrAgentPaymentIDNFlag table in the
' DsProAgyBo DataSet, and defines event-argument classes that each pair a typed row with the
' DataRowAction applied to it. The row's PassFlag and ErrorMessage properties read and write the
' underlying DataRow cells through column objects reached from the row's table reference. A DBNull
' cell becomes a StrongTypingException on read, so the IsXNull and SetXNull pairs are how callers
' test for and store DBNull without tripping that exception. The row members share no state beyond
' the DataRow itself and can be called in any order, but a read of PassFlag or ErrorMessage should
' be guarded by the matching IsNull check when the cell may be empty. Each event-argument class
' stores the row and action given to its constructor and returns them unchanged.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spUpdateOvrAgentPaymentIDNFlagRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed view of the PassFlag cell. Reading goes through the DataRow indexer, so it sees
        ''' the row's current version. Writing goes through the same indexer, so the usual DataRow
        ''' column-change handling runs before the new value is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                ' The Try exists only to turn the cast failure raised on a DBNull cell into the
                ' DataSet's own StrongTypingException, so callers catch one exception type for an
                ' empty typed column.
                Try 
                    ' Worked example: if the cell holds the integer 1, CType unboxes it and the
                    ' getter returns 1. If the cell holds DBNull, CType cannot turn DBNull into an
                    ' Integer and raises InvalidCastException, which the Catch below handles.
                    Return CType(Me(Me.tablespUpdateOvrAgentPaymentIDNFlag.PassFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is passed as the inner exception, so the
                    ' low-level cast detail stays available to anyone inspecting the failure. The
                    ' message always blames DBNull, because that is the case this handler is
                    ' written for.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassFlag' in table 'spUpdateOvrAgentPaymentIDNFlag' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Boxes the Integer into the row cell. To store an empty value, call
                ' SetPassFlagNull instead, because an Integer property cannot carry DBNull through
                ' this setter.
                Me(Me.tablespUpdateOvrAgentPaymentIDNFlag.PassFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed view of the ErrorMessage cell. It follows the same read and write path as
        ''' PassFlag, including the DBNull-to-StrongTypingException translation, so an empty message
        ''' cannot be read as an empty string or Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrorMessage() As String
            Get
                Try 
                    ' For a cell holding DBNull, CType to String raises InvalidCastException
                    ' rather than returning Nothing or an empty string. That is why callers must
                    ' check IsErrorMessageNull before reading a message that may be missing.
                    Return CType(Me(Me.tablespUpdateOvrAgentPaymentIDNFlag.ErrorMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Same translation as for PassFlag. The inner exception keeps the cast
                    ' failure, and the message names the column and table so the empty cell can be
                    ' located.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ErrorMessage' in table 'spUpdateOvrAgentPaymentIDNFlag' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the string as given. Clearing the cell to DBNull is done through
                ' SetErrorMessageNull, not by assigning an empty string here.
                Me(Me.tablespUpdateOvrAgentPaymentIDNFlag.ErrorMessageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null test for the qAgentCode cell. It reads the cell without casting, so it never throws
        ''' on an empty value. Use it to branch before any typed access to that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAgentCodeNull() As Boolean
            ' DataRow.IsNull returns True only when the cell holds DBNull. An empty string or zero
            ' stored in the cell counts as not null.
            Return Me.IsNull(Me.tablespUpdateOvrAgentPaymentIDNFlag.qAgentCodeColumn)
        End Function
        
        ''' <summary>
        ''' Marks the qAgentCode cell as empty. This is the only way in this row class to put DBNull
        ''' into that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAgentCodeNull()
            ' Convert.DBNull is the same singleton as DBNull.Value. If the column were configured
            ' to disallow nulls, the DataColumn would reject this assignment with
            ' NoNullAllowedException.
            Me(Me.tablespUpdateOvrAgentPaymentIDNFlag.qAgentCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the DebitBankAccNo cell. Like the other IsXNull members, it inspects the
        ''' stored value directly and cannot raise a cast error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDebitBankAccNoNull() As Boolean
            ' Returns False for any stored account value, including an empty string. Only an
            ' actual DBNull cell yields True.
            Return Me.IsNull(Me.tablespUpdateOvrAgentPaymentIDNFlag.DebitBankAccNoColumn)
        End Function
        
        ''' <summary>
        ''' Clears the DebitBankAccNo cell to DBNull so the column reads as having no value, rather
        ''' than as holding an empty account number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDebitBankAccNoNull()
            ' Goes through the same indexer as a normal write, so the row's change tracking treats
            ' clearing the cell as an ordinary modification.
            Me(Me.tablespUpdateOvrAgentPaymentIDNFlag.DebitBankAccNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the PassFlag getter. Call this first whenever the flag may be missing, because
        ''' reading PassFlag on an empty cell throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            ' Example: a row whose PassFlag cell was never set and defaults to DBNull returns True
            ' here. After PassFlag = 0 it returns False, because zero is a real value.
            Return Me.IsNull(Me.tablespUpdateOvrAgentPaymentIDNFlag.PassFlagColumn)
        End Function
        
        ''' <summary>
        ''' The only way to return PassFlag to the empty state, since the Integer-typed setter
        ''' always stores a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            ' After this runs, IsPassFlagNull returns True and any read of PassFlag throws until a
            ' number is assigned again.
            Me(Me.tablespUpdateOvrAgentPaymentIDNFlag.PassFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the ErrorMessage getter. When it returns True, reading ErrorMessage would
        ''' throw rather than return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsErrorMessageNull() As Boolean
            ' True only for DBNull. A stored empty string means the cell has a value, and the
            ' getter returns that empty string normally.
            Return Me.IsNull(Me.tablespUpdateOvrAgentPaymentIDNFlag.ErrorMessageColumn)
        End Function
        
        ''' <summary>
        ''' Resets ErrorMessage to the empty state so that IsErrorMessageNull reports True, which
        ''' differs from storing an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetErrorMessageNull()
            ' Uses the same DBNull assignment pattern as the other SetXNull members, so the same
            ' change tracking applies here.
            Me(Me.tablespUpdateOvrAgentPaymentIDNFlag.ErrorMessageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _AgencyClosingDateHstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the _AgencyClosingDateHstRow the event concerns. Because DataRow is a reference
        ''' type, this is the caller's row object, not a copy, and later edits to the row show
        ''' through it.
        ''' </summary>
        Private eventRow As _AgencyClosingDateHstRow
        
        ''' <summary>
        ''' The change reported for the row. DataRowAction is a flags enum (Nothing 0, Delete 1,
        ''' Change 2, Rollback 4, Commit 8, Add 16, ChangeOriginal 32, ChangeCurrentAndOriginal 64),
        ''' so test it with And rather than equality when combined values are possible.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments as given, with no validation. A Nothing row is kept as Nothing,
        ''' and handlers reading Row would then get Nothing back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _AgencyClosingDateHstRow, ByVal action As Global.System.Data.DataRowAction)
            ' Runs the EventArgs base constructor before the fields are set. EventArgs keeps no
            ' state of its own.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row reference unchanged, so a handler reads the row's current values
        ''' at the time it reads them, not a snapshot taken when the event was created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _AgencyClosingDateHstRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the stored action. Example: for a value of Change (2), Action And
        ''' DataRowAction.Add gives 0, so the handler can tell the row was edited, not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _AgencyProcessSequenceCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries an _AgencyProcessSequenceCalsavoRow and its DataRowAction under the same rules as
        ''' the closing-date event arguments: a live row reference, read-only after construction,
        ''' and no null check.
        ''' </summary>
        Private eventRow As _AgencyProcessSequenceCalsavoRow
        
        ''' <summary>
        ''' Holds the action paired with the row above. It is fixed by the constructor, and no
        ''' member of this class changes it afterwards.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _AgencyProcessSequenceCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _AgencyProcessSequenceCalsavoRow
            Get
                ' Hands back the same row object passed to the constructor, so handlers can read
                ' or edit it directly.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the flags value unchanged. Compare it with DataRowAction members rather
                ' than raw integers so the meaning stays readable.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GenAgentAccountHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The sp_GenAgentAccountHistRow the event is about, held by reference.
        ''' </summary>
        Private eventRow As sp_GenAgentAccountHistRow
        
        ''' <summary>
        ''' The action for that row. A value of Nothing (0) means the event reports no change.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GenAgentAccountHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GenAgentAccountHistRow
            Get
                ' Returns the stored reference, so two reads always return the same object.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the DataRowAction recorded at construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GenerateAgentOverridingHstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The sp_GenerateAgentOverridingHstRow this event refers to, held by reference, not
        ''' copied.
        ''' </summary>
        Private eventRow As sp_GenerateAgentOverridingHstRow
        
        ''' <summary>
        ''' The change applied to that row, as a flags value that may combine members.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GenerateAgentOverridingHstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GenerateAgentOverridingHstRow
            Get
                ' Yields the live row, so edits made through it go into the owning table as normal
                ' row edits.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Example: a value of Delete (1) tested with Action And DataRowAction.Delete gives
                ' 1, which confirms a deletion.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GenerateAgentTrailerHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The sp_GenerateAgentTrailerHistRow carried by the event, held as a reference.
        ''' </summary>
        Private eventRow As sp_GenerateAgentTrailerHistRow
        
        ''' <summary>
        ''' The DataRowAction describing what happened to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GenerateAgentTrailerHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GenerateAgentTrailerHistRow
            Get
                ' Returns the row given to the constructor.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action given to the constructor.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_RollAgentCommRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The sp_RollAgentCommRow the event concerns. It refers to the caller's object rather than
        ''' a copy.
        ''' </summary>
        Private eventRow As sp_RollAgentCommRow
        
        ''' <summary>
        ''' Recorded action for the row, which callers can combine-test against DataRowAction flags.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_RollAgentCommRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_RollAgentCommRow
            Get
                ' Returns the row reference unchanged.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Example: a value of Commit (8) signals that the row's changes were accepted, not
                ' newly edited.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spGetAgentAccountCommDetailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Reference to the spGetAgentAccountCommDetailsRow the event reports on.
        ''' </summary>
        Private eventRow As spGetAgentAccountCommDetailsRow
        
        ''' <summary>
        ''' The action paired with that row, set only by the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spGetAgentAccountCommDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spGetAgentAccountCommDetailsRow
            Get
                ' Gives back the stored row so a handler can inspect its current column values.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Gives back the stored action flags.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spCalcAgentBaseCommRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The spCalcAgentBaseCommRow linked to this event, held by reference.
        ''' </summary>
        Private eventRow As spCalcAgentBaseCommRow
        
        ''' <summary>
        ''' The DataRowAction reported for that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spCalcAgentBaseCommRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spCalcAgentBaseCommRow
            Get
                ' Returns the same object each time, never a new row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Example: a value of Rollback (4) means the row's pending edits were discarded.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _AgentPaymentTrnRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The _AgentPaymentTrnRow the event carries, as a live reference.
        ''' </summary>
        Private eventRow As _AgentPaymentTrnRow
        
        ''' <summary>
        ''' The change applied to that payment row, kept as a flags value.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _AgentPaymentTrnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _AgentPaymentTrnRow
            Get
                ' Returns the stored row reference.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class LorvoVexPaymentSettlementTrnRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries a LorvoVexPaymentSettlementTrnRow and its DataRowAction. The row is a live
        ''' reference, and both values are read-only once constructed.
        ''' </summary>
        Private eventRow As LorvoVexPaymentSettlementTrnRow
        
        ''' <summary>
        ''' Flags value paired with the settlement row. It can be tested with And against
        ''' DataRowAction members.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexPaymentSettlementTrnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexPaymentSettlementTrnRow
            Get
                ' Hands back the row the constructor received.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Hands back the action the constructor received.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _AgentChargeCodeCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries an _AgentChargeCodeCalsavoRow and its DataRowAction. The row is a live reference,
        ''' and both values are read-only once constructed.
        ''' </summary>
        Private eventRow As _AgentChargeCodeCalsavoRow
        
        ''' <summary>
        ''' DataRowAction recorded alongside the charge-code row. Nothing (0) means no change is
        ''' reported.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _AgentChargeCodeCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _AgentChargeCodeCalsavoRow
            Get
                ' Returns the same row object given to the constructor.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Example: a value of Add (16) means the row was newly added to its table.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spCalcCapitalInjSalesChargeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The spCalcCapitalInjSalesChargeRow the event refers to, held by reference.
        ''' </summary>
        Private eventRow As spCalcCapitalInjSalesChargeRow
        
        ''' <summary>
        ''' The action reported for that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spCalcCapitalInjSalesChargeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spCalcCapitalInjSalesChargeRow
            Get
                ' Returns the stored row, so edits through it change the actual table row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action flags.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _AgentCampaignCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries an _AgentCampaignCalsavoRow and its DataRowAction. The row is a live reference, and
        ''' both values are read-only once constructed.
        ''' </summary>
        Private eventRow As _AgentCampaignCalsavoRow
        
        ''' <summary>
        ''' Action flags stored with the campaign row. They are set only by the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _AgentCampaignCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _AgentCampaignCalsavoRow
            Get
                ' Returns the stored row reference.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Example: ChangeCurrentAndOriginal (64) means both the current and original
                ' versions of the row were changed.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pvAgencyClosingDateHstSortDescRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The pvAgencyClosingDateHstSortDescRow this event concerns, kept by reference.
        ''' </summary>
        Private eventRow As pvAgencyClosingDateHstSortDescRow
        
        ''' <summary>
        ''' The DataRowAction describing what happened to it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pvAgencyClosingDateHstSortDescRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pvAgencyClosingDateHstSortDescRow
            Get
                ' Returns the row given at construction.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action given at construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spReCalcAgentBaseCommTrnRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The spReCalcAgentBaseCommTrnRow carried by the event, held as a reference.
        ''' </summary>
        Private eventRow As spReCalcAgentBaseCommTrnRow
        
        ''' <summary>
        ''' Action flags for that row, which may combine several DataRowAction values.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spReCalcAgentBaseCommTrnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spReCalcAgentBaseCommTrnRow
            Get
                ' Returns the stored row object.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _AgentTrailerCommCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries an _AgentTrailerCommCalsavoRow and its DataRowAction. The row is a live reference,
        ''' and both values are read-only once constructed.
        ''' </summary>
        Private eventRow As _AgentTrailerCommCalsavoRow
        
        ''' <summary>
        ''' Action recorded with the trailer-commission row. It is readable through Action and
        ''' cannot be changed from outside.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _AgentTrailerCommCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _AgentTrailerCommCalsavoRow
            Get
                ' Gives the live row back to the handler.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Example: ChangeOriginal (32) means only the row's original version was changed.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GenerateAgentUTFTrailerHistRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The sp_GenerateAgentUTFTrailerHistRow the event refers to, kept as a reference.
        ''' </summary>
        Private eventRow As sp_GenerateAgentUTFTrailerHistRow
        
        ''' <summary>
        ''' The DataRowAction for that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GenerateAgentUTFTrailerHistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GenerateAgentUTFTrailerHistRow
            Get
                ' Returns the row passed in.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action passed in.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _AgentFundHstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The _AgentFundHstRow this event carries, as a live reference.
        ''' </summary>
        Private eventRow As _AgentFundHstRow
        
        ''' <summary>
        ''' Change flags reported for the fund history row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _AgentFundHstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _AgentFundHstRow
            Get
                ' Returns the stored row, the same instance on every call.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action flags.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pGetTranAgentCodeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The pGetTranAgentCodeRow the event concerns, held by reference.
        ''' </summary>
        Private eventRow As pGetTranAgentCodeRow
        
        ''' <summary>
        ''' The action applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pGetTranAgentCodeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pGetTranAgentCodeRow
            Get
                ' Returns the stored row reference.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored DataRowAction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_ChangeAgentCodeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The sp_ChangeAgentCodeRow tied to this event, held by reference, not copied.
        ''' </summary>
        Private eventRow As sp_ChangeAgentCodeRow
        
        ''' <summary>
        ''' Flags value describing the change made to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_ChangeAgentCodeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_ChangeAgentCodeRow
            Get
                ' Returns the row given to the constructor, so handlers see its current contents.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Example: a combined value such as Change Or Commit (2 + 8 = 10) passes both the
                ' Change and the Commit flag tests, so test flags separately rather than comparing
                ' for equality.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
End Namespace
