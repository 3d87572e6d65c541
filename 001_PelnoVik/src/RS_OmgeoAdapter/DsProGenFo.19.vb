Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits System.Data.DataSet
        
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_MstClient2DataTable
            Inherits System.Data.TypedTableBase(Of SELDALIX_MstClient2Row)
            
            ''' <summary>
            ''' Creates a new, empty SELDALIX_MstClient2 table that belongs to no DataSet. It stays
            ''' outside any DataSet until one adds it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' MyBase.New gives an empty table with no name and no columns. Everything this
                ' class adds is applied after that call.
                MyBase.New
                ' DataSet.Tables lookups and XML read and write match on this name. Renaming it
                ' breaks exchange with data written under "SELDALIX_MstClient2".
                Me.TableName = "SELDALIX_MstClient2"
                ' InitClass runs between BeginInit and EndInit, so the table is in its
                ' initializing state while its schema is built. Work deferred during that state is
                ' only completed at EndInit. Keep the three calls in this order, and do not leave
                ' the constructor between BeginInit and EndInit.
                Me.BeginInit
                ' If InitClass throws, the EndInit call below never runs and the exception leaves
                ' New, so the caller never receives a half-built table.
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Friend, so only code in this assembly can build a table from the settings of another
            ''' one. See the precondition below before passing a table in.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                ' Unlike the public constructor, this one calls neither BeginInit, InitClass,
                ' EndInit nor InitVars. The new table therefore starts with no columns of its own,
                ' and every column field read by the ...Column properties below stays Nothing
                ' until InitVars runs.
                MyBase.New
                ' Only table-level settings come across. This constructor does not copy the
                ' columns, rows or constraints of table.
                Me.TableName = table.TableName
                ' Precondition: table must already belong to a DataSet, because table.DataSet is
                ' read here. A standalone table makes this line throw NullReferenceException.
                ' CaseSensitive is copied only when it differs from the DataSet's value, so a
                ' value the table only inherited stays inherited and follows whichever DataSet
                ' this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' Assigning CaseSensitive marks it as chosen for this table, so it no longer
                    ' follows a DataSet. For example, a True table inside a False DataSet gives
                    ' True here, and it stays True after this table joins any other DataSet.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString. For example, "en-US"
                ' against "en-GB" counts as a difference and is copied, while two equal names
                ' leave Locale inherited from the owning DataSet.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' The CultureInfo object itself is assigned, not its name. As with
                    ' CaseSensitive, an explicit Locale stops following the DataSet. It then
                    ' drives string comparison and sorting in Select filters and DataView sorts on
                    ' this table.
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule: only an explicit difference is copied.
                ' Otherwise the table keeps taking its namespace from the DataSet, and DataTable
                ' XML read and write use that namespace for element names.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' For example, a table in "urn:x" inside a DataSet in "urn:y" gets "urn:x"
                    ' here. A table already using "urn:y" skips this assignment and takes the
                    ' namespace of whichever DataSet later adds it.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied as they stand, with no comparison against
                ' the DataSet. Prefix is copied even when it is empty.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only presizes row storage. It is not a row limit, so copying a
                ' small value never drops rows.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Serialization constructor used when the table is restored by a formatter, which the
            ''' Serializable attribute on the class permits. The runtime finds it by this exact
            ''' parameter list, so the signature must not change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the schema and rows from info. The column fields
                ' have no initializer, so the ...Column properties return Nothing unless InitVars
                ' sets them. InitVars comes after the base call so it never runs before the
                ' restored columns exist.
                MyBase.New(info, context)
                ' The schema and rows are already usable through Columns and Rows before this
                ' line. Only the typed column fields depend on InitVars, because the base
                ' constructor cannot know about this class's private fields.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each ...Column property returns the DataColumn itself, for use in Select filters,
            ''' Compute, sorting and binding. Using these properties instead of string names turns a
            ''' renamed column into a compile error rather than a runtime lookup failure. A property
            ''' returns Nothing while its field is unassigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property codeColumn() As System.Data.DataColumn
                Get
                    ' Each getter reads its field with no lookup and no check, so it is cheap to
                    ' call inside row loops. It returns the same DataColumn object on every call
                    ' until the field is reassigned.
                    Return Me.columncode
                End Get
            End Property
            
            ''' <summary>
            ''' row(AnnualIncmColumn) indexes by the column object and skips the name lookup that a
            ''' string index needs. A column taken from another table, even another
            ''' SELDALIX_MstClient2DataTable instance, is rejected with ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AnnualIncmColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAnnualIncm
                End Get
            End Property
            
            ''' <summary>
            ''' Filter strings take names, not column objects. For example, Me.Select("[" &amp;
            ''' OthIncmDesColumn.ColumnName &amp; "] IS NULL") returns the rows whose value is
            ''' DBNull. The brackets keep the filter valid if the name ever holds spaces or operator
            ''' characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthIncmDesColumn() As System.Data.DataColumn
                Get
                    Return Me.columnOthIncmDes
                End Get
            End Property
            
            ''' <summary>
            ''' A null cell reads back as DBNull.Value, not Nothing, so test
            ''' row.IsNull(OthIncmAmtColumn) before converting the value. CDec applied to
            ''' DBNull.Value throws InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthIncmAmtColumn() As System.Data.DataColumn
                Get
                    Return Me.columnOthIncmAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Changes made through the returned object apply to that column for all its rows. For
            ''' example, setting ConstitutionalColumn.AllowDBNull = False is refused with an
            ''' exception when a row already holds DBNull in it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ConstitutionalColumn() As System.Data.DataColumn
                Get
                    Return Me.columnConstitutional
                End Get
            End Property
            
            ''' <summary>
            ''' A column's DataType cannot be changed once the table holds rows. Converting
            ''' DateIncorpColumn to another type has to happen while the table is empty, or through
            ''' a new column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DateIncorpColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDateIncorp
                End Get
            End Property
            
            ''' <summary>
            ''' MaxLength applies to string columns. With MaxLength 50, assigning a 51-character
            ''' value through row(PlaceIncorpColumn) is rejected, while -1 means no limit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PlaceIncorpColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPlaceIncorp
                End Get
            End Property
            
            ''' <summary>
            ''' New DataView(Me, Nothing, BizNatureColumn.ColumnName &amp; " ASC",
            ''' DataViewRowState.CurrentRows) sorts by this column. The order of string values
            ''' follows this table's Locale and CaseSensitive, which the Friend constructor may set
            ''' explicitly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BizNatureColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBizNature
                End Get
            End Property
            
            ''' <summary>
            ''' Me.Compute("Sum([" &amp; AuthCapColumn.ColumnName &amp; "])", Nothing) totals the
            ''' column only when its DataType is numeric. Rows holding DBNull are left out of the
            ''' sum, and with no rows at all the result is DBNull.Value rather than 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AuthCapColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAuthCap
                End Get
            End Property
            
            ''' <summary>
            ''' PaidupCapColumn goes with PaidupDateColumn further down; each figure and its date
            ''' are separate columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaidupCapColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPaidupCap
                End Get
            End Property
            
            ''' <summary>
            ''' row(RetainEarnColumn, DataRowVersion.Original) reads the value as it was at the last
            ''' AcceptChanges. A row in Added state has no Original version, so that read throws
            ''' VersionNotFoundException; check row.HasVersion first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RetainEarnColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRetainEarn
                End Get
            End Property
            
            ''' <summary>
            ''' A DefaultValue set on this column fills it in rows made by NewRow. A row added
            ''' without a value for it keeps that default, or DBNull when no default is set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AuthDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAuthDate
                End Get
            End Property
            
            ''' <summary>
            ''' AcceptChanges on the table makes the current values of this and every other column
            ''' the new Original values, and sets each remaining row's state to Unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaidupDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPaidupDate
                End Get
            End Property
            
            ''' <summary>
            ''' Ordinal gives the column's position, and it shifts when earlier columns are added or
            ''' removed. This property keeps returning the same object, so it holds up where
            ''' Columns(n) with a fixed n does not.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RetainDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRetainDate
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique = True on the returned column adds a UniqueConstraint to the table.
            ''' The setting fails when current rows already hold two equal values in it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ECOSIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnECOSID
                End Get
            End Property
            
            ''' <summary>
            ''' In a ColumnChanging handler on this table, test e.Column Is ECOSLmtChkColumn to
            ''' react to this column only. The reference comparison keeps working after a rename,
            ''' where a match on the name string would not.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ECOSLmtChkColumn() As System.Data.DataColumn
                Get
                    Return Me.columnECOSLmtChk
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ECOSShChkColumn() As System.Data.DataColumn
                Get
                    Return Me.columnECOSShChk
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning Expression on a column turns it into a computed column. Its values then
            ''' come from the expression, and direct assignments to it through a row are rejected.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ECOSTrdColumn() As System.Data.DataColumn
                Get
                    Return Me.columnECOSTrd
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnMapping on the column decides how WriteXml writes it: Element by default,
            ''' Attribute, SimpleContent, or Hidden, which leaves the column out of the XML.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LiveQuoteColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLiveQuote
                End Get
            End Property
            
            ''' <summary>
            ''' A filter such as Me.Select("[" &amp; ActiveColumn.ColumnName &amp; "] = 'x'")
            ''' compares strings using this table's CaseSensitive. With False, a cell holding 'X'
            ''' matches too; with True it does not.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActiveColumn() As System.Data.DataColumn
                Get
                    Return Me.columnActive
                End Get
            End Property
            
            ''' <summary>
            ''' Renaming through DormantColumn.ColumnName keeps this property working, since it
            ''' holds the object, not the name. The rename does break filter and sort strings that
            ''' spell the old name, and it changes the element name used in XML.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DormantColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDormant
                End Get
            End Property
            
            ''' <summary>
            ''' Removing the column from Columns does not clear the field. This property then
            ''' returns the detached column, whose Table is Nothing, and a row indexer given that
            ''' column throws ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaulterColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDefaulter
                End Get
            End Property
            
            ''' <summary>
            ''' Caption is display text only and starts equal to ColumnName. Changing it affects no
            ''' filter, sort, XML name or property of this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankruptcyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBankruptcy
                End Get
            End Property
            
            ''' <summary>
            ''' When ReadOnly is set on the column, assigning row(OtherColumn) on a row already in
            ''' the table throws ReadOnlyException, so values must be set before the row is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherColumn() As System.Data.DataColumn
                Get
                    Return Me.columnOther
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnOtherDesc
                End Get
            End Property
            
            ''' <summary>
            ''' RejectChanges on a row restores this column, with all the others, to the value from
            ''' the last AcceptChanges. An Added row is detached from the table instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StopPaymentColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStopPayment
                End Get
            End Property
            
            ''' <summary>
            ''' When this column serves as a parent or child key in a DataRelation, the column on
            ''' the other side needs the same DataType, or the relation is refused.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SuspendColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSuspend
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LegalColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLegal
                End Get
            End Property
            
            ''' <summary>
            ''' Between row.BeginEdit and row.EndEdit, several assignments to this and other columns
            ''' raise the table's row change events once, at EndEdit. CancelEdit discards them all.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleProposalColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSettleProposal
                End Get
            End Property
            
            ''' <summary>
            ''' GetChanges(DataRowState.Modified) returns a new table holding only edited rows,
            ''' including any whose value in this column changed. It returns Nothing when no row
            ''' matches, so test for Nothing before using the result.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RiskStatusColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRiskStatus
                End Get
            End Property
            
            ''' <summary>
            ''' The second argument of Compute filters rows before aggregating. For example,
            ''' Compute("Max([" &amp; NetWorthColumn.ColumnName &amp; "])", someFilter) looks only
            ''' at rows matching someFilter, and gives DBNull.Value when none match.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetWorthColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNetWorth
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MrktDepBillColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMrktDepBill
                End Get
            End Property
            
            ''' <summary>
            ''' RelName and RelCode columns with the same number describe one related account, so
            ''' read and write them as a pair.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RelName1Column() As System.Data.DataColumn
                Get
                    Return Me.columnRelName1
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.Find needs the view's Sort to be this column. After setting Sort to
            ''' RelCode1Column.ColumnName, Find(value) returns the matching row's index, or -1 when
            ''' nothing matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RelCode1Column() As System.Data.DataColumn
                Get
                    Return Me.columnRelCode1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RelName2Column() As System.Data.DataColumn
                Get
                    Return Me.columnRelName2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RelCode2Column() As System.Data.DataColumn
                Get
                    Return Me.columnRelCode2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RelName3Column() As System.Data.DataColumn
                Get
                    Return Me.columnRelName3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RelCode3Column() As System.Data.DataColumn
                Get
                    Return Me.columnRelCode3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RelName4Column() As System.Data.DataColumn
                Get
                    Return Me.columnRelName4
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RelCode4Column() As System.Data.DataColumn
                Get
                    Return Me.columnRelCode4
                End Get
            End Property
            
            ''' <summary>
            ''' BankCode and BankAcctNo columns with the same number describe one bank account, as
            ''' the Rel pairs do.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankCode1Column() As System.Data.DataColumn
                Get
                    Return Me.columnBankCode1
                End Get
            End Property
            
            ''' <summary>
            ''' A pair lookup combines both names in one filter: Me.Select("[" &amp;
            ''' BankCode1Column.ColumnName &amp; "] = 'a' AND [" &amp; BankAcctNo1Column.ColumnName
            ''' &amp; "] = 'b'"). It returns a zero-length array, not Nothing, when no row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAcctNo1Column() As System.Data.DataColumn
                Get
                    Return Me.columnBankAcctNo1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankCode2Column() As System.Data.DataColumn
                Get
                    Return Me.columnBankCode2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAcctNo2Column() As System.Data.DataColumn
                Get
                    Return Me.columnBankAcctNo2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankCode3Column() As System.Data.DataColumn
                Get
                    Return Me.columnBankCode3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAcctNo3Column() As System.Data.DataColumn
                Get
                    Return Me.columnBankAcctNo3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaFrResidentsColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrResidents
                End Get
            End Property
            
            ''' <summary>
            ''' DataColumn.Namespace defaults to the owning table's Namespace. An explicit Namespace
            ''' copied by the Friend constructor therefore also moves this column's XML elements,
            ''' unless the column sets its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaFrAddressColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrAddress
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaFrPOBirthColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrPOBirth
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaFrPOBoxColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrPOBox
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaPAGrantFrAddrColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaPAGrantFrAddr
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaFrAccountColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrAccount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaFrTelColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrTel
                End Get
            End Property
            
            ''' <summary>
            ''' A Clone or Copy of this table holds its own DataColumn objects. Passing this table's
            ''' FatcaTINColumn to a row of the copy is rejected, so use the copy's own column
            ''' objects there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaTINColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaTIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaNFFEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaNFFE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaPFFIColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaPFFI
                End Get
            End Property
            
            ''' <summary>
            ''' The four Fatca GIIN columns differ only by suffix. Pick the column by the exact
            ''' suffix, since they are not interchangeable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaMFIGIINColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaMFIGIIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaFFIGIINColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaFFIGIIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaRFIGIINColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaRFIGIIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaCFIGIINColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaCFIGIIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaExBOColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaExBO
                End Get
            End Property
            
            ''' <summary>
            ''' FatcaW8BENColumn and FatcaW8BENEColumn differ only by one trailing letter, so check
            ''' the exact property name before reading or writing either one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaW8BENColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaW8BEN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaW8BENEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaW8BENE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaW9Column() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaW9
                End Get
            End Property
            
            ''' <summary>
            ''' DateTimeMode applies only when the DataType is DateTime. It sets how values are kept
            ''' and written to XML, and changing it after rows exist can be refused.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaSignedDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaSignedDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaRptAccColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaRptAcc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NFTFColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNFTF
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaUSPortfolioColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFatcaUSPortfolio
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankTransferor1Column() As System.Data.DataColumn
                Get
                    Return Me.columnBankTransferor1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankTransferor2Column() As System.Data.DataColumn
                Get
                    Return Me.columnBankTransferor2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankTransferor3Column() As System.Data.DataColumn
                Get
                    Return Me.columnBankTransferor3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReserveColumn() As System.Data.DataColumn
                Get
                    Return Me.columnReserve
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReserveDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnReserveDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SIColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSI
                End Get
            End Property
            
            ''' <summary>
            ''' The CRS columns start here and mirror several Fatca columns by suffix while staying
            ''' separate from them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSIndClntColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCRSIndClnt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSIndFrTaxResidentColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCRSIndFrTaxResident
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSIndCountryColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCRSIndCountry
                End Get
            End Property
            
            ''' <summary>
            ''' All four events use SELDALIX_MstClient2RowChangeEventHandler, not
            ''' DataRowChangeEventHandler. A handler has to match that delegate's signature to
            ''' subscribe.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClient2RowChanging As SELDALIX_MstClient2RowChangeEventHandler
            
            ''' <summary>
            ''' Each Public Event gets a hidden delegate field. AddHandler stores a reference to the
            ''' handler, which keeps the handler's object reachable for as long as this table lives,
            ''' until RemoveHandler removes it.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClient2RowChanged As SELDALIX_MstClient2RowChangeEventHandler
            
            ''' <summary>
            ''' RaiseEvent on an event with no handlers does nothing, so code that raises these
            ''' events needs no check for subscribers first.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClient2RowDeleting As SELDALIX_MstClient2RowChangeEventHandler
            
            ''' <summary>
            ''' Handlers run in the order they were added. An exception thrown by one handler skips
            ''' the handlers after it and propagates to the code that raised the event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClient2RowDeleted As SELDALIX_MstClient2RowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
