' Strongly typed row classes over a DataSet, giving named, typed properties for the cells of one
' table's row so callers need no string column names or casts of their own. Each row class that
' declares a constructor here stores a reference to its owning typed table there; its property
' getters index the row with that table's DataColumn object and convert the boxed cell with CType,
' and its setters write back through the same indexer. Rows are built by their table from a
' DataRowBuilder rather than by callers, so the table reference is set before any property is
' read. Option Strict Off lets CType use Visual Basic's runtime conversions on the Object that the
' indexer returns.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class TrnImportFileRow
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor, and the same attribute
        ''' pair sits on every accessor and constructor below. ImportFileType goes through
        ''' tableTrnImportFile, the typed table this row belongs to, so the column is found by
        ''' object reference rather than by a name lookup on each access.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportFileType() As String
            Get
                ' The DataRow indexer returns the default version of the cell: the proposed value
                ' while an edit started with BeginEdit is open, otherwise the current value.
                ' Reading any property of a row that has been deleted throws
                ' DeletedRowInaccessibleException, and this applies to every getter in this file.
                Return CType(Me(Me.tableTrnImportFile.ImportFileTypeColumn),String)
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events. Outside an open edit it also marks an Unchanged row as Modified, so
                ' RowState and GetChanges report the new value. A value the column rejects, for
                ' example one written to a read-only column, throws at this point instead of being
                ' stored.
                Me(Me.tableTrnImportFile.ImportFileTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportFileContent() As String
            Get
                ' The whole content is read and written as a single String value. No length check,
                ' splitting or encoding step happens in this accessor, so whatever text is
                ' assigned is exactly what a later read returns.
                Return CType(Me(Me.tableTrnImportFile.ImportFileContentColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFile.ImportFileContentColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cre_ID() As String
            Get
                ' Cre_ID and Ame_ID are stored and returned as strings exactly as written. No
                ' trimming, padding or format check happens here, so two values that differ only
                ' in case or trailing spaces stay distinct.
                Return CType(Me(Me.tableTrnImportFile.Cre_IDColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFile.Cre_IDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ame_ID() As String
            Get
                Return CType(Me(Me.tableTrnImportFile.Ame_IDColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFile.Ame_IDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateCreate() As Date
            Get
                ' The cell is converted to Date. A cell holding DBNull cannot be converted to
                ' Date, so this getter throws InvalidCastException for a row whose DateCreate cell
                ' is DBNull.
                Return CType(Me(Me.tableTrnImportFile.DateCreateColumn),Date)
            End Get
            Set
                Me(Me.tableTrnImportFile.DateCreateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateUpdate() As String
            Get
                ' DateUpdate is typed String while DateCreate above is Date. A caller comparing
                ' the two dates has to parse this text itself, and the result of that parse
                ' depends on the culture used.
                Return CType(Me(Me.tableTrnImportFile.DateUpdateColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFile.DateUpdateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TrnClientBankRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table cached once by the constructor. Every property of this class reads its
        ''' DataColumn objects from this field, so it must be set before any property is used.
        ''' </summary>
        Private tableTrnClientBank As TrnClientBankDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor has to run first, because it attaches the row to the table
            ' carried by the builder, and Me.Table has no value until it does.
            MyBase.New(rb)
            ' The cast expects the builder's table to be a TrnClientBankDataTable. A builder from
            ' any other table makes CType throw InvalidCastException here. Friend limits direct
            ' construction to this assembly, so rows are normally obtained from the table's own
            ' row factory.
            Me.tableTrnClientBank = CType(Me.Table,TrnClientBankDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Client_Bank_No() As String
            Get
                ' Client_Bank_No follows the same read and write path as the other accessors in
                ' this class: index by the cached table's column object, then CType to String.
                Return CType(Me(Me.tableTrnClientBank.Client_Bank_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Client_Bank_NoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Client_Code() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Client_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Client_CodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Branch() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.BranchColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.BranchColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bank_Acct_No() As String
            Get
                ' Bank_Acct_No is kept as String, so leading zeros survive a read and write round
                ' trip. For example "007123" is returned as "007123" and is never turned into the
                ' number 7123.
                Return CType(Me(Me.tableTrnClientBank.Bank_Acct_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Bank_Acct_NoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FPX_Bank_Code() As String
            Get
                ' FPX_Bank_Code, Payment_Mode_Code and Payment_Curr_Code are plain strings. These
                ' accessors check no code against any list, so an unknown code is stored as given.
                Return CType(Me(Me.tableTrnClientBank.FPX_Bank_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.FPX_Bank_CodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Payment_Mode_Code() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Payment_Mode_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Payment_Mode_CodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Payment_Curr_Code() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Payment_Curr_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Payment_Curr_CodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property New_IC() As String
            Get
                ' New_IC and Old_IC are separate cells with no link enforced between them here.
                ' Setting one never clears or updates the other.
                Return CType(Me(Me.tableTrnClientBank.New_ICColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.New_ICColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Old_IC() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Old_ICColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Old_ICColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.EmailColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.EmailColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mobile() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.MobileColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.MobileColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Old_IC_type() As String
            Get
                ' Old_IC_type is another independent string cell. It is not derived from Old_IC,
                ' so the two can disagree unless callers keep them aligned.
                Return CType(Me(Me.tableTrnClientBank.Old_IC_typeColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Old_IC_typeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Client_Bank_Details_No() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Client_Bank_Details_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Client_Bank_Details_NoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Max_Limit() As String
            Get
                ' Max_Limit is a String, so numeric comparison needs an explicit conversion by the
                ' caller. Compared as text, "900" sorts after "1000", because the character '9'
                ' comes after '1'.
                Return CType(Me(Me.tableTrnClientBank.Max_LimitColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Max_LimitColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Workflow_Code() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Workflow_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Workflow_CodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Max_Frequency() As String
            Get
                ' Max_Frequency is also a String and needs the same explicit conversion before any
                ' arithmetic. Frequency_Type below is stored separately and is not checked against
                ' it.
                Return CType(Me(Me.tableTrnClientBank.Max_FrequencyColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Max_FrequencyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Frequency_Type() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Frequency_TypeColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Frequency_TypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Payment_No() As String
            Get
                ' Payment_No is a string key. TrnMessageRow also has a Payment_No accessor, but no
                ' relation between the two tables is enforced in the code shown here.
                Return CType(Me(Me.tableTrnClientBank.Payment_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Payment_NoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_By() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Created_ByColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Created_ByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_At() As Date
            Get
                ' Created_At is Date and throws InvalidCastException when its cell holds DBNull,
                ' the same as DateCreate above.
                Return CType(Me(Me.tableTrnClientBank.Created_AtColumn),Date)
            End Get
            Set
                Me(Me.tableTrnClientBank.Created_AtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_IP() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Created_IPColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Created_IPColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated_By() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Updated_ByColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Updated_ByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated_At() As String
            Get
                ' Updated_At is typed String here while Created_At is Date, so the two audit times
                ' come back in different types. Ordering rows by Updated_At orders them by text,
                ' not by time.
                Return CType(Me(Me.tableTrnClientBank.Updated_AtColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Updated_AtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated_IP() As String
            Get
                ' Updated_IP is returned as stored; no address format check happens in this
                ' accessor.
                Return CType(Me(Me.tableTrnClientBank.Updated_IPColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Updated_IPColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TrnImportFileMapRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached TrnImportFileMapDataTable, set once by the constructor below. Each property of
        ''' this class reads its column objects through it.
        ''' </summary>
        Private tableTrnImportFileMap As TrnImportFileMapDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor runs first so that Me.Table refers to the builder's table
            ' before the cast on the next line.
            MyBase.New(rb)
            ' Throws InvalidCastException if the builder's table is not a
            ' TrnImportFileMapDataTable, so only that table's row factory should build these rows.
            Me.tableTrnImportFileMap = CType(Me.Table,TrnImportFileMapDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImpFileGroupMapping() As String
            Get
                ' ImpFileGroupMapping and ImportFileGroup are separate string cells. Nothing in
                ' this class requires one to match the other.
                Return CType(Me(Me.tableTrnImportFileMap.ImpFileGroupMappingColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFileMap.ImpFileGroupMappingColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportFileGroup() As String
            Get
                Return CType(Me(Me.tableTrnImportFileMap.ImportFileGroupColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFileMap.ImportFileGroupColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                ' Status is free text at this level. Any allowed set of values has to be checked
                ' elsewhere, because the setter stores whatever string it is given.
                Return CType(Me(Me.tableTrnImportFileMap.StatusColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFileMap.StatusColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportFileType() As String
            Get
                ' ImportFileType here and ImportFileType on TrnImportFileRow are independent cells
                ' in different tables. Assigning one does not update the other.
                Return CType(Me(Me.tableTrnImportFileMap.ImportFileTypeColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFileMap.ImportFileTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cre_ID() As String
            Get
                Return CType(Me(Me.tableTrnImportFileMap.Cre_IDColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFileMap.Cre_IDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ame_ID() As String
            Get
                Return CType(Me(Me.tableTrnImportFileMap.Ame_IDColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFileMap.Ame_IDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateCreate() As Date
            Get
                ' DateCreate converts to Date and throws InvalidCastException when the cell is
                ' DBNull, the same as in TrnImportFileRow.
                Return CType(Me(Me.tableTrnImportFileMap.DateCreateColumn),Date)
            End Get
            Set
                Me(Me.tableTrnImportFileMap.DateCreateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateUpdate() As String
            Get
                ' DateUpdate is String again, matching TrnImportFileRow, so callers parse it
                ' themselves before comparing it with DateCreate.
                Return CType(Me(Me.tableTrnImportFileMap.DateUpdateColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFileMap.DateUpdateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TrnMessageRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached TrnMessageDataTable for this row. It is assigned once in the constructor and used
        ''' by every accessor below.
        ''' </summary>
        Private tableTrnMessage As TrnMessageDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor attaches the row to its table; the cast on the next line
            ' depends on that.
            MyBase.New(rb)
            ' The CType throws InvalidCastException if the builder's table is of a different type,
            ' so construction must go through a TrnMessageDataTable.
            Me.tableTrnMessage = CType(Me.Table,TrnMessageDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message_No() As String
            Get
                ' Message_No and Message_Type are strings, so a caller who needs numeric ordering
                ' or an enumeration value must convert them.
                Return CType(Me(Me.tableTrnMessage.Message_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Message_NoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message_Type() As String
            Get
                Return CType(Me(Me.tableTrnMessage.Message_TypeColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Message_TypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message_Content() As String
            Get
                ' Message_Content is returned whole as a String. This accessor applies no
                ' truncation or escaping.
                Return CType(Me(Me.tableTrnMessage.Message_ContentColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Message_ContentColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Payment_No() As String
            Get
                Return CType(Me(Me.tableTrnMessage.Payment_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Payment_NoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Payment_Gateway_Code() As String
            Get
                ' Payment_Gateway_Code and Reference_No are separate string cells and are not
                ' cross-checked here.
                Return CType(Me(Me.tableTrnMessage.Payment_Gateway_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Payment_Gateway_CodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Reference_No() As String
            Get
                Return CType(Me(Me.tableTrnMessage.Reference_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Reference_NoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_By() As String
            Get
                Return CType(Me(Me.tableTrnMessage.Created_ByColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Created_ByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_At() As Date
            Get
                ' Created_At converts to Date and throws InvalidCastException on a DBNull cell.
                Return CType(Me(Me.tableTrnMessage.Created_AtColumn),Date)
            End Get
            Set
                Me(Me.tableTrnMessage.Created_AtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_IP() As String
            Get
                Return CType(Me(Me.tableTrnMessage.Created_IPColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Created_IPColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Update_By() As String
            Get
                Return CType(Me(Me.tableTrnMessage.Update_ByColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Update_ByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Update_At() As Date
            Get
                ' Update_At is Date in this class, unlike Updated_At on TrnClientBankRow, which is
                ' String. Code that handles both tables must treat the two audit times
                ' differently, and a DBNull here throws on read.
                Return CType(Me(Me.tableTrnMessage.Update_AtColumn),Date)
            End Get
            Set
                Me(Me.tableTrnMessage.Update_AtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Update_IP() As String
            Get
                ' Update_IP is stored as given, with no parsing or validation.
                Return CType(Me(Me.tableTrnMessage.Update_IPColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Update_IPColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TempVVMappingRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached TempVVMappingDataTable. Every accessor of this class reaches its column objects
        ''' through this field.
        ''' </summary>
        Private tableTempVVMapping As TempVVMappingDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first so that Me.Table is set before the cast.
            MyBase.New(rb)
            ' Throws InvalidCastException unless the builder's table is a TempVVMappingDataTable.
            Me.tableTempVVMapping = CType(Me.Table,TempVVMappingDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Map_Code() As String
            Get
                ' Map_Code and Map_Section are plain strings. Each row pairs a source table,
                ' column and value with a destination table, column and value.
                Return CType(Me(Me.tableTempVVMapping.Map_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTempVVMapping.Map_CodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Map_Section() As String
            Get
                Return CType(Me(Me.tableTempVVMapping.Map_SectionColumn),String)
            End Get
            Set
                Me(Me.tableTempVVMapping.Map_SectionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Source_Table_Name() As String
            Get
                ' Source_Table_Name and Source_Column_Name are stored only as text. These
                ' accessors never check that they name an existing table or column.
                Return CType(Me(Me.tableTempVVMapping.Source_Table_NameColumn),String)
            End Get
            Set
                Me(Me.tableTempVVMapping.Source_Table_NameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Source_Column_Name() As String
            Get
                Return CType(Me(Me.tableTempVVMapping.Source_Column_NameColumn),String)
            End Get
            Set
                Me(Me.tableTempVVMapping.Source_Column_NameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Source_Column_Value() As String
            Get
                ' Source_Column_Value is a String whatever the type of the source column it
                ' belongs with. For example, a numeric 5 would be held as the text "5", and any
                ' conversion back is up to the caller.
                Return CType(Me(Me.tableTempVVMapping.Source_Column_ValueColumn),String)
            End Get
            Set
                Me(Me.tableTempVVMapping.Source_Column_ValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Destination_Table_Name() As String
            Get
                ' Destination_Table_Name and Destination_Column_Name are also unchecked text. A
                ' misspelled name is stored as given and only fails in code that later uses it.
                Return CType(Me(Me.tableTempVVMapping.Destination_Table_NameColumn),String)
            End Get
            Set
                Me(Me.tableTempVVMapping.Destination_Table_NameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Destination_Column_Name() As String
            Get
                Return CType(Me(Me.tableTempVVMapping.Destination_Column_NameColumn),String)
            End Get
            Set
                Me(Me.tableTempVVMapping.Destination_Column_NameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Destination_Column_Value() As String
            Get
                ' Destination_Column_Value is written as given. The setter does not derive it from
                ' the source value, so the two can be set independently.
                Return CType(Me(Me.tableTempVVMapping.Destination_Column_ValueColumn),String)
            End Get
            Set
                Me(Me.tableTempVVMapping.Destination_Column_ValueColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaUTFCorporateEventRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached aaUTFCorporateEventDataTable, assigned in the constructor and used by both
        ''' accessors below.
        ''' </summary>
        Private tableaaUTFCorporateEvent As aaUTFCorporateEventDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor attaches the row to the builder's table so that Me.Table is
            ' available for the cast that follows.
            MyBase.New(rb)
            ' Throws InvalidCastException if the builder's table is not an
            ' aaUTFCorporateEventDataTable.
            Me.tableaaUTFCorporateEvent = CType(Me.Table,aaUTFCorporateEventDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFDeclareID() As String
            Get
                ' qUTFDeclareID is read and written as a String through the cached table's column
                ' object. No format check happens here.
                Return CType(Me(Me.tableaaUTFCorporateEvent.qUTFDeclareIDColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFCorporateEvent.qUTFDeclareIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' qStockCode is stored as given, with no trimming or case change, so "ABC" and
                ' "abc " remain different values.
                Return CType(Me(Me.tableaaUTFCorporateEvent.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFCorporateEvent.qStockCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
