' Defines the strongly typed row for the TmpAMLTOMSImport table of the dsCALSAVOCompliance data
' set, plus a set of event argument classes. Each event argument class carries one changed row and
' the DataRowAction that describes the change. Each row property reads or writes one cell by
' indexing the DataRow with a column object from the typed table cached when the row is built,
' then casts the stored object to the property's .NET type. Each fully shown event argument class
' is built with a row and an action and returns both through read-only properties, so a handler
' sees what changed and how. A row is built from a DataRowBuilder that the table supplies, and its
' constructor caches the typed table that every property depends on.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCompliance
Partial Public Class dsCALSAVOCompliance
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TmpAMLTOMSImportRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Builds a row bound to its table through the DataRowBuilder the table passes in. Because
        ''' the constructor is Friend, only code in this assembly, normally the table's own
        ''' row-creation path, can call it. The typed table reference cached here is the only source
        ''' of column objects for every property below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base DataRow constructor must run first, because Me.Table is only available once
            ' the builder has attached the row to its table.
            MyBase.New(rb)
            ' Casting once here lets each property reach its DataColumn directly instead of
            ' looking it up by name on every access. If the builder's table is not a
            ' TmpAMLTOMSImportDataTable, this cast throws InvalidCastException and no row is made.
            Me.tableTmpAMLTOMSImport = CType(Me.Table,TmpAMLTOMSImportDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer value of the qID cell. Both get and set go straight to that cell, and the
        ''' property does no null handling of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qID() As Integer
            Get
                ' Reads the cell's default version through the DataRow indexer and unboxes it with
                ' CType. A DBNull cell cannot convert to Integer, so this throws
                ' InvalidCastException. Reading a deleted row makes the indexer throw
                ' DeletedRowInaccessibleException.
                Return CType(Me(Me.tableTmpAMLTOMSImport.qIDColumn),Integer)
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events. For an unchanged row outside BeginEdit, it also moves RowState to
                ' Modified. The column checks the boxed value against its type and constraints.
                Me(Me.tableTmpAMLTOMSImport.qIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text identifier of the transaction, stored and returned with the same indexer pattern as
        ''' qID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranID() As String
            Get
                ' CType on a DBNull cell throws instead of returning Nothing or an empty string.
                ' Callers that may meet missing values should test the cell first, for example
                ' with IsNull on TranIDColumn.
                Return CType(Me(Me.tableTmpAMLTOMSImport.TranIDColumn),String)
            End Get
            Set
                ' The value goes to the DataRow indexer exactly as passed, because this property
                ' adds no conversion or trimming of its own.
                Me(Me.tableTmpAMLTOMSImport.TranIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Account code text for the transaction, read and written as a plain String cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountCode() As String
            Get
                Return CType(Me(Me.tableTmpAMLTOMSImport.AccountCodeColumn),String)
            End Get
            Set
                ' Like every setter here, this assigns through the column object rather than the
                ' column name, so renaming the column in the table does not break this line.
                Me(Me.tableTmpAMLTOMSImport.AccountCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag held in a Boolean cell. Because the getter unboxes with CType, a DBNull cell throws
        ''' on read instead of reading as False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountAMLARiskRating() As Boolean
            Get
                ' For example, a cell holding True returns True. A cell holding DBNull raises
                ' InvalidCastException here rather than defaulting to False.
                Return CType(Me(Me.tableTmpAMLTOMSImport.AccountAMLARiskRatingColumn),Boolean)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.AccountAMLARiskRatingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Principal client code as text, stored and returned unchanged by this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrincipalClientCode() As String
            Get
                Return CType(Me(Me.tableTmpAMLTOMSImport.PrincipalClientCodeColumn),String)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.PrincipalClientCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Transaction date held in a Date cell. The getter unboxes it with no time-zone or
        ''' date-only adjustment, so any time part stored in the cell comes back as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranDate() As Date
            Get
                ' Uses the same CType unboxing as the other getters. A DBNull cell throws
                ' InvalidCastException instead of yielding Date.MinValue.
                Return CType(Me(Me.tableTmpAMLTOMSImport.TranDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.TranDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Security code text for the traded item, kept exactly as written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecurityCode() As String
            Get
                Return CType(Me(Me.tableTmpAMLTOMSImport.SecurityCodeColumn),String)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.SecurityCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Transaction code text. The row does not check the value against any list of allowed
        ''' codes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransactionCode() As String
            Get
                Return CType(Me(Me.tableTmpAMLTOMSImport.TransactionCodeColumn),String)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.TransactionCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Quantity held in a Decimal cell, so a fractional value such as 12.5 keeps its exact
        ''' decimal digits instead of passing through floating point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Units() As Decimal
            Get
                ' Unboxing a boxed Decimal returns the stored value exactly. As with the other
                ' getters, a DBNull cell throws InvalidCastException.
                Return CType(Me(Me.tableTmpAMLTOMSImport.UnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.UnitsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gross amount as a Decimal. The row stores it as given and does not derive it from Units
        ''' or any other cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossValue() As Decimal
            Get
                Return CType(Me(Me.tableTmpAMLTOMSImport.GrossValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.GrossValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cost as a Decimal. Nothing in this class ties it to GrossValue or NetValue, so keeping
        ''' the money figures consistent is up to the code that sets them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cost() As Decimal
            Get
                Return CType(Me(Me.tableTmpAMLTOMSImport.CostColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.CostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Net amount as a Decimal, written independently of the other money cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetValue() As Decimal
            Get
                ' For example, setting GrossValue to 100 and Cost to 2 leaves NetValue at whatever
                ' was last written to it, because no arithmetic happens in this class.
                Return CType(Me(Me.tableTmpAMLTOMSImport.NetValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.NetValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Profit or loss figure as a Decimal cell. Its sign is stored and returned exactly as
        ''' written, with no separate flag for loss.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LossesProfit() As Decimal
            Get
                Return CType(Me(Me.tableTmpAMLTOMSImport.LossesProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.LossesProfitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Payment type as text, read and written without any mapping to other values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentType() As String
            Get
                Return CType(Me(Me.tableTmpAMLTOMSImport.PaymentTypeColumn),String)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.PaymentTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean flag for the payment region. As with the other Boolean property, a DBNull cell
        ''' throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentRegionRiskFlag() As Boolean
            Get
                ' For example, after PaymentRegionRiskFlag = False, this returns False. It only
                ' throws when the cell holds DBNull.
                Return CType(Me(Me.tableTmpAMLTOMSImport.PaymentRegionRiskFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.PaymentRegionRiskFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Country of the payment region as text, read and written without trimming or case change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentRegionCountry() As String
            Get
                Return CType(Me(Me.tableTmpAMLTOMSImport.PaymentRegionCountryColumn),String)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.PaymentRegionCountryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date the record was keyed in, held in its own Date cell separate from TranDate. This
        ''' class never compares or synchronises the two dates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' A DBNull cell throws here, like TranDate, so a row that was never given a key-in
                ' date cannot be read through this property.
                Return CType(Me(Me.tableTmpAMLTOMSImport.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Who or what keyed in the record, as text, stored with no lookup or validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableTmpAMLTOMSImport.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Client type text, read and written as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientType() As String
            Get
                Return CType(Me(Me.tableTmpAMLTOMSImport.ClientTypeColumn),String)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.ClientTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Product type text, read and written as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductType() As String
            Get
                Return CType(Me(Me.tableTmpAMLTOMSImport.ProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.ProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Client name text, the last typed column exposed by this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientName() As String
            Get
                ' As with every String getter here, a DBNull name throws, so display code should
                ' test the cell before reading it.
                Return CType(Me(Me.tableTmpAMLTOMSImport.ClientNameColumn),String)
            End Get
            Set
                Me(Me.tableTmpAMLTOMSImport.ClientNameColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _VetoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row this event concerns. It is set once in the constructor and exposed only through
        ''' Row.
        ''' </summary>
        Private eventRow As _VetoRow
        
        ''' <summary>
        ''' How the row changed, such as Add, Change, Delete, Commit or Rollback, as given by
        ''' DataRowAction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action together so that one object describes one change. Both are
        ''' kept as passed, including Nothing for the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _VetoRow, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs holds no state of its own, so this base call only completes construction
            ' before the two fields are filled.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Read-only, so one handler cannot replace the row that later handlers see.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _VetoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets a handler branch on the kind of change, for example acting on Delete while ignoring
        ''' Commit.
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
    Public Class _VetoFundRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The _VetoFundRow the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As _VetoFundRow
        
        ''' <summary>
        ''' Kind of change applied to the fund row, taken from DataRowAction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs one _VetoFundRow with its action. Neither value is checked, so a Nothing row is
        ''' stored as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _VetoFundRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row reference passed to the constructor, not a copy, so changes made
        ''' through it affect the table's row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _VetoFundRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action recorded at construction, unchanged for the life of this object.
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
    Public Class _VetoStockRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The _VetoStockRow the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As _VetoStockRow
        
        ''' <summary>
        ''' Kind of change applied to the stock row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs one _VetoStockRow with its action, storing both exactly as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _VetoStockRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Gives the handler the changed stock row itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _VetoStockRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells the handler whether the stock row was added, changed, deleted, committed or rolled
        ''' back.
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
    Public Class _Limit_FundGrpAssignCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' These are the arguments for a change to one _Limit_FundGrpAssignCalsavo row.
        ''' </summary>
        Private eventRow As _Limit_FundGrpAssignCalsavoRow
        
        ''' <summary>
        ''' Kind of change applied to the fund group assignment row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row first and then the action. Both fields are only written here, so the
        ''' object does not change after construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _Limit_FundGrpAssignCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the fund group assignment row named in the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _Limit_FundGrpAssignCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction given at construction.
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
    Public Class _Limit_FundGrpCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' These are the arguments for a change to one _Limit_FundGrpCalsavo row.
        ''' </summary>
        Private eventRow As _Limit_FundGrpCalsavoRow
        
        ''' <summary>
        ''' Kind of change applied to the fund group row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs one _Limit_FundGrpCalsavoRow with its action, with no checks on either value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _Limit_FundGrpCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The same row reference passed in, so edits made through it reach the table's row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _Limit_FundGrpCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets a handler tell, for example, an Add from a Delete on a fund group row.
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
    Public Class _Limit_StockAttributeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The stock attribute row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As _Limit_StockAttributeRow
        
        ''' <summary>
        ''' Kind of change applied to the stock attribute row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the stock attribute row and its action exactly as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _Limit_StockAttributeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stock attribute row given to the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _Limit_StockAttributeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action given to the constructor.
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
    Public Class _Limit_StockAttribute_StockNameRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The stock attribute name row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As _Limit_StockAttribute_StockNameRow
        
        ''' <summary>
        ''' Kind of change applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs one _Limit_StockAttribute_StockNameRow with its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _Limit_StockAttribute_StockNameRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row reference held since construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _Limit_StockAttribute_StockNameRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction held since construction.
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
    Public Class _Limit_PriceLimitCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' These are the arguments for a change to one _Limit_PriceLimitCalsavo row.
        ''' </summary>
        Private eventRow As _Limit_PriceLimitCalsavoRow
        
        ''' <summary>
        ''' Kind of change applied to the price limit row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the price limit row and its action. Both fields are written only here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _Limit_PriceLimitCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the price limit row that changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _Limit_PriceLimitCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets a handler react differently to, for example, Change and Delete on a price limit
        ''' row.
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
    Public Class _Limit_TenorLimitCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' These are the arguments for a change to one _Limit_TenorLimitCalsavo row.
        ''' </summary>
        Private eventRow As _Limit_TenorLimitCalsavoRow
        
        ''' <summary>
        ''' Kind of change applied to the tenor limit row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs one _Limit_TenorLimitCalsavoRow with its action, with no checks on either value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _Limit_TenorLimitCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the tenor limit row given to the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _Limit_TenorLimitCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action given to the constructor.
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
    Public Class _Limit_TransactionLimitCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' These are the arguments for a change to one _Limit_TransactionLimitCalsavo row.
        ''' </summary>
        Private eventRow As _Limit_TransactionLimitCalsavoRow
        
        ''' <summary>
        ''' Kind of change applied to the transaction limit row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the transaction limit row and its action exactly as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _Limit_TransactionLimitCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the transaction limit row, the same reference passed in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _Limit_TransactionLimitCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction recorded for this change.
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
    Public Class aaDORDAVIOThresholdTierCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' These are the arguments for a change to one aaDORDAVIOThresholdTierCalsavo row, with the same two
        ''' read-only members as the other argument classes.
        ''' </summary>
        Private eventRow As aaDORDAVIOThresholdTierCalsavoRow
        
        ''' <summary>
        ''' Kind of change applied to the threshold tier row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs one aaDORDAVIOThresholdTierCalsavoRow with its action. A Nothing row is kept as
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOThresholdTierCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the threshold tier row held since construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOThresholdTierCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action held since construction.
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
    Public Class _Limit_ApprovalLimitCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' These are the arguments for a change to one _Limit_ApprovalLimitCalsavo row.
        ''' </summary>
        Private eventRow As _Limit_ApprovalLimitCalsavoRow
        
        ''' <summary>
        ''' Kind of change applied to the approval limit row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the approval limit row and its action. The object stays unchanged afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _Limit_ApprovalLimitCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the approval limit row that changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _Limit_ApprovalLimitCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction recorded for the approval limit change.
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
    Public Class _Limit_FundGrpLimitTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The fund group limit type row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As _Limit_FundGrpLimitTypeRow
        
        ''' <summary>
        ''' Kind of change applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs one _Limit_FundGrpLimitTypeRow with its action, storing both as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _Limit_FundGrpLimitTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row reference given to the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _Limit_FundGrpLimitTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action given to the constructor.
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
    Public Class _Limit_FundLimitTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The fund limit type row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As _Limit_FundLimitTypeRow
        
        ''' <summary>
        ''' Kind of change applied to the fund limit type row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs one _Limit_FundLimitTypeRow with its action, with no checks on either value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _Limit_FundLimitTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the fund limit type row held since construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _Limit_FundLimitTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction held since construction.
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
    Public Class _Limit_EmailAlertListCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' These are the arguments for a change to one _Limit_EmailAlertListCalsavo row.
        ''' </summary>
        Private eventRow As _Limit_EmailAlertListCalsavoRow
        
        ''' <summary>
        ''' Kind of change applied to the email alert list row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the email alert list row and its action exactly as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _Limit_EmailAlertListCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the email alert list row that changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _Limit_EmailAlertListCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets a handler tell whether an alert list entry was added, changed or deleted.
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
    Partial Public Class AML_ClientStatusListRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Records the client status row and the action that changed it, so that a handler
        ''' receiving this object gets both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AML_ClientStatusListRow, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs holds no state, so this base call only completes construction before the
            ' row and action are stored.
            MyBase.New
            ' The row reference is kept as passed, not copied, so it still points to the table's
            ' live row.
            Me.eventRow = row
            ' The action is stored last and, like the row, is only written here.
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
End Namespace
