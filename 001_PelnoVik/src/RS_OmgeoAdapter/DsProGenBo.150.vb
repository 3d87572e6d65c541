' Carries change notifications for the typed tables of the DsProGenBo DataSet: each nested class
' pairs one typed row with the DataRowAction that says what happened to it, so a handler gets both
' without casting. Control runs the same way in every class: a caller passes a row and an action
' to New, which runs the EventArgs constructor and stores both in private fields, and read-only
' properties return what was stored. No class shares state with another, and the fields are
' written only in constructors, so every read after New sees the constructor's values. Option
' Strict Off lets narrowing conversions in this file compile and fail, if at all, only at run
' time.
Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the typed row for one change on the pLorvoVexPositionTrnSelectNetProceedSCMtm
            ''' table, so a handler can read its columns without casting from a general row type.
            ''' </summary>
            Private eventRow As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
            
            ''' <summary>
            ''' Records the kind of change made to eventRow as a DataRowAction value such as Add,
            ''' Change or Delete; because it is an enumeration value and not a reference, it is
            ''' never Nothing.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute makes a debugger using Just My Code step over this
            ''' constructor, so to watch the row and action arrive, break in the code that creates
            ''' the argument.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionTrnSelectNetProceedSCMtmRow, ByVal action As Global.System.Data.DataRowAction)
                ' Runs the parameterless EventArgs constructor before the fields are set;
                ' EventArgs carries no data of its own, so everything a handler reads comes from
                ' the two assignments below.
                MyBase.New
                ' Nothing is checked here: if row is Nothing it is stored as is and Row later
                ' returns Nothing, so a handler that reads columns must test for that first.
                Me.eventRow = row
                ' The two assignments do not read each other, so their order does not matter;
                ' after this line the object is complete and nothing in the class changes it
                ' again.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Exposes the typed row without a setter, so a handler cannot replace which row this
            ''' event refers to for anyone else who reads the same argument object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
                Get
                    ' Example: after New(r, DataRowAction.Change) this returns r on every call;
                    ' the getter does no work beyond reading the field.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Lets a handler branch on the kind of change, for instance treating DataRowAction.Add
            ''' and DataRowAction.Delete differently while reading the same Row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action passed to New unchanged; with New(r,
                    ' DataRowAction.Delete) every read gives Delete.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pGetTrnTotFVCostByFundByDateRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for pGetTrnTotFVCostByFundByDate; the field is Private and the property
            ''' over it has no setter, so only the constructor places a value in it.
            ''' </summary>
            Private eventRow As pGetTrnTotFVCostByFundByDateRow
            
            ''' <summary>
            ''' Kind of change for that row; it holds whatever DataRowAction the caller chose, and
            ''' the class does not compare it with the row's own state.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The parameter is typed as pGetTrnTotFVCostByFundByDateRow, so a caller holding a
            ''' general row must convert it; in a file with Option Strict Off, like this one, that
            ''' conversion compiles silently and throws InvalidCastException at run time when the
            ''' object is of another type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pGetTrnTotFVCostByFundByDateRow, ByVal action As Global.System.Data.DataRowAction)
                ' The base EventArgs constructor takes no arguments, which is why the row and
                ' action have to be kept in fields of this class.
                MyBase.New
                ' Stores the row exactly as received, Nothing included.
                Me.eventRow = row
                ' Stores the action; together with the line above this fixes both values for the
                ' life of the object.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pGetTrnTotFVCostByFundByDateRow
                Get
                    ' Plain field read; the value cannot differ between calls because nothing
                    ' after New writes eventRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored DataRowAction; a handler that only cares about inserts
                    ' can test Action = DataRowAction.Add and return early otherwise.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pGetMVFCByAssetClassRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for pGetMVFCByAssetClass; handlers reach it through Row, the one member
            ''' that returns it.
            ''' </summary>
            Private eventRow As pGetMVFCByAssetClassRow
            
            ''' <summary>
            ''' DataRowAction describing that row's change, returned by Action.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute here and on both properties hides these members from
            ''' Just My Code stepping, so stepping into Row or Action returns straight to the
            ''' caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pGetMVFCByAssetClassRow, ByVal action As Global.System.Data.DataRowAction)
                ' Base construction comes first because Visual Basic requires a MyBase.New call to
                ' be the first statement of a constructor that makes one.
                MyBase.New
                ' Keeps the row handed in; no column is read here, so building the argument never
                ' touches the row's data.
                Me.eventRow = row
                ' Keeps the action; DataRowAction.Nothing is accepted and stored like any other
                ' value.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pGetMVFCByAssetClassRow
                Get
                    ' Returns the row stored by New; two reads after New(r, DataRowAction.Add)
                    ' both give r.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored action with no mapping between enumeration values.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionTrnFundBrokerExpRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for pLorvoVexPositionTrnFundBrokerExp. Because the class is nested and
            ''' Public, outside code reaches it as
            ''' DsProGenBo.pLorvoVexPositionTrnFundBrokerExpRowChangeEvent.
            ''' </summary>
            Private eventRow As pLorvoVexPositionTrnFundBrokerExpRow
            
            ''' <summary>
            ''' Companion to eventRow naming the change applied to it; inside the class it is read
            ''' only by the Action property.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' There is no other constructor, so every instance of this class starts with a row and
            ''' an action chosen by whoever creates it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionTrnFundBrokerExpRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs is the base so the object can be passed as the e argument of a
                ' standard (sender, e) event handler.
                MyBase.New
                ' Stores the row for Row to return; the class neither validates nor alters it.
                Me.eventRow = row
                ' Stores the action for Action to return.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionTrnFundBrokerExpRow
                Get
                    ' Returns the row passed to New, or Nothing if Nothing was passed.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only, so no handler can change the action that later readers of the same
            ''' argument object see.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns eventAction as set in New.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionTrnComBrokerExpRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for pLorvoVexPositionTrnComBrokerExp. The class has the same shape as its
            ''' neighbours, and only the row type differs.
            ''' </summary>
            Private eventRow As pLorvoVexPositionTrnComBrokerExpRow
            
            ''' <summary>
            ''' DataRowAction paired with eventRow above; set with it in New and not changed
            ''' afterwards.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The constructor's shape matches the other classes here except for the row type, so
            ''' code creating these arguments differs only in which class and row it names.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionTrnComBrokerExpRow, ByVal action As Global.System.Data.DataRowAction)
                ' Calls the EventArgs constructor; the class depends on no base state beyond that.
                MyBase.New
                ' Copies both arguments into the fields; neither is checked, so Nothing for the
                ' row and any DataRowAction value pass through unchanged.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionTrnComBrokerExpRow
                Get
                    ' Returns the stored row; repeated reads give the same value since eventRow is
                    ' written only in New.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored DataRowAction; New(r, DataRowAction.Commit) makes this
                    ' return Commit.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_TaxGainsDisposalByFundRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for sp_TaxGainsDisposalByFund; Private, written once in New and read
            ''' through Row.
            ''' </summary>
            Private eventRow As sp_TaxGainsDisposalByFundRow
            
            ''' <summary>
            ''' Change kind for that row, read through Action.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Takes the row already typed, so a handler reading Row gets
            ''' sp_TaxGainsDisposalByFundRow members directly, without a cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_TaxGainsDisposalByFundRow, ByVal action As Global.System.Data.DataRowAction)
                ' Base constructor call; it has to stay the first statement in the body.
                MyBase.New
                ' Stores the row; Nothing stays Nothing.
                Me.eventRow = row
                ' Stores the action; this is the last write to either field.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_TaxGainsDisposalByFundRow
                Get
                    ' Returns eventRow unchanged.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Puts the change kind next to the row, so one argument object answers both which row
            ''' changed and how.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns eventAction unchanged.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetFinYearStartRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for sp_GetFinYearStart, held for the life of this argument object.
            ''' </summary>
            Private eventRow As sp_GetFinYearStartRow
            
            ''' <summary>
            ''' DataRowAction for that row, held alongside it.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both fields are Private and neither property has a setter, so this constructor is
            ''' the only place either value can be set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetFinYearStartRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs construction runs before the fields are assigned.
                MyBase.New
                ' Assigns the row, then the action on the next line; each assignment stands alone,
                ' so reordering them leaves the result the same.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GetFinYearStartRow
                Get
                    ' Returns the stored sp_GetFinYearStartRow, or Nothing if New received
                    ' Nothing.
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
        Public Class sp_GetFinYearEndRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for sp_GetFinYearEnd; the class has no Shared members, so separate
            ''' instances never see each other's rows.
            ''' </summary>
            Private eventRow As sp_GetFinYearEndRow
            
            ''' <summary>
            ''' Change kind for that row.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Each instance describes one row change; a caller reporting two changes builds two
            ''' instances rather than updating one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetFinYearEndRow, ByVal action As Global.System.Data.DataRowAction)
                ' Base constructor first, as the language requires.
                MyBase.New
                ' Stores the row as given.
                Me.eventRow = row
                ' Stores the action as given.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GetFinYearEndRow
                Get
                    ' Returns the stored row.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Declared ReadOnly, so assigning to Action from outside the class does not compile.
            ''' </summary>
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
        Public Class pLorvoVexSettlementMasterDetailSelectRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for pLorvoVexSettlementMasterDetailSelect. It is written only by the
            ''' constructor.
            ''' </summary>
            Private eventRow As pLorvoVexSettlementMasterDetailSelectRow
            
            ''' <summary>
            ''' Change kind paired with eventRow, also written only by the constructor.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Accepts any DataRowAction value and offers no default, so callers must name one,
            ''' such as DataRowAction.Change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexSettlementMasterDetailSelectRow, ByVal action As Global.System.Data.DataRowAction)
                ' Runs the EventArgs constructor.
                MyBase.New
                ' Stores the row for Row.
                Me.eventRow = row
                ' Stores the action for Action.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexSettlementMasterDetailSelectRow
                Get
                    ' Returns the row given to New.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the change kind without recomputing it, so it reflects the value the caller
            ''' passed, not the row's current state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' A field read and nothing more.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionTrnLookUpRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for pLorvoVexPositionTrnLookUp. It follows the same construction and
            ''' read-only rules as the classes above.
            ''' </summary>
            Private eventRow As pLorvoVexPositionTrnLookUpRow
            
            ''' <summary>
            ''' DataRowAction matched to eventRow.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute affects only debugging; it changes nothing about how
            ''' the constructor runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionTrnLookUpRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs base constructor.
                MyBase.New
                ' Row stored unchecked.
                Me.eventRow = row
                ' Action stored unchecked.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionTrnLookUpRow
                Get
                    ' Returns eventRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns eventAction; with New(r, DataRowAction.Rollback) this gives
                    ' Rollback.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for pLorvoVexDailyTrialBalanceMstGetRetainProfit. It is assigned once and
            ''' never reassigned.
            ''' </summary>
            Private eventRow As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
            
            ''' <summary>
            ''' Action paired with eventRow; like it, assigned once in New.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores what it receives without reading the row's columns, so building the argument
            ''' cannot fail because of the row's data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow, ByVal action As Global.System.Data.DataRowAction)
                ' Base EventArgs construction.
                MyBase.New
                ' Row kept for Row to return.
                Me.eventRow = row
                ' Action kept for Action to return.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
                Get
                    ' Returns the row stored by New.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Lets one handler serve several kinds of change by testing this value, rather than
            ''' needing one handler per kind.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action stored by New.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class v_LorvoVexDailyTBMstRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for v_LorvoVexDailyTBMst. The only write to this field is in the constructor.
            ''' </summary>
            Private eventRow As v_LorvoVexDailyTBMstRow
            
            ''' <summary>
            ''' The DataRowAction for eventRow; written only in the constructor.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Each instance stands for exactly one row change; the class keeps no list or count of
            ''' rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As v_LorvoVexDailyTBMstRow, ByVal action As Global.System.Data.DataRowAction)
                ' Base constructor call, first as required.
                MyBase.New
                ' Stores the v_LorvoVexDailyTBMstRow passed in.
                Me.eventRow = row
                ' Stores the action passed in.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As v_LorvoVexDailyTBMstRow
                Get
                    ' Returns the stored row.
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
        Public Class pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for pv_LorvoVexDailyTBMstGetLstYearUnrealisedGL. It stays fixed for the life
            ''' of the object.
            ''' </summary>
            Private eventRow As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
            
            ''' <summary>
            ''' Kind of change for eventRow, fixed at construction like the row.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Takes the row and the change kind together, so the two cannot get out of step: no
            ''' member sets one without the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs construction.
                MyBase.New
                ' Row stored; Nothing is not rejected.
                Me.eventRow = row
                ' Action stored; any DataRowAction value is accepted.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
                Get
                    ' Returns the row; the getter reads the field and does nothing else.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action; the getter reads the field and does nothing else.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for pv_LorvoVexDailyTBMstEndOfYearRollover. It follows the same
            ''' single-assignment rule as the other argument classes.
            ''' </summary>
            Private eventRow As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
            
            ''' <summary>
            ''' DataRowAction for eventRow, set in New alongside it.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute keeps Just My Code stepping out of this constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pv_LorvoVexDailyTBMstEndOfYearRolloverRow, ByVal action As Global.System.Data.DataRowAction)
                ' Runs the base constructor first.
                MyBase.New
                ' Stores the row.
                Me.eventRow = row
                ' Stores the action; both fields are final from here on.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
                Get
                    ' Returns eventRow as stored.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns eventAction as stored; New(r, DataRowAction.Add) makes this return
                    ' Add.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAACPExpoHstRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for BoAAACPExpoHst; Private, so code outside the class reads it only
            ''' through Row.
            ''' </summary>
            Private eventRow As BoAAACPExpoHstRow
            
            ''' <summary>
            ''' DataRowAction for that row, read only through Action.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The row parameter is typed to BoAAACPExpoHstRow, so a handler receives that type
            ''' from Row without a cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAACPExpoHstRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs construction comes first.
                MyBase.New
                ' Row stored unchanged; Nothing is kept as Nothing.
                Me.eventRow = row
                ' Action stored unchanged.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAACPExpoHstRow
                Get
                    ' Returns the stored row.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' No setter, so the reported action stays the one passed to New.
            ''' </summary>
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
        Public Class BoAAACPExpoMstRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for BoAAACPExpoMst, written once in New.
            ''' </summary>
            Private eventRow As BoAAACPExpoMstRow
            
            ''' <summary>
            ''' Change kind for that row, written once in New.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The only constructor, so no instance exists without a row and an action supplied by
            ''' its creator.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAACPExpoMstRow, ByVal action As Global.System.Data.DataRowAction)
                ' Base constructor call first.
                MyBase.New
                ' Stores the row with no validation.
                Me.eventRow = row
                ' Stores the action with no validation.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAACPExpoMstRow
                Get
                    ' Returns the row, or Nothing if New was given Nothing.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the change kind exactly as passed in.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GenAccountMovementRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for sp_GenAccountMovement; read through Row.
            ''' </summary>
            Private eventRow As sp_GenAccountMovementRow
            
            ''' <summary>
            ''' DataRowAction paired with that row; read through Action.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the arguments without inspecting them, so constructing this object cannot
            ''' fail on the row's contents.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GenAccountMovementRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs base constructor.
                MyBase.New
                ' Keeps the row.
                Me.eventRow = row
                ' Keeps the action; the object now holds everything a handler reads.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GenAccountMovementRow
                Get
                    ' Returns the stored row; no lookup takes place.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Lets a handler tell inserts, edits and deletes apart on the same row type.
            ''' </summary>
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
        Public Class sp_AccMovementDtlRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for sp_AccMovementDtl, set in New only.
            ''' </summary>
            Private eventRow As sp_AccMovementDtlRow
            
            ''' <summary>
            ''' Change kind for that row, set in New only.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Same construction rule as the rest: both values are supplied together and stored as
            ''' given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_AccMovementDtlRow, ByVal action As Global.System.Data.DataRowAction)
                ' Base constructor first.
                MyBase.New
                ' Row stored.
                Me.eventRow = row
                ' Action stored.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_AccMovementDtlRow
                Get
                    ' Returns the stored sp_AccMovementDtlRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored action; with New(r, DataRowAction.Change) it gives
                    ' Change.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for pLorvoVexDailyTrialBalanceMstSelectByCashFlag. It is set once and read
            ''' through Row.
            ''' </summary>
            Private eventRow As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
            
            ''' <summary>
            ''' DataRowAction for eventRow, assigned with it in the constructor.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute has no effect on run-time behaviour; it only changes
            ''' how a debugger steps through this constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs construction.
                MyBase.New
                ' Row kept as passed.
                Me.eventRow = row
                ' Action kept as passed.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
                Get
                    ' Returns the row set in New.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action set in New.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll. It follows the same
            ''' construction rules as above.
            ''' </summary>
            Private eventRow As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
            
            ''' <summary>
            ''' Change kind for eventRow; fixed after New.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The row parameter must already be a
            ''' pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow; rows of other types need a
            ''' conversion that throws InvalidCastException at run time if the types do not match.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow, ByVal action As Global.System.Data.DataRowAction)
                ' Base constructor first.
                MyBase.New
                ' Row stored.
                Me.eventRow = row
                ' Action stored.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
                Get
                    ' Returns the row.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for pLorvoVexSettlementTrnSelectTotRoundingAdj. It is written once, at
            ''' construction.
            ''' </summary>
            Private eventRow As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
            
            ''' <summary>
            ''' DataRowAction for eventRow, written once at construction as well.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both arguments are stored unchecked, so what a handler reads is exactly what the
            ''' creator passed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexSettlementTrnSelectTotRoundingAdjRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs constructor.
                MyBase.New
                ' Row stored.
                Me.eventRow = row
                ' Action stored.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
                Get
                    ' Returns the row given to New.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action given to New, not one worked out from the row.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for pLorvoVexPositionMstHstSelectActiveFundList. It is assigned only by the
            ''' constructor.
            ''' </summary>
            Private eventRow As pLorvoVexPositionMstHstSelectActiveFundListRow
            
            ''' <summary>
            ''' Change kind for eventRow, assigned only by the constructor.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' One instance per change; nothing in the class lets an instance be reused for another
            ''' row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectActiveFundListRow, ByVal action As Global.System.Data.DataRowAction)
                ' Base constructor first.
                MyBase.New
                ' Row stored; Nothing is kept.
                Me.eventRow = row
                ' Action stored.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectActiveFundListRow
                Get
                    ' Returns the stored row.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored action; New(r, DataRowAction.Delete) makes this return
                    ' Delete.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Partial Public Class pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for pLorvoVexManualJournalTrnSelectExpImp. This class is declared Partial, so
            ''' other declarations of it in the same namespace and class may add members.
            ''' </summary>
            Private eventRow As pLorvoVexManualJournalTrnSelectExpImpRow
            
            ''' <summary>
            ''' Takes the row and its change kind together, like the other argument classes, and
            ''' stores both.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexManualJournalTrnSelectExpImpRow, ByVal action As Global.System.Data.DataRowAction)
                ' Runs the EventArgs constructor first.
                MyBase.New
                ' Stores the row for Row to return; Nothing is not rejected.
                Me.eventRow = row
                ' Stores the change kind passed in.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the typed row through a read-only property, so a handler cannot replace it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexManualJournalTrnSelectExpImpRow
                Get
                    ' Returns the row stored by New; after New(r, DataRowAction.Add) this gives r.
                    Return Me.eventRow
                End Get
            End Property
        End Class
        
    End Class
    
End Namespace
